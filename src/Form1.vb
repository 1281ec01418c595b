<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    ''' <summary>
    ''' Declared with Dim at class level, so this field is Private to the form. It holds Nothing,
    ''' not an empty string, until code assigns it. Code that reads it before then must allow for
    ''' Nothing.
    ''' </summary>
    Dim Pfadzucs As String
    ''' <summary>
    ''' Same rules as the field above: Private, and Nothing until assigned.
    ''' </summary>
    Dim Pfadzuv As String

    ''' <summary>
    ''' Asks for the savegame folder and shows its values. Cancel leaves the form as it was.
    ''' </summary>
    Private Sub btnPfad_Click(sender As Object, e As EventArgs) Handles btnPfad.Click
        Using dialog As New FolderBrowserDialog()
            If dialog.ShowDialog() = DialogResult.OK Then
                LoadSavegame(dialog.SelectedPath)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The entry's place among the tipTriggerFillLevel entries of its own fill type under the same
    ''' parent: 1 for the first, 2 for the second. Of each cow pair, the (field) box ...1 is the
    ''' first entry and the (cowshed) box ...2 the second.
    ''' </summary>
    Private Shared Function PlaceOfFillType(item As XElement) As Integer
        Return item.ElementsBeforeSelf("tipTriggerFillLevel").Count(Function(entry) CStr(entry.Attribute("fillType")) = CStr(item.Attribute("fillType"))) + 1
    End Function

    ''' <summary>
    ''' Puts the folder into cbPfad and shows the values of its careerSavegame.xml and vehicles.xml,
    ''' each read from the element or attribute that btnSave_Click writes that box to. A box whose
    ''' entry is not in the file keeps its text.
    ''' </summary>
    Public Sub LoadSavegame(folder As String)
        cbPfad.Text = folder
        ' The same join as in btnSave_Click.
        Pfadzucs = folder & "\careerSavegame.xml"
        Pfadzuv = folder & "\vehicles.xml"
        Dim savegameRoot As XElement = XElement.Load(Pfadzucs)
        For Each item In savegameRoot.Elements("statistics").Elements("money")
            tbMoney.Text = item.Value
        Next
        For Each item In savegameRoot.Elements("statistics").Elements("loan")
            tbLoan.Text = item.Value
        Next
        For Each item In savegameRoot.Elements("settings").Elements("savegameName")
            lblSavegame.Text = item.Value
        Next
        For Each item In savegameRoot.Elements("settings").Elements("playerName")
            lblPlayername.Text = item.Value
        Next
        For Each item In savegameRoot.Elements("settings").Elements("saveDate")
            lblSavedate.Text = item.Value
        Next
        For Each item In savegameRoot.Elements("settings").Elements("mapTitle")
            lblMap.Text = item.Value
        Next
        Dim vehiclesRoot As XElement = XElement.Load(Pfadzuv)
        'Animals
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Chicken")
            tbChickens.Text = item.Attribute("numAnimals0").Value
            tbchickenmale.Text = item.Attribute("numAnimals1").Value
            tbEggs.Text = item.Attribute("numActivePickupObjects").Value
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Pig")
            tbPigs.Text = item.Attribute("numAnimals0").Value
            tbpigsmale.Text = item.Attribute("numAnimals1").Value
            tbmpig.Text = item.Attribute("manureFillLevel").Value
            tblmpig.Text = item.Attribute("liquidManureFillLevel").Value
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Sheep")
            tbSheeps.Text = item.Attribute("numAnimals0").Value
            tbsheepsmale.Text = item.Attribute("numAnimals1").Value
        Next
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "Cow")
            tbCows.Text = item.Attribute("numAnimals0").Value
            tbcowsmale.Text = item.Attribute("numAnimals1").Value
            tbmcow.Text = item.Attribute("manureFillLevel").Value
            tblmcow.Text = item.Attribute("liquidManureFillLevel").Value
        Next
        ' btnSave_Click writes every fillLevelMilk; the first one shows the level.
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("fillLevelMilk").Take(1)
            tbMilk.Text = item.Attribute("fillLevel").Value
        Next
        'Storage
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("node").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Storage_storage1")
            Select Case CStr(item.Attribute("fillType"))
                Case "wheat" : tbWheat.Text = item.Attribute("fillLevel").Value
                Case "barley" : tbBarley.Text = item.Attribute("fillLevel").Value
                Case "rape" : tbRape.Text = item.Attribute("fillLevel").Value
                Case "sunflower" : tbSunflower.Text = item.Attribute("fillLevel").Value
                Case "soybean" : tbsoybean.Text = item.Attribute("fillLevel").Value
                Case "maize" : tbmaize.Text = item.Attribute("fillLevel").Value
            End Select
        Next
        'Pig Silo
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_pig")
            Select Case CStr(item.Attribute("fillType"))
                Case "wheat" : tbpswheat.Text = item.Attribute("fillLevel").Value
                Case "barley" : tbpsbarley.Text = item.Attribute("fillLevel").Value
                Case "rape" : tbpsrape.Text = item.Attribute("fillLevel").Value
                Case "sunflower" : tbpssunflower.Text = item.Attribute("fillLevel").Value
                Case "soybean" : tbpssoybean.Text = item.Attribute("fillLevel").Value
                Case "maize" : tbpsmaize.Text = item.Attribute("fillLevel").Value
                Case "potato" : tbpspotato.Text = item.Attribute("fillLevel").Value
                Case "sugarBeet" : tbpssugarbeet.Text = item.Attribute("fillLevel").Value
                Case "straw" : tbpsstraw.Text = item.Attribute("fillLevel").Value
                Case "water" : tbpswater.Text = item.Attribute("fillLevel").Value
            End Select
        Next
        'Sheep Silo
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_sheep")
            Select Case CStr(item.Attribute("fillType"))
                Case "grass" : tbssGrass.Text = item.Attribute("fillLevel").Value
                Case "water" : tbsswater.Text = item.Attribute("fillLevel").Value
                Case "hay" : tbsshay.Text = item.Attribute("fillLevel").Value
            End Select
        Next
        'Cow Silo
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Elements("tipTriggerFillLevel").Where(Function(element) CStr(element.Parent.Attribute("saveId")) = "Animals_cow")
            ' The key is the fill type and the entry's place among those of its fill type.
            Select Case CStr(item.Attribute("fillType")) & PlaceOfFillType(item)
                Case "straw1" : tbcsstraw.Text = item.Attribute("fillLevel").Value
                Case "water1" : tbcswater.Text = item.Attribute("fillLevel").Value
                Case "grass1" : tbcsgrass1.Text = item.Attribute("fillLevel").Value
                Case "grass2" : tbcsgrass2.Text = item.Attribute("fillLevel").Value
                Case "hay1" : tbcshay1.Text = item.Attribute("fillLevel").Value
                Case "hay2" : tbcshay2.Text = item.Attribute("fillLevel").Value
                Case "powerFood1" : tbcspowerfood1.Text = item.Attribute("fillLevel").Value
                Case "powerFood2" : tbcspowerfood2.Text = item.Attribute("fillLevel").Value
                Case "silage1" : tbcssilage1.Text = item.Attribute("fillLevel").Value
                Case "silage2" : tbcssilage2.Text = item.Attribute("fillLevel").Value
            End Select
        Next
        'BGA
        For Each item In vehiclesRoot.Elements("onCreateLoadedObject").Where(Function(element) CStr(element.Attribute("className")) = "ProductionPointAnimalFoodBasic")
            tbbga.Text = item.Attribute("digestateSiloFillLevel").Value
        Next
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    ''' <summary>
    ''' This container is Nothing until assigned. Anything that uses or disposes it must check for
    ''' Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class
