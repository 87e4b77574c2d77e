Namespace My

    Partial Friend Class MyApplication

        ' Mod_Studio is the main window; "SaveGame", "MapStudio" or "Console" as the first
        ' argument opens that window instead.
        Protected Overrides Sub OnCreateMainForm()
            Select Case If(Me.CommandLineArgs.Count > 0, Me.CommandLineArgs(0), "")
                Case "SaveGame"
                    Me.MainForm = Global.ModStudio17.SaveGame
                Case "MapStudio"
                    Me.MainForm = Global.ModStudio17.MapStudio
                Case "Console"
                    Me.MainForm = Global.ModStudio17.Console
                Case Else
                    Me.MainForm = Global.ModStudio17.Mod_Studio
            End Select
        End Sub
    End Class
End Namespace
