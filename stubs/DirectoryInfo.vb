' Stand-in for Windows' folder access lists, compiled only when the program is not built on Windows:
' Mono has none (Directory.GetAccessControl and SetAccessControl raise PlatformNotSupportedException).
' It keeps each folder's rules, in their SDDL form, in a file store under $HOME/.mono/acl, beside
' Mono's registry. Only the members that folderAccess calls.
Imports System.IO
Imports System.Security.AccessControl

Friend Class DirectoryInfo

    Private ReadOnly folder As String

    Public Sub New(ByVal path As String)
        folder = IO.Path.GetFullPath(path)
    End Sub

    ' The file that holds this folder's rules; a folder that does not exist fails as on Windows.
    Private Function storeFile() As String
        If Not Directory.Exists(folder) Then Throw New DirectoryNotFoundException("Could not find a part of the path '" & folder & "'.")
        Dim store As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), ".mono", "acl")
        Directory.CreateDirectory(store)
        Return Path.Combine(store, Uri.EscapeDataString(folder))
    End Function

    ' What was last written for this folder; an empty list the first time.
    Public Function GetAccessControl() As DirectorySecurity
        Dim security As New DirectorySecurity()
        Dim file As String = storeFile()
        Dim sddl As String = If(IO.File.Exists(file), IO.File.ReadAllText(file), "")
        ' Mono cannot parse the SDDL of a list without rules ("D:"), which the empty list stands for.
        If sddl.Contains("(") Then security.SetSecurityDescriptorSddlForm(sddl)
        Return security
    End Function

    Public Sub SetAccessControl(ByVal security As DirectorySecurity)
        IO.File.WriteAllText(storeFile(), security.GetSecurityDescriptorSddlForm(AccessControlSections.Access))
    End Sub

End Class
