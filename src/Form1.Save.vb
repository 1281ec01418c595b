' Writes the values shown in the form's text boxes back into the two XML files of the selected
' savegame folder: careerSavegame.xml and vehicles.xml. The handler runs only when Pfadzucs
' matches the folder in cbPfad, so that folder must have been loaded first. Each file is parsed
' whole into an XElement tree and changed in memory by a long series of filtered loops. Each loop
' pairs one text box with one attribute of the elements it selects. Both trees are then written
' back over the original files, and the cbCleanvehicle check box can also reset vehicle dirt.
Partial Public Class Form1
    ''' <summary>
    ''' Box text is copied into the XML as it stands, without parsing or range checks, so whatever
    ''' is typed, such as "1.5e6" or "abc", ends up in the file.
    ''' </summary>
    Public Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' In VB, comparing a String to Nothing with = also matches an empty string, so a blank
        ' folder box stops here as well. So does a folder that was typed in but not loaded
        ' (Pfadzucs is set only by LoadSavegame), whose values would be overwritten by the boxes.
        If cbPfad.Text = Nothing OrElse Pfadzucs <> cbPfad.Text & "\careerSavegame.xml" Then
            MsgBox("First select a savegame!", MsgBoxStyle.Critical)
            Return
        End If
        ' This is the same path string compared against Pfadzucs in the guard, so the file edited
        ' here is the one that was loaded.
        Dim filenameSavegame As String = cbPfad.Text & "\careerSavegame.xml"
        Dim filenameVehicles As String = cbPfad.Text & "\vehicles.xml"
        ' XElement.Load reads and parses the whole file and throws if it is missing or malformed.
        ' Nothing has been saved at this point, so a failure here leaves both files unchanged.
        Dim savegameRoot As XElement = XElement.Load(filenameSavegame)
        ' This matches only money elements that are direct children of a statistics element
        ' directly under the root. If none exist, the loop does nothing and no error occurs; if
        ' there are several, each gets the same value.
        For Each item In savegameRoot.Elements("statistics").Elements("money")
            item.Value = tbMoney.Text
        Next
        For Each item In savegameRoot.Elements("statistics").Elements("loan")
            item.Value = tbLoan.Text
        Next
        ' The vehicles file is loaded only after the savegame edits, but those edits live in
        ' memory until the saves at the end, so an exception from here on still leaves both files
        ' untouched on disk.
        Dim vehiclesRoot As XElement = XElement.Load(filenameVehicles)
        'Animals
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Chicken")
            ' CStr on a missing className attribute gives Nothing, which never equals "Chicken",
            ' so objects without a className are skipped. Every object that does match must carry
            ' numAnimals0, or reading .Value throws and the whole save is abandoned.
            item.Attribute("numAnimals0").Value = tbChickens.Text
        Next
        ' This repeats the Chicken filter to write a different attribute. No two loops in this
        ' method write the same attribute of the same element, so their order does not change the
        ' result.
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Chicken")
            item.Attribute("numAnimals1").Value = tbchickenmale.Text
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Pig")
            item.Attribute("numAnimals0").Value = tbPigs.Text
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Pig")
            item.Attribute("numAnimals1").Value = tbpigsmale.Text
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Sheep")
            item.Attribute("numAnimals0").Value = tbSheeps.Text
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Sheep")
            item.Attribute("numAnimals1").Value = tbsheepsmale.Text
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Cow")
            item.Attribute("numAnimals0").Value = tbCows.Text
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Cow")
            item.Attribute("numAnimals1").Value = tbcowsmale.Text
        Next
        ' This loop ignores className. A fillLevelMilk child of any onCreateLoadedObject gets
        ' tbMilk's value, so if several objects have one, they all end up equal.
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("fillLevelMilk")
            item.Attribute("fillLevel").Value = tbMilk.Text
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Chicken")
            ' Egg count goes into numActivePickupObjects on every Chicken object, which therefore
            ' must have that attribute.
            item.Attribute("numActivePickupObjects").Value = tbEggs.Text
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Cow")
            ' Cow and Pig objects each take two manure attributes from their own boxes. Each
            ' matched object must have both manureFillLevel and liquidManureFillLevel.
            item.Attribute("manureFillLevel").Value = tbmcow.Text
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Cow")
            item.Attribute("liquidManureFillLevel").Value = tblmcow.Text
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Pig")
            item.Attribute("manureFillLevel").Value = tbmpig.Text
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Pig")
            item.Attribute("liquidManureFillLevel").Value = tblmpig.Text
        Next
        'Storage
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("node").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Storage_storage1")
            ' The Where keeps node children of the object whose saveId is "Storage_storage1". The
            ' parent of such a node is always that onCreateLoadedObject, given the Elements chain.
            ' Each loop then writes only the node with its own fillType. For example, a node with
            ' fillType "barley" is skipped here and gets tbBarley's text in the next loop. Fill
            ' types that no loop names keep their stored level.
            If CStr(item.Attribute("fillType")) = "wheat" Then
                item.Attribute("fillLevel").Value = tbWheat.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("node").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Storage_storage1")
            If CStr(item.Attribute("fillType")) = "barley" Then
                item.Attribute("fillLevel").Value = tbBarley.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("node").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Storage_storage1")
            If CStr(item.Attribute("fillType")) = "rape" Then
                item.Attribute("fillLevel").Value = tbRape.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("node").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Storage_storage1")
            If CStr(item.Attribute("fillType")) = "sunflower" Then
                item.Attribute("fillLevel").Value = tbSunflower.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("node").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Storage_storage1")
            If CStr(item.Attribute("fillType")) = "soybean" Then
                item.Attribute("fillLevel").Value = tbsoybean.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("node").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Storage_storage1")
            If CStr(item.Attribute("fillType")) = "maize" Then
                item.Attribute("fillLevel").Value = tbmaize.Text
            End If
        Next
        'Pig Silo
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_pig")
            ' Pig silo entries are tipTriggerFillLevel children of the object with saveId
            ' "Animals_pig". Each of the nine loops picks one fillType, from wheat through water.
            ' An entry whose fillType matches none of them is left as it was.
            If CStr(item.Attribute("fillType")) = "wheat" Then
                item.Attribute("fillLevel").Value = tbpswheat.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_pig")
            If CStr(item.Attribute("fillType")) = "barley" Then
                item.Attribute("fillLevel").Value = tbpsbarley.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_pig")
            If CStr(item.Attribute("fillType")) = "rape" Then
                item.Attribute("fillLevel").Value = tbpsrape.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_pig")
            If CStr(item.Attribute("fillType")) = "sunflower" Then
                item.Attribute("fillLevel").Value = tbpssunflower.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_pig")
            If CStr(item.Attribute("fillType")) = "soybean" Then
                item.Attribute("fillLevel").Value = tbpssoybean.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_pig")
            If CStr(item.Attribute("fillType")) = "maize" Then
                item.Attribute("fillLevel").Value = tbpsmaize.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_pig")
            If CStr(item.Attribute("fillType")) = "potato" Then
                item.Attribute("fillLevel").Value = tbpspotato.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_pig")
            If CStr(item.Attribute("fillType")) = "sugarBeet" Then
                item.Attribute("fillLevel").Value = tbpssugarbeet.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_pig")
            If CStr(item.Attribute("fillType")) = "straw" Then
                item.Attribute("fillLevel").Value = tbpsstraw.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_pig")
            If CStr(item.Attribute("fillType")) = "water" Then
                item.Attribute("fillLevel").Value = tbpswater.Text
            End If
        Next
        'Sheep Silo
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_sheep")
            ' The sheep object uses the same scheme with only grass, water and hay. Any other fill
            ' type under "Animals_sheep" is not touched.
            If CStr(item.Attribute("fillType")) = "grass" Then
                item.Attribute("fillLevel").Value = tbssGrass.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_sheep")
            If CStr(item.Attribute("fillType")) = "water" Then
                item.Attribute("fillLevel").Value = tbsswater.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_sheep")
            If CStr(item.Attribute("fillType")) = "hay" Then
                item.Attribute("fillLevel").Value = tbsshay.Text
            End If
        Next
        'Cow Silo
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_cow")
            ' Straw and water for cows have no PlaceOfFillType condition, so every matching cow
            ' entry of that type gets the same box's value.
            If CStr(item.Attribute("fillType")) = "straw" Then
                item.Attribute("fillLevel").Value = tbcsstraw.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_cow")
            ' Silage, powerFood, hay and grass each have two boxes, and PlaceOfFillType(item)
            ' chooses between them. For example, with two silage entries where it returns 1 for
            ' the first and 2 for the second, the first takes tbcssilage1 and the second takes
            ' tbcssilage2. An entry for which it returns any other number is left unchanged.
            If CStr(item.Attribute("fillType")) = "silage" AndAlso PlaceOfFillType(item) = 1 Then
                item.Attribute("fillLevel").Value = tbcssilage1.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_cow")
            If CStr(item.Attribute("fillType")) = "silage" AndAlso PlaceOfFillType(item) = 2 Then
                item.Attribute("fillLevel").Value = tbcssilage2.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_cow")
            If CStr(item.Attribute("fillType")) = "powerFood" AndAlso PlaceOfFillType(item) = 1 Then
                item.Attribute("fillLevel").Value = tbcspowerfood1.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_cow")
            If CStr(item.Attribute("fillType")) = "powerFood" AndAlso PlaceOfFillType(item) = 2 Then
                item.Attribute("fillLevel").Value = tbcspowerfood2.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_cow")
            If CStr(item.Attribute("fillType")) = "hay" AndAlso PlaceOfFillType(item) = 1 Then
                item.Attribute("fillLevel").Value = tbcshay1.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_cow")
            If CStr(item.Attribute("fillType")) = "hay" AndAlso PlaceOfFillType(item) = 2 Then
                item.Attribute("fillLevel").Value = tbcshay2.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_cow")
            ' Unlike the split types above, every water entry under "Animals_cow" is set from
            ' tbcswater.
            If CStr(item.Attribute("fillType")) = "water" Then
                item.Attribute("fillLevel").Value = tbcswater.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_cow")
            ' Grass follows the same two-place split as silage, with tbcsgrass1 for place 1 and
            ' tbcsgrass2 for place 2.
            If CStr(item.Attribute("fillType")) = "grass" AndAlso PlaceOfFillType(item) = 1 Then
                item.Attribute("fillLevel").Value = tbcsgrass1.Text
            End If
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_cow")
            If CStr(item.Attribute("fillType")) = "grass" AndAlso PlaceOfFillType(item) = 2 Then
                item.Attribute("fillLevel").Value = tbcsgrass2.Text
            End If
        Next
        'BGA
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "ProductionPointAnimalFoodBasic")
            ' Every object whose className is "ProductionPointAnimalFoodBasic" gets
            ' digestateSiloFillLevel from tbbga, and each one must already have that attribute.
            item.Attribute("digestateSiloFillLevel").Value = tbbga.Text
        Next
        ' With the box unchecked, dirt values stay exactly as loaded.
        If cbCleanvehicle.Checked Then
            ' Only vehicle elements directly under the vehicles root are considered. The Where
            ' drops those without a dirtAmount attribute, so the assignment below never hits a
            ' missing attribute.
            For Each item In vehiclesRoot.Elements("vehicle").Where(Function(element) element.Attribute("dirtAmount") IsNot Nothing)
                item.Attribute("dirtAmount").Value = "0"
            Next
        End If
        ' Both trees are written only after every edit has succeeded. The savegame file is written
        ' first, so if saving vehicles.xml then throws, careerSavegame.xml already holds the new
        ' money and loan. Each Save overwrites the file in place, and no copy of the old content
        ' is kept here.
        savegameRoot.Save(filenameSavegame)
        vehiclesRoot.Save(filenameVehicles)
        ' This message is reached only if both Save calls returned without an exception.
        MsgBox("Saved successfully!", MsgBoxStyle.Information)
    End Sub

End Class
