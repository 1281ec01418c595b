''' <summary>
''' Checks that Form1.LoadSavegame fills the window from a folder built by MakeFolder. Each text box
''' named in Entries must show the value XPath finds at its path, and the four info labels must show
''' the settings values. A load followed by btnSave_Click with no edits must leave both XML files
''' unchanged once they are reloaded and serialized, and Answer closes the message box that saving
''' opens. A box whose entry was removed from vehicles.xml (the Sheep object, the storage wheat
''' node) keeps the text it had before the load, while a present entry such as barley still becomes
''' 502. Cancelling the folder dialog shows one dialog and changes nothing.
''' </summary>
Public Class LoadTests
    <Fact>
    Public Sub LoadingShowsEachValueInItsOwnBoxAndTheInfoLabels()
        Dim folder = MakeFolder()
        Using form = ShownForm()
            form.LoadSavegame(folder)
            Assert.Equal(folder, form.cbPfad.Text)
            For Each entry In Entries
                Assert.Equal(entry(0) & "=" & ValueOf(Find(Read(folder, entry(1)), entry(2))), entry(0) & "=" & Box(form, entry(0)).Text)
            Next
            Assert.Equal({"Test farm", "Tester", "2026-12-16", "Test Valley"}, {form.lblSavegame.Text, form.lblPlayername.Text, form.lblSavedate.Text, form.lblMap.Text})
        End Using
    End Sub

    <Fact>
    Public Sub LoadingThenSavingWithNoEditKeepsEveryValue()
        Dim folder = MakeFolder()
        Dim before = {Read(folder, "careerSavegame.xml").ToString(), Read(folder, "vehicles.xml").ToString()}
        Using form = ShownForm()
            form.LoadSavegame(folder)
            Answer(Sub() form.btnSave_Click(form.btnSave, EventArgs.Empty))
        End Using
        Assert.Equal(before, {Read(folder, "careerSavegame.xml").ToString(), Read(folder, "vehicles.xml").ToString()})
    End Sub

    <Fact>
    Public Sub ABoxWhoseEntryIsNotInTheFileKeepsItsText()
        Dim folder = MakeFolder()
        Dim vehicles = Read(folder, "vehicles.xml")
        vehicles.Elements("onCreateLoadedObject").Where(Function(o) CStr(o.Attribute("className")) = "Sheep").Remove()
        vehicles.Descendants("node").Where(Function(n) CStr(n.Attribute("fillType")) = "wheat").Remove()
        vehicles.Save(IO.Path.Combine(folder, "vehicles.xml"))
        Using form = ShownForm()
            form.tbSheeps.Text = "7"
            form.tbWheat.Text = "8"
            form.LoadSavegame(folder)
            Assert.Equal({"7", "8", "502"}, {form.tbSheeps.Text, form.tbWheat.Text, form.tbBarley.Text})
        End Using
    End Sub

    <Fact>
    Public Sub CancelInTheFolderDialogLeavesTheFormAsItWas()
        Using form = ShownForm()
            form.tbMoney.Text = "5"
            Assert.Single(Answer(Sub() form.btnPfad.PerformClick(), DialogResult.Cancel))
            Assert.Equal({"", "5"}, {form.cbPfad.Text, form.tbMoney.Text})
        End Using
    End Sub
End Class
