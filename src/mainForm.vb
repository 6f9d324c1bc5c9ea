''' <summary>
''' Lets the user pick a folder, narrow its files by extension and by a piece of their name, and
''' rename the matching files to a chosen name plus a zero-padded running number. procurarFicheiros
''' scans the folder into ficheirosOriginais and the extension combo. popular_lista_original filters
''' that list into the preview, and it runs again whenever the filter text or the extension changes.
''' iniciarbtn_Click reads the folder again, applies the same filters and hands each match to
''' renomear, and both share the adiados dictionary for names still held by another file. After the
''' pass the form rescans the folder so the preview shows the new names.
''' </summary>
Public Class mainForm
#Region "Configuração incial"
    ''' <summary>
    ''' Holds the bare file names from the last scan, in the order GetFiles returned them. The
    ''' preview is rebuilt only from this list, not from the disk, so it goes stale until the next
    ''' scan.
    ''' </summary>
    Private ficheirosOriginais As New ArrayList
    Public Sub New()
        '  This call is required by the Windows Form Designer.
        InitializeComponent()
        '  Add any initialization after the InitializeComponent() call.
    End Sub
#End Region
    ''' <summary>
    ''' End stops the process at once, without raising the form's closing events.
    ''' </summary>
    Private Sub Sairbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sairbtn.Click
        End
    End Sub
    Private Sub abrirdirec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles abrirdirec.Click
        procurarFicheiros(True)
    End Sub
    ''' <summary>
    ''' With abrir left False the folder is scanned again without a dialog, as after a rename pass.
    ''' The dialog's result is not checked, so whatever path it holds afterwards is what gets
    ''' scanned.
    ''' </summary>
    Private Sub procurarFicheiros(Optional ByVal abrir = False)
        If abrir = True Then
            FolderBrowserDialog1.ShowDialog()
        End If
        ' An empty path means no folder has been chosen yet, and then nothing is cleared or
        ' scanned.
        If FolderBrowserDialog1.SelectedPath.Trim <> String.Empty Then
            Cursor.Current = Cursors.AppStarting
            CombDeExt.Items.Clear()
            CombDeExt.Items.Add("Todos")
            arquivosoriginaislist.Items.Clear()
            dirtxt.Text = FolderBrowserDialog1.SelectedPath
            ficheirosOriginais.Clear()
            ' Only files directly in the folder are returned; subfolders are not searched.
            Dim arquivos As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(FolderBrowserDialog1.SelectedPath)
            For Each arquivostr As String In arquivos
                Dim arquivo As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(arquivostr)
                ficheirosOriginais.Add(arquivo.Name)
                ' Items.Contains compares strings exactly, so ".JPG" and ".jpg" become two
                ' separate entries. A file with no extension adds an empty entry.
                If CombDeExt.Items.Contains(arquivo.Extension) = False Then
                    CombDeExt.Items.Add(arquivo.Extension)
                End If
            Next
            ' This counts every file in the folder. numeroArquivosSelecionados counts only those
            ' left after filtering.
            NumeroLabel.Text = arquivos.Count.ToString
            CombDeExt.SelectedItem = "Todos"
            popular_lista_original()
        End If
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub popular_lista_original()
        Cursor.Current = Cursors.WaitCursor
        arquivosoriginaislist.Items.Clear()
        ' ver todos os arquivos
        For Each ficheiro As Object In ficheirosOriginais
            Dim ficheiroString As String = ficheiro.ToString()
            ' For "relatorio.v2.txt" the name test uses "relatorio". For a name like ".gitignore"
            ' the first part is empty, so such files drop out whenever filter text is set.
            Dim name_ext As String() = ficheiroString.Split(".")
            'conforta o compobox para adicionar filtro
            If CombDeExt.SelectedItem = "Todos" Then
                If TextBox1.Text.Trim <> String.Empty Then
                    If name_ext(0).ToLower.Contains(TextBox1.Text.ToLower) Then
                        arquivosoriginaislist.Items.Add(ficheiro)
                        ' ou filtra por extensão
                    End If
                Else
                    arquivosoriginaislist.Items.Add(ficheiro)
                End If
            Else
                ' If the empty extension entry is selected, "".Contains("") is true for every
                ' file, so every file is listed.
                Dim extensao As String = IO.Path.GetExtension(ficheiroString)
                If extensao.Contains(CombDeExt.SelectedItem) Then
                    If TextBox1.Text.Trim <> String.Empty Then
                        If name_ext(0).ToLower.Contains(TextBox1.Text.ToLower) Then
                            arquivosoriginaislist.Items.Add(ficheiro)
                        End If
                    Else
                        arquivosoriginaislist.Items.Add(ficheiro)
                    End If
                End If
            End If
        Next
        ' iniciarbtn_Click reads this count back to choose the width of the number.
        numeroArquivosSelecionados.Text = arquivosoriginaislist.Items.Count.ToString
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub iniciarbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iniciarbtn.Click
        Cursor.Current = Cursors.WaitCursor
        Dim indice As Decimal = indicetxt.Value
        ' With 12 files listed zero is 2, so a start of 7 gives "07". With 120 files it is 3,
        ' giving "007". Above 99999 zero stays 0, and PadLeft(0) leaves the number unpadded. Wider
        ' numbers are never cut, so starting at 95 with 12 files gives "95" up to "106".
        Dim num_ficheiros As Double = Val(numeroArquivosSelecionados.Text)
        Dim zero As Integer
        Dim indiceFormatado As String
        If num_ficheiros <= 9 Then
            zero = 1
        ElseIf num_ficheiros >= 10 And num_ficheiros <= 99 Then
            zero = 2
        ElseIf num_ficheiros >= 100 And num_ficheiros <= 999 Then
            zero = 3
        ElseIf num_ficheiros >= 1000 And num_ficheiros <= 9999 Then
            zero = 4
        ElseIf num_ficheiros >= 10000 And num_ficheiros <= 99999 Then
            zero = 5
        End If
        ' Maps the temporary full path of each deferred file to the bare name it still has to
        ' receive. renomear fills it and the loop after the pass empties it onto the disk.
        Dim adiados As New Dictionary(Of String, String)
        KryptonListBox1.Items.Clear()
        Try
            ' These checks run after the log has been cleared. Exit Sub also skips the rescan and
            ' the summary message at the end.
            If FolderBrowserDialog1.SelectedPath.Trim = String.Empty Then
                MsgBox("Por favor selecçiona um directorio!", MsgBoxStyle.Exclamation, "Directorio não encontrado")
                Exit Sub
            ElseIf Nometxt.Text.Trim = String.Empty Then
                MsgBox("Define um nome para os ficheiros!", MsgBoxStyle.Exclamation, "Erro: Sem nome definido!")
                Nometxt.Text = "Insere um nome"
                Nometxt.Focus()
                Exit Sub
            Else
                ' Each of the three branches repeats the preview's filter, so the files renamed
                ' are the ones shown, provided the folder has not changed since it was listed.
                If CombDeExt.SelectedItem.ToString = "Todos" Then
                    If TextBox1.Text.Trim = String.Empty Then
                        Dim mensagem As String
                        Dim ficheiros As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(FolderBrowserDialog1.SelectedPath)
                        For Each ficheiroString As String In ficheiros
                            Dim ficheiro As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(ficheiroString)
                            Dim originalName As String = ficheiro.Name
                            Dim extensao = ficheiro.Extension
                            ' Starting at 1 with 12 files gives "01" to "12". indice grows by one only
                            ' when a file is actually renamed.
                            indiceFormatado = indice.ToString.PadLeft(zero, "0")
                            If checkSeparador.Checked = True Then
                                ' RenameFile takes only the new file name, so the file stays in
                                ' its folder. A name that another file still holds is given at the
                                ' end of the pass. If a rename throws, the catch below ends the
                                ' whole pass. Files renamed before that point keep their new names,
                                ' and those still waiting for theirs keep a name starting with "~".
                                renomear(adiados, ficheiroString, Nometxt.Text & TextBox2.Text & indiceFormatado & extensao)
                                mensagem = "O arquivo " & originalName & "     foi renomeado para     " & Nometxt.Text & TextBox2.Text & indiceFormatado & extensao
                            Else
                                renomear(adiados, ficheiroString, Nometxt.Text & indiceFormatado & extensao)
                                mensagem = "O arquivo " & originalName & "     foi renomeado para     " & Nometxt.Text & indiceFormatado & extensao
                            End If
                            indice += 1
                            KryptonListBox1.Items.Add(mensagem)
                        Next
                    Else
                        Dim mensagem As String
                        Dim ficheiros As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(FolderBrowserDialog1.SelectedPath)
                        For Each ficheiroString As String In ficheiros
                            Dim ficheiro As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(ficheiroString)
                            ' Like the listing, this matches only the text before the first dot.
                            If ficheiro.Name.Split(".")(0).ToLower.Contains(TextBox1.Text.ToLower) Then
                                Dim originalName As String = ficheiro.Name
                                Dim extensao = ficheiro.Extension
                                indiceFormatado = indice.ToString.PadLeft(zero, "0")
                                If checkSeparador.Checked = True Then
                                    renomear(adiados, ficheiroString, Nometxt.Text & TextBox2.Text & indiceFormatado & extensao)
                                    mensagem = "O arquivo " & originalName & "     foi renomeado para     " & Nometxt.Text & TextBox2.Text & indiceFormatado & extensao
                                Else
                                    renomear(adiados, ficheiroString, Nometxt.Text & indiceFormatado & extensao)
                                    mensagem = "O arquivo " & originalName & "     foi renomeado para     " & Nometxt.Text & indiceFormatado & extensao
                                End If
                                indice += 1
                                KryptonListBox1.Items.Add(mensagem)
                            End If
                        Next
                    End If
                Else
                    Dim mensagem As String
                    Dim ficheiros As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(FolderBrowserDialog1.SelectedPath)
                    For Each ficheiroString As String In ficheiros
                        Dim ficheiro As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(ficheiroString)
                        ' Like the listing, Contains lets ".htm" also match ".html".
                        If ficheiro.Extension.Contains(CombDeExt.SelectedItem.ToString) Then
                            If TextBox1.Text.Trim = String.Empty Then
                                Dim originalName As String = ficheiro.Name
                                indiceFormatado = indice.ToString.PadLeft(zero, "0")
                                Dim extensao = ficheiro.Extension
                                If checkSeparador.Checked = True Then
                                    renomear(adiados, ficheiroString, Nometxt.Text & TextBox2.Text & indiceFormatado & extensao)
                                    mensagem = "O arquivo " & originalName & "     foi renomeado para     " & Nometxt.Text & TextBox2.Text & indiceFormatado & extensao
                                Else
                                    renomear(adiados, ficheiroString, Nometxt.Text & indiceFormatado & extensao)
                                    mensagem = "O arquivo " & originalName & "     foi renomeado para     " & Nometxt.Text & indiceFormatado & extensao
                                End If
                                indice += 1
                                KryptonListBox1.Items.Add(mensagem)
                            Else
                                If ficheiro.Name.Split(".")(0).ToLower.Contains(TextBox1.Text.ToLower) Then
                                    Dim originalName As String = ficheiro.Name
                                    indiceFormatado = indice.ToString.PadLeft(zero, "0")
                                    Dim extensao = ficheiro.Extension
                                    If checkSeparador.Checked = True Then
                                        renomear(adiados, ficheiroString, Nometxt.Text & TextBox2.Text & indiceFormatado & extensao)
                                        mensagem = "O arquivo " & originalName & "      foi renomeado para     " & Nometxt.Text & TextBox2.Text & indiceFormatado & extensao
                                    Else
                                        renomear(adiados, ficheiroString, Nometxt.Text & indiceFormatado & extensao)
                                        mensagem = "O arquivo " & originalName & "     foi renomeado para     " & Nometxt.Text & indiceFormatado & extensao
                                    End If
                                    indice += 1
                                    KryptonListBox1.Items.Add(mensagem)
                                End If
                            End If
                        End If
                    Next
                End If
                ' Example: a folder holds x.jpg and y1.jpg, the name is "y" and the start is 1.
                ' x.jpg wants y1.jpg, which exists, so it becomes ~x.jpg and is deferred. y1.jpg
                ' then becomes y2.jpg. This loop finally renames ~x.jpg to y1.jpg.
                For Each adiado As KeyValuePair(Of String, String) In adiados
                    My.Computer.FileSystem.RenameFile(adiado.Key, adiado.Value)
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Cursor.Current = Cursors.Default
        procurarFicheiros()
        ' The count is of log lines. A line is added only after a file's rename, or its move to a
        ' temporary name, has gone through.
        MsgBox("Foram Renomeados " & KryptonListBox1.Items.Count.ToString & " arquivos!", MsgBoxStyle.Information, "Auto Renomeador de Arquivos")
    End Sub
    ''' <summary>
    ''' Renames a file of the pass. Where another file still holds the new name, the file takes a
    ''' temporary name and goes into adiados, to get the new name once the pass has freed it.
    ''' </summary>
    Private Sub renomear(ByVal adiados As Dictionary(Of String, String), ByVal ficheiro As String, ByVal novoNome As String)
        ' The new name is checked against the file's own folder, because RenameFile keeps the file
        ' there.
        Dim pasta As String = IO.Path.GetDirectoryName(ficheiro)
        ' A file that already has its target name also takes this path. For foto01.jpg it goes to
        ' ~foto01.jpg and gets foto01.jpg back in the final loop.
        If My.Computer.FileSystem.FileExists(IO.Path.Combine(pasta, novoNome)) Then
            Dim temporario As String = "~" & IO.Path.GetFileName(ficheiro)
            My.Computer.FileSystem.RenameFile(ficheiro, temporario)
            ' The key is a full path and the value a bare name, matching what RenameFile expects
            ' in the final loop.
            adiados.Add(IO.Path.Combine(pasta, temporario), novoNome)
        Else
            My.Computer.FileSystem.RenameFile(ficheiro, novoNome)
        End If
    End Sub
    ''' <summary>
    ''' Process.Start hands the web address to the shell, which opens it with the default handler.
    ''' </summary>
    Private Sub KryptonLinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel1.LinkClicked
        Process.Start("http://www.portal.example/")
    End Sub
    Private Sub KryptonLinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel2.LinkClicked
        Process.Start("http://www.portal.example/forum/index.php?/index")
    End Sub
    ''' <summary>
    ''' The preview is refiltered on every keystroke, but only against the names in memory.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        popular_lista_original()
    End Sub
    Private Sub CombDeExt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CombDeExt.SelectedIndexChanged
        popular_lista_original()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' The label previews the separator in parentheses so that spaces in it are visible.
        KryptonLabel4.Text = "( " & TextBox2.Text & " )"
    End Sub

    Private Sub mainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Shows the separator's starting text before any edit.
        KryptonLabel4.Text = "( " & TextBox2.Text & " )"
    End Sub
End Class
