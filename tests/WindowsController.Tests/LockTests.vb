Imports System.IO
Imports Microsoft.Win32

Public Class LockTests
    Inherits UiTest

    Private Const explorer As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer"
    ''' <summary>
    ''' The trailing backslash lets a service name be appended.
    ''' </summary>
    Private Const services As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\"

    ''' <summary>
    ''' Answers the "Success" box with No by default, which keeps the form open.
    ''' </summary>
    Private Shared Sub Click(ByVal button As Button, Optional ByVal answer As DialogResult = DialogResult.No)
        Ui.Answer("Success", answer)
        button.PerformClick()
    End Sub

    <Fact>
    Public Sub EachLockWritesItsValueAndItsUnlockClearsIt()
        Using form As WCstartup = Started()
            form.DriveLocker.PerformClick()
            ' Adds a "D:\  Drive" entry, so the test does not depend on the machine's drives, and
            ' selects it.
            form.ComboBoxDrives.SelectedIndex = form.ComboBoxDrives.Items.Add("D:\  Drive")
            Click(form.ButtonLockDrive)
            ' NoDrives and NoViewOnDrive are letter masks with A as bit 0, so D is bit 3: 2^3 = 8.
            Assert.Equal(8, Registry.GetValue(explorer, "NoDrives", Nothing))
            Assert.Equal(8, Registry.GetValue(explorer, "NoViewOnDrive", Nothing))
            Click(form.ButtonUnlockDrive)
            ' Unlock writes 0 instead of deleting the values.
            Assert.Equal(0, Registry.GetValue(explorer, "NoDrives", Nothing))
            Assert.Equal(0, Registry.GetValue(explorer, "NoViewOnDrive", Nothing))
            Click(form.ButtonLockCD)
            ' Start 4 disables the service; unlock restores 1 for cdrom but 3 for USBSTOR.
            Assert.Equal(4, Registry.GetValue(services & "cdrom", "Start", Nothing))
            Click(form.ButtonUnlockCD)
            Assert.Equal(1, Registry.GetValue(services & "cdrom", "Start", Nothing))
            form.USBLocker.PerformClick()
            Click(form.ButtonLockUsb)
            Assert.Equal(4, Registry.GetValue(services & "USBSTOR", "Start", Nothing))
            Click(form.ButtonUnlockUsb)
            Assert.Equal(3, Registry.GetValue(services & "USBSTOR", "Start", Nothing))
            form.Misc.PerformClick()
            Click(form.ButtonRegistryLock)
            Assert.Equal(1, Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", "DisableRegistryTools", Nothing))
            Click(form.ButtonRegistryUnlock)
            Assert.Equal(0, Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", "DisableRegistryTools", Nothing))
            ' Every box answered No, so the form is still shown.
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub YesToTheOfferLogsOffOrRestarts()
        ' The file is expected to receive the arguments of the log-off or restart command.
        Dim log As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "shutdown.log")
        ' The drive is a logon policy, the CD/DVD drive a service that needs a restart.
        For Each flag As String In {"l", "r"}
            ' Deleted first so a file from the previous pass cannot satisfy the check.
            File.Delete(log)
            Using form As WCstartup = Started()
                form.DriveLocker.PerformClick()
                Click(If(flag = "l", form.ButtonLockDrive, form.ButtonLockCD), DialogResult.Yes)
                ' Polls up to 100 times 100 ms, about 10 seconds.
                For i As Integer = 1 To 100
                    If File.Exists(log) Then Exit For
                    Threading.Thread.Sleep(100)
                Next
                Assert.Equal("-" & flag & " -f", File.ReadAllText(log).Trim())
                ' Answering Yes hides the form.
                Assert.False(form.Visible)
            End Using
        Next
    End Sub

End Class
