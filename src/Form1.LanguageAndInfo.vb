Partial Public Class Form1
    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The base Dispose sits in Finally so the form is still torn down even if disposing the
        ' designer components throws.
        Try
            ' The components container is only disposed on an explicit Dispose call, not from the
            ' finalizer path, and is skipped when no designer components were ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' This is the same confirmation and redirect as btnPaypal_Click, so a change to the text or
    ''' target belongs in both. The dialog stays English whatever language is selected.
    ''' </summary>
    Private Sub DonateStripMenuItem_Click(sender As Object, e As EventArgs) Handles DonateStripMenuItem.Click
        Dim dr As DialogResult = MessageBox.Show("Thank you for the donation!" & vbNewLine & "You will be redirected to Paypal..." & vbNewLine & "Agree?", "Donation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' The browser is opened only on Yes. No, or closing the dialog, does nothing.
        If dr = DialogResult.Yes Then
            ' With the .NET Framework default of shell execution, a URL passed to Process.Start
            ' opens in the user's default browser.
            Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=YOUR_BUTTON_ID")
        End If

    End Sub

    Private Sub btnPaypal_Click(sender As Object, e As EventArgs) Handles btnPaypal.Click
        Dim dr As DialogResult = MessageBox.Show("Thank you for the donation!" & vbNewLine & "You will be redirected to Paypal..." & vbNewLine & "Agree?", "Donation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If dr = DialogResult.Yes Then
            Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=YOUR_BUTTON_ID")
        End If
    End Sub

    Private Sub tbEggs_MouseHover(sender As Object, e As EventArgs) Handles tbEggs.MouseHover
        ' SetToolTip replaces any earlier text for this control, so setting it again on every
        ' hover keeps one tooltip rather than stacking them. All tooltips stay English in both
        ' languages.
        ttip1.SetToolTip(tbEggs, "Max.Value = Max.Chickens!")

    End Sub

    Private Sub tbmcow_MouseHover(sender As Object, e As EventArgs) Handles tbmcow.MouseHover
        ttip1.SetToolTip(tbmcow, "read only!")
    End Sub

    Private Sub tbmpig_MouseHover(sender As Object, e As EventArgs) Handles tbmpig.MouseHover
        ttip1.SetToolTip(tbmpig, "read only!")
    End Sub

    Private Sub btnPaypal_MouseHover(sender As Object, e As EventArgs) Handles btnPaypal.MouseHover
        ttip1.SetToolTip(btnPaypal, "Supports the developer!")
    End Sub

    Private Sub btnPfad_MouseHover(sender As Object, e As EventArgs) Handles btnPfad.MouseHover
        ' vbCrLf breaks the tooltip onto a second line before the folder pattern.
        ttip1.SetToolTip(btnPfad, "The usual default folder is: " & vbCrLf & ".\Documents\My Games\FarmingSimulator2017\Savegame*")
    End Sub

    Private Sub pbinfoanimal_MouseHover(sender As Object, e As EventArgs) Handles pbinfoanimal.MouseHover
        ttip1.SetToolTip(pbinfoanimal, "Click Me!")
    End Sub

    Private Sub pbinfomanure_MouseHover(sender As Object, e As EventArgs) Handles pbinfomanure.MouseHover
        ttip1.SetToolTip(pbinfomanure, "Click Me!")
    End Sub

    Private Sub pbinfosilo_MouseHover(sender As Object, e As EventArgs) Handles pbinfosilo.MouseHover
        ttip1.SetToolTip(pbinfosilo, "Click Me!")
    End Sub

#Region "LANGUAGE"

    Private Sub EnglishToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnglishToolStripMenuItem.Click
        ' Both menu items are checked and unchecked by hand here. Exactly one of them is meant to
        ' be checked, and the info handlers rely on that to pick the message language.
        EnglishToolStripMenuItem.CheckState = CheckState.Checked
        DeutschToolStripMenuItem.CheckState = CheckState.Unchecked

        ' This test always passes, because the line above just set the item to Checked.
        If EnglishToolStripMenuItem.Checked = True Then
            'english//////////////////
            'storage
            lblbarley.Text = "Barley:"
            lblmaize.Text = "Maize:"
            lblrape.Text = "Rape:"
            lblsoybean.Text = "Soybean:"
            lblsunflower.Text = "Sunflower:"
            lblWheat.Text = "Wheat:"
            'animals
            lblCows.Text = "Cows:"
            ' In English the male-animal labels repeat the species names, while German uses
            ' distinct words for them. The two columns differ only by their position on the form.
            lblcowsmale.Text = "Cows:"
            lblPigs.Text = "Pigs:"
            lblpigsmale.Text = "Pigs:"
            lblChicken.Text = "Chickens:"
            lblchickenmale.Text = "Chickens:"
            lblSheeps.Text = "Sheeps:"
            lblsheepsmale.Text = "Sheeps:"
            lblEgg.Text = "Eggs:"
            lblMilk.Text = "Milk:"
            lbllmcow.Text = "Liquid manure:"
            lbllmpig.Text = "Liquid manure:"
            lblmcow.Text = "Manure:"
            lblmpig.Text = "Manure:"
            'biogas
            lblbga.Text = "Digestate: (biogas)"

            'presets
            lblpsbarley.Text = "Barley:"
            lblpsmaize.Text = "Maize:"
            lblpspotato.Text = "Potato:"
            lblpsrape.Text = "Rape:"
            lblpssoybean.Text = "Soybean:"
            lblpsstraw.Text = "Straw:"
            lblpssugarbeet.Text = "Sugar Beet:"
            lblpssunflower.Text = "Sunflower:"
            lblpswater.Text = "Water:"
            lblpswheat.Text = "Wheat:"

            lblssgrass.Text = "Grass:"
            lblsshay.Text = "Hay:"
            lblsswater.Text = "Water:"

            lblcsgrass1.Text = "Grass: (field)"
            lblcsgrass2.Text = "Grass: (cowshed)"

            lblcshay1.Text = "Hay: (field)"
            lblcshay2.Text = "Hay: (cowshed)"

            lblcspowerfood1.Text = "Power food: (field)"
            lblcspowerfood2.Text = "Power food: (cowshed)"

            lblcssilage1.Text = "Silage: (field)"
            lblcssilage2.Text = "Silage: (cowshed)"

            lblcsstraw.Text = "Straw:"
            lblcswater.Text = "Water:"

            lblMoney.Text = "Money:"
            lblLoan.Text = "Loan:"

            'buttons/labels

            btnPfad.Text = "Load Savegamefolder..."
            btnSave.Text = "Save game data!"


            FileToolStripMenuItem.Text = "File"
            ExitToolStripMenuItem.Text = "Exit"

            SettingsToolStripMenuItem.Text = "Settings"
            LanguageToolStripMenuItem.Text = "Language"

            AboutToolStripMenuItem.Text = "About"
            InfoStripMenuItem.Text = "Info"

            DonateStripMenuItem.Text = "Donate.."

            'checkbox
            cbCleanvehicle.Text = "clean all vehicle!"

        End If

    End Sub
    Private Sub DeutschToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeutschToolStripMenuItem.Click
        ' This mirrors EnglishToolStripMenuItem_Click. The check state is swapped first so the
        ' info messages follow the newly chosen language.
        DeutschToolStripMenuItem.CheckState = CheckState.Checked
        EnglishToolStripMenuItem.CheckState = CheckState.Unchecked

        ' This test always passes, because the line above just set the item to Checked.
        If DeutschToolStripMenuItem.Checked = True Then
            'deutsch///////////////////
            'storage
            lblbarley.Text = "Gerste:"
            lblmaize.Text = "Mais:"
            lblrape.Text = "Raps:"
            lblsoybean.Text = "Sojabohnen:"
            lblsunflower.Text = "Sonnenblume:"
            lblWheat.Text = "Weizen:"
            'animals
            lblCows.Text = "Kühe:"
            lblcowsmale.Text = "Stiere:"
            lblPigs.Text = "Schweine:"
            lblpigsmale.Text = "Eber:"
            lblChicken.Text = "Hühner:"
            lblchickenmale.Text = "Hähne:"
            lblSheeps.Text = "Schafe:"
            lblsheepsmale.Text = "Widder:"
            lblEgg.Text = "Eier:"
            lblMilk.Text = "Milch:"
            lbllmcow.Text = "Gülle:"
            lbllmpig.Text = "Gülle:"
            lblmcow.Text = "Mist:"
            lblmpig.Text = "Mist:"
            'biogas
            lblbga.Text = "Gärreste: (BGA)"

            'presets
            lblpsbarley.Text = "Gerste:"
            lblpsmaize.Text = "Mais:"
            lblpspotato.Text = "Kartoffel:"
            lblpsrape.Text = "Raps:"
            lblpssoybean.Text = "Sojabohnen:"
            lblpsstraw.Text = "Stroh:"
            lblpssugarbeet.Text = "Zuckerrübe:"
            lblpssunflower.Text = "Sonnenblume:"
            lblpswater.Text = "Wasser:"
            lblpswheat.Text = "Weizen:"

            lblssgrass.Text = "Gras:"
            lblsshay.Text = "Heu:"
            lblsswater.Text = "Wasser:"

            lblcsgrass1.Text = "Gras: (Feld)"
            lblcsgrass2.Text = "Gras: (Kuhstall)"

            lblcshay1.Text = "Heu: (Feld)"
            lblcshay2.Text = "Heu: (Kuhstall)"

            lblcspowerfood1.Text = "Kraftfutter: (Feld)"
            lblcspowerfood2.Text = "Kraftfutter: (Kuhstall)"

            lblcssilage1.Text = "Silage: (Feld)"
            lblcssilage2.Text = "Silage: (Kuhstall)"

            lblcsstraw.Text = "Stroh:"
            lblcswater.Text = "Wasser:"

            lblMoney.Text = "Geld:"
            lblLoan.Text = "Kredit:"


            'buttons/labels

            btnPfad.Text = "Lade Spielstand..."
            btnSave.Text = "Speichere Spielstand!"

            FileToolStripMenuItem.Text = "Datei"
            ExitToolStripMenuItem.Text = "Beenden"

            SettingsToolStripMenuItem.Text = "Einstellungen"
            LanguageToolStripMenuItem.Text = "Sprache"

            AboutToolStripMenuItem.Text = "Über"
            InfoStripMenuItem.Text = "Info"

            DonateStripMenuItem.Text = "Spenden.."

            'checkbox
            cbCleanvehicle.Text = "Alle Fahrzeuge reinigen!"

        End If

    End Sub
#End Region


#Region "INFO"

    Private Sub pbinfoanimal_Click(sender As Object, e As EventArgs) Handles pbinfoanimal.Click
        ' German is shown only while the Deutsch item is checked. Every other state gets the
        ' English text, including the case where neither item is checked.
        If DeutschToolStripMenuItem.Checked Then
            MsgBox("Alle geänderten Werte müssen als Ganzzahlen (z.B. 64523) ohne Kommastellen oder Punkte angegeben werden." + vbNewLine + "Betrifft nur Werte die geändert werden!")
        ElseIf EnglishToolStripMenuItem.Checked Then
            MsgBox("All changed numbers " & ChrW(&H200B) & ChrW(&H200B) & "must be specified as integers (for example, 64523) without commas or points." + vbNewLine + "Only changed numbers affected!")
        Else
            MsgBox("All changed numbers " & ChrW(&H200B) & ChrW(&H200B) & "must be specified as integers (for example, 64523) without commas or points." + vbNewLine + "Only changed numbers affected!")
        End If
    End Sub

    Private Sub pbinfomanure_Click(sender As Object, e As EventArgs) Handles pbinfomanure.Click
        ' The wording and language choice match pbinfoanimal_Click. All three info icons show the
        ' same integer-input rule.
        If DeutschToolStripMenuItem.Checked Then
            MsgBox("Alle geänderten Werte müssen als Ganzzahlen (z.B. 64523) ohne Kommastellen oder Punkte angegeben werden." + vbNewLine + "Betrifft nur Werte die geändert werden!")
        ElseIf EnglishToolStripMenuItem.Checked Then
            MsgBox("All changed numbers " & ChrW(&H200B) & ChrW(&H200B) & "must be specified as integers (for example, 64523) without commas or points." + vbNewLine + "Only changed numbers affected!")
        Else
            MsgBox("All changed numbers " & ChrW(&H200B) & ChrW(&H200B) & "must be specified as integers (for example, 64523) without commas or points." + vbNewLine + "Only changed numbers affected!")
        End If
    End Sub

    Private Sub pbinfosilo_Click(sender As Object, e As EventArgs) Handles pbinfosilo.Click
        ' The wording and language choice match pbinfoanimal_Click. All three info icons show the
        ' same integer-input rule.
        If DeutschToolStripMenuItem.Checked Then
            MsgBox("Alle geänderten Werte müssen als Ganzzahlen (z.B. 64523) ohne Kommastellen oder Punkte angegeben werden." + vbNewLine + "Betrifft nur Werte die geändert werden!")
        ElseIf EnglishToolStripMenuItem.Checked Then
            MsgBox("All changed numbers " & ChrW(&H200B) & ChrW(&H200B) & "must be specified as integers (for example, 64523) without commas or points." + vbNewLine + "Only changed numbers affected!")
        Else
            MsgBox("All changed numbers " & ChrW(&H200B) & ChrW(&H200B) & "must be specified as integers (for example, 64523) without commas or points." + vbNewLine + "Only changed numbers affected!")
        End If

    End Sub
#End Region


End Class
