' Holds a grid of text boxes whose contents become the captions of another form's tabs and
' buttons. When the form loads, it centers itself in the primary screen's working area and then
' calls Query_XML. Assign_Tabs_Buttons pushes the text across by writing straight into Form1's
' TabControl1 pages and numbered buttons, so Form1 must already have those controls when it runs.
' Nothing is copied back, so any later change to those captions in Form1 is overwritten the next
' time the method runs.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls through Handles clauses. The numbers group
    ''' the boxes by target: TextBox208 to TextBox215 and TextBox300 to TextBox309 supply captions
    ''' for Button43 to Button62 in Assign_Tabs_Buttons.
    ''' </summary>
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox207 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox206 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox205 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox204 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox203 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox202 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox201 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox200 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox307 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox306 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox305 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox304 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox303 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox301 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox300 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox309 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox308 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox210 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox208 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox215 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox214 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox213 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox212 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox211 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox209 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The form's width is subtracted from the working area's width, which excludes the
        ' taskbar, and the result is halved. With a 1920-wide area and an 801-wide form, / gives
        ' 559.5, which VB rounds to 560 when storing it into the integer Left. A form wider than
        ' the area gets a negative Left.
        Me.Left = (Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2
        Me.Top = (Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2

        Call Query_XML()

    End Sub

    ''' <summary>
    ''' Copies captions one way, from this form into Form1. Form1 is reached by its type name, so
    ''' this refers to VB's default instance of that form. Each assignment replaces the current
    ''' caption, and a blank box sets an empty caption.
    ''' </summary>
    Private Sub Assign_Tabs_Buttons()

        ' Tab captions come from boxes spaced 22 apart (1, 23, 45, 67, 89). TabControl1 needs at
        ' least five pages, or the indexer throws.
        Form1.TabControl1.TabPages(0).Text = TextBox1.Text
        Form1.TabControl1.TabPages(1).Text = TextBox23.Text
        Form1.TabControl1.TabPages(2).Text = TextBox45.Text
        Form1.TabControl1.TabPages(3).Text = TextBox67.Text
        Form1.TabControl1.TabPages(4).Text = TextBox89.Text

        ' Each tab's buttons take every second box after that tab's box, so on tab 0, Button1 to
        ' Button8 read TextBox2 to TextBox16.
        Form1.Button1.Text = TextBox2.Text
        Form1.Button2.Text = TextBox4.Text
        Form1.Button3.Text = TextBox6.Text
        Form1.Button4.Text = TextBox8.Text
        Form1.Button5.Text = TextBox10.Text
        Form1.Button6.Text = TextBox12.Text
        Form1.Button7.Text = TextBox14.Text
        Form1.Button8.Text = TextBox16.Text

        ' From the second tab on, the button numbers run downward while the box numbers run
        ' upward, so Button16 gets TextBox24 and Button9 gets TextBox38.
        Form1.Button16.Text = TextBox24.Text
        Form1.Button15.Text = TextBox26.Text
        Form1.Button14.Text = TextBox28.Text
        Form1.Button13.Text = TextBox30.Text
        Form1.Button12.Text = TextBox32.Text
        Form1.Button11.Text = TextBox34.Text
        Form1.Button10.Text = TextBox36.Text
        Form1.Button9.Text = TextBox38.Text

        Form1.Button24.Text = TextBox46.Text
        Form1.Button23.Text = TextBox48.Text
        Form1.Button22.Text = TextBox50.Text
        Form1.Button21.Text = TextBox52.Text
        Form1.Button20.Text = TextBox54.Text
        Form1.Button19.Text = TextBox56.Text
        Form1.Button18.Text = TextBox58.Text
        Form1.Button17.Text = TextBox60.Text

        Form1.Button32.Text = TextBox68.Text
        Form1.Button31.Text = TextBox70.Text
        Form1.Button30.Text = TextBox72.Text
        Form1.Button29.Text = TextBox74.Text
        Form1.Button28.Text = TextBox76.Text
        Form1.Button27.Text = TextBox78.Text
        Form1.Button26.Text = TextBox80.Text
        Form1.Button25.Text = TextBox82.Text

        Form1.Button40.Text = TextBox90.Text
        Form1.Button39.Text = TextBox92.Text
        Form1.Button38.Text = TextBox94.Text
        Form1.Button37.Text = TextBox96.Text
        Form1.Button36.Text = TextBox98.Text
        Form1.Button35.Text = TextBox100.Text
        Form1.Button34.Text = TextBox102.Text
        Form1.Button33.Text = TextBox104.Text

        ' Boxes 300 to 307 map to the buttons in descending order, from Button58 down to Button51.
        Form1.Button58.Text = TextBox300.Text
        Form1.Button57.Text = TextBox301.Text
        Form1.Button56.Text = TextBox302.Text
        Form1.Button55.Text = TextBox303.Text
        Form1.Button54.Text = TextBox304.Text
        Form1.Button53.Text = TextBox305.Text
        Form1.Button52.Text = TextBox306.Text
        Form1.Button51.Text = TextBox307.Text

        Form1.Button62.Text = TextBox308.Text
        Form1.Button61.Text = TextBox309.Text

        ' Unlike the groups above, boxes 208 to 215 map in ascending order to Button43 through
        ' Button50.
        Form1.Button43.Text = TextBox208.Text
        Form1.Button44.Text = TextBox209.Text
        Form1.Button45.Text = TextBox210.Text
        Form1.Button46.Text = TextBox211.Text
        Form1.Button47.Text = TextBox212.Text
        Form1.Button48.Text = TextBox213.Text
        Form1.Button49.Text = TextBox214.Text
        Form1.Button50.Text = TextBox215.Text

    End Sub


End Class
