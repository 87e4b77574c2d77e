''' <summary>
''' A form where the user picks a map folder and starts work on it. On load it writes a log line,
''' sets the status text and colours red, and hides both progress bars. Picking a folder logs the
''' path, turns the selector label green and shows Button5. Button5 then shows both progress bars
''' and starts Timer1.
''' </summary>
Public Class MapStudio

    Private Sub MapStudio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MapLOG.Items.Add("MapConverter by DrariLix / Max.K | Weitergabe der Umgewandelten maps ist NICHT Gestattet Ohne erlaubnis des Erstellers!")
        modselect.ForeColor = Color.Red
        ifsave.Text = "Umwandel Status: Keine Aufgabe"
        ifsave.ForeColor = Color.Red
        ProgressBar1.Visible = False
        ProgressBar2.Visible = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        mapfolder22.Description = "Wähle den Hauptordner aus in dem sich die map Befindet."
        ' Only an OK result changes anything; on cancel nothing is logged and Button5 keeps its
        ' current visibility.
        If mapfolder22.ShowDialog() = Windows.Forms.DialogResult.OK Then
            MapLOG.Items.Add("Map Ordner erfolgreich geladen: " & mapfolder22.SelectedPath)
            modselect.ForeColor = Color.Green
            Button5.Visible = True
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Both bars were hidden on load, so they first appear here.
        ProgressBar1.Visible = True
        ProgressBar2.Visible = True
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
    End Sub

End Class
