' Holds seven text values for one record behind read/write properties named with a P_ prefix. Each
' getter returns its private field and each setter replaces it, with no validation, parsing or
' cross-field rules. No state is shared between instances and no call order is required. P_codigo
' and P_codigoPA match the names in clsDCS, but nothing in either class links them.
Namespace ZALTETOR
Public Class clsSitEmpresa 
    ''' <summary>
    ''' Fields are Nothing until their property is assigned, so callers must handle Nothing on read.
    ''' </summary>
    Private codigo As String
    Private codigoPA As String
    Private versao As String
    Private tipoServico As String
    Private tipoOperacao As String
    Private codigoEmpresa As String
    Private usoEmpresa As String

    Public Property P_codigo() As String
        Get
            Return codigo
        End Get
        Set(value As String)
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


    ''' <summary>
    ''' Kept as plain text with no format check, so any string, even an empty one, is accepted.
    ''' </summary>
    Public Property P_versao() As String
        Get
            Return versao
        End Get
        Set(value As String)
            versao = value
        End Set
    End Property


    Public Property P_tipoServico() As String
        Get
            Return tipoServico
        End Get
        Set(value As String)
            tipoServico = value
        End Set
    End Property


    Public Property P_tipoOperacao() As String
        Get
            Return tipoOperacao
        End Get
        Set(value As String)
            tipoOperacao = value
        End Set
    End Property


    Public Property P_codigoEmpresa() As String
        Get
            Return codigoEmpresa
        End Get
        Set(value As String)
            codigoEmpresa = value
        End Set
    End Property


    Public Property P_usoEmpresa() As String
        Get
            Return usoEmpresa
        End Get
        Set(value As String)
            ' This setter, like the others, overwrites the previous value and keeps no record of
            ' it.
            usoEmpresa = value
        End Set
    End Property


End Class
End Namespace
