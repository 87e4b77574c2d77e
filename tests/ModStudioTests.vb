Imports ModStudio17.My

Public Class ModStudioTests

    ''' <summary>
    ''' The game folder setting is written before the form is built, so the start state reflects it;
    ''' Open("") gives the state without a game folder that the first test asserts.
    ''' </summary>
    Private Shared Function Open(lspath As String) As Mod_Studio
        MySettings.Default.lspath = lspath
        Dim form As New Mod_Studio()
        ' Mono's NotifyIcon doesn't join the form's components, and its finalizer crashes the run.
        AddHandler form.Disposed, Sub() form.NotifyIcon1.Dispose()
        ' Show runs the form's Load event, so each caller reads the start state right after Open
        ' returns.
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Copies the ListView rows into a list so that Skip, First and Select can query them.
    ''' </summary>
    Private Shared Function Lines(form As Mod_Studio) As List(Of ListViewItem)
        Return form.ListView1.Items.Cast(Of ListViewItem)().ToList()
    End Function

    ''' <summary>
    ''' The program's own log lies in the startup folder and keeps growing across tests, so tests
    ''' compare its counts before and after an action rather than checking absolute numbers.
    ''' </summary>
    Private Shared Function OwnLog() As String()
        Return File.ReadAllLines(Path.Combine(Windows.Forms.Application.StartupPath, "ModStudio - log.log"))
    End Function

    <Fact>
    Public Sub StartWithoutGameFolderDisablesItsButtonsAndAsksForIt()
        ' Without a game folder, each of the four buttons that use one stays disabled, and Label18
        ' turns red with the demand for the folder.
        Using form = Open("")
            Assert.False(form.Button6.Enabled)
            Assert.False(form.Button9.Enabled)
            Assert.False(form.Button8.Enabled)
            Assert.False(form.Button11.Enabled)
            Assert.Contains("Du MUSST den FarmingSimulator ordner", form.Label18.Text)
            Assert.Equal(Color.Red, form.Label18.ForeColor)
        End Using
        Dim game = CopyStubs("game")
        ' With a copied game folder, the same buttons are enabled and both path boxes show the
        ' folder.
        Using form = Open(game)
            Assert.True(form.Button6.Enabled AndAlso form.Button9.Enabled AndAlso form.Button8.Enabled AndAlso form.Button11.Enabled)
            Assert.Equal(game, form.TextBox1.Text)
            Assert.Equal(game, form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ModHinzufuegenFillsTheFieldsFromTheVehicleXml()
        Using form = Open("")
            ' SelectedPath is set before the click, and Answering's OK accepts the dialog with
            ' this folder kept.
            form.FolderBrowserDialog1.SelectedPath = CopyStubs("mod")
            Answering(Sub() form.Button3.PerformClick())
            ' Each numeric field and its info label are filled from the copied mod's vehicle XML,
            ' and info_path gives that file relative to the mod folder.
            Assert.Equal("Stand-in Tractor", form.txt_modname.Text)
            Assert.Equal(85000D, form.num_price.Value)
            Assert.Equal(45D, form.num_paytoday.Value)
            Assert.Equal(600D, form.num_lifetime.Value)
            Assert.Equal(250D, form.num_fuel.Value)
            Assert.Equal(250D, form.num_capacity.Value)
            Assert.Equal(120D, form.num_needpower.Value)
            Assert.Equal("Modname: Stand-in Tractor", form.info_modname.Text)
            Assert.Equal("Preis:85000", form.info_price.Text)
            Assert.Equal("Kosten pro Tag: 45", form.info_daypay.Text)
            Assert.Equal("Lebenszeit: 600", form.info_lifetime.Text)
            Assert.Equal("MAX Treibstoff: 250Liter", form.info_fuel.Text)
            Assert.Equal("Füllmenge: 250", form.info_capacity.Text)
            Assert.Equal("Benötigte Zugkraft: 120", form.info_needpower.Text)
            Assert.Equal("vehicles/tractor.xml", form.info_path.Text)
            ' A vehicle file has no placeable incomes.
            Assert.False(form.num_easy.Enabled OrElse form.num_normal.Enabled OrElse form.num_hard.Enabled)
            Assert.StartsWith("Keine Daten Verfügbar", form.hard.Text)
            ' A green modselect marks a loaded mod; the failed load further on turns it orange.
            Assert.Equal(Color.Green, form.modselect.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub ModHinzufuegenWithoutFuelOrModDescSaysSo()
        Dim modDir = CopyStubs("mod")
        Dim vehicle = XDocument.Load(modDir & "/vehicles/tractor.xml")
        ' Removing fuelCapacity tests an absent value: the label says no value is given and
        ' num_fuel is disabled, while saving stays possible.
        vehicle.Root.Element("fuelCapacity").Remove()
        vehicle.Save(modDir & "/vehicles/tractor.xml")
        Using form = Open("")
            ' A cancelled folder dialog loads nothing, so Button5, which saves, stays disabled.
            Answering(Sub() form.Button3.PerformClick(), DialogResult.Cancel)
            Assert.False(form.Button5.Enabled)
            form.FolderBrowserDialog1.SelectedPath = modDir
            Answering(Sub() form.Button3.PerformClick())
            Assert.Equal("Keine Angabe Vorhanden", form.info_fuel.Text)
            Assert.False(form.num_fuel.Enabled)
            Assert.True(form.Button5.Enabled)

            ' The error lines are counted first because earlier tests have already written to the
            ' log.
            Dim errors = OwnLog().Count(Function(l) l.Contains("Fehler!"))
            ' A game folder is not a mod: after the dialog one message box asks whether it really
            ' is an unpacked mod, exactly one error line is logged, saving is disabled again and
            ' modselect turns orange.
            form.FolderBrowserDialog1.SelectedPath = CopyStubs("game")
            Dim shown = Answering(Sub() form.Button3.PerformClick())
            Assert.Equal("Dialog", shown(0))
            Assert.StartsWith("Ist dies Wirklich ein entpackter MOD?", shown(1))
            Assert.Equal(2, shown.Count)
            Assert.Equal(errors + 1, OwnLog().Count(Function(l) l.Contains("Fehler!")))
            Assert.False(form.Button5.Enabled)
            Assert.Equal(Color.Orange, form.modselect.ForeColor)
        End Using
    End Sub

    ''' <summary>
    ''' Loads a copy of stubs/mod changed by edit, changes price, name and capacity, saves, and returns the saved text.
    ''' </summary>
    Private Shared Function Save(edit As Action(Of XDocument)) As String
        Dim modDir = CopyStubs("mod")
        Dim vehicle = XDocument.Load(modDir & "/vehicles/tractor.xml")
        edit(vehicle)
        ' The declaration is written in front by hand because XDocument.ToString leaves it out;
        ' when Declaration is Nothing, the "?." adds nothing.
        File.WriteAllText(modDir & "/vehicles/tractor.xml", vehicle.Declaration?.ToString() & vehicle.ToString())
        Using form = Open("")
            form.FolderBrowserDialog1.SelectedPath = modDir
            Answering(Sub() form.Button3.PerformClick())
            ' Three values change, so the caller can tell the changed nodes apart from the
            ' untouched ones.
            form.num_price.Value = 90000
            form.txt_modname.Text = "Renamed Tractor"
            form.num_capacity.Value = 300
            Dim watch = Stopwatch.StartNew()
            form.Button5.PerformClick()
            ' Saving has to finish within three seconds, even for the file padded with 30000
            ' characters.
            Assert.InRange(watch.ElapsedMilliseconds, 0, 3000)
            Assert.Equal(Color.Green, form.ifsave.ForeColor)
        End Using
        Return File.ReadAllText(modDir & "/vehicles/tractor.xml")
    End Function

    <Fact>
    Public Sub SpeichernWritesTheChangedValuesAndKeepsTheOthers()
        ' A long file, as real vehicle files are.
        Dim saved = Save(Sub(v) v.Root.Add(New XElement("padding", New String("x"c, 30000))))
        Dim root = XDocument.Parse(saved).Root
        ' Price, name and capacity carry the new values, while dailyUpkeep and power keep the
        ' file's own values.
        Assert.Equal("90000", root.Element("storeData").Element("price").Value)
        Assert.Equal("Renamed Tractor", root.Element("storeData").Element("name").Value)
        Assert.Equal("45", root.Element("storeData").Element("dailyUpkeep").Value)
        Assert.Equal("300", root.Element("fillUnits").Element("fillUnit").@capacity)
        Assert.Equal("150", root.Element("specs").Element("power").Value)
        Assert.Contains("Top speed > 40 km/h", saved)
        ' The ">" in the file's text has to come back literally, not escaped as "&gt;".
        Assert.DoesNotContain("&gt;", saved)

        ' A file without declaration and fill units saves too.
        saved = Save(Sub(v)
                         v.Declaration = Nothing
                         v.Root.Element("fillUnits").Remove()
                     End Sub)
        ' Without a declaration and without fillUnits, the new price is still written.
        Assert.Equal("90000", XDocument.Parse(saved).Root.Element("storeData").Element("price").Value)
    End Sub

    <Fact>
    Public Sub ModsAuslesenListsTheModsAndTheButtonsMoveThem()
        Dim game = CopyStubs("game")
        Using form = Open(game)
            form.TabControl1.SelectedTab = form.ModControl
            form.Button6.PerformClick()
            ' The index-based SetItemChecked calls below rely on this order: index 0 is
            ' Harvester_C and index 2 is Trailer_B.
            Assert.Equal({"Harvester_C.zip", "Tractor_A.zip", "Trailer_B.zip"}, form.CheckedListBox1.Items.Cast(Of Object)().Select(Function(i) i.ToString()))
            Assert.Equal({"Tractor_A.zip", "Trailer_B.zip"}, form.CheckedListBox1.CheckedItems.Cast(Of Object)().Select(Function(i) i.ToString()))

            ' Unchecking Trailer_B and pressing Button8 moves its zip from mods into "Deaktivierte
            ' mods".
            form.CheckedListBox1.SetItemChecked(2, False)
            form.Button8.PerformClick()
            Assert.True(File.Exists(game & "/Deaktivierte mods/Trailer_B.zip"))
            Assert.False(File.Exists(game & "/mods/Trailer_B.zip"))

            ' Checking Harvester_C and pressing Button9 moves it back into mods, while the already
            ' active Tractor_A stays there.
            form.CheckedListBox1.SetItemChecked(0, True)
            form.Button9.PerformClick()
            Assert.True(File.Exists(game & "/mods/Harvester_C.zip"))
            Assert.False(File.Exists(game & "/Deaktivierte mods/Harvester_C.zip"))
            Assert.True(File.Exists(game & "/mods/Tractor_A.zip"))
        End Using
    End Sub

    <Fact>
    Public Sub PfadAendernOnBothTabsSavesTheFolderAndEnablesTheButtons()
        ' The two path buttons sit on different tab pages; each pass uses a fresh copy and form,
        ' and selects that button's own tab before clicking.
        For Each pick In {Function(f As Mod_Studio) f.Button7, Function(f As Mod_Studio) f.Button10}
            Dim game = CopyStubs("game")
            Using form = Open("")
                Dim button = pick(form)
                form.TabControl1.SelectedTab = CType(button.Parent, TabPage)
                form.FolderBrowserDialog2.SelectedPath = game
                ' Exactly one dialog and no message box are shown; the chosen folder reaches both
                ' text boxes and the saved setting.
                Assert.Equal({"Dialog"}, Answering(Sub() button.PerformClick()))
                Assert.Equal(game, form.TextBox1.Text)
                Assert.Equal(game, form.TextBox2.Text)
                Assert.Equal(game, MySettings.Default.lspath)
                Assert.True(form.Button6.Enabled AndAlso form.Button8.Enabled AndAlso form.Button9.Enabled AndAlso form.Button11.Enabled)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub LogAuslesenListsTheGameLogColouredAndCounted()
        Dim game = CopyStubs("game")
        Using form = Open(game)
            form.TabControl1.SelectedTab = form.ModLog
            ' Index 0 reads the game's log.txt; the later test uses index 1 for the program's own
            ' log.
            form.ComboBox1.SelectedIndex = 0
            form.Button11.PerformClick()
            Dim items = Lines(form)
            Assert.Equal("//SimuTools Scan\\", items(0).Text)
            ' Three header rows come before the log lines, which follow in file order.
            Assert.Equal(File.ReadAllLines(game & "/log.txt"), items.Skip(3).Select(Function(i) i.Text))
            ' Rows are coloured by their start: "Error:" red, "Warning:" dark orange, and the line
            ' "Game started" dark green.
            Assert.Equal(Color.Red, items.First(Function(i) i.Text.StartsWith("Error:")).BackColor)
            Assert.Equal(Color.DarkOrange, items.First(Function(i) i.Text.StartsWith("Warning:")).BackColor)
            Assert.Equal(Color.DarkGreen, items.First(Function(i) i.Text = "Game started").BackColor)
            ' The notify icon's balloon text sums up the counts of the scan.
            Assert.Equal("Gefundene Errors: 1" & vbNewLine & "Gefundene Warnings: 1" & vbNewLine &
                         "Gefundene Load Mod: 2" & vbNewLine & "Total: 11", form.NotifyIcon1.BalloonTipText)
        End Using
    End Sub

    <Fact>
    Public Sub XAfterLogAuslesenClosesTheFormWithItsNotifyIcon()
        ' There is no Using block, because Button1 disposes the form itself, and the handler
        ' records that NotifyIcon1 goes with it.
        MySettings.Default.lspath = CopyStubs("game")
        Dim form As New Mod_Studio()
        Dim iconDisposed = False
        AddHandler form.NotifyIcon1.Disposed, Sub() iconDisposed = True
        form.Show()
        form.TabControl1.SelectedTab = form.ModLog
        form.ComboBox1.SelectedIndex = 0
        form.Button11.PerformClick()
        form.Button1.PerformClick()
        Assert.True(form.IsDisposed)
        Assert.True(iconDisposed)
    End Sub

    <Fact>
    Public Sub LogAuslesenReadsTheOwnLogWithEachStart()
        ' Each call opens and disposes a new form, so the second read sees one more start line in
        ' the own log than the first.
        Dim read = Function()
                       Using form = Open(CopyStubs("game"))
                           form.TabControl1.SelectedTab = form.ModLog
                           form.ComboBox1.SelectedIndex = 1
                           form.Button11.PerformClick()
                           Return Lines(form).Select(Function(i) i.Text).ToList()
                       End Using
                   End Function
        Dim first = read()
        Dim second = read()
        ' Only the two header rows are checked; the row between them is not.
        Assert.Equal({"//SimuTools Scan\\", "//ModStudio17 By Tom.W\\"}, {second(0), second(2)})
        Dim starts = Function(items As List(Of String)) items.Where(Function(l) l.Contains("ModStudio17 v1.13 gestartet...")).Count()
        Assert.Equal(starts(first) + 1, starts(second))
    End Sub

    <Fact>
    Public Sub GetJsonParsesTheDownloadOrFallsBackToJsonError()
        ' A local file URI lets GetJson read its answer without a network.
        Dim file = Path.Combine(CopyStubs("mod"), "answer.json")
        IO.File.WriteAllText(file, "{""version"": ""1.14""}")
        Using form = Open("")
            Assert.Equal("1.14", form.GetJson(New Uri(file).AbsoluteUri)("version").ToString())
            Dim missing = New Uri(file & ".missing").AbsoluteUri
            ' An unreadable address gives an empty string from SendLink, and GetJson then parses
            ' the json_error setting instead.
            Assert.Equal("", form.SendLink(missing))
            Assert.Equal(Newtonsoft.Json.Linq.JObject.Parse(MySettings.Default.json_error), form.GetJson(missing))
        End Using
    End Sub
End Class
