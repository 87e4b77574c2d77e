''' <summary>
''' Opens SaveGame on a copied savegame folder through Load, which may first rewrite one XML file,
''' and checks the values that Button3 fills in from careerSavegame.xml and vehicles.xml. Missing
''' animal entries and unknown fill types come back as 0 or 9999, and a fractional animal count
''' makes GetxmlAttribute throw. Button5 is disabled until a savegame loads, and it writes changed
''' values back into vehicles.xml.
''' </summary>
Public Class SaveGameTests

    ''' <summary>
    ''' Opens SaveGame on a copy of stubs/savegame, with the root of file changed by edit, and presses
    ''' Savegame Hinzufügen.
    ''' </summary>
    Private Shared Function Load(Optional edit As Action(Of XElement) = Nothing, Optional file As String = "careerSavegame.xml") As SaveGame
        Dim folder = CopyStubs("savegame")
        ' The edit is saved before the form is created, so Button3 reads the changed file.
        If edit IsNot Nothing Then
            Dim career = XDocument.Load(folder & "/" & file)
            edit(career.Root)
            career.Save(folder & "/" & file)
        End If
        Dim form As New SaveGame()
        form.Show()
        ' The path is set after Show and before the click, and Answering accepts the folder dialog
        ' with it.
        form.FolderBrowserDialog1.SelectedPath = folder
        Answering(Sub() form.Button3.PerformClick())
        Return form
    End Function

    <Fact>
    Public Sub SavegameHinzufuegenFillsItsValues()
        Using form = Load()
            Assert.Equal("Savegame Name: Stand-in Farm", form.info_savegamename.Text)
            Assert.Equal("Spieler Name: Player", form.info_player.Text)
            Assert.Equal("Zuletzt Gespeichert: 2017-05-04", form.info_save.Text)
            Assert.Equal("Map: SampleMap", form.info_map.Text)
            Assert.Equal("Verkehr: Aktiviert", form.info_traffic.Text)
            Assert.Equal("Level: Normal", form.info_diffculty.Text)
            Assert.Equal(Color.Green, form.modselect.ForeColor)
            Dim expected As New Dictionary(Of NumericUpDown, Integer) From {
                {form.num_money, 1234566}, {form.num_shuld, 20000},
                {form.num_weizen_silo, 1001}, {form.num_barley, 1002}, {form.num_maize, 1003},
                {form.num_sun, 1004}, {form.num_soya, 1005}, {form.num_rape, 1006},
                {form.num_cow_straw, 101}, {form.num_silage_cow, 102}, {form.num_powerfood_cow, 103},
                {form.num_water_cow, 104}, {form.num_gras_cow, 105}, {form.num_hay_cow, 106},
                {form.num_milk_cow, 107}, {form.num_mist_cow, 201}, {form.num_liquidmist_cow, 202},
                {form.num_cow_cow, 12}, {form.num_rinder_cow, 3},
                {form.num_sheep_sheep0, 20}, {form.num_sheep_sheep1, 4}, {form.num_sheep_hay, 301},
                {form.num_sheep_gras, 302}, {form.num_sheep_water, 303},
                {form.num_pig_manure, 401}, {form.num_pig_liquid, 402}, {form.num_pig_pig0, 30},
                {form.num_pig_pig1, 5}, {form.num_pig_straw, 411}, {form.num_pig_water, 412},
                {form.num_pig_wheat, 413}, {form.num_pig_barley, 414}, {form.num_pig_rape, 415},
                {form.num_pig_sun, 416}, {form.num_pig_soya, 417}, {form.num_pig_maize, 418},
                {form.num_pig_potato, 419}, {form.num_pig_sugarbeet, 420},
                {form.num_chicken_chicken0, 40}, {form.num_chicken_chicken1, 6}, {form.eggs, 17}}
            ' Pairs are compared as "name=value" strings, so a mismatch names the control that
            ' differs.
            Assert.Equal(expected.Select(Function(p) p.Key.Name & "=" & p.Value),
                         expected.Select(Function(p) p.Key.Name & "=" & p.Key.Value))
        End Using
    End Sub

    <Fact>
    Public Sub SavegameWithoutSheepAndPigsLoadsThemAsMissing()
        ' Removing the sheep and pig entries keeps the cows, sets those animal counts to 0 and
        ' their fill levels to 9999.
        Using form = Load(Sub(vehicles) vehicles.Elements().Where(Function(o) o.@saveId = "Animals_sheep" OrElse o.@saveId = "Animals_pig").Remove(),
                          "vehicles.xml")
            Assert.Equal(12, form.num_cow_cow.Value)
            Assert.Equal(0, form.num_sheep_sheep0.Value)
            Assert.Equal(9999, form.num_sheep_water.Value)
            Assert.Equal(0, form.num_pig_manure.Value)
            Assert.Equal(9999, form.num_pig_wheat.Value)
        End Using
    End Sub

    ''' <summary>
    ''' Only "true" shows as Aktiviert, other traffic values show as written; difficulty 1 and 3
    ''' become Leicht and Schwer, and 4 shows as the number; money 3.5 shows as 4 and 2.5 as 2, so a
    ''' half goes to the even neighbour, while 7 stays 7.
    ''' </summary>
    <Theory>
    <InlineData("false", "1", "3.5", "Verkehr: false", "Level: Leicht", 4)>
    <InlineData("true", "3", "2.5", "Verkehr: Aktiviert", "Level: Schwer", 2)>
    <InlineData("no", "4", "7", "Verkehr: no", "Level: 4", 7)>
    Public Sub TrafficDifficultyAndMoneyAreShownByTheirRules(traffic As String, difficulty As String, money As String,
                                                            trafficText As String, level As String, shownMoney As Integer)
        Using form = Load(Sub(career)
                              career.Element("settings").Element("trafficEnabled").Value = traffic
                              career.Element("settings").Element("difficulty").Value = difficulty
                              career.Element("statistics").Element("money").Value = money
                          End Sub)
            Assert.Equal(trafficText, form.info_traffic.Text)
            Assert.Equal(level, form.info_diffculty.Text)
            Assert.Equal(shownMoney, form.num_money.Value)
        End Using
    End Sub

    <Fact>
    Public Sub LookupsOfMissingEntriesGiveTheirDefaultsOrThrow()
        Using form = Load()
            ' An unknown fill type of a storage or animal entry gives 9999, while an absent sheep
            ' milk level gives 0.
            Assert.Equal(9999, form.GetFruit("Storage_storage1", "oat"))
            Assert.Equal(9999, form.GetAnimal("Animals_cow", "oat"))
            Assert.Equal(0, form.GetAnimalExtra("Animals_sheep", "fillLevelMilk"))
            Dim vehicles = XDocument.Load(form.FolderBrowserDialog1.SelectedPath & "/vehicles.xml")
            ' The fractional count written on the last element of vehicles.xml makes the
            ' Animals_chicken lookup throw a FormatException.
            vehicles.Root.Elements().Last().SetAttributeValue("numAnimals0", "12.5")
            vehicles.Save(form.FolderBrowserDialog1.SelectedPath & "/vehicles.xml")
            Assert.ThrowsAny(Of FormatException)(Function() form.GetxmlAttribute("Animals_chicken", "numAnimals0"))
        End Using
    End Sub

    <Fact>
    Public Sub SpeichernWritesTheCowWaterIntoVehiclesXml()
        ' A form without a loaded savegame keeps Button5 disabled.
        Using unloaded As New SaveGame()
            unloaded.Show()
            Assert.False(unloaded.Button5.Enabled)
        End Using
        Using form = Load()
            Dim file = form.FolderBrowserDialog1.SelectedPath & "/vehicles.xml"
            form.num_water_cow.Value = 50
            form.Button5.PerformClick()
            ' Only the cow water changes to 50; the sheep and pig water keep 303 and 412, listed
            ' in document order.
            Dim levels = XDocument.Load(file)...<tipTriggerFillLevel>.Where(Function(t) t.@fillType = "water").Select(Function(t) t.@fillLevel)
            Assert.Equal({"50", "303", "412"}, levels)
            Assert.Equal(Color.Green, form.ifsave.ForeColor)
        End Using
    End Sub
End Class
