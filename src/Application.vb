Namespace My

    ' The compiler's My template supplies Sub Main, which runs this application with Form1's
    ' default instance as the main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Desktop_ToolBar_II.Form1
        End Sub

    End Class

End Namespace
