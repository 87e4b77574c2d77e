Public Class ConsoleTests

    <Fact>
    Public Sub Explode2StringDropsTheLastPieces()
        Using form As New ModStudio17.Console()
            Assert.Equal("C:\a\b\", form.explode2String("C:\a\b\c\", "\", 2))
        End Using
    End Sub

    <Fact>
    Public Sub CheckFileShowsEachReferenceOfTheModel()
        Dim folder = CopyStubs()
        Using form As New ModStudio17.Console()
            form.ModCheckFolder1.FileName = folder & "/model.i3d"
            Dim result As Boolean = True
            Dim shown = Answering(Sub() result = form.CheckFile(""))
            Assert.Equal({folder.Replace("/", "\") & "\", "textures\diffuse.dds", "shared\normal.dds"}, shown)
            Assert.False(result)
        End Using
    End Sub

    <Fact>
    Public Sub GetFilesShowsEveryFileOfTheFolderAndItsSubfolders()
        Dim folder = CopyStubs()
        Using form As New ModStudio17.Console()
            Dim shown = Answering(Sub() form.GetFiles(folder))
            Assert.Equal(Directory.GetFiles(folder, "*", SearchOption.AllDirectories).OrderBy(Function(f) f), shown.OrderBy(Function(f) f))
        End Using
    End Sub
End Class
