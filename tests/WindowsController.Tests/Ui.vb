Imports System.IO
Imports System.Reflection
Imports Microsoft.Win32

''' <summary>
''' Drives the program as a person would: answers its dialogs from a timer, starts it as a child
''' process, and gives each test a registry without the program's keys.
''' </summary>
Friend Module Ui

    ''' <summary>Runs action every 100 ms, from the message loop of whatever dialog is open, until it returns True.</summary>
    Friend Sub Later(ByVal action As Func(Of Boolean))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               If action() Then t.Dispose() Else t.Start()
                           End Sub
        t.Start()
    End Sub

    Friend Function OpenForm(ByVal title As String) As Form
        For Each f As Form In Application.OpenForms
            If f.Visible AndAlso f.Text = title Then Return f
        Next
        Return Nothing
    End Function

    ''' <summary>Answers the next message box with this title, and adds its text to said.</summary>
    Friend Sub Answer(ByVal title As String, ByVal result As DialogResult, Optional ByVal said As List(Of String) = Nothing)
        Later(Function()
                  Dim box As Form = OpenForm(title)
                  If box Is Nothing Then Return False
                  If said IsNot Nothing Then said.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box).ToString)
                  box.DialogResult = result
                  Return True
              End Function)
    End Sub

    Friend Sub ClearRegistry()
        Registry.LocalMachine.DeleteSubKeyTree("SYSTEM", False)
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE", False)
        Registry.CurrentUser.DeleteSubKeyTree("Software", False)
    End Sub

    ''' <summary>Opens the main window as My.Application does, after the first run.</summary>
    Friend Function Started() As WCstartup
        ClearRegistry()
        Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\Software\Policies\bcode", "bflag", "xxxxx")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Policies\BTree", "ver", "700038")
        Dim form As New WCstartup()
        form.Show()
        Return form
    End Function

    ''' <summary>Writes a string value under HKEY_LOCAL_MACHINE in a registry folder of Mono's, for a child process.</summary>
    Friend Sub WriteValue(ByVal folder As String, ByVal key As String, ByVal name As String, ByVal value As String)
        Dim path As String = IO.Path.Combine(folder, "LocalMachine", key.ToLowerInvariant().Replace("\"c, "/"c))
        Directory.CreateDirectory(path)
        File.WriteAllText(IO.Path.Combine(path, "values.xml"), "<values><value name=""" & name & """ type=""string"">" & value & "</value></values>")
    End Sub

    ''' <summary>Starts the built program with its own registry folder, as the start script would.</summary>
    Friend Function StartProgram(ByVal registryFolder As String) As Process
        Dim info As New ProcessStartInfo("mono", """" & GetType(WCstartup).Assembly.Location & """") With {.UseShellExecute = False}
        info.EnvironmentVariables("MONO_REGISTRY_PATH") = registryFolder
        Return Process.Start(info)
    End Function

    ''' <summary>Waits for a window of the child process with this title, and presses a key in it.</summary>
    Friend Sub PressIn(ByVal title As String, ByVal key As String)
        For i As Integer = 1 To 300
            Dim search As Process = Process.Start(New ProcessStartInfo("xdotool", "search --name ""^" & title & "$""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim found As String = search.StandardOutput.ReadToEnd().Trim()
            search.WaitForExit()
            If found <> "" Then
                Threading.Thread.Sleep(500)
                Process.Start("xdotool", "windowfocus --sync " & found.Split(ControlChars.Lf)(0) & " key " & key).WaitForExit()
                Return
            End If
            Threading.Thread.Sleep(100)
        Next
        Throw New TimeoutException("No window " & title)
    End Sub

End Module

''' <summary>A test class whose forms are all disposed after each test.</summary>
Public MustInherit Class UiTest
    Implements IDisposable

    ' Disposes every form a test left open, so that none is left for a finalizer after the display is gone.
    Public Sub Dispose() Implements IDisposable.Dispose
        Dim forms As Form() = {My.MyProject.Forms.m_Admin, My.MyProject.Forms.m_SplashWait}
        For Each f As Form In Application.OpenForms.Cast(Of Form).Concat(forms).ToList()
            If f IsNot Nothing Then f.Dispose()
        Next
    End Sub

End Class
