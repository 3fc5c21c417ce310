''' <summary>
''' Covers the data file's round trip between Form2 and Form1. Tests seed the file with
''' ReplaceInDataFile, call Start, and then inspect Form1's captions and tab titles, or Form2's
''' boxes after Options opens it. Two tests edit boxes and click Button72 to check the saved text,
''' the retitled toolbar and the hidden window. The restart test writes a value into every box and
''' checks that each one comes back after a second Start.
''' </summary>
Public Class SettingsTests
    Inherits ToolBarTest

    <Fact>
    Public Sub Start_ShowsTheDataFilesTitlesAndCaptions()
        ReplaceInDataFile("<btn1>Button 1 Title</btn1>", "<btn1>Mail</btn1>")
        ReplaceInDataFile("<Heading11>Tab:2 9 thru 16</Heading11>", "<Heading11>Web</Heading11>")
        ReplaceInDataFile("<key1></key1>", "<key1>urgent</key1>")

        Dim toolbar = Start()

        Assert.Equal("Mail", toolbar.Button1.Text)
        Assert.Equal("Web", toolbar.TabControl1.TabPages(1).Text)
        Assert.Equal("urgent", toolbar.Button58.Text)
    End Sub

    <Fact>
    Public Sub Options_OpensTheSettingsWithTheDataFilesValues()
        ReplaceInDataFile("<key3></key3>", "<key3>later</key3>")

        Start().Button63.PerformClick()

        Assert.True(Forms.Form2.Visible)
        Assert.Equal("later", Forms.Form2.TextBox302.Text)
        ' The leading space and the quotes survive the load, because InnerText returns the
        ' element's text exactly as stored.
        Assert.Equal(" ""no_shortcuts.jpg""", Forms.Form2.TextBox25.Text)
    End Sub

    <Fact>
    Public Sub X_SavesTheValuesRetitlesTheToolbarAndHides()
        Dim toolbar = Start()
        toolbar.Button63.PerformClick()
        Dim settings = Forms.Form2
        settings.TextBox23.Text = "Web"
        settings.TextBox24.Text = "Search"
        settings.TextBox308.Text = "draft"

        settings.Button72.PerformClick()

        Dim saved = File.ReadAllText(DataFile)
        Assert.Contains("<Heading11>Web</Heading11>", saved)
        Assert.Contains("<btn16>Search</btn16>", saved)
        Assert.Contains("<key9>draft</key9>", saved)
        Assert.Equal("Web", toolbar.TabControl1.TabPages(1).Text)
        Assert.Equal("Search", toolbar.Button16.Text)
        Assert.Equal("draft", toolbar.Button62.Text)
        Assert.False(settings.Visible)
    End Sub

    <Fact>
    Public Sub X_OnAFirstRunCreatesTheDataFile()
        File.Delete(DataFile)
        Start().Button63.PerformClick()
        Forms.Form2.TextBox2.Text = "Mail"

        Forms.Form2.Button72.PerformClick()

        Assert.Contains("<btn1>Mail</btn1>", File.ReadAllText(DataFile))
    End Sub

    <Fact>
    Public Sub Restart_ReadsEverySavedValueBackIntoTheBoxItCameFrom()
        Start().Button63.PerformClick()
        For Each box In Boxes()
            ' Each value contains & and angle brackets, so it can only come back intact if
            ' Write_XML escaped it and InnerText decoded it.
            box.Text = box.Name & " & <co>"
        Next
        Forms.Form2.Button72.PerformClick()

        Start().Button63.PerformClick()

        ' 111 is Write_XML's tag count. Five groups of one heading, eight btn and eight Execute
        ' tags make 85, plus eight fav, eight ftav and ten key tags.
        Assert.Equal(111, Boxes().Count)
        For Each box In Boxes()
            Assert.Equal(box.Name & " & <co>", box.Text)
        Next
    End Sub

    Private Function Boxes() As List(Of TextBox)
        Dim found As New List(Of TextBox)
        For Each page As TabPage In Forms.Form2.TabControl1.TabPages
            found.AddRange(page.Controls.OfType(Of TextBox)())
        Next
        Return found
    End Function

End Class
