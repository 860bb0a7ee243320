' Stand-in for the Windows registry's answer through My.Computer.Registry, compiled only when the
' program is not built on Windows. Mono's GetValue answers a key that does not exist with the default
' value; Windows answers Nothing, and WCstartup_Load's first-run path rests on that. Every other
' member hands on to Microsoft.Win32.Registry, which Mono keeps in its own file store.
Namespace My

    Partial Friend Class MyComputer

        Private ReadOnly hostRegistry As New HostRegistry()

        Public Shadows ReadOnly Property Registry() As HostRegistry
            Get
                Return hostRegistry
            End Get
        End Property

    End Class

    Friend Class HostRegistry

        Public ReadOnly Property CurrentUser() As Microsoft.Win32.RegistryKey
            Get
                Return Microsoft.Win32.Registry.CurrentUser
            End Get
        End Property

        Public ReadOnly Property LocalMachine() As Microsoft.Win32.RegistryKey
            Get
                Return Microsoft.Win32.Registry.LocalMachine
            End Get
        End Property

        Public Function GetValue(ByVal keyName As String, ByVal valueName As String, ByVal defaultValue As Object) As Object
            Dim root As String = keyName.Split("\"c)(0)
            Dim hive As Microsoft.Win32.RegistryKey = If(root = "HKEY_CURRENT_USER", CurrentUser, LocalMachine)
            Using key As Microsoft.Win32.RegistryKey = hive.OpenSubKey(keyName.Substring(root.Length).TrimStart("\"c))
                If key Is Nothing Then Return Nothing
                Return key.GetValue(valueName, defaultValue)
            End Using
        End Function

        Public Sub SetValue(ByVal keyName As String, ByVal valueName As String, ByVal value As Object, ByVal valueKind As Microsoft.Win32.RegistryValueKind)
            Microsoft.Win32.Registry.SetValue(keyName, valueName, value, valueKind)
        End Sub

    End Class

End Namespace
