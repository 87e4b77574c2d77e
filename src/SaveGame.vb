' Reads a savegame folder, shows its values on this form and writes one edited value back. Picking
' a folder with Button3 loads careerSavegame.xml for the settings and money, then fills the
' numeric fields from vehicles.xml through the Get helpers. Each helper loads that file anew and
' finds the onCreateLoadedObject whose saveId matches. The Set helpers and Button5 load
' vehicles.xml again, change one attribute and save the whole file back. All paths come from
' FolderBrowserDialog1.SelectedPath, so a folder must be chosen first, and the load handler keeps
' Button5 disabled until then.
Imports System.Xml

Public Class SaveGame
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            modselect.ForeColor = Color.Green

            ' The folder must hold careerSavegame.xml. XDocument.Load throws if it is missing, and
            ' by then modselect has already turned green.
            Dim reader As XDocument = XDocument.Load(FolderBrowserDialog1.SelectedPath + "/careerSavegame.xml")
            info_savegamename.Text = "Savegame Name: " & reader.<careerSavegame>.<settings>.<savegameName>.Value
            info_player.Text = "Spieler Name: " & reader.<careerSavegame>.<settings>.<playerName>.Value
            ' The ... axis finds settings at any depth, while the two lines above walk down from
            ' the root. Both forms read the text of the first match.
            info_save.Text = "Zuletzt Gespeichert: " & reader...<settings>.<saveData>.Value
            info_map.Text = "Map: " & reader...<settings>.<mapId>.Value
            info_traffic.Text = "Verkehr: " & reader...<settings>.<trafficEnabled>.Value
            ' CInt on the text rounds fractional amounts to the nearest integer, with halves going
            ' to even, so 1500.5 shows 1500. Non-numeric text throws.
            num_money.Value = CInt(reader...<careerSavegame>.<statistics>.<money>.Value)
            num_shuld.Value = CInt(reader...<careerSavegame>.<statistics>.<loan>.Value)


            ' Only the exact text true is translated; any other value, such as false, stays as
            ' read.
            If info_traffic.Text = "Verkehr: true" Then
                info_traffic.Text = "Verkehr: Aktiviert"
            End If

            info_diffculty.Text = "Level: " & reader...<settings>.<difficulty>.Value

            ' Difficulty codes 1 to 3 become names, and any other code stays as the bare number.
            If info_diffculty.Text = "Level: 2" Then
                info_diffculty.Text = "Level: Normal"
            ElseIf info_diffculty.Text = "Level: 3" Then
                info_diffculty.Text = "Level: Schwer"
            ElseIf info_diffculty.Text = "Level: 1" Then
                info_diffculty.Text = "Level: Leicht"
            End If

            'fruit sto
            num_weizen_silo.Value = GetFruit("Storage_storage1", "wheat")
            ' Each call below reopens vehicles.xml, once per field. A fill type that is absent
            ' from the storage shows 9999.
            num_barley.Value = GetFruit("Storage_storage1", "barley")
            num_maize.Value = GetFruit("Storage_storage1", "maize")
            num_sun.Value = GetFruit("Storage_storage1", "sunflower")
            num_soya.Value = GetFruit("Storage_storage1", "soybean")
            num_rape.Value = GetFruit("Storage_storage1", "rape")

            'Cow info
            num_cow_straw.Value = GetAnimal("Animals_cow", "straw")
            num_silage_cow.Value = GetAnimal("Animals_cow", "silage")
            num_powerfood_cow.Value = GetAnimal("Animals_cow", "powerFood")
            num_water_cow.Value = GetAnimal("Animals_cow", "water")
            num_gras_cow.Value = GetAnimal("Animals_cow", "grass_windrow")
            ' Milk is not a tipTriggerFillLevel entry but a direct child element of the cow
            ' object. Its fillLevel is read, and a missing element gives 0.
            num_milk_cow.Value = GetAnimalExtra("Animals_cow", "fillLevelMilk")

            num_hay_cow.Value = GetAnimal("Animals_cow", "dryGrass_windrow")
            ' Manure levels and herd counts are attributes on the animal object element itself.
            num_mist_cow.Value = GetxmlAttribute("Animals_cow", "manureFillLevel")
            num_liquidmist_cow.Value = GetxmlAttribute("Animals_cow", "liquidManureFillLevel")

            num_rinder_cow.Value = GetxmlAttribute("Animals_cow", "numAnimals1")
            num_cow_cow.Value = GetxmlAttribute("Animals_cow", "numAnimals0")

            'sheep info
            num_sheep_sheep0.Value = GetxmlAttribute("Animals_sheep", "numAnimals0")
            num_sheep_sheep1.Value = GetxmlAttribute("Animals_sheep", "numAnimals1")
            num_sheep_hay.Value = GetAnimal("Animals_sheep", "dryGrass_windrow")
            num_sheep_gras.Value = GetAnimal("Animals_sheep", "grass_windrow")
            num_sheep_water.Value = GetAnimal("Animals_sheep", "water")

            'Pig
            num_pig_straw.Value = GetAnimal("Animals_pig", "straw")
            num_pig_water.Value = GetAnimal("Animals_pig", "water")

            num_pig_manure.Value = GetxmlAttribute("Animals_pig", "manureFillLevel")
            num_pig_liquid.Value = GetxmlAttribute("Animals_pig", "liquidManureFillLevel")

            num_pig_pig1.Value = GetxmlAttribute("Animals_pig", "numAnimals1")
            num_pig_pig0.Value = GetxmlAttribute("Animals_pig", "numAnimals0")

            num_pig_wheat.Value = GetAnimal("Animals_pig", "wheat")
            num_pig_barley.Value = GetAnimal("Animals_pig", "barley")
            num_pig_rape.Value = GetAnimal("Animals_pig", "rape")
            num_pig_sun.Value = GetAnimal("Animals_pig", "sunflower")
            num_pig_soya.Value = GetAnimal("Animals_pig", "soybean")
            num_pig_maize.Value = GetAnimal("Animals_pig", "maize")
            num_pig_potato.Value = GetAnimal("Animals_pig", "potato")
            num_pig_sugarbeet.Value = GetAnimal("Animals_pig", "sugarBeet")

            'chicken
            num_chicken_chicken0.Value = GetxmlAttribute("Animals_chicken", "numAnimals0")
            num_chicken_chicken1.Value = GetxmlAttribute("Animals_chicken", "numAnimals1")

            eggs.Value = GetxmlAttribute("Animals_chicken", "numActivePickupObjects")
            ' Speichern writes into the savegame chosen here.
            Button5.Enabled = True


        End If
    End Sub

    ''' <summary>
    ''' Red marks "no savegame chosen" and "not saved"; Button3 turns modselect green and enables
    ''' Speichern.
    ''' </summary>
    Private Sub SaveGame_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        modselect.ForeColor = Color.Red

        ifsave.ForeColor = Color.Red
        Button5.Enabled = False

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        ' A fresh copy of vehicles.xml is loaded here, so only the cow water value from the form
        ' changes; everything else is saved as it stood in the file.
        Dim cplcowwater As XDocument = XDocument.Load(FolderBrowserDialog1.SelectedPath + "/vehicles.xml")

        ' saveId and fillType are attributes; the cow water's level is its tipTriggerFillLevel's fillLevel.
        cplcowwater...<careerVehicles>.<onCreateLoadedObject>.Where(Function(o) o.@saveId = "Animals_cow").<tipTriggerFillLevel>.Where(Function(t) t.@fillType = "water").@fillLevel = num_water_cow.Value.ToString
        ' Assigning .@fillLevel on the query changes only the first matching element. If no cow
        ' water entry exists, the file is saved unchanged.
        cplcowwater.Save(FolderBrowserDialog1.SelectedPath + "/vehicles.xml")

        ' The marker turns green only after the save returns; a failed load or save throws first
        ' and leaves it red.
        ifsave.ForeColor = Color.Green
    End Sub

    ''' <summary>
    ''' Compares every descendant node element of the matching object, not just direct children, and
    ''' returns the first one whose fillType matches. Its fillLevel text is converted to Integer on
    ''' return, so 812.6 gives 813. With no matching object or fill type the function returns 9999.
    ''' </summary>
    Public Function GetFruit(ByVal safeid As String, ByVal fillType As String) As Integer
        Dim reader As XDocument = XDocument.Load(FolderBrowserDialog1.SelectedPath + "/vehicles.xml")

        For Each element As XElement In reader.Descendants("onCreateLoadedObject")
            Dim attr As XAttribute

            attr = element.Attribute("saveId")
            If attr IsNot Nothing Then
                If attr.Value = safeid Then
                    ' We have a match, begin searching for the attribute name
                    For Each childElement As XElement In element.Descendants("node")
                        Dim childAttr As XAttribute
                        childAttr = childElement.Attribute("fillType")
                        If childAttr IsNot Nothing Then
                            ' Get the value
                            If childAttr.Value = fillType Then
                                Dim valAttr As XAttribute = childElement.Attribute("fillLevel")
                                ' A matching node without fillLevel leaves valAttr as Nothing and
                                ' throws here.
                                Return valAttr.Value

                            End If
                        End If
                    Next
                End If
            End If
        Next

        Return 9999
    End Function
    ''' <summary>
    ''' Returns the first onCreateLoadedObject whose saveId equals safeid. With no match (a savegame
    ''' without that building) it returns an empty element, so the callers find nothing in it.
    ''' </summary>
    Public Function GetLoadedObject(ByVal safeid As String) As XElement
        Dim reader As XDocument = XDocument.Load(FolderBrowserDialog1.SelectedPath + "/vehicles.xml")

        For Each element As XElement In reader.Descendants("onCreateLoadedObject")
            Dim attr As XAttribute


            attr = element.Attribute("saveId")
            If attr IsNot Nothing Then
                If attr.Value = safeid Then
                    Return element
                End If
            End If
        Next
        ' This element has no parent document, so it can be read but never saved through its
        ' Document.
        Return New XElement("onCreateLoadedObject")
    End Function
    ''' <summary>
    ''' Reads an attribute of the object element itself rather than of its fill-level children.
    ''' </summary>
    Public Function GetxmlAttribute(ByVal safeid As String, ByVal attribute As String) As Integer

        Dim xmlele = GetLoadedObject(safeid)

        Dim valAttr As XAttribute = xmlele.Attribute(attribute)
        ' The XAttribute-to-Integer conversion parses with XmlConvert. Text like "12.5" throws
        ' instead of rounding; a missing attribute gives 0.
        Return If(CType(valAttr, Integer?), 0)
    End Function

    ''' <summary>
    ''' The element belongs to the document loaded inside GetLoadedObject for this call, which is saved
    ''' back to vehicles.xml. A missing attribute throws; otherwise the result is always True.
    ''' </summary>
    Public Function SetxmlAttribute(ByVal safeid As String, ByVal attribute As String, ByVal value As String) As Boolean
        Dim xmlele = GetLoadedObject(safeid)

        xmlele.Attribute(attribute).SetValue(value)
        xmlele.Document.Save(FolderBrowserDialog1.SelectedPath + "/vehicles.xml")

        Return True
    End Function


    ''' <summary>
    ''' Unlike GetFruit, it compares only tipTriggerFillLevel elements at any depth under the
    ''' object. The first fillType match returns its fillLevel rounded to Integer, and no match
    ''' gives 9999.
    ''' </summary>
    Public Function GetAnimal(ByVal safeid As String, ByVal fillType As String) As Integer

        Dim xmlele = GetLoadedObject(safeid)

        For Each childElement As XElement In xmlele.Descendants("tipTriggerFillLevel")
            Dim childAttr As XAttribute
            childAttr = childElement.Attribute("fillType")
            If childAttr IsNot Nothing Then
                ' Get the value
                If childAttr.Value = fillType Then
                    Dim valAttr As XAttribute = childElement.Attribute("fillLevel")
                    Return valAttr.Value
                End If
            End If
        Next

        Return 9999
    End Function

    ''' <summary>
    ''' Writes value into the first tipTriggerFillLevel with the given fillType and saves
    ''' vehicles.xml immediately, so each call reloads and rewrites the whole file.
    ''' </summary>
    Public Function SetAnimal(ByVal safeid As String, ByVal fillType As String, ByVal value As String) As Boolean

        Dim xmlele = GetLoadedObject(safeid)

        For Each childElement As XElement In xmlele.Descendants("tipTriggerFillLevel")
            Dim childAttr As XAttribute
            childAttr = childElement.Attribute("fillType")
            If childAttr IsNot Nothing Then
                If childAttr.Value = fillType Then
                    If Not value Is "" Then
                        MsgBox("DEBUG: safid= " + safeid + " filltype= " + fillType + " value= " + value)
                        childElement.Attribute("fillLevel").SetValue(value)
                        xmlele.Document.Save(FolderBrowserDialog1.SelectedPath + "/vehicles.xml")
                        Return True
                    End If
                End If
            End If
        Next
        ' Reached when no write happened, for example when the object or fill type is not found.
        ' Nothing is saved, yet the result is True, just as after a write.
        Return True
    End Function

    ''' <summary>
    ''' Reads fillLevel from the first direct child with the given name. No such child yields
    ''' Nothing, which converts to 0, while a child without fillLevel throws.
    ''' </summary>
    Public Function GetAnimalExtra(ByVal safeid As String, ByVal element As String) As Integer

        Dim xmlele = GetLoadedObject(safeid)

        Return xmlele.Elements(element).Select(Function(d) d.Attribute("fillLevel").Value).FirstOrDefault
    End Function

    ''' <summary>
    ''' Follows the same pattern as SetxmlAttribute, but on a named direct child: it reloads the
    ''' file, changes that child's fillLevel and saves, returning True whenever nothing throws.
    ''' </summary>
    Public Function SetAnimalExtra(ByVal safeid As String, ByVal element As String, ByVal value As String) As Boolean

        Dim xmlele = GetLoadedObject(safeid)
        ' Element returns the first direct child or Nothing, and Nothing throws here.
        xmlele.Element(element).Attribute("fillLevel").SetValue(value)
        xmlele.Document.Save(FolderBrowserDialog1.SelectedPath + "/vehicles.xml")
        Return True
    End Function

End Class
