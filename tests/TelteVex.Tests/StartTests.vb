''' <summary>
''' Creates the main form the way the application start does, then checks its title and that
''' Register opens a RegForm with an image and an icon.
''' </summary>
Public Class StartTests
    ' The program's own start: My.MyApplication creates the main form.
    Private Class Start
        Inherits TelteVex.My.MyApplication
        ''' <summary>
        ''' OnCreateMainForm is protected, so this subclass exposes it; it sets MainForm to the
        ''' default Form1 instance.
        ''' </summary>
        Function MainWindow() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub MainWindowOpensAndRegisterOpensTheDialog()
        Dim main As TelteVex.Form1 = New Start().MainWindow()
        Assert.Same(TelteVex.My.MyProject.Forms.Form1, main)
        main.Show()
        Assert.Equal("deskhelper.example Desktop Helper", main.Text)
        Dim image As Object = Nothing
        ' The image is taken in the callback while the dialog is still open.
        Dim dialog As TelteVex.RegForm = CloseOpened(AddressOf main.btRegister.PerformClick, Sub(f) image = CType(f, TelteVex.RegForm).PictureBox1.Image)
        Assert.NotNull(image)
        Assert.NotNull(dialog.Icon)
        main.Close()
    End Sub
End Class
