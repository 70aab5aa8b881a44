' Keeps one shared OleDb connection to an Access Jet database, along with shared DataSet,
' DataTable and reader fields, and provides form helpers and query helpers built on them. The
' screen helpers walk a late-bound form's controls to clear, enable or check fields, and the
' keypress filters classify single characters. The query helpers either fill the shared
' objDS/objDT or DTB, or return the shared objDR, so each call replaces what an earlier call left
' there. ExecutaLeitor leaves the connection open for its reader, so the caller must read it and
' call Desconecta before the next Conecta.
Namespace ZALTETOR
Module Modulo_Nao_OO
    Private Const Conexao As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\smbdb.mdb"
    Public Sqlstring As String
    Public objcon As New OleDb.OleDbConnection(Conexao)
    Public objDR As OleDb.OleDbDataReader
    Public objDS As New DataSet()
    Public objDT As New DataTable
    Public DTB As DataTable
    Public DtRow As DataRow
    Public Campochave As Integer = 0
    Public TituloForm As String
    Public NomeT As String
    Public Tipofavo As Integer
    Public Favorecido As Boolean
    Public USUARIO As String = ""
    Public LOGIN As String
    Public NIVEL As Byte
    ''' <summary>
    ''' This single module-level variable is the loop variable for every For Each below, so those
    ''' helpers must not run nested inside one another.
    ''' </summary>
    Private Controle As Control
    Public i, ii As Integer
    Private inc As Integer
    Public Empresa As String


