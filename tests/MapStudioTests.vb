''' <summary>
''' Checks MapStudio's start state, then loads a copied stubs folder through mapfolder22 and Button3
''' while dialogs are answered, then presses Button5. The steps build on each other: Button5 is
''' hidden until a folder loads, and pressing it shows both progress bars and starts Timer1.
''' </summary>
Public Class MapStudioTests

    <Fact>
    Public Sub MapHinzufuegenThenAutomatischUmwandelnShowsTheProgress()
        Using form As New MapStudio()
            form.Show()
            Assert.StartsWith("MapConverter by", CStr(form.MapLOG.Items(0)))
            Assert.Equal(Color.Red, form.ifsave.ForeColor)
            Assert.Equal("Umwandel Status: Keine Aufgabe", form.ifsave.Text)
            Assert.False(form.Button5.Visible)

            Dim folder = CopyStubs()
            form.mapfolder22.SelectedPath = folder
            Answering(Sub() form.Button3.PerformClick())
            Assert.Equal("Map Ordner erfolgreich geladen: " & folder, form.MapLOG.Items(1))
            Assert.Equal(Color.Green, form.modselect.ForeColor)
            Assert.True(form.Button5.Visible)

            form.Button5.PerformClick()
            Assert.True(form.ProgressBar1.Visible AndAlso form.ProgressBar2.Visible)
            Assert.True(form.Timer1.Enabled)
        End Using
    End Sub
End Class
