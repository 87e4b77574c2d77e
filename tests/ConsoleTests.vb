''' <summary>
''' Drives the Console form through Answering, so that its file dialogs and message boxes are
''' answered, and compares the texts they showed with paths built from a fresh CopyStubs folder. The
''' expected paths use backslashes and end with one, so each test first rewrites the forward-slash
''' temp folder that way.
''' </summary>
Public Class ConsoleTests

    <Fact>
    Public Sub StartAsksForTheModelAndShowsItsFoldersAndReferences()
        Dim folder = CopyStubs()
        Using form As New ModStudio17.Console()
            form.ModCheckFolder1.FileName = folder & "/model.i3d"
            Dim shown = Answering(Sub() form.Show())
            Dim path = folder.Replace("/", "\") & "\"
            Dim above = IO.Path.GetDirectoryName(folder).Replace("/", "\") & "\"
            ' After the one dialog, the order is the model's folder, its parent, the folder again,
            ' then each texture reference: the first stays relative, the second is joined to the
            ' parent.
            Assert.Equal({"Dialog", path, above, path, "textures\diffuse.dds", above & "shared\normal.dds"}, shown)
        End Using
        Using form As New ModStudio17.Console()
            ' A cancelled dialog shows nothing further and leaves the form open.
            Assert.Equal({"Dialog"}, Answering(Sub() form.Show(), DialogResult.Cancel))
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CheckFileReadsTheGivenModelAndResolvesEachParentStep()
        Dim folder = CopyStubs()
        Directory.CreateDirectory(folder & "/a/b")
        File.WriteAllText(folder & "/a/b/part.i3d", "<i3D><Files><File filename=""../../top.dds""/><File filename=""x/../y.dds""/></Files></i3D>")
        Using form As New ModStudio17.Console()
            Dim shown = Answering(Sub() form.CheckFile(folder & "/a/b/part.i3d"))
            Dim path = folder.Replace("/", "\") & "\"
            ' "x/../y.dds" collapses to a relative "y.dds", while "../../top.dds" climbs from a\b\
            ' back to the copied folder.
            Assert.Equal({path & "a\b\", path & "top.dds", "y.dds"}, shown)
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
