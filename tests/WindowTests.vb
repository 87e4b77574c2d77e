''' <summary>
''' Checks that Button1 of SaveGame and of MapStudio each disposes its own shown window.
''' </summary>
Public Class WindowTests

    <Fact>
    Public Sub TheXOfSaveGameAndMapStudioClosesTheWindow()
        Dim save As New SaveGame()
        save.Show()
        save.Button1.PerformClick()
        Assert.True(save.IsDisposed)
        Dim map As New MapStudio()
        map.Show()
        map.Button1.PerformClick()
        Assert.True(map.IsDisposed)
    End Sub
End Class
