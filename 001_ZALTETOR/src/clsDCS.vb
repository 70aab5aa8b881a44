' Holds six text values for one record in plain read/write properties, each with a P_ prefix over
' a private field of the same name. The class does no validation or conversion and has no shared
' state, so properties can be set and read in any order, and each instance stands alone.
Namespace ZALTETOR
Public Class clsDCS
    ''' <summary>
    ''' Every field starts as Nothing, so reading a property before it is set returns Nothing rather
    ''' than an empty string.
    ''' </summary>
    Private codigo As String
    Private codigoPA As String
    Private declaracaoSaude As String
    Private numeroPergunta As String
    Private cid As String
    Private esclarecimento As String


    Public Property P_codigo() As String
        Get
            Return codigo
        End Get
        Set(value As String)
            ' The value is stored as given, including Nothing or blank text, with no trimming or
            ' checks.
            codigo = value
        End Set
    End Property

    Public Property P_codigoPA() As String
        Get
            Return codigoPA
        End Get
        Set(value As String)
            codigoPA = value
        End Set
    End Property


    Public Property P_declaracaoSaude() As String
        Get
            Return declaracaoSaude
        End Get
        Set(value As String)
            declaracaoSaude = value
        End Set
    End Property


    ''' <summary>
    ''' Kept as String, so text such as "007" keeps its leading zeros and no numeric range is
    ''' enforced.
    ''' </summary>
    Public Property P_numeroPergunta() As String
        Get
            Return numeroPergunta
        End Get
        Set(value As String)
            numeroPergunta = value
        End Set
    End Property


    Public Property P_cid() As String
        Get
            Return cid
        End Get
        Set(value As String)
            cid = value
        End Set
    End Property


    Public Property P_esclarecimento() As String
        Get
            Return esclarecimento
        End Get
        Set(value As String)
            esclarecimento = value
        End Set
    End Property


End Class
End Namespace
