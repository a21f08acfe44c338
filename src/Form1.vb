''' <summary>
''' Main window. It hides and shows the Start button, the taskbar and the desktop icons, and opens
''' the registration dialog.
''' </summary>
Public Class Form1
    Public Registered As Boolean

    Public Sub makeReg()
        Registered = True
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
