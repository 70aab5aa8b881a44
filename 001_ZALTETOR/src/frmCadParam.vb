' Maintains six parameter tables of the JalleRo dataset. When the form loads, each TableAdapter
' fills its table, and the grids edit those tables in memory until the save button writes them
' back through the adapters. Six import buttons each read a text file line by line and cut a code
' and a description out of every line at positions the user gives. Each import hands the pair to
' clsParametro.Gravar under a table name, then refills the matching table. The handlers share only
' OpenFileDialog1 and the dataset; each import builds its own clsParametro and StreamReader.
Namespace ZALTETOR
Public Class frmCadParam

    ''' <summary>
    ''' Fills all six tables first, so every grid has its rows before the user can act.
    ''' </summary>
    Private Sub frmCadParam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TabPlanoTableAdapter.Fill(JalleRo.tabPlano)
        TabUFTableAdapter.Fill(JalleRo.tabUF)
        TabGrauParentescoTableAdapter.Fill(JalleRo.tabGrauParentesco)
        TabTipoContratacaoTableAdapter.Fill(JalleRo.tabTipoContratacao)
        TabTipoMovimentoTableAdapter.Fill(JalleRo.tabTipoMovimento)
        TabEstadoCivilTableAdapter.Fill(JalleRo.tabEstadoCivil)

        ' Habilitar_botoes is called with Me and False only after every table has been filled.
        Call Habilitar_botoes(Me, False)

    End Sub

    ''' <summary>
    ''' Imports a text file into EstadoCivil through Gravar; the five other import handlers repeat
    ''' these steps with a different table name and adapter.
    ''' </summary>
    Private Sub btImpEstCivil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImpEstCivil.Click
        Dim strCodigo As String, strDescricao As String, sr As System.IO.StreamReader
        Dim intCodigo As Integer, intDescricao As Integer, tamanho As Integer
        Dim StrLinha As String, StrMensagemErro As String, strArquivo As String
        ' A new clsParametro is made on each click, and nothing from it outlives the handler.
        Dim Sistema As New clsParametro
        OpenFileDialog1.Title = "Escolha um arquivo para abrir"
        OpenFileDialog1.Filter = "Text File (*.txt) | *.txt"
        OpenFileDialog1.AddExtension = True
        OpenFileDialog1.InitialDirectory = "C:\"
        ' A cancelled dialog ends the import; otherwise File.Exists decides whether it runs.
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        strArquivo = OpenFileDialog1.FileName()
        ' When the chosen file does not exist, nothing is read and the table is not refilled; only
        ' the message at the Else branch appears.
        If System.IO.File.Exists(strArquivo) Then
            sr = New System.IO.StreamReader(strArquivo)
            Try
                ' The first line is read before the prompts so it can be shown in them as a
                ' sample, and it is also the first line imported. On an empty file it is Nothing,
                ' the prompts show no sample and the loop never runs.
                StrLinha = sr.ReadLine()
                StrMensagemErro = ""
                ' Positions are zero-based, as Substring expects. Example: with the line "01 Casado",
                ' code start 0, length 2 and description start 3 give "01" and "Casado". A blank,
                ' cancelled or non-numeric answer ends the import before any row is written.
                If Not Integer.TryParse(InputBox("Informe a posição inicial para o CÓDIGO." & Chr(13) & "Exemplo: " & StrLinha), intCodigo) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a quantidade de caracter do CÓDIGO." & Chr(13) & "Exemplo: " & StrLinha), tamanho) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a posição inicial para a DESCRIÇÃO." & Chr(13) & "Exemplo: " & StrLinha), intDescricao) Then Exit Sub
                ' VB compares a Nothing string as equal to the empty string, so the loop ends at
                ' end of file and also at the first empty line; any lines after a blank one are
                ' not read.
                While StrLinha <> Nothing
                    'Le o arquivo enquanto nao chegar ao final
                    strCodigo = StrLinha.Substring(intCodigo, tamanho)
                    ' The description runs from its start to the end of the line, trailing spaces
                    ' included. If a line is shorter than either position, Substring throws; the
                    ' Finally still closes the reader, but the error report and the refill are
                    ' skipped.
                    strDescricao = StrLinha.Substring(intDescricao)
                    ' Gravar returns False for a row it did not store; the whole source line is
                    ' kept for the report and the import goes on with the next line.
                    If Not Sistema.Gravar("EstadoCivil", strCodigo, strDescricao) Then
                        StrMensagemErro = StrMensagemErro & Chr(13) & StrLinha
                    End If
                    StrLinha = sr.ReadLine()
                End While
            Finally
                ' This also runs when an Exit Sub from one of the prompts leaves the Try, so the
                ' file is closed on every path out.
                sr.Close()
            End Try
            ' Failed lines are shown in one box after the file is closed. Each line is prefixed by
            ' Chr(13), so two failures A and B give Chr(13) & A & Chr(13) & B, with a leading line
            ' break.
            If Not StrMensagemErro.Equals("") Then
                MessageBox.Show(StrMensagemErro)
            End If
            ' Reloads the table from its adapter after the import, whether or not any line failed.
            TabEstadoCivilTableAdapter.Fill(JalleRo.tabEstadoCivil)
        Else
            MessageBox.Show("Arquivo não existe")
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the EstadoCivil import, writing under GrauParentesco and refilling
    ''' tabGrauParentesco.
    ''' </summary>
    Private Sub btImpParent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImpParent.Click
        Dim strCodigo As String, strDescricao As String, sr As System.IO.StreamReader
        Dim intCodigo As Integer, intDescricao As Integer, tamanho As Integer
        Dim StrLinha As String, StrMensagemErro As String, strArquivo As String
        Dim Sistema As New clsParametro
        OpenFileDialog1.Title = "Escolha um arquivo para abrir"
        OpenFileDialog1.Filter = "Text File (*.txt) | *.txt"
        OpenFileDialog1.AddExtension = True
        OpenFileDialog1.InitialDirectory = "C:\"
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        strArquivo = OpenFileDialog1.FileName()
        If System.IO.File.Exists(strArquivo) Then
            sr = New System.IO.StreamReader(strArquivo)
            Try
                StrLinha = sr.ReadLine()
                StrMensagemErro = ""
                ' The three numbers are asked for once and applied to every line, so the cuts line
                ' up only when the file is fixed-width.
                If Not Integer.TryParse(InputBox("Informe a posição inicial para o CÓDIGO." & Chr(13) & "Exemplo: " & StrLinha), intCodigo) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a quantidade de caracter do CÓDIGO." & Chr(13) & "Exemplo: " & StrLinha), tamanho) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a posição inicial para a DESCRIÇÃO." & Chr(13) & "Exemplo: " & StrLinha), intDescricao) Then Exit Sub
                While StrLinha <> Nothing
                    'Le o arquivo enquanto nao chegar ao final
                    strCodigo = StrLinha.Substring(intCodigo, tamanho)
                    strDescricao = StrLinha.Substring(intDescricao)
                    ' The table name is the only argument to Gravar that differs between the
                    ' import handlers.
                    If Not Sistema.Gravar("GrauParentesco", strCodigo, strDescricao) Then
                        StrMensagemErro = StrMensagemErro & Chr(13) & StrLinha
                    End If
                    StrLinha = sr.ReadLine()
                End While
            Finally
                sr.Close()
            End Try
            If Not StrMensagemErro.Equals("") Then
                MessageBox.Show(StrMensagemErro)
            End If
            TabGrauParentescoTableAdapter.Fill(JalleRo.tabGrauParentesco)
        Else
            MessageBox.Show("Arquivo não existe")
        End If
    End Sub

    ''' <summary>
    ''' Imports TipoMovimento rows with the same prompts, cuts and failure report as the other
    ''' code-and-description imports.
    ''' </summary>
    Private Sub btImpTpMov_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImpTpMov.Click
        Dim strCodigo As String, strDescricao As String, sr As System.IO.StreamReader
        Dim intCodigo As Integer, intDescricao As Integer, tamanho As Integer
        Dim StrLinha As String, StrMensagemErro As String, strArquivo As String
        Dim Sistema As New clsParametro
        OpenFileDialog1.Title = "Escolha um arquivo para abrir"
        OpenFileDialog1.Filter = "Text File (*.txt) | *.txt"
        OpenFileDialog1.AddExtension = True
        OpenFileDialog1.InitialDirectory = "C:\"
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        strArquivo = OpenFileDialog1.FileName()
        If System.IO.File.Exists(strArquivo) Then
            sr = New System.IO.StreamReader(strArquivo)
            Try
                StrLinha = sr.ReadLine()
                StrMensagemErro = ""
                If Not Integer.TryParse(InputBox("Informe a posição inicial para o CÓDIGO." & Chr(13) & "Exemplo: " & StrLinha), intCodigo) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a quantidade de caracter do CÓDIGO." & Chr(13) & "Exemplo: " & StrLinha), tamanho) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a posição inicial para a DESCRIÇÃO." & Chr(13) & "Exemplo: " & StrLinha), intDescricao) Then Exit Sub
                While StrLinha <> Nothing
                    'Le o arquivo enquanto nao chegar ao final
                    strCodigo = StrLinha.Substring(intCodigo, tamanho)
                    strDescricao = StrLinha.Substring(intDescricao)
                    If Not Sistema.Gravar("TipoMovimento", strCodigo, strDescricao) Then
                        StrMensagemErro = StrMensagemErro & Chr(13) & StrLinha
                    End If
                    StrLinha = sr.ReadLine()
                End While
            Finally
                sr.Close()
            End Try
            If Not StrMensagemErro.Equals("") Then
                MessageBox.Show(StrMensagemErro)
            End If
            ' MessageBox.Show blocks until the user closes it, so this refill runs only after the
            ' failure list has been dismissed.
            TabTipoMovimentoTableAdapter.Fill(JalleRo.tabTipoMovimento)
        Else
            MessageBox.Show("Arquivo não existe")
        End If
    End Sub

    ''' <summary>
    ''' Imports UF rows. Unlike the other imports, the code length is fixed rather than asked for,
    ''' so there are two prompts instead of three.
    ''' </summary>
    Private Sub btImpUF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImpUF.Click
        Dim strUF As String, strEstado As String, sr As System.IO.StreamReader
        Dim intUF As Integer, intEstado As Integer, tamanho As Integer
        Dim StrLinha As String, StrMensagemErro As String, strArquivo As String
        Dim Sistema As New clsParametro
        OpenFileDialog1.Title = "Escolha um arquivo para abrir"
        OpenFileDialog1.Filter = "Text File (*.txt) | *.txt"
        OpenFileDialog1.AddExtension = True
        OpenFileDialog1.InitialDirectory = "C:\"
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        strArquivo = OpenFileDialog1.FileName()
        If System.IO.File.Exists(strArquivo) Then
            sr = New System.IO.StreamReader(strArquivo)
            Try
                StrLinha = sr.ReadLine()
                StrMensagemErro = ""
                If Not Integer.TryParse(InputBox("Informe a posição inicial para a UF." & Chr(13) & "Exemplo: " & StrLinha), intUF) Then Exit Sub
                ' The length is fixed at 2. Example: with the line "SP Sao Paulo", a UF start of 0
                ' and a state start of 3 give "SP" and "Sao Paulo".
                tamanho = 2
                If Not Integer.TryParse(InputBox("Informe a posição inicial para o nome do ESTADO." & Chr(13) & "Exemplo: " & StrLinha), intEstado) Then Exit Sub
                While StrLinha <> Nothing
                    'Le o arquivo enquanto nao chegar ao final
                    strUF = StrLinha.Substring(intUF, tamanho)
                    ' strUF always has exactly two characters, or Substring throws; the state name
                    ' takes the rest of the line from its start.
                    strEstado = StrLinha.Substring(intEstado)
                    If Not Sistema.Gravar("UF", strUF, strEstado) Then
                        StrMensagemErro = StrMensagemErro & Chr(13) & StrLinha
                    End If
                    StrLinha = sr.ReadLine()
                End While
            Finally
                sr.Close()
            End Try
            If Not StrMensagemErro.Equals("") Then
                MessageBox.Show(StrMensagemErro)
            End If
            ' Reloads tabUF so the grid is read again after the import.
            TabUFTableAdapter.Fill(JalleRo.tabUF)

        Else
            MessageBox.Show("Arquivo não existe")
        End If
    End Sub

    ''' <summary>
    ''' Imports TipoContratacao rows through the shared prompt-and-cut flow, writing under
    ''' TipoContratacao.
    ''' </summary>
    Private Sub btImpTpContr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImpTpContr.Click
        Dim strCodigo As String, strDescricao As String, sr As System.IO.StreamReader
        Dim intCodigo As Integer, intDescricao As Integer, tamanho As Integer
        Dim StrLinha As String, StrMensagemErro As String, strArquivo As String
        Dim Sistema As New clsParametro
        OpenFileDialog1.Title = "Escolha um arquivo para abrir"
        OpenFileDialog1.Filter = "Text File (*.txt) | *.txt"
        OpenFileDialog1.AddExtension = True
        OpenFileDialog1.InitialDirectory = "C:\"
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        strArquivo = OpenFileDialog1.FileName()
        If System.IO.File.Exists(strArquivo) Then
            sr = New System.IO.StreamReader(strArquivo)
            Try
                StrLinha = sr.ReadLine()
                StrMensagemErro = ""
                ' TryParse accepts negative numbers; a negative start or length passes the prompt
                ' but makes Substring throw on the first line.
                If Not Integer.TryParse(InputBox("Informe a posição inicial para o CÓDIGO." & Chr(13) & "Exemplo: " & StrLinha), intCodigo) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a quantidade de caracter do CÓDIGO." & Chr(13) & "Exemplo: " & StrLinha), tamanho) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a posição inicial para a DESCRIÇÃO." & Chr(13) & "Exemplo: " & StrLinha), intDescricao) Then Exit Sub
                While StrLinha <> Nothing
                    'Le o arquivo enquanto nao chegar ao final
                    strCodigo = StrLinha.Substring(intCodigo, tamanho)
                    strDescricao = StrLinha.Substring(intDescricao)
                    If Not Sistema.Gravar("TipoContratacao", strCodigo, strDescricao) Then
                        StrMensagemErro = StrMensagemErro & Chr(13) & StrLinha
                    End If
                    StrLinha = sr.ReadLine()
                End While
            Finally
                sr.Close()
            End Try
            If Not StrMensagemErro.Equals("") Then
                MessageBox.Show(StrMensagemErro)
            End If
            ' Refills only tabTipoContratacao; the other five tables keep what they held.
            TabTipoContratacaoTableAdapter.Fill(JalleRo.tabTipoContratacao)
        Else
            MessageBox.Show("Arquivo não existe")
        End If
    End Sub

    ''' <summary>
    ''' Imports Plano rows with the same steps and failure report as the other imports.
    ''' </summary>
    Private Sub btImpPlano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImpPlano.Click
        Dim strCodigo As String, strDescricao As String, sr As System.IO.StreamReader
        Dim intCodigo As Integer, intDescricao As Integer, tamanho As Integer
        Dim StrLinha As String, StrMensagemErro As String, strArquivo As String
        Dim Sistema As New clsParametro
        OpenFileDialog1.Title = "Escolha um arquivo para abrir"
        OpenFileDialog1.Filter = "Text File (*.txt) | *.txt"
        OpenFileDialog1.AddExtension = True
        OpenFileDialog1.InitialDirectory = "C:\"
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        strArquivo = OpenFileDialog1.FileName()
        If System.IO.File.Exists(strArquivo) Then
            sr = New System.IO.StreamReader(strArquivo)
            Try
                StrLinha = sr.ReadLine()
                StrMensagemErro = ""
                If Not Integer.TryParse(InputBox("Informe a posição inicial para o CÓDIGO." & Chr(13) & "Exemplo: " & StrLinha), intCodigo) Then Exit Sub
                ' A length of 0 is accepted and gives an empty code for every line.
                If Not Integer.TryParse(InputBox("Informe a quantidade de caracter do CÓDIGO." & Chr(13) & "Exemplo: " & StrLinha), tamanho) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a posição inicial para a DESCRIÇÃO." & Chr(13) & "Exemplo: " & StrLinha), intDescricao) Then Exit Sub
                While StrLinha <> Nothing
                    'Le o arquivo enquanto nao chegar ao final
                    strCodigo = StrLinha.Substring(intCodigo, tamanho)
                    ' The code and description ranges may overlap. For example, code start 0,
                    ' length 4 and description start 2 on "ABCDEF" give "ABCD" and "CDEF".
                    strDescricao = StrLinha.Substring(intDescricao)
                    If Not Sistema.Gravar("Plano", strCodigo, strDescricao) Then
                        StrMensagemErro = StrMensagemErro & Chr(13) & StrLinha
                    End If
                    StrLinha = sr.ReadLine()
                End While
            Finally
                sr.Close()
            End Try
            If Not StrMensagemErro.Equals("") Then
                MessageBox.Show(StrMensagemErro)
            End If
            ' Reloads tabPlano after the import.
            TabPlanoTableAdapter.Fill(JalleRo.tabPlano)
        Else
            MessageBox.Show("Arquivo não existe")
        End If
    End Sub

    ''' <summary>
    ''' Closes the form without saving; grid edits not yet sent by the save button are not written
    ''' by this handler.
    ''' </summary>
    Private Sub btnSai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSai.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves all six tables in a fixed order: UF, Plano, EstadoCivil, TipoContratacao,
    ''' TipoMovimento, GrauParentesco.
    ''' </summary>
    Private Sub btnGra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGra.Click
        Try
            ' Validate pushes the value still in the focused control into its bound row before any
            ' EndEdit runs.
            Me.Validate()

            ' EndEdit commits the row being edited in the binding source so that Update sees it.
            ' Update then sends inserted, changed and deleted rows, and Fill reloads the table
            ' from the database.
            Me.TabUFBindingSource.EndEdit()
            Me.TabUFTableAdapter.Update(Me.JalleRo.tabUF)
            Me.TabUFTableAdapter.Fill(Me.JalleRo.tabUF)

            ' Each table is saved and reloaded on its own, with no transaction across them, so if
            ' a later table throws, the earlier ones stay saved.
            Me.TabPlanoBindingSource.EndEdit()
            Me.TabPlanoTableAdapter.Update(Me.JalleRo.tabPlano)
            Me.TabPlanoTableAdapter.Fill(Me.JalleRo.tabPlano)

            Me.TabEstadoCivilBindingSource.EndEdit()
            Me.TabEstadoCivilTableAdapter.Update(Me.JalleRo.tabEstadoCivil)
            Me.TabEstadoCivilTableAdapter.Fill(Me.JalleRo.tabEstadoCivil)

            Me.TabTipoContratacaoBindingSource.EndEdit()
            Me.TabTipoContratacaoTableAdapter.Update(Me.JalleRo.tabTipoContratacao)
            Me.TabTipoContratacaoTableAdapter.Fill(Me.JalleRo.tabTipoContratacao)

            Me.TabTipoMovimentoBindingSource.EndEdit()
            Me.TabTipoMovimentoTableAdapter.Update(Me.JalleRo.tabTipoMovimento)
            Me.TabTipoMovimentoTableAdapter.Fill(Me.JalleRo.tabTipoMovimento)

            Me.TabGrauParentescoBindingSource.EndEdit()
            Me.TabGrauParentescoTableAdapter.Update(Me.JalleRo.tabGrauParentesco)
            Me.TabGrauParentescoTableAdapter.Fill(Me.JalleRo.tabGrauParentesco)

        Catch ex As Exception
            ' The exception text is not shown, and the message does not say which table failed.
            ' Tables after the failing one are neither updated nor refilled.
            MessageBox.Show("Não foi possível salvar os dados nas tabelas de parâmetros")
        End Try
    End Sub

End Class
End Namespace
