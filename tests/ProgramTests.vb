''' <summary>
''' Starting the program must show the main window with items in its results list.
''' </summary>
Public Class ProgramTests

    <Fact>
    Public Sub StartOpensTheMainWindow()
        Dim shown As Boolean = False
        Ui.WithProgram(Sub(main) shown = main.Visible AndAlso main.resultsList.Items.Count > 0)
        Assert.True(shown)
    End Sub

End Class
