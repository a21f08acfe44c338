''' <summary>
''' Main window. It hides and shows the Start button, the taskbar and the desktop icons, and opens
''' the registration dialog.
''' </summary>
Public Class Form1
    Public Registered As Boolean

    Public Sub makeReg()
        Registered = True
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The licence file that RegForm.checkKey writes: user, e-mail, the two key parts and the
        ' computer name's character sum.
        Dim strKey As String = My.Application.Info.DirectoryPath + "\teltevex.key"
        If Not IO.File.Exists(strKey) Then Return
        Dim lines() As String = IO.File.ReadAllLines(strKey)
        If lines.Length = 5 AndAlso lines(1).StartsWith("Email:") AndAlso _
           RegForm.keyMatches(lines(1).Substring(6), lines(2), lines(3)) AndAlso _
           lines(4) = RegForm.nameHash().ToString Then
            makeReg()
        End If
    End Sub

    Private Sub btRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRegister.Click
        Using reg As New RegForm
            reg.ShowDialog(Me)
        End Using
    End Sub

    Private Sub chkStart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStart.CheckedChanged
        StartButton(Not chkStart.Checked)
    End Sub

    Private Sub chkTaskbar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTaskbar.CheckedChanged
        taskbar(Not chkTaskbar.Checked)
    End Sub

    Private Sub chkIcons_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIcons.CheckedChanged
        deskicon(Not chkIcons.Checked)
    End Sub
End Class
