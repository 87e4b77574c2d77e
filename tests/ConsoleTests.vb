Public Class ConsoleTests

    <Fact>
    Public Sub StartAsksForTheModelAndShowsItsFoldersAndReferences()
        Dim folder = CopyStubs()
        Using form As New ModStudio17.Console()
            form.ModCheckFolder1.FileName = folder & "/model.i3d"
            Dim shown = Answering(Sub() form.Show())
            Dim path = folder.Replace("/", "\") & "\"
            Assert.Equal({path, IO.Path.GetDirectoryName(folder).Replace("/", "\") & "\", path, "textures\diffuse.dds", "shared\normal.dds"}, shown)
        End Using
        Using form As New ModStudio17.Console()
            Assert.Empty(Answering(Sub() form.Show(), DialogResult.Cancel))
            Assert.True(form.Visible)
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
