Imports System.IO
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports Microsoft.Win32

''' <summary>
''' Drives the application and folder lockers through the form's own buttons on a form from Started,
''' so the program's registry keys start out absent.
''' </summary>
Public Class AppLockerTests
    Inherits UiTest

    ''' <summary>
    ''' Full path with the hive name, the form Registry.GetValue takes; the unlock check opens the
    ''' same key relative to Registry.CurrentUser, so both spellings must stay in step.
    ''' </summary>
    Private Const disallowRun As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer\DisallowRun"

    <Fact>
    Public Sub LockTwoApplicationsAndUnlockOne()
        Using form As WCstartup = Started()
            form.ApplicationLocker.PerformClick()
            ' With nothing locked yet, unlock is expected to be disabled.
            Assert.False(form.ButtonUnlockApp.Enabled)
            For Each name As String In {"calc.exe", "chrome.exe"}
                form.TextBoxAppName.Text = name
                ' The answer is armed before the click because PerformClick blocks inside the
                ' modal box until the timer closes it with No.
                Answer("Success", DialogResult.No)
                form.ButtonLockApp.PerformClick()
            Next
            ' Locked names are stored as values numbered from 1 in lock order: the first lock
            ' writes "1", the second "2".
            Assert.Equal("calc.exe", Registry.GetValue(disallowRun, "1", Nothing))
            Assert.Equal("chrome.exe", Registry.GetValue(disallowRun, "2", Nothing))
            form.ListBoxApplist.SelectedItem = "calc.exe"
            Answer("Success", DialogResult.No)
            form.ButtonUnlockApp.PerformClick()
            ' Unlocking the first leaves only "2": the remaining values are not renumbered.
            Assert.Equal({"2"}, Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer\DisallowRun").GetValueNames())
            Assert.Equal({"chrome.exe"}, form.ListBoxApplist.Items.Cast(Of String))
            ' A new lock takes the number that the unlock set free.
            form.TextBoxAppName.Text = "notepad.exe"
            Answer("Success", DialogResult.No)
            form.ButtonLockApp.PerformClick()
            ' With "1" freed and "2" taken, the lowest free number is reused.
            Assert.Equal("notepad.exe", Registry.GetValue(disallowRun, "1", Nothing))
        End Using
    End Sub

    <Fact>
    Public Sub EmptyNameOrFolderOnlySaysSo()
        Using form As WCstartup = Started()
            Dim said As New List(Of String)
            form.ApplicationLocker.PerformClick()
            ' An empty name brings a box titled "Application Locker", whose text is caught in said
            ' and checked at the end with the folder's.
            Answer("Application Locker", DialogResult.OK, said)
            form.ButtonLockApp.PerformClick()
            ' Nothing is written for an empty name.
            Assert.Null(Registry.GetValue(disallowRun, "1", Nothing))
            form.FolderLocker.PerformClick()
            Answer("Folder Locker", DialogResult.OK, said)
            form.ButtonLockFolder.PerformClick()
            Assert.Equal({"Please enter the name of the application to be locked.", "Please select the folder to be locked."}, said)
            ' No "Success" box may be left open, so neither empty click reported a lock.
            Assert.Null(OpenForm("Success"))
        End Using
    End Sub

    <Fact>
    Public Sub FolderLockDeniesEveryoneAndUnlockRemovesTheRule()
        Using form As WCstartup = Started()
            Dim said As New List(Of String)
            ' A fixed folder under temp, created if absent, so it exists whatever earlier runs
            ' left.
            Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "private")).FullName
            Dim missing As String = Path.Combine(folder, "missing")
            ' The rules of a folder, read through the same DirectoryInfo the program uses.
            Dim rules = Function(name As String) New DirectoryInfo(name).GetAccessControl().GetAccessRules(True, False, GetType(SecurityIdentifier)).Cast(Of FileSystemAccessRule)
            Dim click = Sub(name As String, button As Button)
                            form.TextBoxFolder.Text = name
                            Answer("Folder Locker", DialogResult.OK, said)
                            button.PerformClick()
                        End Sub
            form.FolderLocker.PerformClick()
            click(folder, form.ButtonLockFolder)
            ' Single requires that a lock adds exactly one explicit rule.
            Dim rule As FileSystemAccessRule = rules(folder).Single()
            Assert.Equal(AccessControlType.Deny, rule.AccessControlType)
            Assert.Equal(FileSystemRights.FullControl, rule.FileSystemRights)
            Assert.Equal(New SecurityIdentifier(WellKnownSidType.WorldSid, Nothing), rule.IdentityReference)
            click(folder, form.ButtonUnlockFolder)
            Assert.Empty(rules(folder))
            ' Locking a folder that does not exist fails with a message instead of creating it.
            click(missing, form.ButtonLockFolder)
            Assert.Equal({"The folder has been locked.", "The folder has been unlocked."}, said.Take(2))
            Assert.StartsWith("The folder could not be locked.", said(2))
            Directory.CreateDirectory(missing)
            ' Created only after the failed lock, the folder must carry no rule from it.
            Assert.Empty(rules(missing))
        End Using
    End Sub

End Class
