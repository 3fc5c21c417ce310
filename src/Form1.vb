''' <summary>
''' Main toolbar window. It stores no data of its own: every caption, command and clipboard text
''' lives in Form2's text boxes, and the click handlers read those boxes at the moment of the click.
''' On load it asks Form2 to read the data file, which fills the boxes and puts titles and captions
''' on this form. The Options button shows Form2 for editing. Forty shortcut buttons share one
''' handler that starts a saved command, and eighteen phrase and keyword buttons share another that
''' copies text to the clipboard.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Shows the saved titles and captions from the start.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' This runs before Form1 is first shown, so the window opens with the saved titles and
        ' captions. Form2 here is its default instance, the same one Options shows and every click
        ' handler reads, so this load fills the boxes that all later clicks use.
        Form2.Query_XML()
    End Sub

    ''' <summary>
    ''' Options: Form2 is the only way to change the toolbar.
    ''' </summary>
    Private Sub Button63_Click(sender As Object, e As EventArgs) Handles Button63.Click
        ' Show reuses the default instance, so the window opens on the boxes that were loaded at
        ' startup.
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Starts the command saved for the clicked shortcut: the Form2 box just after the one that
    ''' captions the button in Assign_Tabs_Buttons. An empty command does nothing.
    ''' </summary>
    Private Sub Shortcut_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click,
            Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click,
            Button17.Click, Button18.Click, Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click,
            Button25.Click, Button26.Click, Button27.Click, Button28.Click, Button29.Click, Button30.Click, Button31.Click, Button32.Click,
            Button33.Click, Button34.Click, Button35.Click, Button36.Click, Button37.Click, Button38.Click, Button39.Click, Button40.Click
        Dim command As String = ""
        ' sender.Name is resolved late-bound at run time. A name outside the cases leaves command
        ' empty.
        Select Case sender.Name
            Case "Button1" : command = Form2.TextBox3.Text
            Case "Button2" : command = Form2.TextBox5.Text
            Case "Button3" : command = Form2.TextBox7.Text
            Case "Button4" : command = Form2.TextBox9.Text
            Case "Button5" : command = Form2.TextBox11.Text
            Case "Button6" : command = Form2.TextBox13.Text
            Case "Button7" : command = Form2.TextBox15.Text
            Case "Button8" : command = Form2.TextBox17.Text
            ' From Button9 on, the boxes run backwards within each group. Button9 takes TextBox39
            ' and Button16 takes TextBox25, which follows the descending btn tags that Write_XML
            ' pairs with each Execute box.
            Case "Button9" : command = Form2.TextBox39.Text
            Case "Button10" : command = Form2.TextBox37.Text
            Case "Button11" : command = Form2.TextBox35.Text
            Case "Button12" : command = Form2.TextBox33.Text
            Case "Button13" : command = Form2.TextBox31.Text
            Case "Button14" : command = Form2.TextBox29.Text
            Case "Button15" : command = Form2.TextBox27.Text
            Case "Button16" : command = Form2.TextBox25.Text
            Case "Button17" : command = Form2.TextBox61.Text
            Case "Button18" : command = Form2.TextBox59.Text
            Case "Button19" : command = Form2.TextBox57.Text
            Case "Button20" : command = Form2.TextBox55.Text
            Case "Button21" : command = Form2.TextBox53.Text
            Case "Button22" : command = Form2.TextBox51.Text
            Case "Button23" : command = Form2.TextBox49.Text
            Case "Button24" : command = Form2.TextBox47.Text
            Case "Button25" : command = Form2.TextBox83.Text
            Case "Button26" : command = Form2.TextBox81.Text
            Case "Button27" : command = Form2.TextBox79.Text
            Case "Button28" : command = Form2.TextBox77.Text
            Case "Button29" : command = Form2.TextBox75.Text
            Case "Button30" : command = Form2.TextBox73.Text
            Case "Button31" : command = Form2.TextBox71.Text
            Case "Button32" : command = Form2.TextBox69.Text
            Case "Button33" : command = Form2.TextBox105.Text
            Case "Button34" : command = Form2.TextBox103.Text
            Case "Button35" : command = Form2.TextBox101.Text
            Case "Button36" : command = Form2.TextBox99.Text
            Case "Button37" : command = Form2.TextBox97.Text
            Case "Button38" : command = Form2.TextBox95.Text
            Case "Button39" : command = Form2.TextBox93.Text
            Case "Button40" : command = Form2.TextBox91.Text
        End Select
        ' The whole text goes to Process.Start as one file name, with no separate argument string.
        ' The box is read at click time, so a command edited in Form2 applies even before it is
        ' saved.
        If command <> "" Then System.Diagnostics.Process.Start(command)
    End Sub

    ''' <summary>
    ''' Puts the clicked button's phrase or keyword on the clipboard. An empty one leaves the
    ''' clipboard as it is.
    ''' </summary>
    Private Sub Text_Click(sender As Object, e As EventArgs) Handles Button43.Click, Button44.Click, Button45.Click, Button46.Click, Button47.Click, Button48.Click, Button49.Click, Button50.Click,
            Button58.Click, Button57.Click, Button56.Click, Button55.Click, Button54.Click, Button53.Click, Button52.Click, Button51.Click,
            Button62.Click, Button61.Click
        Dim text As String = ""
        Select Case sender.Name
            Case "Button43" : text = Form2.TextBox200.Text
            Case "Button44" : text = Form2.TextBox201.Text
            Case "Button45" : text = Form2.TextBox202.Text
            Case "Button46" : text = Form2.TextBox203.Text
            Case "Button47" : text = Form2.TextBox204.Text
            Case "Button48" : text = Form2.TextBox205.Text
            Case "Button49" : text = Form2.TextBox206.Text
            Case "Button50" : text = Form2.TextBox207.Text
            ' Keyword buttons are wired in descending order: Button58 copies TextBox300 and
            ' Button51 copies TextBox307.
            Case "Button58" : text = Form2.TextBox300.Text
            Case "Button57" : text = Form2.TextBox301.Text
            Case "Button56" : text = Form2.TextBox302.Text
            Case "Button55" : text = Form2.TextBox303.Text
            Case "Button54" : text = Form2.TextBox304.Text
            Case "Button53" : text = Form2.TextBox305.Text
            Case "Button52" : text = Form2.TextBox306.Text
            Case "Button51" : text = Form2.TextBox307.Text
            Case "Button62" : text = Form2.TextBox308.Text
            Case "Button61" : text = Form2.TextBox309.Text
        End Select
        ' Clipboard.SetText throws for an empty string, so this check is what lets a blank phrase
        ' do nothing instead of failing.
        If text <> "" Then Clipboard.SetText(text)
    End Sub

End Class
