Imports System.IO.Compression

Public Class ProgramTests

    <Fact>
    Public Sub StartOpensTheMainWindow()
        Dim shown As Boolean = False
        Ui.WithProgram(Sub(main) shown = main.Visible AndAlso main.resultsList.Items.Count > 0)
        Assert.True(shown)
    End Sub

    <Fact>
    Public Sub ExtractionWritesAllEntriesOrTheSelectedOnes()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Dim archive As String = folder & ".zip"
        Using zip As ZipArchive = ZipFile.Open(archive, ZipArchiveMode.Create)
            For Each name As String In New String() {"a.xml", "sub/b.xml", "c.txt"}
                Using writer As New StreamWriter(zip.CreateEntry(name).Open())
                    writer.Write("<" & name & ">")
                End Using
            Next
        End Using

        f.dr(archive, folder, String.Empty)
        Assert.Equal("<sub/b.xml>", File.ReadAllText(Path.Combine(folder, "sub", "b.xml")))
        Assert.Equal(3, Directory.GetFiles(folder, "*", SearchOption.AllDirectories).Length)

        Directory.Delete(folder, True)
        f.dr(archive, folder, "\.xml$")
        Assert.False(File.Exists(Path.Combine(folder, "c.txt")))
        Assert.Equal(2, Directory.GetFiles(folder, "*", SearchOption.AllDirectories).Length)
    End Sub

End Class
