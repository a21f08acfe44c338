''' <summary>
''' Drives RegForm and Form1 through failing registrations and checks that each gives an error
''' message box and no licence file, or leaves the main window unregistered. xUnit builds a new
''' instance for each test, so the constructor deletes any leftover teltevex.key first. That file
''' sits in the program's directory, where Form1_Load reads it. Activate fills the dialog and uses
''' CloseOpened to catch and close the message box that the click opens.
''' </summary>
Public Class RegisterTests
    ReadOnly keyFile As String = IO.Path.Combine(TelteVex.My.MyProject.Application.Info.DirectoryPath, "teltevex.key")

    Sub New()
        If IO.File.Exists(keyFile) Then IO.File.Delete(keyFile)
    End Sub

    ' Fills the dialog, clicks Activate and returns the message that it answers with.
    Private Function Activate(ByVal key2 As String) As String
        Using reg As New TelteVex.RegForm
            reg.Show()
            reg.txtName.Text = "A User"
            reg.txtEmail.Text = "user@deskhelper.example"
            reg.txtKey1.Text = "123"
            reg.txtKey2.Text = key2
            ' The message box is modal, so it is read and closed from its own loop; if no window
            ' opened, box is Nothing and the next line throws.
            Dim box As Form = CloseOpened(AddressOf reg.btActivate.PerformClick)
            Assert.Equal("Registration Error", box.Text)
            Return MessageText(box)
        End Using
    End Function

    <Fact>
    Sub EmptyFieldIsRefused()
        Assert.Equal("Please make sure you have entered all the required information", Activate(""))
        Assert.False(IO.File.Exists(keyFile))
    End Sub

    <Fact>
    Sub KeyThatDoesNotMatchTheEmailIsRefusedAndWritesNoFile()
        Assert.Equal("Please double check the information your entered", Activate("4567"))
        Assert.False(IO.File.Exists(keyFile))
    End Sub

    <Fact>
    Sub CloseLeavesTheDialog()
        Using reg As New TelteVex.RegForm
            reg.Show()
            reg.btCancel.PerformClick()
            Assert.False(reg.Visible)
        End Using
    End Sub

    <Fact>
    Sub LicenceFileWhoseKeyDoesNotMatchItsEmailLeavesForm1Unregistered()
        IO.File.WriteAllLines(keyFile, {"User:A User", "Email:user@deskhelper.example", "123", "4567", TelteVex.RegForm.nameHash().ToString})
        Try
            Using main As New TelteVex.Form1
                main.Show()
                Assert.False(main.Registered)
            End Using
        Finally
            ' Deleting in Finally keeps a failed assertion from leaving a licence file for later
            ' tests.
            IO.File.Delete(keyFile)
        End Try
    End Sub
End Class
