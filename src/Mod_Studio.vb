' Manages mods for a game folder stored in My.Settings.lspath. It lists zipped mods and enables or
' disables them by moving each zip between the mods folder and a "Deaktivierte mods" folder, shows
' and colours log files, and edits price, upkeep, capacity and similar values in an unpacked mod's
' vehicle XML. The folder path comes from the settings into TextBox1 and TextBox2 on load and can
' be changed through Button7 or Button10, and every file operation builds its paths from
' TextBox1.Text. Editing a mod has a fixed order: Button3 reads modDesc.xml and the vehicle file
' into the controls and stores the file's path in path_save, and only then does Button5 write the
' controls back to that path. The check state in CheckedListBox1, filled by Button6, decides which
' zips Button9 and Button8 move.
Imports System.IO
Imports System.Net
Imports Newtonsoft.Json.Linq
Imports System.Security.Principal
Public Class Mod_Studio
    Dim canAdd As Boolean = True
    ''' <summary>
    ''' True only between MouseDown and MouseUp on Panel1, and only while it is set does MouseMove
    ''' drag the form.
    ''' </summary>
    Dim allowCoolMove As Boolean = False
    ''' <summary>
    ''' Cursor position inside Panel1 at MouseDown, used as the fixed grab point that MouseMove
    ''' measures its offset from.
    ''' </summary>
    Dim myCoolPoint As New Point
    ''' <summary>
    ''' One client shared by every SendLink call for the life of the form.
    ''' </summary>
    Dim webClient As New WebClient()
    ''' <summary>
    ''' Appears in the start-up log entry.
    ''' </summary>
    Public version As String = "1.13"
    ''' <summary>
    ''' Counters filled by Button11_Click while it reads the game log; all three are reset at the
    ''' start of each scan so a second scan does not add to the first.
    ''' </summary>
    Dim errorCount As Integer = 0
    Dim warningCount As Integer = 0
    Dim loadModCount As Integer = 0

    ''' <summary>
    ''' Sets up logging before anything else so later steps can write entries, then restores the
    ''' saved game folder and enables the folder-based buttons only when a path exists.
    ''' </summary>
    Private Sub Mod_Studio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The writer appends ".log", so the file is "ModStudio - log.log", the name Button11_Click
        ' reads when "ModStudioLog" is selected; both must be changed together.
        My.Application.Log.DefaultFileLogWriter.BaseFileName = IO.Path.Combine(Application.StartupPath, "ModStudio - log")
        ' Each entry reaches the file at once, so choosing the second ComboBox entry in Button11
        ' shows this session's lines up to that moment.
        My.Application.Log.DefaultFileLogWriter.AutoFlush = True

        My.Application.Log.WriteEntry("ModStudio17 v" & version & " gestartet...", TraceEventType.Information, 1)
        My.Application.Log.WriteEntry("AutoFlush = True", TraceEventType.Information, 2)
        ' Index 0 makes Button11 read the game's log.txt by default; any other index reads this
        ' program's own log file.
        ComboBox1.SelectedIndex = 0

        TextBox1.Text = My.Settings.lspath
        TextBox2.Text = My.Settings.lspath
        ' Every folder action builds its paths from TextBox1.Text, so with no saved path those
        ' buttons are disabled and the labels ask for the folder first.
        If TextBox1.Text = "" Then
            Button6.Enabled = False
            Button11.Enabled = False
            Button8.Enabled = False
            Label20.Visible = True
            Button9.Enabled = False
            Label20.Text = "Du MUSST erst einen pfad zu deinem FarmingSimulator" & vbNewLine & "Ordner angeben bevor du diese Funktion Nutzen kannst!"
            Label18.Text = "Du MUSST den FarmingSimulator ordner Auswählen! Bsp: " & vbNewLine & "C:\Users\deinpc\Documents\My Games\FarmingSimulator2017"
            Label18.ForeColor = Color.Red
        Else
            Button6.Enabled = True
            Label18.Visible = False
            Button11.Enabled = True
            Label20.Visible = False
            Button8.Enabled = True
            Button9.Enabled = True
        End If
        ' ***************************************************
        '   ModClean - Start
        ' ***************************************************

        ' With no game folder chosen yet there is nothing to create it in.
        If TextBox1.Text = "" OrElse System.IO.Directory.Exists(TextBox1.Text & "\Deaktivierte mods") Then
        Else
            System.IO.Directory.CreateDirectory(TextBox1.Text & "\Deaktivierte mods") 'Hier wird der pfad angelegt der oben in klammern steht :)
        End If

        ' ***************************************************
        '   ModClean - Stop
        ' ***************************************************

        modselect.ForeColor = Color.Red
        ' Saving stays off until Button3 has loaded a mod and set path_save; modselect shows red
        ' until then, green after a successful load and orange after a failed one.
        Button5.Enabled = False
        pathLabel.Visible = True
        info_path.Visible = True
        path_save.Visible = True

    End Sub

    ''' <summary>
    ''' Returns the security identifier string of the Windows account running the program, so it is
    ''' the same on every run by that account and differs between accounts.
    ''' </summary>
    Public Function GetHwID() As String
        Dim tID As String = WindowsIdentity.GetCurrent().User.Value
        Return tID
    End Function
    ''' <summary>
    ''' Downloads the link through SendLink and parses the text. An empty result is the failure
    ''' signal, and then the JSON text in My.Settings.json_error is parsed instead and Label5 shows
    ''' a waiting notice. JObject.Parse throws if the chosen text is not valid JSON.
    ''' </summary>
    Public Function GetJson(link As String) As JObject

        Dim d As String = SendLink(link)
        If d = "" Then
            Label5.Visible = True
            Label5.Text = "Bitte Warten..."
            Label5.ForeColor = Color.Orange
            Return JObject.Parse(My.Settings.json_error)
        End If
        Label5.Text = "Verbunden!..."
        Label5.ForeColor = Color.Green
        Label5.Visible = False
        Return JObject.Parse(d)
    End Function

    ''' <summary>
    ''' Any exception from the download is caught and ignored, so a failed request returns the empty
    ''' string that GetJson tests for.
    ''' </summary>
    Public Function SendLink(link As String) As String
        Dim sResponseString As String = ""
        Try
            sResponseString = webClient.DownloadString(link)
        Catch exc As Exception
        End Try
        Return sResponseString
    End Function

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)
        ifsave.ForeColor = Color.Orange
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' Records where inside the panel the mouse was pressed, so the form can follow the cursor
    ''' without jumping.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        allowCoolMove = True
        myCoolPoint = New Point(e.X, e.Y)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        If allowCoolMove = True Then
            ' e.X and e.Y are relative to Panel1, which moves with the form, so adding the offset
            ' from the grab point keeps the grabbed spot under the cursor. Example: grabbed at
            ' (10,5) with the cursor now at (14,5), the form moves 4 pixels right.
            Me.Location = New Point(Me.Location.X + (e.X - myCoolPoint.X), Me.Location.Y + (e.Y - myCoolPoint.Y))
        End If
    End Sub

    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        allowCoolMove = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Disposing the tray icon before closing removes it from the notification area at once.
        NotifyIcon1.Dispose()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Reads an unpacked mod: modDesc.xml names the vehicle file, whose storeData, fuel, fill-unit,
    ''' income and power values fill the numeric controls and info labels. Any failure on the way,
    ''' from a missing file to a bad number, skips the rest and lands in the Catch, which leaves
    ''' saving disabled.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        Try

            If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
                modselect.ForeColor = Color.Green

                Dim doc As XDocument
                ' The folder must hold modDesc.xml at its top level; a zipped mod or a map folder
                ' without one makes Load throw.
                doc = XDocument.Load(FolderBrowserDialog1.SelectedPath & "/modDesc.xml")

                Dim modDesc = doc.Descendants("modDesc").Elements("storeItems").Elements("storeItem").Select(Function(d) d.Attribute("xmlFilename").Value)
                ' Only the first storeItem's xmlFilename is used. Example: folder D:\mods\tractor
                ' with xmlFilename "xml/tractor.xml" gives path_save
                ' D:\mods\tractor\xml\tractor.xml, after forward slashes are turned into
                ' backslashes.
                Dim ersterwert As String = modDesc.FirstOrDefault
                path_save.Text = (FolderBrowserDialog1.SelectedPath & "\" & Replace(ersterwert, "/", "\"))

                info_path.Text = (ersterwert)
                pathLabel.Text = (FolderBrowserDialog1.SelectedPath & "\" & Replace(ersterwert, "/", "\"))

                Dim docxml As XDocument
                docxml = XDocument.Load(FolderBrowserDialog1.SelectedPath & "/" & ersterwert)
                ' A file without an XML declaration gets one, so the lines below can set it.
                If docxml.Declaration Is Nothing Then docxml.Declaration = New XDeclaration("1.0", "utf-8", "no")
                docxml.Declaration.Standalone = "no"
                docxml.Declaration.Encoding = "utf-8"
                docxml.Declaration.Version = "1.0"

                MsgBox(docxml.ToString)

                ' The VB Value property on an element sequence returns the first matching
                ' element's text, or Nothing when none matches.
                txt_modname.Text = docxml.Descendants("vehicle").Elements("storeData").Elements("name").Value
                info_modname.Text = "Modname: " & txt_modname.Text

                Dim mod_price = docxml.Descendants("vehicle").Elements("storeData").Elements("price").Value
                info_price.Text = "Preis:" & mod_price
                ' CInt throws on a non-numeric price, and assigning a value outside num_price's
                ' Minimum and Maximum throws as well; either ends the load in the Catch.
                num_price.Value = CInt(mod_price)


                num_paytoday.Value = CInt(docxml.Descendants("vehicle").Elements("storeData").Elements("dailyUpkeep").Value)
                info_daypay.Text = "Kosten pro Tag: " & num_paytoday.Text


                'info_lifetime
                num_lifetime.Value = CInt(docxml.Descendants("vehicle").Elements("storeData").Elements("lifetime").Value)
                info_lifetime.Text = "Lebenszeit: " & num_lifetime.Value

                Dim infofuel = docxml.Descendants("vehicle").Elements("fuelCapacity").Value
                ' A missing fuelCapacity gives Nothing, which VB compares equal to "", so the
                ' control is disabled instead of converting an empty value.
                If infofuel = "" Then
                    info_fuel.Text = "Keine Angabe Vorhanden"
                    num_fuel.Enabled = False
                Else
                    info_fuel.Text = "MAX Treibstoff: " & infofuel & "Liter"
                    num_fuel.Value = CInt(infofuel)
                End If

                ' The ?. operator gives Nothing for a fillUnit without capacity, and
                ' FirstOrDefault gives Nothing when there is no fillUnit at all; both reach the
                ' empty branch below.
                Dim capacity = docxml.Descendants("vehicle").Elements("fillUnits").Elements("fillUnit").Select(Function(d) d.Attribute("capacity")?.Value) ' Funktioniert
                Dim info = capacity.FirstOrDefault
                If info = "" Then
                    info_capacity.Text = "Keine Angaben Vorhanden!"
                    num_capacity.Enabled = False
                Else
                    info_capacity.Text = "Füllmenge: " & info
                    num_capacity.Value = CInt(info)

                End If

                num_easy.Value = CInt(docxml.Descendants("placeable").Elements("incomePerHour1").Value)

                easy.Text = "Leicht: " & num_easy.Value

                num_normal.Value = CInt(docxml.Descendants("placeable").Elements("incomePerHour2").Value)
                num_hard.Value = CInt(docxml.Descendants("placeable").Elements("incomePerHour3").Value)

                normal.Text = "Normal: " & num_normal.Value
                hard.Text = "Schwer: " & num_hard.Value

                Dim needpower = docxml.Descendants("vehicle").Elements("storeData").Elements("specs").Elements("neededPower").Value
                If needpower = "" Then
                    num_needpower.Enabled = False
                    info_needpower.Text = "Keine Angaben Verfügbar!"
                Else
                    info_needpower.Text = "Benötigte Zugkraft: " & needpower
                    num_needpower.Value = CInt(needpower)
                End If
                ' Speichern writes num_ps back to specs/power, so it holds the file's value.
                num_ps.Value = CInt(docxml.Descendants("vehicle").Elements("specs").Elements("power").Value)

                ' Zero counts as no data: an income of 0 makes the label read exactly "Leicht: 0",
                ' which is then replaced and its control disabled; the same holds for the next
                ' two.
                If easy.Text = "Leicht: 0" Then
                    easy.Text = "Keine Daten Verfügbar!"
                    num_easy.Enabled = False
                End If

                If normal.Text = "Normal: 0" Then
                    normal.Text = "Keine Daten Verfügbar!"
                    num_normal.Enabled = False
                End If

                If hard.Text = "Schwer: 0" Then
                    hard.Text = "Keine Daten Verfügbar"
                    num_hard.Enabled = False
                End If
                ' Saving is enabled only once a mod has loaded, so path_save names its file.
                Button5.Enabled = True

            End If
            ' Logged after the If, so it is also written when the dialog was cancelled, using
            ' whatever path the dialog last held.
            My.Application.Log.WriteEntry(FolderBrowserDialog1.SelectedPath & " Erfolgreich geladen!", TraceEventType.Information, 2)
        Catch ex As Exception
            ' Load, parse and range errors from any step above all end here, so the form may be
            ' partly filled with the new mod's values.
            My.Application.Log.WriteEntry("Fehler!" & ex.Message, TraceEventType.Information, 2)
            MsgBox("Ist dies Wirklich ein entpackter MOD? Maps,Gepackte datein werden nicht Unterstützt..." & ex.Message)
            ' The mod is not loaded, so its fields may not be saved into path_save.
            Button5.Enabled = False
            modselect.ForeColor = Color.Orange

        End Try ' ModInformationen Auslesen - Stop

    End Sub

    ''' <summary>
    ''' Fills CheckedListBox1 with the zips from both folders; the check state it sets is what
    ''' Button9 and Button8 act on later.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        CheckedListBox1.Items.Clear()
        ' ***************************************************
        '   Auslesen - Mods - Start
        ' ***************************************************

        If System.IO.Directory.Exists(TextBox1.Text & "\Deaktivierte mods") Then
        Else
            System.IO.Directory.CreateDirectory(TextBox1.Text & "\Deaktivierte mods") 'Hier wird der pfad angelegt der oben in klammern steht :)
        End If

        ' The disabled folder is created just above, so only the mods folder can be missing, in
        ' which case GetFiles throws DirectoryNotFoundException.
        Dim modDir As New System.IO.DirectoryInfo(TextBox1.Text & "\mods")
        Dim disabledModDir As New System.IO.DirectoryInfo(TextBox1.Text & "\Deaktivierte mods")

        Dim modFileList As System.IO.FileInfo() = modDir.GetFiles("*.zip")
        Dim disabledModFileList As System.IO.FileInfo() = disabledModDir.GetFiles("*.zip")


        Dim modFile As System.IO.FileInfo

        For Each modFile In modFileList

            CheckedListBox1.Items.Add(modFile.Name)

        Next

        Dim i As Integer
        ' At this point only active mods are in the list, so checking every index marks exactly
        ' those; disabled mods are added afterwards and stay unchecked.
        For i = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, True)
        Next

        For Each disabledModFile As System.IO.FileInfo In disabledModFileList

            CheckedListBox1.Items.Add(disabledModFile.Name)

        Next

        NotifyIcon1.BalloonTipTitle = "Mods Geladen"
        ' The count covers both folders, active and disabled together.
        NotifyIcon1.BalloonTipText = "Gefundene Mods: " & CStr(CheckedListBox1.Items.Count)
        NotifyIcon1.ShowBalloonTip(60000)
        My.Application.Log.WriteEntry("Mods geladen! Total: " & CheckedListBox1.Items.Count, TraceEventType.Information, 2)

        ' ***************************************************
        '   Auslesen - Mods - Stop
        ' ***************************************************

    End Sub

    ''' <summary>
    ''' Moves each checked entry that is still in the disabled folder back into mods. Checked
    ''' entries already in mods fail the File.Exists test and are left alone, and MoveTo throws if
    ''' mods already holds a file of that name.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        ' ***************************************************
        '   Mods Aktivieren - Start
        ' ***************************************************

        If Directory.Exists(TextBox1.Text & "\Deaktivierte mods") Then
        Else
            System.IO.Directory.CreateDirectory(TextBox1.Text & "\Deaktivierte mods")
        End If

        For Each itemChecked As Object In CheckedListBox1.CheckedItems
            Dim onlyLine As [String] = TextBox1.Text & "\Deaktivierte mods\" & itemChecked.ToString()

            If File.Exists(onlyLine) Then
                Dim moveFile As System.IO.FileInfo
                moveFile = New System.IO.FileInfo(TextBox1.Text & "\Deaktivierte mods\" & itemChecked.ToString())
                moveFile.MoveTo(TextBox1.Text & "\mods\" & itemChecked.ToString())
                My.Application.Log.WriteEntry("Mods aktiviert: " & moveFile.ToString, TraceEventType.Information, 2)
            Else
            End If
        Next

        ' ***************************************************
        '   Mods aktivieren - Stop
        ' ***************************************************
    End Sub

    ''' <summary>
    ''' Counterpart of Button9: each unchecked entry still in mods is moved to the disabled folder.
    ''' Neither handler refills the list, so later clicks test File.Exists against where the files
    ''' now are.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        ' ***************************************************
        '   Mods Deaktivieren - Start
        ' ***************************************************

        If Directory.Exists(TextBox1.Text & "\Deaktivierte mods") Then
        Else
            System.IO.Directory.CreateDirectory(TextBox1.Text & "\Deaktivierte mods")
        End If

        For i As Integer = 0 To CheckedListBox1.Items.Count - 1
            If CheckedListBox1.GetItemCheckState(i) = CheckState.Unchecked Then

                Dim onlyLine As [String] = TextBox1.Text & "\mods\" & CheckedListBox1.Items.Item(i).ToString()
                If File.Exists(onlyLine) Then

                    Dim moveFile As System.IO.FileInfo
                    moveFile = New System.IO.FileInfo(TextBox1.Text & "\mods\" & CheckedListBox1.Items.Item(i).ToString())

                    moveFile.MoveTo(TextBox1.Text & "\Deaktivierte mods\" & CheckedListBox1.Items.Item(i).ToString())
                    My.Application.Log.WriteEntry("Mods Deaktiviert: " & moveFile.ToString, TraceEventType.Information, 2)

                End If
            End If
        Next

        ' ***************************************************
        '   Mods Deaktivieren - Stop
        ' ***************************************************

    End Sub

    ''' <summary>
    ''' Lets the user pick the game folder, puts it in both text boxes and saves it to
    ''' My.Settings.lspath, so Mod_Studio_Load restores it on the next start.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        ' ***************************************************
        '   Pfad Ändern - Start
        ' ***************************************************
        ' Hier wird der pfad geändert falls er unbedingt geändert werden muss :)

        Dim auswahl = FolderBrowserDialog2.ShowDialog()
        If auswahl = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = FolderBrowserDialog2.SelectedPath
            TextBox2.Text = FolderBrowserDialog2.SelectedPath
            My.Settings.lspath = TextBox1.Text
            ' Hier wird es in die Settings gespeichert. Und Resetet. (Muh muh)
            My.Settings.Save()
            My.Settings.Reload()

            ' Same enable rules as at load time, applied to the newly chosen path.
            If TextBox1.Text = "" Then
                Button6.Enabled = False
                Label20.Visible = True
                Button8.Enabled = False
                Label18.Text = "Du MUSST den FarmingSimulator ordner Auswählen! Bsp: " & vbNewLine & "C:\Users\deinpc\Documents\My Games\FarmingSimulator2017"
                Label18.ForeColor = Color.Red
                Button9.Enabled = False
            Else
                Button6.Enabled = True
                Label20.Visible = False
                Label18.Visible = False
                Button8.Enabled = True
                Button9.Enabled = True
                Button11.Enabled = True
            End If

        End If
        If auswahl = Windows.Forms.DialogResult.Abort Or auswahl = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        ' ***************************************************
        '   Pfad Ändern Stop
        ' ***************************************************

    End Sub

    ''' <summary>
    ''' Shows a log in ListView1 line by line and colours rows by keyword. For the game log it also
    ''' counts errors, warnings and loaded mods and reports them in a tray balloon.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim line As String

        ListView1.Items.Clear()
        errorCount = 0
        warningCount = 0
        loadModCount = 0
        ' Three header rows come first, so the balloon's Total is the file's line count plus
        ' three; a 120-line log.txt gives Total 123.
        ListView1.Items.Add("//SimuTools Scan\\")
        ListView1.Items.Add("//" & Now() & "\\")
        ListView1.Items.Add("//ModStudio17 By Tom.W\\")
        If ComboBox1.SelectedIndex = 0 Then
            ' log.txt is read straight from the game folder; a missing file makes File.ReadLines
            ' throw, and this handler has no Catch.
            For Each line In File.ReadLines(TextBox1.Text & "\log.txt")
                ListView1.Items.Add(line)
                ' The three checks are independent, so one line can raise more than one counter.
                If line.Contains("Error:") Then
                    errorCount = errorCount + 1
                End If

                If line.Contains("Warning:") Then
                    warningCount = warningCount + 1
                End If

                If line.Contains("Load mod:") Then
                    loadModCount = loadModCount + 1
                End If

            Next
            My.Application.Log.WriteEntry(TextBox1.Text & "\log.txtwurde erfolgreich Geladen.", TraceEventType.Information, 2)
            NotifyIcon1.BalloonTipTitle = "Scan Abgeschlossen"
            NotifyIcon1.BalloonTipText = "Gefundene Errors: " & CStr(errorCount) & vbNewLine & "Gefundene Warnings: " & CStr(warningCount) & vbNewLine & "Gefundene Load Mod: " & CStr(loadModCount) & vbNewLine & "Total: " & CStr(ListView1.Items.Count)
            NotifyIcon1.ShowBalloonTip(60000)
        Else
            ' The program's own log is only listed, not counted; the balloon reports the line
            ' total alone.
            For Each line In File.ReadLines(IO.Path.Combine(Application.StartupPath, "ModStudio - log.log"))
                ListView1.Items.Add(line)
            Next
            NotifyIcon1.BalloonTipTitle = "Scan Abgeschlossen"
            NotifyIcon1.BalloonTipText = "Total: " & CStr(ListView1.Items.Count)
            NotifyIcon1.ShowBalloonTip(60000)

        End If

        Dim Item As System.Windows.Forms.ListViewItem

        ' Branches are tested in order and the first match wins, so a line containing both
        ' "Error:" and "Warning:" turns red.
        For Each Item In ListView1.Items

            If Item.SubItems(0).Text.Contains("Error:") Then
                Item.BackColor = Color.Red
            ElseIf Item.SubItems(0).Text.Contains("Warning:") Then
                Item.BackColor = Color.DarkOrange
            ElseIf Item.SubItems(0).Text.Contains("Load mod:") Then
                Item.BackColor = Color.DarkGreen
            ElseIf Item.SubItems(0).Text.Contains("Load dlc:") Then
                Item.BackColor = Color.Green
            ElseIf Item.SubItems(0).Text.Contains("Register ") Then
                Item.BackColor = Color.Green
            ElseIf Item.SubItems(0).Text.Contains("//SimuTools Scan\\") Then
                Item.ForeColor = Color.DarkRed
            ElseIf Item.SubItems(0).Text.Contains("//ModStudio17 By Tom.W\\") Then
                Item.ForeColor = Color.DarkRed
            ElseIf Item.SubItems(0).Text.Contains("//" & Now() & "\\") Then
                Item.ForeColor = Color.DarkRed
            Else
                Item.SubItems(0).BackColor = Color.DarkGreen
            End If

        Next

    End Sub

    ''' <summary>
    ''' Same folder change as Button7, reached from a different button, and it also logs the new
    ''' path. Both text boxes hold the same path, so both assignments to lspath store the same
    ''' value.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        Dim auswahl = FolderBrowserDialog2.ShowDialog()
        If auswahl = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = FolderBrowserDialog2.SelectedPath
            TextBox2.Text = FolderBrowserDialog2.SelectedPath
            My.Settings.lspath = TextBox1.Text
            My.Settings.lspath = TextBox2.Text
            ' Hier wird es in die Settings gespeichert. Und Resetet. (Muh muh)
            My.Settings.Save()
            My.Settings.Reload()

            My.Application.Log.WriteEntry(TextBox2.Text & " Pfad aktualisiert!", TraceEventType.Information, 2)

            If TextBox1.Text = "" Then
                Button6.Enabled = False
                Label20.Visible = True
                Button8.Enabled = False
                Label20.Text = "Du MUSST den FarmingSimulator ordner Auswählen! Bsp: " & vbNewLine & "C:\Users\deinpc\Documents\My Games\FarmingSimulator2017"
                Label18.ForeColor = Color.Red
                Button9.Enabled = False
            Else
                Button6.Enabled = True
                Label18.Visible = False
                Label20.Visible = False
                Button8.Enabled = True
                Button9.Enabled = True
                Button11.Enabled = True
            End If

        End If
        If auswahl = Windows.Forms.DialogResult.Abort Or auswahl = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Writes the form's values into the vehicle file that Button3 loaded, then replaces every
    ''' "&amp;gt;" in the saved text with "&gt;". Label27 is shown and Timer2 started so the notice
    ''' hides itself later.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Reloaded from disk so that elements the form does not show are kept exactly as they are
        ' in the file.
        Dim doc = XDocument.Load(path_save.Text)

        Label27.Visible = True
        Timer2.Enabled = True
        ' Each of these assignments sets only the first element that matches the path, leaving any
        ' later matches unchanged.
        doc.Descendants("vehicle").Elements("fuelCapacity").Value = num_fuel.Value.ToString
        doc.Descendants("vehicle").Elements("storeData").Elements("price").Value = num_price.Value.ToString
        doc.Descendants("vehicle").Elements("storeData").Elements("lifetime").Value = num_lifetime.Value.ToString
        doc.Descendants("vehicle").Elements("storeData").Elements("dailyUpkeep").Value = num_paytoday.Value.ToString
        doc.Descendants("vehicle").Elements("storeData").Elements("name").Value = txt_modname.Text
        doc.Descendants("vehicle").Elements("storeData").Elements("specs").Elements("neededPower").Value = num_needpower.Value.ToString
        doc.Descendants("vehicle").Elements("specs").Elements("power").Value = num_ps.Value.ToString

        ' Elements on the document returns the root only if it is named vehicle; only the first
        ' fillUnit's capacity attribute is overwritten.
        Dim parent = doc.Elements("vehicle").Elements("fillUnits").Elements("fillUnit").FirstOrDefault
        If parent Is Nothing Then
        Else
            Dim attributes As XAttribute
            attributes = parent.Attribute("capacity")
            If attributes Is Nothing Then
                num_capacity.Enabled = False
            Else
                attributes.Value = num_capacity.Value.ToString
            End If
        End If

        ' A direct vehicle/name child is also set when present; if the root is not vehicle or has
        ' no such child, the resulting exception is caught and only storeData/name changes.
        Try
            Dim myvehicle As XElement
            Dim myvehicle_name As XElement

            myvehicle = doc.Element("vehicle")
            myvehicle_name = myvehicle.Element("name")
            myvehicle_name.Value = txt_modname.Text
        Catch ex As Exception

        End Try


        ' A file that had no declaration gets one, and the encoding is set to utf-8 so the file is
        ' written and declared as UTF-8.
        If doc.Declaration Is Nothing Then doc.Declaration = New XDeclaration("1.0", "utf-8", Nothing)
        doc.Declaration.Encoding = "utf-8"
        doc.Save(path_save.Text)
        ' Orange marks the save as unfinished until the pass below rewrites the file and turns it
        ' green.
        ifsave.ForeColor = Color.Orange

        ' The saved file's text is shown in TextBox3 and is the input to the replacement pass
        ' below.
        TextBox3.Text = File.ReadAllText(path_save.Text)
        ' doc.Save writes every ">" in text content as "&gt;". This pass turns each one back into
        ' ">" and rewrites the file. The replace covers the whole text, so one iteration does it;
        ' going on for every character would rewrite the whole file once per character.
        For Each a As Char In TextBox3.Text
            Dim source2 As String = TextBox3.Text.Replace("&gt;", ">") 'größer zeichen ersetzen
            TextBox3.Text = source2 'größer zeichen ersetzen
            My.Computer.FileSystem.WriteAllText(path_save.Text, source2, False)
            Exit For
        Next
        My.Application.Log.WriteEntry("Mod wurde erfolgreich gespeichert!", TraceEventType.Information, 2)
        ifsave.ForeColor = Color.Green
    End Sub

    ''' <summary>
    ''' Hides the notice that Button5 showed on the first tick and stops the timer, so Label27 stays
    ''' visible for one Interval.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Label27.Visible = False
        Timer2.Enabled = False
    End Sub
End Class
