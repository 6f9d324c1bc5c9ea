''' <summary>Drives the main window as a user does, on a temporary folder of files that each test makes.</summary>
Public Class MainFormTests
    Implements IDisposable

    ''' <summary>Hands out the main form as the program's start creates it.</summary>
    Private Class Start
        Inherits Auto_indexador_de_ficheiros.My.MyApplication
        ''' <summary>
        ''' OnCreateMainForm sets the application's MainForm the same way the program's start does,
        ''' so the form comes with the designer's setup and resources and not from a bare New
        ''' mainForm.
        ''' </summary>
        Public Function CreateMainForm() As mainForm
            OnCreateMainForm()
            Return CType(MainForm, mainForm)
        End Function
    End Class

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test and disposes it afterwards, so every
    ''' test gets its own empty folder under the temp path and its own form.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As mainForm = New Start().CreateMainForm()

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' Showing the form runs its Load handling and creates its window before any test clicks or
        ' reads its controls.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        ' The recursive delete also removes whatever the renames left in the folder.
        Directory.Delete(folder, True)
    End Sub

    Private Sub MakeFiles(ParamArray names As String())
        For Each name As String In names
            ' Each file holds its own name as text, which only serves to make the file exist.
            File.WriteAllText(Path.Combine(folder, name), name)
        Next
    End Sub

    Private Shared Function Sorted(ByVal names As IEnumerable) As String()
        Return names.Cast(Of String)().OrderBy(Function(n) n, StringComparer.Ordinal).ToArray()
    End Function

    Private Function FilesOnDisk() As String()
        ' Only bare names are kept, so they compare directly with the names the form lists.
        Return Sorted(Directory.GetFiles(folder).Select(Function(f) Path.GetFileName(f)))
    End Function

    Private Function Listed() As String()
        Return Sorted(form.arquivosoriginaislist.Items)
    End Function

    ''' <summary>Runs a click that opens modal dialogs, closes each one as it shows and returns their titles.</summary>
    Private Shared Function Dismissing(ByVal click As Action) As List(Of String)
        Dim titles As New List(Of String)
        ' The timer ticks on the UI thread while a modal window runs its own message loop. That
        ' lets it close each modal window even though click has not returned yet.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       ' ToList takes a copy first, because closing a dialog
                                       ' changes Application.OpenForms while it is being walked.
                                       For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                           titles.Add(dialog.Text)
                                           dialog.Close()
                                       Next
                                   End Sub
            timer.Start()
            click()
        End Using
        ' If the click opens no modal window, the list is empty. Otherwise it holds the titles in
        ' the order the windows were closed.
        Return titles
    End Function

    ''' <summary>Chooses the folder through "Abrir": the dialog is cancelled, so the folder set before is scanned.</summary>
    Private Function ChooseFolder() As List(Of String)
        ' The path is set before the click, because the form scans SelectedPath even when the
        ' dialog closes without confirmation.
        form.FolderBrowserDialog1.SelectedPath = folder
        Return Dismissing(AddressOf form.abrirdirec.PerformClick)
    End Function

    <Fact>
    Public Sub StartOpensTheWindowWithItsResourcesAndSeparatorPreview()
        Assert.Equal("Auto Renomeador de Arquivos", form.Text)
        Assert.NotNull(form.KryptonHeaderGroup1.ValuesPrimary.Image)
        Assert.NotNull(form.PictureBox1.Image)
        Assert.Equal("( _ )", form.KryptonLabel4.Text)
    End Sub

    <Fact>
    Public Sub AbrirScansTheFolderChosen()
        MakeFiles("a.txt", "b.txt", "c.jpg", "README")
        Assert.Single(ChooseFolder())
        Assert.Equal(folder, form.dirtxt.Text)
        Assert.Equal({"", ".jpg", ".txt", "Todos"}, Sorted(form.CombDeExt.Items))
        Assert.Equal({"README", "a.txt", "b.txt", "c.jpg"}, Listed())
        Assert.Equal("4", form.NumeroLabel.Text)
        ' With no filter active, the total count and the selected count are both 4.
        Assert.Equal("4", form.numeroArquivosSelecionados.Text)
    End Sub

    <Fact>
    Public Sub FilterByTypeRefreshesTheList()
        MakeFiles("a.txt", "b.txt", "c.jpg")
        ChooseFolder()
        ' Setting SelectedItem alone refreshes the list, without any button click.
        form.CombDeExt.SelectedItem = ".txt"
        Assert.Equal({"a.txt", "b.txt"}, Listed())
        Assert.Equal("2", form.numeroArquivosSelecionados.Text)
    End Sub

    <Fact>
    Public Sub FilterByNameRefreshesTheList()
        MakeFiles("foto1.jpg", "Foto2.png", "notas.txt")
        ChooseFolder()
        ' "FOTO" matches both photo names regardless of case and leaves out notas.txt.
        form.TextBox1.Text = "FOTO"
        Assert.Equal({"Foto2.png", "foto1.jpg"}, Listed())
        Assert.Equal("2", form.numeroArquivosSelecionados.Text)
    End Sub

    <Fact>
    Public Sub TypingASeparatorShowsItsPreview()
        form.TextBox2.Text = "-"
        Assert.Equal("( - )", form.KryptonLabel4.Text)
    End Sub

    <Fact>
    Public Sub IniciarRefusesWithoutAFolderOrAName()
        MakeFiles("a.txt")
        form.Nometxt.Text = "foto"
        ' The folder check comes first, so a valid name still fails while no folder has been
        ' chosen.
        Assert.Equal({"Directorio não encontrado"}, Dismissing(AddressOf form.iniciarbtn.PerformClick))
        ChooseFolder()
        form.Nometxt.Text = " "
        ' A name of only spaces counts as no name. The form then writes a hint into the box and
        ' leaves the files untouched.
        Assert.Equal({"Erro: Sem nome definido!"}, Dismissing(AddressOf form.iniciarbtn.PerformClick))
        Assert.Equal("Insere um nome", form.Nometxt.Text)
        Assert.Equal({"a.txt"}, FilesOnDisk())
    End Sub

    <Fact>
    Public Sub IniciarRenamesWithSeparatorAndZeroPaddedNumbers()
        ' Ten files named img1.jpg to img10.jpg.
        MakeFiles(Enumerable.Range(1, 10).Select(Function(n) "img" & n & ".jpg").ToArray())
        ChooseFolder()
        form.Nometxt.Text = "ferias"
        form.indicetxt.Value = 1
        ' A successful run opens one window, titled with the form's caption.
        Assert.Equal({"Auto Renomeador de Arquivos"}, Dismissing(AddressOf form.iniciarbtn.PerformClick))
        ' With ten files, index 1 and the default "_" separator, the names run from ferias_01.jpg
        ' to ferias_10.jpg.
        Assert.Equal(Enumerable.Range(1, 10).Select(Function(n) "ferias_" & n.ToString("00") & ".jpg"), FilesOnDisk())
        ' The second list holds one entry per renamed file.
        Assert.Equal(10, form.KryptonListBox1.Items.Count)
        Assert.Equal(FilesOnDisk(), Listed())
        ' A second pass on the same names, one number higher, takes names that later files still hold.
        form.indicetxt.Value = 2
        Dismissing(AddressOf form.iniciarbtn.PerformClick)
        ' No file is lost on the second pass: the ten files become ferias_02.jpg to ferias_11.jpg.
        Assert.Equal(Enumerable.Range(2, 10).Select(Function(n) "ferias_" & n.ToString("00") & ".jpg"), FilesOnDisk())
    End Sub

    ''' <summary>Iniciar renames exactly the files that the list selects, by the list's name and type rules.</summary>
    <Fact>
    Public Sub IniciarRenamesTheFilesTheListSelects()
        MakeFiles("jpgconverter.txt", "foto.jpg", "notas.jpg.txt", "index.html", "velho.htm")
        ChooseFolder()
        ' With the separator off, each new name starts directly with the text typed, here ending
        ' in "-".
        form.checkSeparador.Checked = False
        ' Each pair is a type entry followed by a name filter. For example, the first pass takes
        ' every type whose name contains "jpg". Later passes also see the names that earlier
        ' passes gave.
        Dim filters As String()() = {({"Todos", "jpg"}), ({".htm", ""}), ({".txt", "jpg"})}
        For i As Integer = 0 To filters.Length - 1
            form.CombDeExt.SelectedItem = filters(i)(0)
            form.TextBox1.Text = filters(i)(1)
            Dim selected As String() = Listed()
            ' Both lists are read before renaming. Afterwards, exactly the unselected files must
            ' still carry their old names.
            Dim others As String() = FilesOnDisk().Except(selected).ToArray()
            Dim name As String = "novo" & i & "-"
            form.Nometxt.Text = name
            Dismissing(AddressOf form.iniciarbtn.PerformClick)
            Assert.Equal(selected.Length, form.KryptonListBox1.Items.Count)
            ' Except and Where keep the sorted order of FilesOnDisk, so the two sequences can be
            ' compared element by element.
            Assert.Equal(others, FilesOnDisk().Where(Function(n) Not n.StartsWith(name)))
        Next
    End Sub
End Class
