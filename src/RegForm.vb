' Registers the program by checking an e-mail against two numeric key fields and, on a match,
' writing a five-line licence file beside the executable. btActivate_Click requires all four text
' boxes to be filled, then checkKey asks the shared keyMatches and, if it agrees, writes the file
' using nameHash and calls Form1.makeReg. The load handler only changes the link's caption, based
' on Form1.Registered.
Imports System.IO
Public Class RegForm
    Dim webAddress As String = "http://www.deskhelper.example"

    ' The key of an e-mail is its character sum times pi: the whole part and the first eight
    ' decimals. checkKey and Form1's reading of the licence file both ask this.
    Friend Shared Function keyMatches(ByVal email As String, ByVal key1 As String, ByVal key2 As String) As Boolean
        Dim wholeNum, finalNum As Integer
        '--check email
        Dim decNum As Double = 0
        Dim a As Integer
        Dim inNum1, inNum2 As Integer

        ' Adds the character code of each character in turn; for the e-mail "ab" that is 97 + 98 =
        ' 195.
        For a = 0 To email.Length - 1
            decNum = decNum + Asc(Convert.ToChar(New String(email.ToCharArray, a, 1)))
        Next


        ' Rounding before splitting fixes the eight decimals: 195 * pi = 612.610567450009 becomes
        ' 612.61056745.
        decNum = Math.Round(decNum * Math.PI, 8)

        wholeNum = Math.Truncate(decNum)
        ' The fractional part is rounded again to trim floating-point noise, then scaled to an
        ' integer, here 61056745, so key1 must read 612 and key2 61056745.
        finalNum = Math.Round(decNum Mod 1, 8) * CInt(100000000)

        'convert key to integer(s);
        Int32.TryParse(key1, inNum1)
        ' A key that does not parse leaves its number at 0, so it can only match a part that is 0.
        Int32.TryParse(key2, inNum2)

        'compare
        Return inNum1.Equals(wholeNum) And inNum2.Equals(finalNum)
    End Function

    ' The computer name's character sum, the last line of the licence file.
    Friend Shared Function nameHash() As Integer
        Dim asciiHash, a As Integer
        Dim valuestring As String = System.Windows.Forms.SystemInformation.ComputerName()
        '--- do the hash
        For a = 0 To valuestring.Length - 1
            ' Same character-code sum as keyMatches, without the pi step; a computer named "PC"
            ' gives 80 + 67 = 147.
            asciiHash = asciiHash + Asc(Convert.ToChar(New String(valuestring.ToCharArray, a, 1)))
        Next
        Return asciiHash
    End Function

    Private Sub checkKey()
        If keyMatches(txtEmail.Text, txtKey1.Text, txtKey2.Text) Then
            '-----good key. create verification file
            Dim strKey As String = My.Application.Info.DirectoryPath + "\teltevex.key"

            ' AppendText would add to an existing file, so any earlier licence is removed first to
            ' keep exactly five lines.
            If File.Exists(strKey) Then File.Delete(strKey)

            '---- create the actual license file---------
            Dim valueWrite As StreamWriter = File.AppendText(strKey)
            ' Written in this order: name, e-mail, the two keys as typed, then this machine's
            ' nameHash.
            valueWrite.WriteLine("User:" & txtName.Text)
            valueWrite.WriteLine("Email:" & txtEmail.Text)
            valueWrite.WriteLine(txtKey1.Text)
            valueWrite.WriteLine(txtKey2.Text)
            valueWrite.WriteLine(nameHash().ToString)

            ' The writer is closed before Encrypt and SetAttributes, which act on the file by its
            ' path.
            valueWrite.Flush()
            valueWrite.Close()

            ' File.Encrypt relies on EFS; where it is unsupported the file stays unencrypted.
            Try
                File.Encrypt(strKey)
            Catch ex As PlatformNotSupportedException
            End Try
            File.SetAttributes(strKey, FileAttributes.ReadOnly)
            File.SetAttributes(strKey, FileAttributes.Hidden)


            MessageBox.Show("Congratulations, you now have more options to help you be lazy!", "Registration Successful", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Form1.makeReg()
        Else
            MessageBox.Show("Please double check the information your entered", "Registration Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub
    Private Sub btCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancel.Click
        Me.Close()
    End Sub

    Private Sub btActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btActivate.Click
        ' Or evaluates all four tests; any empty box stops here, so checkKey only runs with every
        ' field filled.
        If txtName.TextLength <= 0 Or txtEmail.TextLength <= 0 Or txtKey1.TextLength <= 0 Or txtKey2.TextLength <= 0 Then

            MessageBox.Show("Please make sure you have entered all the required information", "Registration Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else
            checkKey()
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start(webAddress)
    End Sub

    Private Sub RegForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both branches set the same address; only the link caption changes for a registered copy.
        If Form1.Registered = True Then
            Me.LinkLabel1.Text = "Check for updates on deskhelper.example"
            webAddress = "http://www.deskhelper.example"
        Else
            webAddress = "http://www.deskhelper.example"
        End If
    End Sub
End Class
