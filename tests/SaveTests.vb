''' <summary>
''' Checks what btnSave_Click writes. The first test gives each box in Entries a distinct number,
''' 9000 plus its index, and sets the same value at the same XPath in in-memory copies of both
''' files. The saved files must then serialize exactly like those copies, so each box writes its own
''' entry only, and just one "Saved successfully!" box may appear. The clean-vehicles test runs
''' ticked and unticked: ticked turns 0.5 and 0.25 into 0, the vehicle without dirtAmount stays
''' without it, and the wheel's 0.7 never changes. An empty or never-loaded path must show "First
''' select a savegame!" and leave all file text as it was.
''' </summary>
Public Class SaveTests
    <Fact>
    Public Sub EveryBoxLandsInItsOwnEntryAndNothingElseChanges()
        Dim folder = MakeFolder()
        Dim expected = New Dictionary(Of String, XElement) From {{"careerSavegame.xml", Read(folder, "careerSavegame.xml")}, {"vehicles.xml", Read(folder, "vehicles.xml")}}
        Using form = ShownForm()
            form.LoadSavegame(folder)
            For i = 0 To Entries.Length - 1
                Box(form, Entries(i)(0)).Text = CStr(9000 + i)
                Dim entry = Find(expected(Entries(i)(1)), Entries(i)(2))
                If TypeOf entry Is XAttribute Then CType(entry, XAttribute).Value = CStr(9000 + i) Else CType(entry, XElement).Value = CStr(9000 + i)
            Next
            Assert.EndsWith("|Saved successfully!", Answer(Sub() form.btnSave_Click(form.btnSave, EventArgs.Empty)).Single())
        End Using
        For Each file In expected.Keys
            Assert.Equal(expected(file).ToString(), Read(folder, file).ToString())
        Next
    End Sub

    <Fact>
    Public Sub CleanAllVehiclesZeroesOnlyTheDirtThatTopLevelVehiclesHave()
        For Each ticked In {True, False}
            Dim folder = MakeFolder()
            Using form = ShownForm()
                form.LoadSavegame(folder)
                form.cbCleanvehicle.Checked = ticked
                Answer(Sub() form.btnSave_Click(form.btnSave, EventArgs.Empty))
            End Using
            Dim vehicles = Read(folder, "vehicles.xml").Elements("vehicle").ToList()
            Assert.Equal(If(ticked, {"0", Nothing, "0"}, {"0.5", Nothing, "0.25"}), vehicles.Select(Function(v) CStr(v.Attribute("dirtAmount"))))
            Assert.Equal("0.7", CStr(vehicles(0).Element("wheel").Attribute("dirtAmount")))
        Next
    End Sub

    <Fact>
    Public Sub AnEmptyOrNotLoadedFolderStopsWithAMessageAndWritesNothing()
        Dim folder = MakeFolder()
        Dim before = IO.Directory.GetFiles(folder).Select(Function(f) IO.File.ReadAllText(f)).ToList()
        For Each typed In {"", folder}
            Using form = ShownForm()
                form.cbPfad.Text = typed
                form.tbMoney.Text = "1"
                Dim shown = Answer(Sub() form.btnSave_Click(form.btnSave, EventArgs.Empty)).Single()
                Assert.EndsWith("|First select a savegame!", shown)
            End Using
        Next
        Assert.Equal(before, IO.Directory.GetFiles(folder).Select(Function(f) IO.File.ReadAllText(f)))
    End Sub
End Class
