' Keeps four tables of the JalleRo dataset (tabEmpresa, tabDepartamento, tabLocal and tabUP), each
' filled through its own table adapter when the form loads. Four import handlers share one
' pattern: pick a text file, ask for the fixed-width layout of code and description, cut each line
' into those two fields, pass them with a table name to clsParametro.Gravar, then refill that
' table. Edits made through the binding sources stay in the dataset until the save button pushes
' every table back through its adapter, and cancel simply reruns the load handler.
Imports System.IO
Namespace ZALTETOR
Public Class frmCadEmpresa
    Dim AcaoNovo As Boolean

    ''' <summary>
    ''' Fills all four tables before Limpar_tela, Habilitar_tela and Habilitar_botoes run, so those
    ''' calls act on a form already bound to freshly loaded data.
    ''' </summary>
    Private Sub frmCadEmpresa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TabEmpresaTableAdapter.Fill(Me.JalleRo.tabEmpresa)
        Me.TabDepartamentoTableAdapter.Fill(Me.JalleRo.tabDepartamento)
        Me.TabLocalTableAdapter.Fill(Me.JalleRo.tabLocal)
        Me.TabUPTableAdapter.Fill(Me.JalleRo.tabUP)

        Limpar_tela(Me)

        Habilitar_tela(Me, True)
        Habilitar_botoes(Me, False)
    End Sub

    Private Sub btnCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCan.Click
        ' Both arguments are Nothing because the load handler never reads sender or e; the result
        ' is the same full reload and screen reset as when the form opens.
        frmCadEmpresa_Load(Nothing, Nothing)
    End Sub

    Private Sub btnSai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSai.Click
        Me.Close()
    End Sub

    'importação dos registros da tabela tabUP
    Private Sub btImpUP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImpUP.Click
        ' Each of the four import handlers repeats this body and differs only in the table name
        ' passed to Gravar and the adapter refilled at the end.
        Dim linha, cod, descr, mensagem, nomeArquivo As String
        Dim pos1, cod2, pos2 As Integer
        Dim ArquivoLeitura As StreamReader

        ' One clsParametro instance serves every line of the file, and the Boolean returned by
        ' Gravar is the only per-line success signal this handler reads.
        Dim obj As New clsParametro

        OpenFileDialog1.Title = "Escolha um arquivo para abrir"
        OpenFileDialog1.Filter = "Text File (*.txt) | *.txt"
        OpenFileDialog1.AddExtension = True
        OpenFileDialog1.InitialDirectory = "C:\"
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        nomeArquivo = OpenFileDialog1.FileName
        ' A cancelled dialog ends the import; otherwise File.Exists on FileName decides whether
        ' to import.
        If File.Exists(nomeArquivo) = True Then
            ' The Finally block closes the reader even when a cancelled prompt leaves through Exit
            ' Sub inside the Try, or when Substring throws on a short line; with no Catch, such an
            ' exception still reaches the caller after the file is released.
            ArquivoLeitura = New StreamReader(nomeArquivo)
            Try
                linha = ArquivoLeitura.ReadLine
                mensagem = ""

                ' The first line is the example shown in the prompt and is also imported. A cancelled
                ' or non-numeric answer ends the import before any line is read.
                If Not Integer.TryParse(InputBox("Informe a posição inicial para o CÓDIGO." & Chr(13) & "Exemplo: " & linha), pos1) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a quantidade de caracter do CÓDIGO." & Chr(13) & "Exemplo: " & linha), cod2) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a posição inicial para a DESCRIÇÃO." & Chr(13) & "Exemplo: " & linha), pos2) Then Exit Sub

                ' VB string comparison treats Nothing as an empty string, so the loop stops at end
                ' of file and also at the first blank line, and lines after a blank one are never
                ' imported; an empty file skips the loop after the prompts.
                Do While linha <> Nothing

                    cod = linha.Substring(pos1, cod2)
                    descr = linha.Substring(pos2)

                    ' A False result does not stop the import; the raw line is appended after a
                    ' carriage return so all rejected lines are shown together in one message at
                    ' the end.
                    If obj.Gravar("UP", cod, descr) = False Then
                        mensagem = mensagem & Chr(13) & linha
                    End If


                    linha = ArquivoLeitura.ReadLine

                Loop

            Finally
                ArquivoLeitura.Close()
            End Try
            ' Reached only when the whole file was processed; an early Exit Sub or an exception
            ' skips both this report and the refill below.
            If mensagem.Equals("") = False Then
                MessageBox.Show(mensagem)
            End If

            ' Reloads tabUP through its adapter so the bound controls reflect the table as it
            ' stands after the import.
            Me.TabUPTableAdapter.Fill(Me.JalleRo.tabUP)
        Else

            MessageBox.Show("Arquivo não existe")
        End If
    End Sub

    ''' <summary>
    ''' Imports into the table named Local, following the UP import step for step: same dialog, same
    ''' three prompts with the first line as example, same cut of each line and the same list of
    ''' rejected lines.
    ''' </summary>
    Private Sub btImpLocal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImpLocal.Click
        Dim linha, cod, descr, mensagem, nomeArquivo As String
        Dim pos1, cod2, pos2 As Integer
        Dim ArquivoLeitura As StreamReader

        Dim obj As New clsParametro

        OpenFileDialog1.Title = "Escolha um arquivo para abrir"
        OpenFileDialog1.Filter = "Text File (*.txt) | *.txt"
        OpenFileDialog1.AddExtension = True
        OpenFileDialog1.InitialDirectory = "C:\"
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        nomeArquivo = OpenFileDialog1.FileName
        If File.Exists(nomeArquivo) = True Then
            ArquivoLeitura = New StreamReader(nomeArquivo)
            Try
                linha = ArquivoLeitura.ReadLine
                mensagem = ""

                If Not Integer.TryParse(InputBox("Informe a posição inicial para o CÓDIGO." & Chr(13) & "Exemplo: " & linha), pos1) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a quantidade de caracter do CÓDIGO." & Chr(13) & "Exemplo: " & linha), cod2) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a posição inicial para a DESCRIÇÃO." & Chr(13) & "Exemplo: " & linha), pos2) Then Exit Sub

                Do While linha <> Nothing

                    cod = linha.Substring(pos1, cod2)
                    descr = linha.Substring(pos2)

                    If obj.Gravar("Local", cod, descr) = False Then
                        mensagem = mensagem & Chr(13) & linha
                    End If


                    linha = ArquivoLeitura.ReadLine

                Loop

            Finally
                ArquivoLeitura.Close()
            End Try
            If mensagem.Equals("") = False Then
                MessageBox.Show(mensagem)
            End If

            ' Only tabLocal is reloaded here; the other three tables keep whatever the dataset
            ' already held, including edits not yet saved.
            Me.TabLocalTableAdapter.Fill(Me.JalleRo.tabLocal)
        Else

            MessageBox.Show("Arquivo não existe")
        End If
    End Sub

    'importação dos registros da tabela tabDepartamento
    Private Sub btImpDpto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImpDpto.Click
        Dim linha, cod, descr, mensagem, nomeArquivo As String
        Dim pos1, cod2, pos2 As Integer

        Dim ArquivoLeitura As StreamReader

        Dim obj As New clsParametro

        OpenFileDialog1.Title = "Escolha um arquivo para abrir"
        OpenFileDialog1.Filter = "Text File (*.txt) | *.txt"
        OpenFileDialog1.AddExtension = True
        OpenFileDialog1.InitialDirectory = "C:\"
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        nomeArquivo = OpenFileDialog1.FileName
        If File.Exists(nomeArquivo) = True Then
            ArquivoLeitura = New StreamReader(nomeArquivo)
            Try
                linha = ArquivoLeitura.ReadLine
                mensagem = ""

                If Not Integer.TryParse(InputBox("Informe a posição inicial para o CÓDIGO." & Chr(13) & "Exemplo: " & linha), pos1) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a quantidade de caracter do CÓDIGO." & Chr(13) & "Exemplo: " & linha), cod2) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a posição inicial para a DESCRIÇÃO." & Chr(13) & "Exemplo: " & linha), pos2) Then Exit Sub

                Do While linha <> Nothing

                    cod = linha.Substring(pos1, cod2)
                    descr = linha.Substring(pos2)

                    ' The layout typed into the prompts is asked once per file and applied to
                    ' every line, so all lines must share the same column positions.
                    If obj.Gravar("Departamento", cod, descr) = False Then
                        mensagem = mensagem & Chr(13) & linha
                    End If


                    linha = ArquivoLeitura.ReadLine

                Loop

            Finally
                ArquivoLeitura.Close()
            End Try
            If mensagem.Equals("") = False Then
                MessageBox.Show(mensagem)
            End If

            Me.TabDepartamentoTableAdapter.Fill(Me.JalleRo.tabDepartamento)
        Else

            MessageBox.Show("Arquivo não existe")
        End If
    End Sub

    ''' <summary>
    ''' Saves the tables one after another in the order empresa, UP, local, departamento, each
    ''' committed and reloaded before the next one starts.
    ''' </summary>
    Private Sub btnGra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGra.Click
        Try
            ' Validate makes the focused control commit its pending value, and EndEdit then pushes
            ' any row still being edited through the binding source into the table, so Update sees
            ' the latest changes.
            Me.Validate()
            Me.TabEmpresaBindingSource.EndEdit()
            ' Update sends the table's added, changed and deleted rows through the adapter, and
            ' the Fill that follows reloads the table from the database.
            Me.TabEmpresaTableAdapter.Update(Me.JalleRo.tabEmpresa)

            Me.TabEmpresaTableAdapter.Fill(Me.JalleRo.tabEmpresa)

            Me.TabUPBindingSource.EndEdit()
            Me.TabUPTableAdapter.Update(Me.JalleRo.tabUP)

            Me.TabUPTableAdapter.Fill(Me.JalleRo.tabUP)

            Me.TabLocalBindingSource.EndEdit()
            Me.TabLocalTableAdapter.Update(Me.JalleRo.tabLocal)

            Me.TabLocalTableAdapter.Fill(Me.JalleRo.tabLocal)

            Me.TabDepartamentoBindingSource.EndEdit()
            Me.TabDepartamentoTableAdapter.Update(Me.JalleRo.tabDepartamento)

            Me.TabDepartamentoTableAdapter.Fill(Me.JalleRo.tabDepartamento)

        Catch ex As Exception
            ' A failure at any step stops the remaining tables: tables saved before it stay saved,
            ' later ones keep their pending changes in the dataset, and a single generic message
            ' is shown without the exception's details.
            MessageBox.Show("Não foi possível salvar os dados nas tabelas de UP, Local ou Departamento")
        End Try

    End Sub

    'importação dos registros da tabela tabEmpresa
    Private Sub btImpEmp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImpEmp.Click
        Dim linha, cod, descr, mensagem, nomeArquivo As String
        Dim pos1, cod2, pos2 As Integer

        Dim ArquivoLeitura As StreamReader

        Dim obj As New clsParametro

        OpenFileDialog1.Title = "Escolha um arquivo para abrir"
        OpenFileDialog1.Filter = "Text File (*.txt) | *.txt"
        OpenFileDialog1.AddExtension = True
        OpenFileDialog1.InitialDirectory = "C:\"
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        nomeArquivo = OpenFileDialog1.FileName
        If File.Exists(nomeArquivo) = True Then
            ArquivoLeitura = New StreamReader(nomeArquivo)
            Try
                linha = ArquivoLeitura.ReadLine
                mensagem = ""

                If Not Integer.TryParse(InputBox("Informe a posição inicial para o CÓDIGO." & Chr(13) & "Exemplo: " & linha), pos1) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a quantidade de caracter do CÓDIGO." & Chr(13) & "Exemplo: " & linha), cod2) Then Exit Sub
                If Not Integer.TryParse(InputBox("Informe a posição inicial para a DESCRIÇÃO." & Chr(13) & "Exemplo: " & linha), pos2) Then Exit Sub

                Do While linha <> Nothing

                    cod = linha.Substring(pos1, cod2)
                    descr = linha.Substring(pos2)

                    ' The code and description cut from each line are stored under the table name
                    ' Empresa, and lines rejected by Gravar are collected for the report below.
                    If obj.Gravar("Empresa", cod, descr) = False Then
                        mensagem = mensagem & Chr(13) & linha
                    End If


                    linha = ArquivoLeitura.ReadLine

                Loop

            Finally
                ArquivoLeitura.Close()
            End Try
            If mensagem.Equals("") = False Then
                MessageBox.Show(mensagem)
            End If

            ' Reloads tabEmpresa through its adapter so the imported rows appear in its bound
            ' controls.
            Me.TabEmpresaTableAdapter.Fill(Me.JalleRo.tabEmpresa)
        Else

            MessageBox.Show("Arquivo não existe")
        End If
    End Sub
End Class
End Namespace
