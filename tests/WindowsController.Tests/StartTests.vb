Imports System.IO
Imports Microsoft.Win32

Public Class StartTests
    Inherits UiTest

    <Fact>
    Public Sub FirstStartWritesTheFlagsAndOpensHome()
        ' An empty registry sends the start down the first-run path.
        ClearRegistry()
        Using form As New WCstartup()
            form.Show()
            Assert.Equal("xxxxx", Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\Software\Policies\bcode", "bflag", Nothing))
            Assert.Equal("700038", Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Policies\BTree", "ver", Nothing))
            Assert.Equal("Windows Controller", form.LabelHeader.Text)
            Assert.StartsWith(vbCrLf & vbCrLf & "Windows Controller is", form.LabelBody.Text)
            Assert.Contains(Registry.GetValue("HKEY_LOCAL_MACHINE\HARDWARE\DESCRIPTION\System\CentralProcessor\0", "ProcessorNameString", Nothing).ToString, form.LabelOS.Text)
            ' The first run also writes 1 under DisallowRun in the Explorer policies.
            Assert.Equal(1, Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "DisallowRun", Nothing))
        End Using
    End Sub

    <Fact>
    Public Sub BlockedStartSaysSoAndEnds()
        ' A fresh folder per test, so the child process gets its own registry.
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString)).FullName
        ' Any bflag other than "xxxxx" blocks the start.
        WriteValue(folder, "SYSTEM\Software\Policies\bcode", "bflag", "copied")
        Using program As Process = StartProgram(folder)
            ' Return closes the "Application Blocked" box, after which the program must exit
            ' within 20 seconds.
            PressIn("Application Blocked", "Return")
            Assert.True(program.WaitForExit(20000))
        End Using
        ' WriteValue lowercases the key path; the value is still "copied", so the blocked start
        ' did not rewrite it.
        Assert.Contains(">copied<", File.ReadAllText(Path.Combine(folder, "LocalMachine/system/software/policies/bcode/values.xml")))
    End Sub

    <Fact>
    Public Sub CancelAtThePasswordEnds()
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString)).FullName
        ' A regular bflag, but pFlag "1" makes the start ask for the password.
        WriteValue(folder, "SYSTEM\Software\Policies\bcode", "bflag", "xxxxx")
        WriteValue(folder, "SOFTWARE\Policies\BTree", "pFlag", "1")
        ' No processor entry: the display fails and says so, and the password is still asked.
        Using program As Process = StartProgram(folder)
            PressIn("Windows Controller Alert", "Return")
            ' Escape cancels the password dialog, which ends the program.
            PressIn("Windows Controller Password", "Escape")
            Assert.True(program.WaitForExit(20000))
        End Using
    End Sub

End Class
