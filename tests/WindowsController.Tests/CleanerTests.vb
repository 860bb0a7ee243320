Imports System.IO

Public Class CleanerTests
    Inherits UiTest

    ''' <summary>Clicks Start Cleaner and waits for its closing message.</summary>
    Private Shared Function Clean(ByVal form As WCstartup) As String
        Dim said As New List(Of String)
        Answer("PC Cleaner", DialogResult.OK, said)
        form.ButtonPcCleaner.PerformClick()
        Dim waited As Stopwatch = Stopwatch.StartNew()
        While said.Count = 0 AndAlso waited.Elapsed.TotalSeconds < 30
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        ' Once the box has shown, the progress bar must be hidden again and the button re-enabled.
        Assert.False(form.ProgressBar2.Visible)
        Assert.True(form.ButtonPcCleaner.Enabled)
        Return said.Single()
    End Function

    ''' <summary>
    ''' Plants a 2 MiB file (array bound 2097151, so 2097152 bytes) in Chrome's default cache folder
    ''' and a small file two levels under temp.
    ''' </summary>
    Private Shared Function Junk() As String()
        Dim cache As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Google", "Chrome", "User Data", "Default", "Cache")
        Dim temp As String = Path.Combine(Path.GetTempPath(), "junk", "deeper")
        Directory.CreateDirectory(cache)
        Directory.CreateDirectory(temp)
        File.WriteAllBytes(Path.Combine(cache, "data_1"), New Byte(2097151) {})
        File.WriteAllText(Path.Combine(temp, "a.tmp"), "junk")
        Return {Path.Combine(cache, "data_1"), Path.Combine(temp, "a.tmp")}
    End Function

    <Fact>
    Public Sub CleanerDeletesTheJunkOfTheCheckedBoxesAndTellsHowMuch()
        Dim files As String() = Junk()
        ' Every file under temp, the planted one included, plus one for the cache file: the
        ' cleaner is expected to remove all of temp, not only the planted file.
        Dim count As Integer = Directory.GetFiles(Path.GetTempPath(), "*", SearchOption.AllDirectories).Length + 1
        Using form As WCstartup = Started()
            form.PcCleaner.PerformClick()
            ' Windows' own folders have no base here: CheckBox2's are passed over.
            form.CheckBox1.Checked = True
            form.CheckBox2.Checked = True
            form.CheckBox3.Checked = True
            Dim said As String = Clean(form)
            ' The size begins with 2, from the 2 MiB cache file.
            Assert.StartsWith(count & " junk file(s) cleaned, 2", said)
        End Using
        ' Checked after the form is disposed, once cleaning has finished.
        Assert.All(files, Sub(file) Assert.False(IO.File.Exists(file)))
    End Sub

    <Fact>
    Public Sub CleanerWithNoBoxCheckedDeletesNothing()
        Dim files As String() = Junk()
        Using form As WCstartup = Started()
            form.PcCleaner.PerformClick()
            form.CheckBox1.Checked = False
            form.CheckBox2.Checked = False
            form.CheckBox3.Checked = False
            ' With no box checked, both the count and the size are zero.
            Assert.StartsWith("0 junk file(s) cleaned, 0 MB", Clean(form))
        End Using
        Assert.All(files, Sub(file) Assert.True(IO.File.Exists(file)))
    End Sub

End Class
