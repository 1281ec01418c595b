<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Parallel runs are turned off for the assembly. Answer answers any open modal form in
''' Application.OpenForms, so concurrent tests could close each other's dialogs.
''' </summary>
Public Class WindowTests
    ''' <summary>
    ''' The leading "|" is the separator Answer puts between caption and text. Contains therefore
    ''' checks that the message text itself begins with the rule.
    ''' </summary>
    Const RuleEnglish = "|All changed numbers "
    Const RuleGerman = "|Alle geänderten Werte müssen als Ganzzahlen"

    <Fact>
    Public Sub StartsWithTheEnglishTexts()
        Using form = ShownForm()
            Assert.True(form.EnglishToolStripMenuItem.Checked)
            Assert.Equal("Load Savegamefolder...", form.btnPfad.Text)
            Assert.Equal("Save game data!", form.btnSave.Text)
            Assert.Equal("Cows:", form.lblCows.Text)
            Assert.Equal("clean all vehicle!", form.cbCleanvehicle.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LanguageMenuRelabelsTheWindowAndTheInfoMessage()
        Using form = ShownForm()
            ' The menu click switches both labels and check marks. The info icon's message is
            ' chosen when it is clicked, so it follows the current language.
            form.DeutschToolStripMenuItem.PerformClick()
            Assert.False(form.EnglishToolStripMenuItem.Checked)
            Assert.Equal("Lade Spielstand...", form.btnPfad.Text)
            Assert.Equal("Kühe:", form.lblCows.Text)
            Assert.Equal("Datei", form.FileToolStripMenuItem.Text)
            Assert.Contains(RuleGerman, Answer(Sub() ClickOn(form.pbinfosilo)).Single())

            form.EnglishToolStripMenuItem.PerformClick()
            Assert.False(form.DeutschToolStripMenuItem.Checked)
            Assert.Equal("Load Savegamefolder...", form.btnPfad.Text)
            Assert.Equal("Cows:", form.lblCows.Text)
            Assert.Contains(RuleEnglish, Answer(Sub() ClickOn(form.pbinfosilo)).Single())
        End Using
    End Sub

    <Fact>
    Public Sub InfoShowsTheCopyrightBox()
        Using form = ShownForm()
            Dim shown = Answer(Sub() form.InfoStripMenuItem.PerformClick()).Single()
            ' "Infobox|" pins the caption as well as the start of the text.
            Assert.StartsWith("Infobox|© some Rights reserved", shown)
            Assert.Contains("Copyright by", shown)
        End Using
    End Sub

    <Fact>
    Public Sub EachInfoIconShowsTheIntegerRule()
        Using form = ShownForm()
            ' The form starts in English, so all three icons must show the English rule. Single
            ' requires that each click opens exactly one box.
            For Each icon In {form.pbinfoanimal, form.pbinfomanure, form.pbinfosilo}
                Dim shown = Answer(Sub() ClickOn(icon)).Single()
                Assert.Contains(RuleEnglish, shown)
                Assert.Contains("must be specified as integers", shown)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DonateAsksFirstAndNoOpensNothing()
        Using form = ShownForm()
            For Each donate As Action In {Sub() form.DonateStripMenuItem.PerformClick(), Sub() form.btnPaypal.PerformClick()}
                ' Single with No proves that declining opens nothing after the question. The menu
                ' item and the button must both ask the same question.
                Dim shown = Answer(donate, DialogResult.No).Single()
                Assert.StartsWith("Donation|Thank you for the donation!", shown)
                Assert.Contains("redirected to Paypal", shown)
            Next
        End Using
    End Sub
End Class
