''' <summary>
''' Checks Form1's two kinds of buttons end to end. Each test rewrites values in the data file with
''' ReplaceInDataFile before calling Start, so Query_XML loads them, then selects the tab holding
''' the button and clicks it. The shortcut test points Execute11 at a shell script that creates a
''' marker file and expects Button16 to run it. The other tests check what lands on, or stays on,
''' the clipboard.
''' </summary>
Public Class ButtonTests
    Inherits ToolBarTest

    <Fact>
    Public Sub Shortcut_StartsItsSavedCommand()
        Dim marker = Path.Combine(Path.GetTempPath(), "toolbar_shortcut_ran")
        Dim script = Path.Combine(Path.GetTempPath(), "toolbar_shortcut.sh")
        File.Delete(marker)
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "touch '" & marker & "'" & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        ReplaceInDataFile("<Execute11> ""no_shortcuts.jpg""</Execute11>", "<Execute11>" & script & "</Execute11>")
        Dim toolbar = Start()

        toolbar.TabControl1.SelectedIndex = 1
        toolbar.Button16.PerformClick()

        Dim waited = Stopwatch.StartNew()
        ' Process.Start returns without waiting for the script, so the test polls for the marker
        ' file and gives up after ten seconds.
        Do Until File.Exists(marker) OrElse waited.Elapsed.TotalSeconds > 10
            Threading.Thread.Sleep(50)
        Loop
        Assert.True(File.Exists(marker))
    End Sub

    <Fact>
    Public Sub PhraseAndKeyword_GoOnTheClipboard()
        ReplaceInDataFile("<fav2></fav2>", "<fav2>Kind regards</fav2>")
        ReplaceInDataFile("<key2></key2>", "<key2>invoice</key2>")
        Dim toolbar = Start()

        toolbar.TabControl1.SelectedIndex = 5
        toolbar.Button44.PerformClick()
        Assert.Equal("Kind regards", Clipboard.GetText())

        toolbar.TabControl1.SelectedIndex = 6
        toolbar.Button57.PerformClick()
        Assert.Equal("invoice", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub EmptyPhrase_LeavesTheClipboardAsItIs()
        Dim toolbar = Start()
        Clipboard.SetText("before")

        toolbar.TabControl1.SelectedIndex = 5
        toolbar.Button45.PerformClick()

        Assert.Equal("before", Clipboard.GetText())
    End Sub

End Class
