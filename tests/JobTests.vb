''' <summary>
''' Exercises a Windows Forms front end by clicking its buttons and checking the command line that
''' ends up in stubs.log. The constructor puts a stubs directory first on PATH and deletes the log,
''' so each test starts without one. Run clicks a button through Click, then polls the log for one
''' finished line. EmptyOrWrongBoxesRunNothing instead closes the message boxes on a timer and
''' expects no log at all.
''' </summary>
Public Class JobTests
    Private ReadOnly Output As String = AppDomain.CurrentDomain.BaseDirectory
    Private ReadOnly Log As String = Path.Combine(Output, "stubs.log")

    Public Sub New()
        Dim stubs = Path.GetFullPath(Path.Combine(Output, "..", "..", "..", "..", "stubs"))
        ' The colon separator is the Unix PATH form, matching the use of mono; prepending makes
        ' executables in stubs win over any others of the same name.
        Environment.SetEnvironmentVariable("PATH", stubs & ":" & Environment.GetEnvironmentVariable("PATH"))
        ' Relative names such as ToolSharp.exe and readme.txt resolve against the test output
        ' directory.
        Environment.CurrentDirectory = Output
        File.Delete(Log)
    End Sub

    <Fact>
    Public Sub StartKeepsTheWindowUp()
        Dim app = Process.Start("mono", "ToolSharp.exe")
        Try
            Assert.False(app.WaitForExit(5000))
        Finally
            If Not app.HasExited Then app.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ConvertRunsBitmaps()
        Assert.Equal("tool.exe bitmaps levels\foo\bitmaps", Run("Button1", "tiffTxt", "foo"))
    End Sub

    <Fact>
    Public Sub BuildItRunsStructure()
        Assert.Equal("tool.exe structure levels\foo foo", Run("Button3", "structureTxt", "foo"))
    End Sub

    <Fact>
    Public Sub ProcessRunsLightmaps()
        Assert.Equal("tool.exe lightmaps levels\foo\foo foo 0 0.5", Run("Button4", "lightmapsTxt", "foo", "intensityTxt", "0.5"))
    End Sub

    <Fact>
    Public Sub ConstructMapRunsBuildCacheFile()
        Assert.Equal("tool.exe build-cache-file levels\foo\foo", Run("Button5", "mapTxt", "foo"))
    End Sub

    <Fact>
    Public Sub EmptyOrWrongBoxesRunNothing()
        ' Counts every non-main form the timer closes; seven clicks should yield seven message
        ' boxes.
        Dim shown = 0
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        ' Mono's OpenForms enumerator skips the message box; its indexer does not.
                                        For i = Application.OpenForms.Count - 1 To 0 Step -1
                                            ' Walks backwards because closing a form removes it
                                            ' from OpenForms, which would shift later indexes.
                                            If TypeOf Application.OpenForms(i) IsNot Tool_Sharp.form Then
                                                Application.OpenForms(i).Close()
                                                shown += 1
                                            End If
                                        Next
                                    End Sub
            ' PerformClick blocks while a modal box is open, and that box's message loop is what
            ' lets these ticks fire and close it.
            closer.Start()
            Click("Button1")
            Click("Button3")
            Click("Button5")
            Click("Button4", "intensityTxt", "0.5")
            Click("Button4", "lightmapsTxt", "foo")
            Click("Button4", "lightmapsTxt", "foo", "intensityTxt", "bright")
            Click("Button4", "lightmapsTxt", "foo", "intensityTxt", "0.95")
        End Using
        Assert.Equal(7, shown)
        ' Gives any wrongly launched process time to write the log before its absence is asserted.
        Threading.Thread.Sleep(1000)
        Assert.False(File.Exists(Log))
    End Sub

    <Fact>
    Public Sub HelpOpensReadmeInNotepad()
        Assert.True(File.Exists("readme.txt"))
        Assert.Equal("notepad.exe readme.txt", Run("Button6"))
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim f As New Tool_Sharp.form
        f.Show()
        CType(f.Controls.Find("Button2", True)(0), Button).PerformClick()
        Assert.False(f.Visible)
    End Sub

    Private Function Run(button As String, ParamArray boxes() As String) As String
        Click(button, boxes)
        Dim waited = Stopwatch.StartNew()
        ' Waits for a trailing line feed so a partly written line is not read; after 10 seconds
        ' Nothing is returned and the caller's Assert.Equal fails instead of hanging.
        Do Until File.Exists(Log) AndAlso File.ReadAllText(Log).EndsWith(vbLf)
            If waited.ElapsedMilliseconds > 10000 Then Return Nothing
            Threading.Thread.Sleep(100)
        Loop
        Return File.ReadAllText(Log).TrimEnd()
    End Function

    Private Sub Click(button As String, ParamArray boxes() As String)
        Using f As New Tool_Sharp.form
            f.Show()
            ' Boxes come as name/value pairs, so ("lightmapsTxt", "foo", "intensityTxt", "0.5")
            ' sets two boxes; an odd count indexes past the end.
            For i = 0 To boxes.Length - 1 Step 2
                f.Controls.Find(boxes(i), True)(0).Text = boxes(i + 1)
            Next
            CType(f.Controls.Find(button, True)(0), Button).PerformClick()
        End Using
    End Sub
End Class
