<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's own default instances afresh for each test, as the start does, and puts
''' the data file back afterwards.
''' </summary>
Public MustInherit Class ToolBarTest
    Implements IDisposable

    Protected Const DataFile As String = "Desktop_ToolBar_Data.xml"
    Private ReadOnly savedData As String = File.ReadAllText(DataFile)

    Friend ReadOnly Property Forms As Desktop_ToolBar_II.My.MyProject.MyForms
        Get
            Return Desktop_ToolBar_II.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Closes the forms and shows the toolbar again, as a restart does.</summary>
    Protected Function Start() As Desktop_ToolBar_II.Form1
        Forms.Form1 = Nothing
        Forms.Form2 = Nothing
        Forms.Form1.Show()
        Return Forms.Form1
    End Function

    Protected Sub ReplaceInDataFile(oldText As String, newText As String)
        File.WriteAllText(DataFile, File.ReadAllText(DataFile).Replace(oldText, newText))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Form1 = Nothing
        Forms.Form2 = Nothing
        File.WriteAllText(DataFile, savedData)
    End Sub

End Class
