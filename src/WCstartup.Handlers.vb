Imports System.IO
Imports Microsoft.Win32
Imports System.Security.Permissions
Imports System.Security.AccessControl
Imports System.Threading

Partial Public Class WCstartup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Process.Start is given a URL rather than a program, so it relies on the shell to pass the
    ''' link to whichever program handles web links.
    ''' </summary>
    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        Try
            Process.Start("http://www.zenverio.com")
        Catch ex As Exception
            ' Any failure to launch the default browser is reported as a locked browser.
            MsgBox("You have locked your browser", MsgBoxStyle.Exclamation, "Browser Unavailable")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to its home state. Load, ButtonSubClose and the start of every openPanel
    ''' call it, so each of them leaves every feature panel hidden and the drive list rebuilt from
    ''' the drives present at that moment.
    ''' </summary>
    Private Sub resetall()

        ' Reverses the hover handlers, which hide the sub-header and replace the header and body
        ' text.
        LabelSubHeader.Visible = True
        LabelHeader.Text = "Windows Controller"
        LabelBody.Text = bodytext
        ' Hiding ButtonSubClose turns the hover text back on, because each MouseEnter handler only
        ' writes its text while this button is hidden.
        ButtonSubClose.Visible = False
        ' Cleared first so that repeated resets do not duplicate drive entries.
        ComboBoxDrives.Items.Clear()
        For Each d As DriveInfo In DriveInfo.GetDrives()
            If (d.DriveType = DriveType.Fixed) Then
                ' DriveInfo.ToString gives the root name, so an item reads like "C:\  Drive".
                ComboBoxDrives.Items.Add(d.ToString & "  Drive")
            End If
        Next
        ' Throws when no fixed drive was listed, and the group boxes below then keep their current
        ' visibility.
        ComboBoxDrives.SelectedIndex = 0
        ' Stays disabled until fillApplist finds at least one locked application; only
        ' ApplicationLocker_Click calls it after this reset.
        ButtonUnlockApp.Enabled = False
        GroupBoxPcCleaner.Visible = False
        GroupBoxDrive.Visible = False
        GroupBoxUsb.Visible = False
        GroupBoxFolder.Visible = False
        GroupBoxApp.Visible = False
        GroupBoxMisc.Visible = False
        GroupBoxPassword.Visible = False
    End Sub

    ''' <summary>
    ''' flag is passed straight to shutdown as its switch, so callers pass "l" for logoff or "r" for
    ''' restart; msg is the opening line that the extra wording is added to.
    ''' </summary>
    Private Sub successLog(Optional ByVal flag As String = "l", Optional ByVal msg As String = "Request has been processed successfully.")
        ' Only "l" gets the logoff wording; any other flag gets the restart wording.
        If flag = "l" Then
            msg &= vbCrLf & vbCrLf & "You might have to Logoff the Windows session for the changes to come into effect." & vbCrLf
        Else
            msg &= vbCrLf & vbCrLf & "You might have to Restart the Windows session for the changes to come into effect." & vbCrLf
        End If
        ' Appended for both flags, after whichever wording was chosen above.
        msg &= "Press Yes to Logoff now <or> No to Logoff later manually."
        ' Shown modally, so the question only appears after SplashWait is dismissed.
        SplashWait.ShowDialog()
        ' With the defaults, the box reads the success line, a blank line, the logoff note and
        ' this prompt; answering No returns without running shutdown or closing the form.
        If MsgBox(msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Success") = MsgBoxResult.Yes Then
            Try
                ' Builds "shutdown -l -f" for logoff or "-r -f" for restart, where -f forces
                ' running applications to close. Launch failures are ignored so the form still
                ' closes.
                Process.Start("shutdown", "-" & flag & " -f")
            Catch ex As Exception
            End Try
            ' Closing raises FormClosing, which opens the product web page.
            Me.Close()
        End If
    End Sub

    Private Sub WCstartup_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Launch errors are swallowed, so a failed browser start never stops the form from
        ' closing.
        Try
            ' Runs on every close, including the close after a logoff request.
            Process.Start("https://www.zenverio.com/windows_controller.html")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs only from the Catch in Load, when the bcode key could not be read; it writes the
    ''' "xxxxx" marker that Load compares against, so later starts pass that check.
    ''' </summary>
    Private Sub initial() 'for the first time use only
        Try
            ' The wait form closes by its own timer, and the registry writes start only after it
            ' has gone.
            SplashWait.ShowDialog()
            ' Writing under HKEY_LOCAL_MACHINE needs administrative rights; a failure on either
            ' write lands in the Catch below.
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\Software\Policies\bcode", "bflag", "xxxxx", RegistryValueKind.String)
            ' Records a version value under the same BTree key that also holds the password flag
            ' and hash.
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Policies\BTree", "ver", "700038", RegistryValueKind.String)
        Catch ex As Exception
            ' After this message Load still goes on with its next steps.
            MsgBox("You must have Administrative Privilege to run this application.", MsgBoxStyle.Information, "Windows Controller Alert")
        End Try
    End Sub

    ''' <summary>
    ''' Load runs its steps in a fixed order: the registration check, the system summary, the
    ''' password gate, then the home text and reset. Each step has its own Try, so a failure in one
    ''' does not skip the later ones.
    ''' </summary>
    Private Sub WCstartup_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' GetValue returns Nothing when the key itself is missing, so ToString throws and the
            ' Catch runs initial(); this is the first-run path. A key that exists without "bflag"
            ' yields "0" and exits instead.
            If Not (My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\Software\Policies\bcode", "bflag", "0").ToString = "xxxxx") Then
                ' Reached only when the key exists and its bflag holds anything other than
                ' "xxxxx", including the "0" default.
                MsgBox("Same registration key was found on multiple computers." & vbCrLf & "Application has been Blocked", MsgBoxStyle.Critical, "Application Blocked")
                ' Ends the process at once, before the form is shown.
                Environment.Exit(0)
            End If
        Catch ex As Exception
            ' Errors inside initial() are handled there, so loading always continues past this
            ' point.
            initial()
        End Try

        Try
            ' ServicePack is an empty string on systems without one, and the line then ends with a
            ' space before the line break.
            LabelOS.Text = My.Computer.Info.OSFullName & " " & Environment.OSVersion.ServicePack & vbCrLf
            ' Reads the name of processor 0. If that value is missing, GetValue returns Nothing
            ' and ToString throws, so the Catch shows the privilege message and no RAM figure is
            ' added.
            LabelOS.Text &= My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\HARDWARE\DESCRIPTION\System\CentralProcessor\0", "ProcessorNameString", Nothing).ToString & ", "
            ' Binary units: 8,589,934,592 bytes is shown as "8 GB RAM", and 536,870,912 bytes,
            ' under 1 GB, as "512 MB RAM".
            If My.Computer.Info.TotalPhysicalMemory / 1073741824 < 1 Then
                ' For example, 805,306,368 bytes / 1,048,576 = 768, shown as "768 MB RAM".
                LabelOS.Text &= (Math.Round(My.Computer.Info.TotalPhysicalMemory / 1048576).ToString & " MB RAM")
            Else
                ' Math.Round rounds halves to the even number, so 1.5 GB shows as "2 GB" and 2.5
                ' GB also as "2 GB".
                LabelOS.Text &= (Math.Round(My.Computer.Info.TotalPhysicalMemory / 1073741824).ToString & " GB RAM")
            End If
        Catch ex As Exception
            MsgBox("You must have Administrative Privilege to run this application.", MsgBoxStyle.Information, "Windows Controller Alert")
        End Try

        ' Outside the display block's Try, so that no failure there skips it. CStr reads a missing
        ' BTree key (Nothing) as no password.
        If CStr(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Policies\BTree", "pFlag", "0")) = "1" Then
            ' When "pFlag" is "1", anything other than OK from the Admin dialog ends the
            ' application.
            If Not (Admin.ShowDialog() = DialogResult.OK) Then Environment.Exit(0)
        End If

        ' Must be built before resetall() runs, because resetall copies it into LabelBody.
        bodytext = vbCrLf & vbCrLf & "Windows Controller is the number-one tool for cleaning your Windows PC by detecting and removing Junk files, Browser cache and other unnecessary files." & vbCrLf & vbCrLf
        ' Each part ends with two line breaks, so the paragraphs in LabelBody are separated by a
        ' blank line.
        bodytext &= "It's a lightweight utility to protects your privacy online and makes your computer faster and more secure. Easy to use, a small and fast downloadable free App." & vbCrLf & vbCrLf
        bodytext &= "This application is very useful if you want restrict the use of USB ports, certain disk drives, Folders or applications on your computer for security reasons, and many more.. ." & vbCrLf & vbCrLf
        bodytext &= "Only constraints are: The users must have Administrative Privilege and installed Dot Net Framework which is free downloadable from Zenverio's website."

        Try
            ' Also fills the drive list and selects its first entry, which ButtonLockDrive_Click
            ' reads.
            resetall()
            ' Sets the Explorer DisallowRun policy for the current user. Errors here and in
            ' resetall are silently ignored.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "DisallowRun", "00000001", RegistryValueKind.DWord)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PcCleaner_MouseEnter(sender As Object, e As EventArgs) Handles PcCleaner.MouseEnter
        ' A visible ButtonSubClose means a feature panel is open. Hover text is only swapped in
        ' while no panel is open, so hovering never overwrites an open panel's content.
        If ButtonSubClose.Visible = False Then
            ' subtext is one field shared by every hover handler; each overwrites it, and it only
            ' ever feeds LabelBody.Text.
            subtext = "PC Cleaner is the striking feature of Windows Control for cleaning your Windows System. It protects your privacy online and makes your computer faster and more secure. " & vbCrLf & vbCrLf
            subtext &= "PC Cleaner will clean all areas of your computer:" & vbCrLf & vbCrLf
            subtext &= ">> Windows: Recycle Bin, Recent Documents, Temporary files and Log files, Service Pack Backup, etc." & vbCrLf & vbCrLf
            ' With a label's default mnemonic handling, "&&" is shown as a single "&".
            subtext &= ">> Google Chrome && Firefox: Temporary files, history, cookies, download history from history." & vbCrLf & vbCrLf
            subtext &= ">> Internet Explorer: Temporary files, history, cookies, Autocomplete, index.dat." & vbCrLf & vbCrLf
            subtext &= ">> Opera && Safari: Temporary files, history, cookies." & vbCrLf & vbCrLf
            subtext &= ">> Registry Cleaner: Advanced features to remove unused and old registry entries."
            LabelSubHeader.Visible = False
            LabelHeader.Text = "Clean and Make Your PC Faster"
            LabelBody.Text = subtext
        End If
    End Sub

    ''' <summary>
    ''' Same guard as PcCleaner_MouseEnter, so the text only changes while no feature panel is open.
    ''' </summary>
    Private Sub DriveLocker_MouseEnter(sender As Object, e As EventArgs) Handles DriveLocker.MouseEnter
        If ButtonSubClose.Visible = False Then
            subtext = vbCrLf & "Hard Drive:" & vbCrLf & "As a useful security feature tone can block user access to specific drives." & vbCrLf & vbCrLf
            subtext &= "This cannot only be a good privacy protection tool but also be used as a strong intellectual property protection feature. " & vbCrLf & vbCrLf & vbCrLf & vbCrLf
            subtext &= "CD/DVD Rom:" & vbCrLf & "The CD ROM of your windows machine will not be accessible any more (actually not visible)." & vbCrLf & vbCrLf
            subtext &= "The reasons you may need to disable/enable the CD ROM vary according to your needs "
            subtext &= " (i.e. you don't want to allow the users of your company to install or run applications via CD/DVD-ROM)."
            LabelSubHeader.Visible = False
            LabelHeader.Text = "Secure Hard Drive/CD/DVD ROM"
            LabelBody.Text = subtext
        End If
    End Sub

    ''' <summary>
    ''' Writes LabelBody before the header, unlike the other hover handlers. The order has no
    ''' visible effect, since all three writes finish inside this handler before the form repaints.
    ''' </summary>
    Private Sub ApplicationLocker_MouseEnter(sender As Object, e As EventArgs) Handles ApplicationLocker.MouseEnter
        If ButtonSubClose.Visible = False Then
            subtext = vbCrLf & "Do you want to limit what applications can be used on your system?" & vbCrLf & vbCrLf
            subtext &= "Application Locker is developed as a small and easy-to-use program that allows you to block any application with a simple mouse click." & vbCrLf & vbCrLf
            subtext &= "Application Locker is really useful for parents who want to restrict their children's use of your computer, or just to keep certain programs out of reach of other users. It's limited to locking .EXE files, so you can't use it to lock the control panel, which is a shame. "
            LabelBody.Text = subtext
            LabelSubHeader.Visible = False
            LabelHeader.Text = "Secure Application(s)"
        End If
    End Sub

    ''' <summary>
    ''' Same guard and same three updates as the other hover handlers.
    ''' </summary>
    Private Sub USBLocker_MouseEnter(sender As Object, e As EventArgs) Handles USBLocker.MouseEnter
        If ButtonSubClose.Visible = False Then
            subtext = vbCrLf & "Do you want to stop others from copying your data to a pen drive or an external hard disk?" & vbCrLf & vbCrLf
            subtext &= "USB Locker locks the USB storage devices of your computer with a single click, so no pen drive, memory card or external hard disk can be read or written. " & vbCrLf & vbCrLf
            subtext &= "Your USB mouse, keyboard and printer keep working, and one more click unlocks the USB storage again."
            LabelSubHeader.Visible = False
            LabelHeader.Text = "Secure USB Storage"
            LabelBody.Text = subtext
        End If
    End Sub

    Private Sub FolderLocker_MouseEnter(sender As Object, e As EventArgs) Handles FolderLocker.MouseEnter
        If ButtonSubClose.Visible = False Then
            subtext = vbCrLf & "Do you keep private files that others must not open?" & vbCrLf & vbCrLf
            subtext &= "Folder Locker denies every user access to the folder you choose, so nobody can open, copy, change or delete what it holds. " & vbCrLf & vbCrLf
            subtext &= "Unlock the folder again whenever you need it."
            LabelSubHeader.Visible = False
            LabelHeader.Text = "Secure Folder(s)"
            LabelBody.Text = subtext
        End If
    End Sub

    Private Sub Misc_MouseEnter(sender As Object, e As EventArgs) Handles Misc.MouseEnter
        If ButtonSubClose.Visible = False Then
            subtext = vbCrLf & "Lock the parts of Windows that other users should leave alone:" & vbCrLf & vbCrLf
            subtext &= ">> RUN Command: hide the Run command of the Start menu." & vbCrLf & vbCrLf
            subtext &= ">> Desktop Screen: hide every icon of the Desktop." & vbCrLf & vbCrLf
            subtext &= ">> Registry Editor: keep users from opening the Registry Editor." & vbCrLf & vbCrLf
            subtext &= ">> Tray Icons: hide the icons of the notification area of the taskbar."
            LabelSubHeader.Visible = False
            LabelHeader.Text = "Miscellaneous Settings"
            LabelBody.Text = subtext
        End If
    End Sub

    ''' <summary>
    ''' The text describes what ButtonPassword_Click, ButtonRemovePass_Click and the password check
    ''' in Load do.
    ''' </summary>
    Private Sub Password_MouseEnter(sender As Object, e As EventArgs) Handles Password.MouseEnter
        If ButtonSubClose.Visible = False Then
            subtext = vbCrLf & "Keep others from undoing your settings." & vbCrLf & vbCrLf
            subtext &= "Protect Windows Controller with a password: it is asked for every time the application starts, and only the right one opens it. " & vbCrLf & vbCrLf
            subtext &= "Remove the password whenever you no longer need it."
            LabelSubHeader.Visible = False
            LabelHeader.Text = "Secure Windows Controller"
            LabelBody.Text = subtext
        End If
    End Sub

    ' Opens a feature panel in place of the home text; ButtonSubClose goes back home.
    Private Sub openPanel(ByVal panel As GroupBox, ByVal header As String)
        ' resetall runs first, so any panel opened earlier is hidden and only the one passed in is
        ' visible afterwards.
        resetall()
        panel.Visible = True
        ' Making ButtonSubClose visible is what stops the hover handlers from replacing this
        ' panel's header and text.
        ButtonSubClose.Visible = True
        LabelSubHeader.Visible = False
        LabelHeader.Text = header
    End Sub

    Private Sub PcCleaner_Click(sender As Object, e As EventArgs) Handles PcCleaner.Click
        openPanel(GroupBoxPcCleaner, "PC Cleaner")
    End Sub

    Private Sub DriveLocker_Click(sender As Object, e As EventArgs) Handles DriveLocker.Click
        openPanel(GroupBoxDrive, "Hard Drive and CD/DVD ROM Locker")
    End Sub

    Private Sub USBLocker_Click(sender As Object, e As EventArgs) Handles USBLocker.Click
        openPanel(GroupBoxUsb, "USB Storage Locker")
    End Sub

    Private Sub FolderLocker_Click(sender As Object, e As EventArgs) Handles FolderLocker.Click
        openPanel(GroupBoxFolder, "Folder Locker")
    End Sub

    Private Sub ApplicationLocker_Click(sender As Object, e As EventArgs) Handles ApplicationLocker.Click
        openPanel(GroupBoxApp, "Application Locker")
        ' Must follow openPanel: resetall disables ButtonUnlockApp, and fillApplist enables it
        ' again when the list has entries.
        fillApplist()
    End Sub

    Private Sub Misc_Click(sender As Object, e As EventArgs) Handles Misc.Click
        openPanel(GroupBoxMisc, "Miscellaneous Settings")
    End Sub

    Private Sub Password_Click(sender As Object, e As EventArgs) Handles Password.Click
        openPanel(GroupBoxPassword, "Windows Controller Password")
    End Sub

    Private Sub ButtonSubClose_Click(sender As Object, e As EventArgs) Handles ButtonSubClose.Click
        ' resetall hides both the open panel and ButtonSubClose, which brings back the home text.
        resetall()
    End Sub

    Private Sub ButtonPcCleaner_Click(sender As Object, e As EventArgs) Handles ButtonPcCleaner.Click
        LabelProcessing.Visible = True
        ProgressBar2.Visible = True
        ' Disabled while the worker runs, since RunWorkerAsync throws if called while the worker
        ' is busy; RunWorkerCompleted enables it again.
        ButtonPcCleaner.Enabled = False
        ' The boxes are read here, on the UI thread, and handed to DoWork.
        BackgroundWorker1.RunWorkerAsync(New Boolean() {CheckBox1.Checked, CheckBox2.Checked, CheckBox3.Checked})
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so it touches no control and reports only through _success and
    ''' e.Result.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Index 0 covers recent items, the user temp folder and Prefetch; index 1 covers the
        ' Windows Temp and Logs folders and the recycle bin; index 2 covers the browser caches.
        Dim boxes As Boolean() = e.Argument
        ' GetFolderPath returns "" for a folder it cannot find, and the check in the loop below
        ' then skips that entry.
        Dim windows As String = Environment.GetFolderPath(Environment.SpecialFolder.Windows)
        Dim local As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        ' Each folder is a base folder and the path below it.
        Dim folders As New List(Of String())
        If boxes(0) Then
            folders.Add({Environment.GetFolderPath(Environment.SpecialFolder.Recent)})
            folders.Add({Path.GetTempPath()})
            folders.Add({windows, "Prefetch"})
        End If
        If boxes(1) Then
            folders.Add({windows, "Temp"})
            folders.Add({windows, "Logs"})
            ' The recycle bin sits at the drive root: "C:\Windows" gives "C:\", and so
            ' "C:\$Recycle.Bin".
            folders.Add({If(windows = "", "", Path.GetPathRoot(windows)), "$Recycle.Bin"})
        End If
        If boxes(2) Then
            folders.Add({local, "Google", "Chrome", "User Data", "Default", "Cache"})
            folders.Add({local, "Mozilla", "Firefox", "Profiles"})
            folders.Add({local, "Microsoft", "Windows", "INetCache"})
            folders.Add({local, "Microsoft", "Windows", "Temporary Internet Files"})
            folders.Add({local, "Opera Software", "Opera Stable", "Cache"})
            folders.Add({local, "Apple Computer", "Safari"})
        End If
        Dim files As Long = 0
        Dim bytes As Long = 0
        Try
            For Each folder As String() In folders
                If folder(0) = "" OrElse Not Directory.Exists(Path.Combine(folder)) Then Continue For
                ' GetFiles collects every file under the folder before any is deleted. An error
                ' while listing, such as a subfolder that cannot be read, leaves to the outer
                ' Catch and ends the whole run.
                For Each file As String In Directory.GetFiles(Path.Combine(folder), "*", SearchOption.AllDirectories)
                    Try
                        ' The length is read before the delete because the file is gone
                        ' afterwards; both counters grow only after the delete succeeds.
                        Dim size As Long = New FileInfo(file).Length
                        IO.File.Delete(file)
                        files += 1
                        bytes += size
                    Catch ex As Exception
                        ' A file in use, or one without the rights to delete it, is passed over.
                    End Try
                Next
            Next
            ' _success is a field shared with RunWorkerCompleted, which reads it on the UI thread
            ' once DoWork has finished.
            _success = True
        Catch ex As Exception
            _success = False
        End Try
        ' Set after the Try, so the counts made before a failure are still returned.
        e.Result = New Long() {files, bytes}
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        LabelProcessing.Visible = False
        ProgressBar2.Visible = False
        ButtonPcCleaner.Enabled = True
        ' Holds {files, bytes} as set at the end of DoWork.
        Dim cleaned As Long() = e.Result
        If _success Then
            ' Bytes are shown in MB to two places: 1,572,864 bytes gives 1.5, and 10,000,000 gives
            ' 9.54.
            MsgBox(cleaned(0) & " junk file(s) cleaned, " & Math.Round(cleaned(1) / 1048576, 2) & " MB of space freed.", MsgBoxStyle.Information, "PC Cleaner")
        Else
            MsgBox("The cleaning failed after " & cleaned(0) & " file(s)." & vbCrLf & "You must have Administrative Privilege to run this application.", MsgBoxStyle.Information, "PC Cleaner")
        End If
    End Sub

    ' The message that ends a registry write that failed.
    Private Sub privilegeAlert()
        MsgBox("You must have Administrative Privilege to run this application.", MsgBoxStyle.Information, "Windows Controller Alert")
    End Sub

    ''' <summary>
    ''' The current user's Explorer policy key, used for the drive, Run, desktop and tray settings.
    ''' </summary>
    Private Const explorerPolicies As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer"
    ''' <summary>
    ''' Ends with a backslash so that a service name can be appended directly, as in services &amp;
    ''' "cdrom".
    ''' </summary>
    Private Const services As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\"

    ' Writes one policy value under each name; a write that fails ends in the privilege message, and
    ' success offers the logoff ("l") or, for a service, the restart ("r").
    Private Sub setPolicy(ByVal flag As String, ByVal key As String, ByVal value As Integer, ByVal ParamArray names() As String)
        ' Values are written one by one, so if a later name fails, the earlier ones stay written;
        ' the logoff or restart offer only comes when every write succeeded.
        Try
            For Each name As String In names
                My.Computer.Registry.SetValue(key, name, value, RegistryValueKind.DWord)
            Next
        Catch ex As Exception
            privilegeAlert()
            Exit Sub
        End Try
        successLog(flag)
    End Sub

    ''' <summary>
    ''' Asc reads only the first character of the item, so "D:\  Drive" gives 68 - 65 = 3, and 2 ^ 3
    ''' = 8. The same mask goes to both names. Each write replaces the old value, so locking a
    ''' second drive unlocks the first.
    ''' </summary>
    Private Sub ButtonLockDrive_Click(sender As Object, e As EventArgs) Handles ButtonLockDrive.Click
        ' An item reads like "C:\  Drive": A is bit 1, B bit 2, C bit 4 and so on.
        setPolicy("l", explorerPolicies, 2 ^ (Asc(ComboBoxDrives.Text.ToUpper()) - Asc("A")), "NoDrives", "NoViewOnDrive")
    End Sub

    Private Sub ButtonUnlockDrive_Click(sender As Object, e As EventArgs) Handles ButtonUnlockDrive.Click
        ' 0 clears both masks, so every drive they hid is shown again.
        setPolicy("l", explorerPolicies, 0, "NoDrives", "NoViewOnDrive")
    End Sub

    Private Sub ButtonLockCD_Click(sender As Object, e As EventArgs) Handles ButtonLockCD.Click
        ' Start 4 is the Disabled start type of a service, and the "r" flag offers a restart
        ' instead of a logoff.
        setPolicy("r", services & "cdrom", 4, "Start")
    End Sub

    Private Sub ButtonUnlockCD_Click(sender As Object, e As EventArgs) Handles ButtonUnlockCD.Click
        ' Start 1 is the System start type, under which the driver loads while Windows starts.
        setPolicy("r", services & "cdrom", 1, "Start")
    End Sub

    Private Sub ButtonLockUsb_Click(sender As Object, e As EventArgs) Handles ButtonLockUsb.Click
        setPolicy("r", services & "USBSTOR", 4, "Start")
    End Sub

    Private Sub ButtonUnlockUsb_Click(sender As Object, e As EventArgs) Handles ButtonUnlockUsb.Click
        ' Start 3 is the Manual start type, so unlocking sets USB storage back to manual start
        ' rather than to the System start used for the CD drive.
        setPolicy("r", services & "USBSTOR", 3, "Start")
    End Sub

    Private Sub ButtonRunLock_Click(sender As Object, e As EventArgs) Handles ButtonRunLock.Click
        ' 1 turns the policy on, and 0, in the matching unlock handler, turns it off; the desktop,
        ' registry tool and tray pairs below work the same way.
        setPolicy("l", explorerPolicies, 1, "NoRun")
    End Sub

    Private Sub ButtonRunUnlock_Click(sender As Object, e As EventArgs) Handles ButtonRunUnlock.Click
        setPolicy("l", explorerPolicies, 0, "NoRun")
    End Sub

    Private Sub ButtonDesktopLock_Click(sender As Object, e As EventArgs) Handles ButtonDesktopLock.Click
        setPolicy("l", explorerPolicies, 1, "NoDesktop")
    End Sub

    Private Sub ButtonDesktopUnlock_Click(sender As Object, e As EventArgs) Handles ButtonDesktopUnlock.Click
        setPolicy("l", explorerPolicies, 0, "NoDesktop")
    End Sub

    Private Sub ButtonRegistryLock_Click(sender As Object, e As EventArgs) Handles ButtonRegistryLock.Click
        ' This policy sits under Policies\System rather than under the Explorer key.
        setPolicy("l", "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", 1, "DisableRegistryTools")
    End Sub

    Private Sub ButtonRegistryUnlock_Click(sender As Object, e As EventArgs) Handles ButtonRegistryUnlock.Click
        setPolicy("l", "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", 0, "DisableRegistryTools")
    End Sub

    Private Sub ButtonTrayHide_Click(sender As Object, e As EventArgs) Handles ButtonTrayHide.Click
        setPolicy("l", explorerPolicies, 1, "NoTrayItemsDisplay")
    End Sub

    Private Sub ButtonTrayShow_Click(sender As Object, e As EventArgs) Handles ButtonTrayShow.Click
        setPolicy("l", explorerPolicies, 0, "NoTrayItemsDisplay")
    End Sub

    Private Sub ButtonBrowse_Click(sender As Object, e As EventArgs) Handles ButtonBrowse.Click
        ' Only a confirmed choice replaces the path; Cancel leaves the box as it was.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then TextBoxFolder.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    ' Adds (lock) or removes (unlock) the rule that denies Everyone full control of the chosen folder.
    Private Sub folderAccess(ByVal lock As Boolean)
        ' done ends every message of this method, as in "The folder has been locked."
        Dim done As String = If(lock, "locked.", "unlocked.")
        If TextBoxFolder.Text = "" Then
            MsgBox("Please select the folder to be " & done, MsgBoxStyle.Exclamation, "Folder Locker")
            Exit Sub
        End If
        Try
            Dim folder As New DirectoryInfo(TextBoxFolder.Text)
            Dim security As DirectorySecurity = folder.GetAccessControl()
            ' The three-argument rule has no inheritance flags, so it applies to the folder itself
            ' and not to the files and subfolders inside it.
            Dim rule As New FileSystemAccessRule("Everyone", FileSystemRights.FullControl, AccessControlType.Deny)
            ' RemoveAccessRuleSpecific only removes a rule that matches this one exactly in
            ' account, rights, type and flags, so unlocking undoes the rule a lock added and
            ' leaves other deny rules alone.
            If lock Then security.AddAccessRule(rule) Else security.RemoveAccessRuleSpecific(rule)
            ' Until this call, the change exists only in the security object; this writes it to
            ' the folder.
            folder.SetAccessControl(security)
            MsgBox("The folder has been " & done, MsgBoxStyle.Information, "Folder Locker")
        Catch ex As Exception
            ' ex.Message on a second line tells why, for example a folder that does not exist.
            MsgBox("The folder could not be " & done & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Folder Locker")
        End Try
    End Sub

    Private Sub ButtonLockFolder_Click(sender As Object, e As EventArgs) Handles ButtonLockFolder.Click
        folderAccess(True)
    End Sub

    Private Sub ButtonUnlockFolder_Click(sender As Object, e As EventArgs) Handles ButtonUnlockFolder.Click
        folderAccess(False)
    End Sub

    ''' <summary>
    ''' Relative to HKEY_CURRENT_USER: OpenSubKey uses it as is, while GetValue and SetValue get the
    ''' hive name prefixed.
    ''' </summary>
    Private Const disallowRun As String = "Software\Microsoft\Windows\CurrentVersion\Policies\Explorer\DisallowRun"

    ' Lists the applications that the DisallowRun policy keeps from running.
    Private Sub fillApplist()
        ' Cleared first so that repeated calls do not stack entries.
        ListBoxApplist.Items.Clear()
        Using key As RegistryKey = My.Computer.Registry.CurrentUser.OpenSubKey(disallowRun)
            If key IsNot Nothing Then
                For Each name As String In key.GetValueNames()
                    ' The list shows each value's data, the application name, not the numbered
                    ' value names.
                    ListBoxApplist.Items.Add(key.GetValue(name))
                Next
            End If
        End Using
        ' An empty or missing key leaves the list empty and the unlock button disabled.
        ButtonUnlockApp.Enabled = ListBoxApplist.Items.Count > 0
    End Sub

    Private Sub ButtonLockApp_Click(sender As Object, e As EventArgs) Handles ButtonLockApp.Click
        If TextBoxAppName.Text = "" Then
            MsgBox("Please enter the name of the application to be locked.", MsgBoxStyle.Exclamation, "Application Locker")
            Exit Sub
        End If
        Try
            ' The values are numbered "1", "2", ...: the new one takes the first free number.
            Dim number As Integer = 1
            ' With values "1", "2" and "4" present, the loop stops at 3. When the key is missing,
            ' GetValue returns Nothing at once, so numbering starts at 1 and SetValue creates the
            ' key.
            While My.Computer.Registry.GetValue("HKEY_CURRENT_USER\" & disallowRun, number.ToString, Nothing) IsNot Nothing
                number += 1
            End While
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\" & disallowRun, number.ToString, TextBoxAppName.Text, RegistryValueKind.String)
        Catch ex As Exception
            privilegeAlert()
            Exit Sub
        End Try
        ' Runs only after a successful write, since the Catch leaves the method.
        TextBoxAppName.Clear()
        ' The list is refreshed before successLog, so the new name is already listed while the
        ' wait form and question are shown.
        fillApplist()
        successLog("l")
    End Sub

    Private Sub ButtonUnlockApp_Click(sender As Object, e As EventArgs) Handles ButtonUnlockApp.Click
        If ListBoxApplist.SelectedItem Is Nothing Then
            MsgBox("Please select the application to be unlocked.", MsgBoxStyle.Exclamation, "Application Locker")
            Exit Sub
        End If
        Try
            ' Opened writable, which DeleteValue needs.
            Using key As RegistryKey = My.Computer.Registry.CurrentUser.OpenSubKey(disallowRun, True)
                For Each name As String In key.GetValueNames()
                    ' Values are compared by their data; when the same name was locked twice, only
                    ' the first matching value is deleted.
                    If key.GetValue(name).ToString = ListBoxApplist.SelectedItem.ToString Then
                        key.DeleteValue(name)
                        Exit For
                    End If
                Next
            End Using
        Catch ex As Exception
            privilegeAlert()
            Exit Sub
        End Try
        fillApplist()
        successLog("l")
    End Sub

    Private Sub ButtonBrowseFile_Click(sender As Object, e As EventArgs) Handles ButtonBrowseFile.Click
        ' Only the file name is kept, for example "C:\Tools\app.exe" gives "app.exe", since the
        ' DisallowRun list holds names.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then TextBoxAppName.Text = Path.GetFileName(OpenFileDialog1.FileName)
    End Sub

    Private Sub ButtonGetAppList_Click(sender As Object, e As EventArgs) Handles ButtonGetAppList.Click
        ' The sorted set drops duplicates and orders the names, so an application running as
        ' several processes appears once.
        Dim names As New SortedSet(Of String)
        For Each running As Process In Process.GetProcesses()
            ' ProcessName has no extension, so ".exe" is added to match the names the locker
            ' stores.
            names.Add(running.ProcessName & ".exe")
        Next
        MsgBox(String.Join(", ", names), MsgBoxStyle.Information, "Running Applications")
    End Sub

    Private Sub ButtonPassword_Click(sender As Object, e As EventArgs) Handles ButtonPassword.Click
        ' An empty message clears a box's error once it is right.
        ErrorProvider1.SetError(passwordTextBox, If(passwordTextBox.Text = "", "Please enter a password.", ""))
        ' Both boxes are checked before the exit below, so both errors can show at once.
        ErrorProvider2.SetError(confirmPasswordTextBox, If(confirmPasswordTextBox.Text = passwordTextBox.Text, "", "The passwords do not match."))
        If passwordTextBox.Text = "" OrElse confirmPasswordTextBox.Text <> passwordTextBox.Text Then Exit Sub
        ' The bar shows the password length; for example, 8 characters fill it to 8.
        ProgressBar1.Value = passwordTextBox.Text.Length
        ' Fewer than 6 characters is weak, 6 to 9 is medium and 10 or more is strong, so 8
        ' characters gives "*medium".
        Label18.Text = If(passwordTextBox.Text.Length < 6, "*weak", If(passwordTextBox.Text.Length < 10, "*medium", "*strong"))
        Try
            ' Only the password's hash is kept, beside the flag that makes Load ask for it.
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Policies\BTree", "pHash", Admin.passwordHash(passwordTextBox.Text), RegistryValueKind.String)
            ' Written after the hash, so if the hash write fails, the flag is left as it was.
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Policies\BTree", "pFlag", "1", RegistryValueKind.String)
        Catch ex As Exception
            privilegeAlert()
            Exit Sub
        End Try
        ' The boxes are cleared only after both writes succeed, so a failed save keeps the typed
        ' text.
        passwordTextBox.Clear()
        confirmPasswordTextBox.Clear()
        MsgBox("The password has been saved. It will be asked for at every start of Windows Controller.", MsgBoxStyle.Information, "Windows Controller Password")
    End Sub

    Private Sub ButtonRemovePass_Click(sender As Object, e As EventArgs) Handles ButtonRemovePass.Click
        Try
            ' The flag is turned off first, so Load stops asking even if the hash delete below
            ' fails.
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Policies\BTree", "pFlag", "0", RegistryValueKind.String)
            ' The SetValue above creates the key when it was missing, so OpenSubKey finds it here.
            Using key As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\BTree", True)
                ' False means a missing pHash value raises no error.
                key.DeleteValue("pHash", False)
            End Using
        Catch ex As Exception
            privilegeAlert()
            Exit Sub
        End Try
        MsgBox("The password has been removed.", MsgBoxStyle.Information, "Windows Controller Password")
    End Sub

End Class
