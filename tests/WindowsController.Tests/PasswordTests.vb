Imports Microsoft.Win32

Public Class PasswordTests
    Inherits UiTest

    ''' <summary>
    ''' The program's own key: pFlag holds "1" or "0" and pHash is removed with the password.
    ''' </summary>
    Private Const bTree As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Policies\BTree"

    Private Shared Sub Save(ByVal form As WCstartup, ByVal password As String, ByVal confirmation As String)
        form.passwordTextBox.Text = password
        form.confirmPasswordTextBox.Text = confirmation
        form.ButtonPassword.PerformClick()
    End Sub

    <Fact>
    Public Sub SavedPasswordIsAskedAtStartUntilRemoved()
        Using form As WCstartup = Started()
            form.Password.PerformClick()
            ' Armed before saving, since a valid save shows a modal confirmation box.
            Answer("Windows Controller Password", DialogResult.OK)
            Save(form, "open sesame", "open sesame")
            Assert.Equal("1", Registry.GetValue(bTree, "pFlag", Nothing))
            ' The boxes are cleared after a save; 11 is the length of "open sesame".
            Assert.Equal("", form.passwordTextBox.Text)
            Assert.Equal(11, form.ProgressBar1.Value)
        End Using
        Dim refused As New List(Of String)
        Answer("Wrong Password", DialogResult.OK, refused)
        Dim asked As Boolean = False
        ' Registered before Show because the password dialog is modal while the form loads, and
        ' the timer then ticks in its loop: one wrong try, then the right one.
        Later(Function()
                  Dim dialog As Admin = OpenForm("Windows Controller Password")
                  If dialog Is Nothing Then Return False
                  asked = True
                  dialog.TextBoxPassword.Text = "open"
                  dialog.ButtonOK.PerformClick()
                  dialog.TextBoxPassword.Text = "open sesame"
                  dialog.ButtonOK.PerformClick()
                  Return True
              End Function)
        ' A new form without Started keeps the registry, so pFlag "1" makes it ask for the
        ' password.
        Using form As New WCstartup()
            form.Show()
            Assert.True(asked)
            ' Exactly one "Wrong Password" box, from the wrong try.
            Assert.Equal(1, refused.Count)
            Assert.True(form.Visible)
            form.Password.PerformClick()
            Answer("Windows Controller Password", DialogResult.OK)
            form.ButtonRemovePass.PerformClick()
        End Using
        ' Removal writes "0" and deletes the hash.
        Assert.Equal("0", Registry.GetValue(bTree, "pFlag", Nothing))
        Assert.Null(Registry.GetValue(bTree, "pHash", Nothing))
        ' Asked again, the password would hold this start for ever.
        Using form As New WCstartup()
            form.Show()
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EachBoxAtFaultShowsItsErrorUntilRight()
        Using form As WCstartup = Started()
            form.Password.PerformClick()
            ' An empty password sets the first box's error.
            Save(form, "", "")
            Assert.NotEqual("", form.ErrorProvider1.GetError(form.passwordTextBox))
            ' A mismatch clears the first error, sets the second and saves nothing.
            Save(form, "open sesame", "open")
            Assert.Equal("", form.ErrorProvider1.GetError(form.passwordTextBox))
            Assert.NotEqual("", form.ErrorProvider2.GetError(form.confirmPasswordTextBox))
            Assert.Null(Registry.GetValue(bTree, "pFlag", Nothing))
            Answer("Windows Controller Password", DialogResult.OK)
            Save(form, "open sesame", "open sesame")
            Assert.Equal("", form.ErrorProvider2.GetError(form.confirmPasswordTextBox))
            Assert.Equal("1", Registry.GetValue(bTree, "pFlag", Nothing))
        End Using
    End Sub

End Class
