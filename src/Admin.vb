Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Asks for the program's password when HKEY_LOCAL_MACHINE\SOFTWARE\Policies\BTree pFlag is "1".
''' The password is kept there only as its hash, in the value pHash beside pFlag.
''' </summary>
Public Class Admin

    Friend Shared Function passwordHash(ByVal password As String) As String
        Using sha As SHA256 = SHA256.Create()
            Return Convert.ToBase64String(sha.ComputeHash(Encoding.UTF8.GetBytes(password)))
        End Using
    End Function

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        If passwordHash(TextBoxPassword.Text) = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Policies\BTree", "pHash", "").ToString Then
            Me.DialogResult = DialogResult.OK
        Else
            MsgBox("The password is not correct.", MsgBoxStyle.Exclamation, "Wrong Password")
            TextBoxPassword.Clear()
        End If
    End Sub

End Class
