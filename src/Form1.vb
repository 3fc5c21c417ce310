Public Class Form1

    ''' <summary>
    ''' Shows the saved titles and captions from the start.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Form2.Query_XML()
    End Sub

    ''' <summary>
    ''' Options: Form2 is the only way to change the toolbar.
    ''' </summary>
    Private Sub Button63_Click(sender As Object, e As EventArgs) Handles Button63.Click
        Form2.Show()
    End Sub

End Class