#Region "Conexões"

    ''' <summary>
    ''' Any failure to open is shown in a message box and swallowed, and this includes opening an
    ''' already open connection, which OleDb rejects. Callers then carry on regardless of the
    ''' connection state.
    ''' </summary>
    Public Sub Conecta()
        Try
            objcon.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub Desconecta()
        ' The state check lets callers call this freely, even when the connection is already
        ' closed.
        If objcon.State = ConnectionState.Open Then
            objcon.Close()
        End If
    End Sub

#End Region

#Region "Funções_Sub_uteis"
    Public Sub Limpar_tela(ByRef Tela)
        ' Only the direct children of Tela are visited, so fields inside panels or group boxes are
        ' left untouched.
        For Each Controle In Tela.Controls
            If TypeOf Controle Is TextBox Or TypeOf Controle Is ComboBox Or TypeOf Controle Is MaskedTextBox Then
                Controle.Text = ""
            End If
        Next
    End Sub
    Public Sub Limpar_telaTabControl(ByRef Tela As Object, ByVal AbaQtd As Byte)
        ' AbaQtd is the number of tab pages to visit starting at index 0; for example, 3 covers
        ' pages 0, 1 and 2, and 0 skips the loop.
        For ii = 0 To AbaQtd - 1
            For Each Controle In Tela.TabPages(ii).Controls
                If TypeOf Controle Is TextBox Or TypeOf Controle Is ComboBox Or TypeOf Controle Is MaskedTextBox Then
                    Controle.Text = ""
                End If
            Next
        Next
    End Sub
    Public Sub Habilitar_telaTabControl(ByRef Tela As Object, ByVal AbaQtd As Byte, ByVal Tipo As Boolean)
        For ii = 0 To AbaQtd - 1
            For Each Controle In Tela.TabPages(ii).Controls
                If TypeOf Controle Is TextBox Or TypeOf Controle Is ComboBox Or TypeOf Controle Is MaskedTextBox Then
                    Controle.Enabled = Tipo
                End If
            Next
        Next
    End Sub
    Public Function Campos_embrancotabControl(ByRef Tela As Object, ByVal AbaQtd As Byte) As Boolean
        For ii = 0 To AbaQtd - 1
            For Each Controle In Tela.TabPages(ii).Controls
                If TypeOf Controle Is TextBox Or TypeOf Controle Is ComboBox Then
                    ' A Tag of "x" marks a field as optional; the first empty required TextBox or
                    ' ComboBox returns True, and otherwise the function falls through to its
                    ' default of False. MaskedTextBox is not checked.
                    If Controle.Text = "" And Controle.Tag <> "x" Then
                        Return True
                    End If
                End If
            Next
        Next
    End Function
    Public Sub Habilitar_tela(ByRef Tela As Object, ByVal Tipo As Boolean)
        For Each Controle In Tela.controls
            If TypeOf Controle Is TextBox Or TypeOf Controle Is ComboBox Or TypeOf Controle Is MaskedTextBox Or TypeOf Controle Is CheckBox _
            Or TypeOf Controle Is DateTimePicker Then

                Controle.Enabled = Tipo
            End If
        Next
    End Sub
    Public Sub Habilitar_botoesToolStrip(ByRef obje As Object, ByVal tipo As Boolean)
        ' The strip needs at least 14 items. With tipo True, items 0 and 2–11 become enabled, item
        ' 1 disabled and item 13 enabled; item 12 is never touched.
        For inc = 0 To 11
            obje.Items(inc).Enabled = tipo
        Next
        obje.Items(13).Enabled = True
        obje.Items(1).Enabled = Not tipo
    End Sub

    Public Sub Habilitar_botoes(ByRef tela As Object, ByVal tipo As Boolean)
        For Each Controle In tela.controls
            If TypeOf Controle Is Button Then
                Controle.Enabled = tipo
                ' The names are compared in upper case, so "btnGra" matches. The save button gets
                ' the opposite state, while cancel and exit always stay enabled.
                If Controle.Name.ToUpper = "BTNGRA" Then
                    Controle.Enabled = Not tipo
                ElseIf Controle.Name.ToUpper = "BTNCAN" Or Controle.Name.ToUpper = "BTNSAI" Then
                    Controle.Enabled = True
                End If

            End If
        Next
    End Sub

    Public Function Sonumeros(ByVal Codtecla As String) As Boolean
        ' A True result means the key is outside the accepted set. Backspace (8) and '0'–'9'
        ' (48–57) reach the empty branches and return the default False; for example, "a" (97)
        ' gives True and "5" (53) gives False.
        If Asc(Codtecla) = 8 Then

        ElseIf Asc(Codtecla) < 48 Or Asc(Codtecla) > 57 Then
            Return True
        Else

        End If
    End Function
    Public Function Noapostrofe(ByVal Codtecla As String) As Boolean
        ' Only the apostrophe, code 39, gives True.
        If Asc(Codtecla) = 39 Then
            Return True
        Else

        End If
    End Function
    Public Function SonumerosTL(ByVal Codtecla As String, ByVal Teclalivre As String) As Boolean
        ' Teclalivre adds one extra accepted character; for example, passing "," lets code 44
        ' through alongside digits and backspace.
        If Asc(Codtecla) = 8 Or Asc(Codtecla) = Asc(Teclalivre) Then

        ElseIf Asc(Codtecla) < 48 Or Asc(Codtecla) > 57 Then
            Return True
        Else

        End If
    End Function
    Public Function Campos_embranco(ByRef Tela As Object) As Boolean
        For Each Controle In Tela.controls
            If TypeOf Controle Is TextBox Or TypeOf Controle Is ComboBox Then
                If Controle.Text = "" And Controle.Tag <> "x" Then
                    Return True
                End If
            End If
        Next
    End Function
    Public Function Soletras(ByVal Codtecla As String) As Boolean
        ' True is returned for digits and the apostrophe; every other character, backspace
        ' included, returns False.
        If (Asc(Codtecla) >= 48 And Asc(Codtecla) <= 57) Or Asc(Codtecla) = 39 Then
            Return True
        Else

        End If
    End Function
    Public Function CarregaDATASET(ByVal Campo As String, ByVal tabela As String) As DataTable
        Dim xx As OleDb.OleDbDataAdapter
        Dim sqlstring As String
        ' A numeric Campo matches código exactly as a Double, and any other text becomes a prefix
        ' LIKE match; for example, "Jo" is sent as "Jo%".
        If IsNumeric(Campo) Then
            sqlstring = "Select * from " & tabela & " where código  = ?"
        Else
            sqlstring = "Select * from " & tabela & " where descrição like ? order by descrição"
        End If
        xx = New OleDb.OleDbDataAdapter(sqlstring, objcon)
        If IsNumeric(Campo) Then
            xx.SelectCommand.Parameters.AddWithValue("?", CDbl(Campo))
        Else
            xx.SelectCommand.Parameters.AddWithValue("?", Campo & "%")
        End If
        ' Clearing objDT empties the table returned by the previous call, so a caller still
        ' holding that reference sees it lose its rows.
        objDT.Clear()
        objDS.Tables.Clear()
        xx.Fill(objDS, "tabela")
        objDT = objDS.Tables("tabela")
        Return objDT
    End Function
    Public Function ExecutaLeitor(ByVal Campo As String, ByVal tabela As String) As OleDb.OleDbDataReader
        Dim objcom As OleDb.OleDbCommand
        Dim sqlstring As String

        ' The connection is opened here and left open for the returned reader, so the caller must
        ' close both.
        Conecta()
        If IsNumeric(Campo) Then
            sqlstring = "Select * from " & tabela & " where código = ?"
        Else
            sqlstring = "Select * from " & tabela & " where descrição like ? order by descrição"
        End If
        objcom = New OleDb.OleDbCommand(sqlstring, objcon)
        If IsNumeric(Campo) Then
            objcom.Parameters.AddWithValue("?", CDbl(Campo))
        Else
            objcom.Parameters.AddWithValue("?", Campo & "%")
        End If
        objDR = objcom.ExecuteReader
        Return objDR
    End Function
    Public Function CarregaDATASET_ChaveComposta(ByVal sql As String) As DataTable
        Dim Dt As New OleDb.OleDbDataAdapter(sql, objcon)

        ' All tables are dropped first, so the filled result is the only table in objDS and sits
        ' at index 0.
        objDS.Tables.Clear()
        Dt.Fill(objDS, 0)
        objDT = objDS.Tables(0)
        Return objDT
    End Function

    Public Function ExisteChave(ByVal cod As Integer, ByVal tabela As String) As Boolean
        Dim obcomm As OleDb.OleDbCommand
        Conecta()
        ' cod is an Integer, so only digits are concatenated into the query. The result is True
        ' when at least one row matches.
        Sqlstring = "select * from " & tabela & " where código=" & cod

        obcomm = New OleDb.OleDbCommand(Sqlstring, objcon)
        objDR = obcomm.ExecuteReader
        If objDR.Read() Then
            ExisteChave = True
        Else
            ExisteChave = False
        End If
        ' The reader is not closed here; closing the connection ends it.
        Desconecta()
    End Function
    Public Function MostraChave(ByVal tabela As String) As Integer
        Dim obcomm As OleDb.OleDbCommand
        Sqlstring = "select max(código) from " & tabela
        obcomm = New OleDb.OleDbCommand(Sqlstring, objcon)
        Conecta()
        objDR = obcomm.ExecuteReader
        If objDR.Read Then
            ' On an empty table MAX returns NULL, which maps to 0. If Read finds no row, the
            ' function also returns its default of 0.
            MostraChave = IIf(IsDBNull(objDR(0)) = True, 0, objDR(0))
        End If
        Desconecta()
    End Function

#End Region

    Public Function calcula_idade(ByVal nascimento As Date) As String

        Dim días As Single
        Dim Anos As Integer
        Dim meses As Integer
        Dim REG As Integer
        ' The age is approximated with 365-day years and 30-day months, ignoring leap days. For
        ' example, 400 days gives 1 year with a remainder of 35, which gives 1 month.
        días = DateDiff("d", nascimento, Now)
        Anos = Int(días / 365)
        REG = días Mod 365
        meses = Int(REG / 30)
        días = REG Mod 30

        Return Anos & " anos " & meses & " mes(es) "

    End Function

    Public Sub Buscar_registros(ByVal Tabela As String, ByVal tipo As Boolean)
        Sqlstring = "SELECT * FROM " & Tabela & "  order by código "
        Dim TesteHG As New OleDb.OleDbDataAdapter(Sqlstring, objcon)
        ' A new DataSet is created on each call, so a DTB obtained earlier keeps its rows while
        ' DTB is repointed to the new table.
        Dim BDS As New DataSet
        BDS.Clear()
        objDT.Clear()

        TesteHG.Fill(BDS, "tabela")
        DTB = BDS.Tables("tabela")
    End Sub
    Public Sub Buscar_registroESPECIFICO(ByVal campo As Integer, ByVal Tabela As String)
        ' campo is an Integer, so the WHERE clause holds only a number.
        Sqlstring = "SELECT * FROM " & Tabela & "  where código = " & campo
        Dim TesteHG As New OleDb.OleDbDataAdapter(Sqlstring, objcon)
        Dim BDS As New DataSet
        BDS.Tables.Clear()
        objDT.Clear()


        TesteHG.Fill(BDS, "tabela")
        DTB = BDS.Tables("tabela")
    End Sub
    Public Sub Executar_comando(ByRef Tela As Object, ByVal sqlstring As String, Optional ByVal Params() As System.Data.OleDb.OleDbParameter = Nothing)
        Dim objcom As OleDb.OleDbCommand
        objcom = New OleDb.OleDbCommand(sqlstring, objcon)
        If Params IsNot Nothing Then
            ' OleDb binds parameters by position, so Params must follow the order of the ?
            ' placeholders in sqlstring.
            objcom.Parameters.AddRange(Params)
        End If
        Conecta()
        Try
            objcom.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message & Chr(13) & sqlstring)

        End Try
        Desconecta()
    End Sub

End Module
End Namespace
