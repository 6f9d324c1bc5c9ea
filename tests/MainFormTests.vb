Public Class MainFormTests
    ''' <summary>Hands out the main form as the program's start creates it.</summary>
    Private Class Start
        Inherits Auto_indexador_de_ficheiros.My.MyApplication
        Public Function CreateMainForm() As mainForm
            OnCreateMainForm()
            Return CType(MainForm, mainForm)
        End Function
    End Class

    <Fact>
    Public Sub StartOpensTheWindowWithItsResourcesAndSeparatorPreview()
        Dim form As mainForm = New Start().CreateMainForm()
        form.Show()
        Assert.Equal("Auto Renomeador de Arquivos", form.Text)
        Assert.NotNull(form.KryptonHeaderGroup1.ValuesPrimary.Image)
        Assert.NotNull(form.PictureBox1.Image)
        Assert.Equal("( _ )", form.KryptonLabel4.Text)
        form.Close()
    End Sub
End Class
