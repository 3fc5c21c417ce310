Imports System.IO
Imports System.Xml

Partial Public Class Form2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds the data file from scratch out of the text boxes. Each value sits in its own
    ''' element under Data, and the tag name decides what the value means, so tag spellings must
    ''' stay exactly as written.
    ''' </summary>
    Private Sub Write_XML()



        ' An existing file has to be removed before the writer opens it, or appending would put
        ' this document after the old one. On a first run there is none yet.
        If My.Computer.FileSystem.FileExists("Desktop_ToolBar_Data.xml") Then My.Computer.FileSystem.DeleteFile("Desktop_ToolBar_Data.xml")

        ' No file is left at this point, so the append flag has no effect and writing starts in an
        ' empty file.
        Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter("Desktop_ToolBar_Data.xml", True)
        ' The root element is named XML and Data sits directly under it, because Query_XML finds
        ' the values with the path XML/Data. Renaming either element here without changing that
        ' path leaves Query_XML with no Data node to read.
        objWriter.WriteLine("<XML>")


        ' Every value element must be a direct child of Data. Query_XML looks each one up with
        ' Data's indexer, which searches only immediate children, so a tag nested one level deeper
        ' would not be found.
        objWriter.WriteLine("<Data>")


        '*********************************************Heading and Buttons
        objWriter.WriteLine("<Heading1>" + SecurityElement.Escape(TextBox1.Text) + "</Heading1>")
        ' SecurityElement.Escape turns &, <, >, quote and apostrophe into entities, so a caption
        ' such as "A & B" is stored as "A &amp; B" and comes back unchanged through InnerText.
        ' Written raw, such a character would make XmlDocument.Load reject the whole file. Within
        ' a group each btn box is followed by its Execute box: TextBox2 holds btn1 and TextBox3
        ' holds Execute1, the command Form1 starts for Button1.
        objWriter.WriteLine("<btn1>" + SecurityElement.Escape(TextBox2.Text) + "</btn1>")
        objWriter.WriteLine("<Execute1>" + SecurityElement.Escape(TextBox3.Text) + "</Execute1>")
        objWriter.WriteLine("<btn2>" + SecurityElement.Escape(TextBox4.Text) + "</btn2>")
        objWriter.WriteLine("<Execute2>" + SecurityElement.Escape(TextBox5.Text) + "</Execute2>")
        objWriter.WriteLine("<btn3>" + SecurityElement.Escape(TextBox6.Text) + "</btn3>")
        objWriter.WriteLine("<Execute3>" + SecurityElement.Escape(TextBox7.Text) + "</Execute3>")
        objWriter.WriteLine("<btn4>" + SecurityElement.Escape(TextBox8.Text) + "</btn4>")
        objWriter.WriteLine("<Execute4>" + SecurityElement.Escape(TextBox9.Text) + "</Execute4>")
        objWriter.WriteLine("<btn5>" + SecurityElement.Escape(TextBox10.Text) + "</btn5>")
        objWriter.WriteLine("<Execute5>" + SecurityElement.Escape(TextBox11.Text) + "</Execute5>")
        objWriter.WriteLine("<btn6>" + SecurityElement.Escape(TextBox12.Text) + "</btn6>")
        objWriter.WriteLine("<Execute6>" + SecurityElement.Escape(TextBox13.Text) + "</Execute6>")
        objWriter.WriteLine("<btn7>" + SecurityElement.Escape(TextBox14.Text) + "</btn7>")
        objWriter.WriteLine("<Execute7>" + SecurityElement.Escape(TextBox15.Text) + "</Execute7>")
        objWriter.WriteLine("<btn8>" + SecurityElement.Escape(TextBox16.Text) + "</btn8>")
        objWriter.WriteLine("<Execute8>" + SecurityElement.Escape(TextBox17.Text) + "</Execute8>")

        ' From this group on, the btn numbers count down while the Execute numbers count up. For
        ' example, btn16 is written next to Execute11 and btn9 next to Execute18, so pairing by
        ' position in the file gives the wrong label for a command.
        objWriter.WriteLine("<Heading11>" + SecurityElement.Escape(TextBox23.Text) + "</Heading11>")
        ' Group boxes are numbered 22 apart. Headings sit in TextBox1, 23, 45, 67 and 89; in each
        ' group the btn boxes are heading+1, +3 and so on up to +15, and the Execute boxes are
        ' heading+2 up to +16. Here TextBox24 holds btn16 and TextBox25 holds Execute11. Form1
        ' starts TextBox25 for Button16, and the settings test sets Button16's caption through
        ' TextBox24.
        objWriter.WriteLine("<btn16>" + SecurityElement.Escape(TextBox24.Text) + "</btn16>")
        objWriter.WriteLine("<Execute11>" + SecurityElement.Escape(TextBox25.Text) + "</Execute11>")
        objWriter.WriteLine("<btn15>" + SecurityElement.Escape(TextBox26.Text) + "</btn15>")
        objWriter.WriteLine("<Execute12>" + SecurityElement.Escape(TextBox27.Text) + "</Execute12>")
        objWriter.WriteLine("<btn14>" + SecurityElement.Escape(TextBox28.Text) + "</btn14>")
        objWriter.WriteLine("<Execute13>" + SecurityElement.Escape(TextBox29.Text) + "</Execute13>")
        objWriter.WriteLine("<btn13>" + SecurityElement.Escape(TextBox30.Text) + "</btn13>")
        objWriter.WriteLine("<Execute14>" + SecurityElement.Escape(TextBox31.Text) + "</Execute14>")
        objWriter.WriteLine("<btn12>" + SecurityElement.Escape(TextBox32.Text) + "</btn12>")
        objWriter.WriteLine("<Execute15>" + SecurityElement.Escape(TextBox33.Text) + "</Execute15>")
        objWriter.WriteLine("<btn11>" + SecurityElement.Escape(TextBox34.Text) + "</btn11>")
        objWriter.WriteLine("<Execute16>" + SecurityElement.Escape(TextBox35.Text) + "</Execute16>")
        objWriter.WriteLine("<btn10>" + SecurityElement.Escape(TextBox36.Text) + "</btn10>")
        objWriter.WriteLine("<Execute17>" + SecurityElement.Escape(TextBox37.Text) + "</Execute17>")
        objWriter.WriteLine("<btn9>" + SecurityElement.Escape(TextBox38.Text) + "</btn9>")
        ' Execute18 in TextBox39 is the command Form1 starts for Button9, the last shortcut of
        ' this group.
        objWriter.WriteLine("<Execute18>" + SecurityElement.Escape(TextBox39.Text) + "</Execute18>")


        ' Each group's heading and Execute tags carry the group number as their tens digit:
        ' Heading21 and Execute21 to Execute28 for this group, Heading31 for the next.
        objWriter.WriteLine("<Heading21>" + SecurityElement.Escape(TextBox45.Text) + "</Heading21>")
        ' The same layout continues from TextBox45: btn24 down to btn17 alternate with Execute21
        ' up to Execute28. Form1 starts TextBox47 (Execute21) for Button24 and TextBox61
        ' (Execute28) for Button17.
        objWriter.WriteLine("<btn24>" + SecurityElement.Escape(TextBox46.Text) + "</btn24>")
        objWriter.WriteLine("<Execute21>" + SecurityElement.Escape(TextBox47.Text) + "</Execute21>")
        objWriter.WriteLine("<btn23>" + SecurityElement.Escape(TextBox48.Text) + "</btn23>")
        objWriter.WriteLine("<Execute22>" + SecurityElement.Escape(TextBox49.Text) + "</Execute22>")
        objWriter.WriteLine("<btn22>" + SecurityElement.Escape(TextBox50.Text) + "</btn22>")
        objWriter.WriteLine("<Execute23>" + SecurityElement.Escape(TextBox51.Text) + "</Execute23>")
        objWriter.WriteLine("<btn21>" + SecurityElement.Escape(TextBox52.Text) + "</btn21>")
        objWriter.WriteLine("<Execute24>" + SecurityElement.Escape(TextBox53.Text) + "</Execute24>")
        objWriter.WriteLine("<btn20>" + SecurityElement.Escape(TextBox54.Text) + "</btn20>")
        objWriter.WriteLine("<Execute25>" + SecurityElement.Escape(TextBox55.Text) + "</Execute25>")
        objWriter.WriteLine("<btn19>" + SecurityElement.Escape(TextBox56.Text) + "</btn19>")
        objWriter.WriteLine("<Execute26>" + SecurityElement.Escape(TextBox57.Text) + "</Execute26>")
        objWriter.WriteLine("<btn18>" + SecurityElement.Escape(TextBox58.Text) + "</btn18>")
        objWriter.WriteLine("<Execute27>" + SecurityElement.Escape(TextBox59.Text) + "</Execute27>")
        objWriter.WriteLine("<btn17>" + SecurityElement.Escape(TextBox60.Text) + "</btn17>")
        objWriter.WriteLine("<Execute28>" + SecurityElement.Escape(TextBox61.Text) + "</Execute28>")

        ' Group four starts at TextBox67, 22 after the previous heading. Form1 maps Button32 to
        ' TextBox69 (Execute31) and Button25 to TextBox83 (Execute38).
        objWriter.WriteLine("<Heading31>" + SecurityElement.Escape(TextBox67.Text) + "</Heading31>")
        objWriter.WriteLine("<btn32>" + SecurityElement.Escape(TextBox68.Text) + "</btn32>")
        objWriter.WriteLine("<Execute31>" + SecurityElement.Escape(TextBox69.Text) + "</Execute31>")
        objWriter.WriteLine("<btn31>" + SecurityElement.Escape(TextBox70.Text) + "</btn31>")
        objWriter.WriteLine("<Execute32>" + SecurityElement.Escape(TextBox71.Text) + "</Execute32>")
        objWriter.WriteLine("<btn30>" + SecurityElement.Escape(TextBox72.Text) + "</btn30>")
        objWriter.WriteLine("<Execute33>" + SecurityElement.Escape(TextBox73.Text) + "</Execute33>")
        objWriter.WriteLine("<btn29>" + SecurityElement.Escape(TextBox74.Text) + "</btn29>")
        objWriter.WriteLine("<Execute34>" + SecurityElement.Escape(TextBox75.Text) + "</Execute34>")
        objWriter.WriteLine("<btn28>" + SecurityElement.Escape(TextBox76.Text) + "</btn28>")
        objWriter.WriteLine("<Execute35>" + SecurityElement.Escape(TextBox77.Text) + "</Execute35>")
        objWriter.WriteLine("<btn27>" + SecurityElement.Escape(TextBox78.Text) + "</btn27>")
        objWriter.WriteLine("<Execute36>" + SecurityElement.Escape(TextBox79.Text) + "</Execute36>")
        objWriter.WriteLine("<btn26>" + SecurityElement.Escape(TextBox80.Text) + "</btn26>")
        objWriter.WriteLine("<Execute37>" + SecurityElement.Escape(TextBox81.Text) + "</Execute37>")
        objWriter.WriteLine("<btn25>" + SecurityElement.Escape(TextBox82.Text) + "</btn25>")
        objWriter.WriteLine("<Execute38>" + SecurityElement.Escape(TextBox83.Text) + "</Execute38>")

        ' Group five starts at TextBox89. Form1 maps Button40 to TextBox91 (Execute41) and
        ' Button33 to TextBox105 (Execute48).
        objWriter.WriteLine("<Heading41>" + SecurityElement.Escape(TextBox89.Text) + "</Heading41>")
        objWriter.WriteLine("<btn40>" + SecurityElement.Escape(TextBox90.Text) + "</btn40>")
        objWriter.WriteLine("<Execute41>" + SecurityElement.Escape(TextBox91.Text) + "</Execute41>")
        objWriter.WriteLine("<btn39>" + SecurityElement.Escape(TextBox92.Text) + "</btn39>")
        objWriter.WriteLine("<Execute42>" + SecurityElement.Escape(TextBox93.Text) + "</Execute42>")
        objWriter.WriteLine("<btn38>" + SecurityElement.Escape(TextBox94.Text) + "</btn38>")
        objWriter.WriteLine("<Execute43>" + SecurityElement.Escape(TextBox95.Text) + "</Execute43>")
        objWriter.WriteLine("<btn37>" + SecurityElement.Escape(TextBox96.Text) + "</btn37>")
        objWriter.WriteLine("<Execute44>" + SecurityElement.Escape(TextBox97.Text) + "</Execute44>")
        objWriter.WriteLine("<btn36>" + SecurityElement.Escape(TextBox98.Text) + "</btn36>")
        objWriter.WriteLine("<Execute45>" + SecurityElement.Escape(TextBox99.Text) + "</Execute45>")
        objWriter.WriteLine("<btn35>" + SecurityElement.Escape(TextBox100.Text) + "</btn35>")
        objWriter.WriteLine("<Execute46>" + SecurityElement.Escape(TextBox101.Text) + "</Execute46>")
        objWriter.WriteLine("<btn34>" + SecurityElement.Escape(TextBox102.Text) + "</btn34>")
        objWriter.WriteLine("<Execute47>" + SecurityElement.Escape(TextBox103.Text) + "</Execute47>")
        objWriter.WriteLine("<btn33>" + SecurityElement.Escape(TextBox104.Text) + "</btn33>")
        objWriter.WriteLine("<Execute48>" + SecurityElement.Escape(TextBox105.Text) + "</Execute48>")


        '*************************************************FAVORITES
        objWriter.WriteLine("<fav1>" + SecurityElement.Escape(TextBox200.Text) + "</fav1>")
        objWriter.WriteLine("<fav2>" + SecurityElement.Escape(TextBox201.Text) + "</fav2>")
        objWriter.WriteLine("<fav3>" + SecurityElement.Escape(TextBox202.Text) + "</fav3>")
        objWriter.WriteLine("<fav4>" + SecurityElement.Escape(TextBox203.Text) + "</fav4>")
        objWriter.WriteLine("<fav5>" + SecurityElement.Escape(TextBox204.Text) + "</fav5>")
        objWriter.WriteLine("<fav6>" + SecurityElement.Escape(TextBox205.Text) + "</fav6>")
        objWriter.WriteLine("<fav7>" + SecurityElement.Escape(TextBox206.Text) + "</fav7>")
        objWriter.WriteLine("<fav8>" + SecurityElement.Escape(TextBox207.Text) + "</fav8>")


        ' The ftav tags are a second set of eight, separate from fav1 to fav8. The spelling is
        ' part of the file format.
        objWriter.WriteLine("<ftav1>" + SecurityElement.Escape(TextBox208.Text) + "</ftav1>")
        objWriter.WriteLine("<ftav2>" + SecurityElement.Escape(TextBox209.Text) + "</ftav2>")
        objWriter.WriteLine("<ftav3>" + SecurityElement.Escape(TextBox210.Text) + "</ftav3>")
        objWriter.WriteLine("<ftav4>" + SecurityElement.Escape(TextBox211.Text) + "</ftav4>")
        objWriter.WriteLine("<ftav5>" + SecurityElement.Escape(TextBox212.Text) + "</ftav5>")
        objWriter.WriteLine("<ftav6>" + SecurityElement.Escape(TextBox213.Text) + "</ftav6>")
        objWriter.WriteLine("<ftav7>" + SecurityElement.Escape(TextBox214.Text) + "</ftav7>")
        objWriter.WriteLine("<ftav8>" + SecurityElement.Escape(TextBox215.Text) + "</ftav8>")

        '*************************************************keys


        objWriter.WriteLine("<key1>" + SecurityElement.Escape(TextBox300.Text) + "</key1>")
        objWriter.WriteLine("<key2>" + SecurityElement.Escape(TextBox301.Text) + "</key2>")
        objWriter.WriteLine("<key3>" + SecurityElement.Escape(TextBox302.Text) + "</key3>")
        objWriter.WriteLine("<key4>" + SecurityElement.Escape(TextBox303.Text) + "</key4>")
        objWriter.WriteLine("<key5>" + SecurityElement.Escape(TextBox304.Text) + "</key5>")
        objWriter.WriteLine("<key6>" + SecurityElement.Escape(TextBox305.Text) + "</key6>")
        objWriter.WriteLine("<key7>" + SecurityElement.Escape(TextBox306.Text) + "</key7>")
        objWriter.WriteLine("<key8>" + SecurityElement.Escape(TextBox307.Text) + "</key8>")
        ' key9 and key10, in TextBox308 and TextBox309, belong to Button62 and Button61, again in
        ' descending button order.
        objWriter.WriteLine("<key9>" + SecurityElement.Escape(TextBox308.Text) + "</key9>")
        objWriter.WriteLine("<key10>" + SecurityElement.Escape(TextBox309.Text) + "</key10>")

        ' Closing tags go in the reverse order of the openings, Data before XML. Swapping them
        ' would produce a document that XmlDocument.Load refuses.
        objWriter.WriteLine("</Data>")


        objWriter.WriteLine("</XML>")
        ' Close flushes the buffered lines to disk. Until it runs, the file may hold only part of
        ' the document.
        objWriter.Close()

    End Sub

    ''' <summary>
    ''' Reads the data file back into the very boxes Write_XML takes each tag from, then shows the
    ''' titles and captions on Form1.
    ''' </summary>
    Friend Sub Query_XML()

        ' Before the first save there is no file, and the boxes keep their defaults.
        If Not My.Computer.FileSystem.FileExists("Desktop_ToolBar_Data.xml") Then
            ' Assign_Tabs_Buttons still runs on this path, so Form1 gets its titles and captions
            ' from whatever the boxes held before any file existed.
            Assign_Tabs_Buttons()
            ' Leaving here skips the parsing below, which would throw on a missing file.
            Exit Sub
        End If
        Dim objDocument As New XmlDocument()
        ' Load parses the whole file before any box is touched, and it throws on text that is not
        ' well-formed XML. A bad file therefore stops the method with every box still as it was.
        objDocument.Load("Desktop_ToolBar_Data.xml")
        ' The path is taken from the document node, so it matches only a root element named XML
        ' that has a Data child. If either is absent, SelectSingleNode returns Nothing and the
        ' first read below fails.
        Dim objData As XmlNode = objDocument.SelectSingleNode("XML/Data")

        '*********************************************Heading and Buttons
        TextBox1.Text = objData("Heading1").InnerText
        ' Each lookup takes the first child of Data with that exact, case-sensitive name. A
        ' missing tag yields Nothing, and reading InnerText from it throws, which ends the load
        ' part way with the earlier boxes already replaced. InnerText also undoes the entities
        ' Escape added, so &amp; comes back as &.
        TextBox2.Text = objData("btn1").InnerText
        TextBox3.Text = objData("Execute1").InnerText
        TextBox4.Text = objData("btn2").InnerText
        TextBox5.Text = objData("Execute2").InnerText
        TextBox6.Text = objData("btn3").InnerText
        TextBox7.Text = objData("Execute3").InnerText
        TextBox8.Text = objData("btn4").InnerText
        TextBox9.Text = objData("Execute4").InnerText
        TextBox10.Text = objData("btn5").InnerText
        TextBox11.Text = objData("Execute5").InnerText
        TextBox12.Text = objData("btn6").InnerText
        TextBox13.Text = objData("Execute6").InnerText
        TextBox14.Text = objData("btn7").InnerText
        TextBox15.Text = objData("Execute7").InnerText
        TextBox16.Text = objData("btn8").InnerText
        TextBox17.Text = objData("Execute8").InnerText

        ' Reads go by tag name, not by position in the file, so each box gets back exactly the tag
        ' Write_XML wrote from it: TextBox24 from btn16 and TextBox25 from Execute11.
        TextBox23.Text = objData("Heading11").InnerText
        TextBox24.Text = objData("btn16").InnerText
        TextBox25.Text = objData("Execute11").InnerText
        TextBox26.Text = objData("btn15").InnerText
        TextBox27.Text = objData("Execute12").InnerText
        TextBox28.Text = objData("btn14").InnerText
        TextBox29.Text = objData("Execute13").InnerText
        TextBox30.Text = objData("btn13").InnerText
        TextBox31.Text = objData("Execute14").InnerText
        TextBox32.Text = objData("btn12").InnerText
        TextBox33.Text = objData("Execute15").InnerText
        TextBox34.Text = objData("btn11").InnerText
        TextBox35.Text = objData("Execute16").InnerText
        TextBox36.Text = objData("btn10").InnerText
        TextBox37.Text = objData("Execute17").InnerText
        TextBox38.Text = objData("btn9").InnerText
        TextBox39.Text = objData("Execute18").InnerText

        ' The tag-to-box pairs here must match Write_XML's one for one. A box paired with a
        ' different tag on each side would have its value moved to another box on every save and
        ' reload.
        TextBox45.Text = objData("Heading21").InnerText
        TextBox46.Text = objData("btn24").InnerText
        TextBox47.Text = objData("Execute21").InnerText
        TextBox48.Text = objData("btn23").InnerText
        TextBox49.Text = objData("Execute22").InnerText
        TextBox50.Text = objData("btn22").InnerText
        TextBox51.Text = objData("Execute23").InnerText
        TextBox52.Text = objData("btn21").InnerText
        TextBox53.Text = objData("Execute24").InnerText
        TextBox54.Text = objData("btn20").InnerText
        TextBox55.Text = objData("Execute25").InnerText
        TextBox56.Text = objData("btn19").InnerText
        TextBox57.Text = objData("Execute26").InnerText
        TextBox58.Text = objData("btn18").InnerText
        TextBox59.Text = objData("Execute27").InnerText
        TextBox60.Text = objData("btn17").InnerText
        TextBox61.Text = objData("Execute28").InnerText

        TextBox67.Text = objData("Heading31").InnerText
        TextBox68.Text = objData("btn32").InnerText
        TextBox69.Text = objData("Execute31").InnerText
        TextBox70.Text = objData("btn31").InnerText
        TextBox71.Text = objData("Execute32").InnerText
        TextBox72.Text = objData("btn30").InnerText
        TextBox73.Text = objData("Execute33").InnerText
        TextBox74.Text = objData("btn29").InnerText
        TextBox75.Text = objData("Execute34").InnerText
        TextBox76.Text = objData("btn28").InnerText
        TextBox77.Text = objData("Execute35").InnerText
        TextBox78.Text = objData("btn27").InnerText
        TextBox79.Text = objData("Execute36").InnerText
        TextBox80.Text = objData("btn26").InnerText
        TextBox81.Text = objData("Execute37").InnerText
        TextBox82.Text = objData("btn25").InnerText
        TextBox83.Text = objData("Execute38").InnerText

        TextBox89.Text = objData("Heading41").InnerText
        TextBox90.Text = objData("btn40").InnerText
        TextBox91.Text = objData("Execute41").InnerText
        TextBox92.Text = objData("btn39").InnerText
        TextBox93.Text = objData("Execute42").InnerText
        TextBox94.Text = objData("btn38").InnerText
        TextBox95.Text = objData("Execute43").InnerText
        TextBox96.Text = objData("btn37").InnerText
        TextBox97.Text = objData("Execute44").InnerText
        TextBox98.Text = objData("btn36").InnerText
        TextBox99.Text = objData("Execute45").InnerText
        TextBox100.Text = objData("btn35").InnerText
        TextBox101.Text = objData("Execute46").InnerText
        TextBox102.Text = objData("btn34").InnerText
        TextBox103.Text = objData("Execute47").InnerText
        TextBox104.Text = objData("btn33").InnerText
        TextBox105.Text = objData("Execute48").InnerText

        '*************************************************FAVORITES
        TextBox200.Text = objData("fav1").InnerText
        TextBox201.Text = objData("fav2").InnerText
        TextBox202.Text = objData("fav3").InnerText
        TextBox203.Text = objData("fav4").InnerText
        TextBox204.Text = objData("fav5").InnerText
        TextBox205.Text = objData("fav6").InnerText
        TextBox206.Text = objData("fav7").InnerText
        TextBox207.Text = objData("fav8").InnerText

        ' The ftav values return to the same eight boxes Write_XML took them from.
        TextBox208.Text = objData("ftav1").InnerText
        TextBox209.Text = objData("ftav2").InnerText
        TextBox210.Text = objData("ftav3").InnerText
        TextBox211.Text = objData("ftav4").InnerText
        TextBox212.Text = objData("ftav5").InnerText
        TextBox213.Text = objData("ftav6").InnerText
        TextBox214.Text = objData("ftav7").InnerText
        TextBox215.Text = objData("ftav8").InnerText

        '*************************************************keys
        TextBox300.Text = objData("key1").InnerText
        TextBox301.Text = objData("key2").InnerText
        TextBox302.Text = objData("key3").InnerText
        TextBox303.Text = objData("key4").InnerText
        TextBox304.Text = objData("key5").InnerText
        TextBox305.Text = objData("key6").InnerText
        TextBox306.Text = objData("key7").InnerText
        TextBox307.Text = objData("key8").InnerText
        TextBox308.Text = objData("key9").InnerText
        TextBox309.Text = objData("key10").InnerText

        ' This runs last, after every box holds the file's value, so the titles and captions it
        ' applies are the loaded ones rather than the defaults.
        Assign_Tabs_Buttons()

    End Sub

    ''' <summary>
    ''' Saves the settings, then applies them, then hides the window.
    ''' </summary>
    Private Sub Button72_Click(sender As Object, e As EventArgs) Handles Button72.Click


        ' Saving comes first. If the file cannot be written, the exception stops the handler here,
        ' before the toolbar changes or the window hides, so the toolbar does not show values the
        ' file lacks.
        Write_XML()
        ' The file is fully written and closed before this call, so anything it reads from the
        ' file sees the new values.
        Assign_Tabs_Buttons()

        ' Hide keeps this form and its text boxes in memory, so the entries are still there when
        ' the window is shown again.
        Me.Hide()

    End Sub

    Private Sub Button83_Click(sender As Object, e As EventArgs) Handles Button83.Click
        ' A bare file name goes to the shell, which opens it with the program associated with its
        ' type, relative to the working directory.
        System.Diagnostics.Process.Start("about.jpg")
    End Sub

    ''' <summary>
    ''' This uses the same relative-name lookup as about.jpg. Process.Start throws when the file
    ''' cannot be found.
    ''' </summary>
    Private Sub Button82_Click(sender As Object, e As EventArgs) Handles Button82.Click
        System.Diagnostics.Process.Start("help.mp4")
    End Sub

    ''' <summary>
    ''' This is Form2's own Button2, separate from Form1's Button2 shortcut. The web address is
    ''' passed to Process.Start in place of a file name.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        System.Diagnostics.Process.Start("https://www.youtube.com/user/ExampleChannel")

    End Sub

    ''' <summary>
    ''' Form2's Button1 likewise has nothing to do with Form1's first shortcut. It hands a second
    ''' web address to Process.Start.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        System.Diagnostics.Process.Start("http://www.toolbar-author.example")
    End Sub
End Class
