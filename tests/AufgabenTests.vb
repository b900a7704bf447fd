' One test for each task of the program, through the forms and handlers as the program joins them.
Public Class AufgabenTests

    ''' <summary>
    ''' Writes three name~kind~time lines in the order Schnitzel, Salat, Braten, which the search
    ''' and sort tests compare against. The folder is created first because each test gets a fresh
    ''' temporary folder that has no Essen subfolder yet.
    ''' </summary>
    Private Shared Sub Speisen(pfad As String)
        Directory.CreateDirectory(Path.GetDirectoryName(pfad))
        File.WriteAllLines(pfad, {"Schnitzel~Fleisch~Unter 20min", "Salat~Vegetarisch~Unter 10min", "Braten~Fleisch~1 Stunde"})
    End Sub

    <Fact>
    Sub Start_OeffnetHauptfensterUndSpeichertPfadBeimSchliessen()
        Ui.Ausfuehren(
            Sub(pfad)
                Dim hauptform As Form = Nothing
                Dim sichtbar As Boolean
                ' The timer ticks on this thread's message loop once Run has started it. Closing
                ' the only open form ends Run, so the test carries on after the call.
                Using uhr As New Timer With {.Interval = 300}
                    AddHandler uhr.Tick, Sub()
                                             uhr.Stop()
                                             ' Single fails if start-up opened more than one form,
                                             ' so this also checks that exactly one window is
                                             ' shown.
                                             hauptform = Application.OpenForms.Cast(Of Form).Single()
                                             sichtbar = hauptform.Visible
                                             hauptform.Close()
                                         End Sub
                    uhr.Start()
                    Global.EssenFinder.My.Application.Run(New String() {})
                End Using
                Assert.IsType(Of Form1)(hauptform)
                Assert.True(sichtbar)
                ' Reload reads the settings back from the temporary settings folder, so the
                ' equality holds only if closing the window saved Pfad.
                Global.EssenFinder.My.Settings.Reload()
                Assert.Equal(pfad, Global.EssenFinder.My.Settings.Pfad)
            End Sub)
    End Sub

    <Fact>
    Sub Modus_ZeigtNameNurBeimEintragen()
        Ui.Ausfuehren(
            Sub(pfad)
                Dim haupt = Ui.Hauptfenster()
                haupt.Eintragencheck.Checked = True
                Assert.True(haupt.Panel5.Visible)
                ' The leading spaces are part of the button text and are compared exactly.
                Assert.Equal("        Eintragen", haupt.Button12.Text)
                haupt.Suchencheck.Checked = True
                Assert.False(haupt.Panel5.Visible)
                Assert.Equal("     Finden", haupt.Button12.Text)
            End Sub)
    End Sub

    <Fact>
    Sub Eintragen_HaengtZeileAnOderMeldetFehlendeFelder()
        Ui.Ausfuehren(
            Sub(pfad)
                Dim haupt = Ui.Hauptfenster()
                haupt.Eintragencheck.Checked = True
                ' No answers are queued, so only boxes without a text field are expected. Captions
                ' are recorded in the order the boxes open.
                Using boxen As New Dialoge()
                    haupt.Essensartcb.Text = "Fleisch"
                    haupt.Kochzeitcb.Text = "1 Stunde"
                    haupt.Button12.PerformClick()
                    ' The first click lacks a name, so it shows the missing-fields box and writes
                    ' nothing.
                    Assert.False(File.Exists(pfad))
                    haupt.Namebox.Text = "Gulasch"
                    haupt.Button12.PerformClick()
                    ' Kochzeit stays on 1 Stunde from the first entry, which is why the second
                    ' saved line carries it too.
                    haupt.Namebox.Text = "Salat"
                    haupt.Essensartcb.Text = "Vegetarisch"
                    haupt.Button12.PerformClick()
                    Assert.Equal({"Felder fehlen", "Erfolg", "Erfolg"}, boxen.Titel)
                End Using
                Assert.Equal({"Gulasch~Fleisch~1 Stunde", "Salat~Vegetarisch~1 Stunde"}, File.ReadAllLines(pfad))
            End Sub)
    End Sub

    <Fact>
    Sub Suchen_ZeigtPassendeNamenOderHinweis()
        Ui.Ausfuehren(
            Sub(pfad)
                Speisen(pfad)
                Dim haupt = Ui.Hauptfenster()
                haupt.Essensartcb.Text = "Fleisch"
                haupt.Button12.PerformClick()
                Assert.True(Ui.Ergebnisse().Visible)
                Assert.Equal({"Schnitzel", "Braten"}, Ui.Eintraege(Ui.Ergebnisse().Finderbox))
                ' Closing disposes the shown results window, so the next Ui.Ergebnisse call gets a
                ' new default instance from My.Forms.
                Ui.Ergebnisse().Close()
                haupt.Kochzeitcb.Text = "Unter 10min"
                ' Fleisch with Unter 10min matches none of the dishes, because the only one under
                ' ten minutes is the vegetarian Salat. The list therefore holds just the hint.
                haupt.Button12.PerformClick()
                Assert.Equal({"Keine ergebnisse gefunden!"}, Ui.Eintraege(Ui.Ergebnisse().Finderbox))
            End Sub)
    End Sub

    <Fact>
    Sub Sortieren_NachEintragOderAlphabet()
        Ui.Ausfuehren(
            Sub(pfad)
                Speisen(pfad)
                Dim haupt = Ui.Hauptfenster()
                ' With no filter chosen, all three dishes come back in file order.
                haupt.Button12.PerformClick()
                Dim ergebnisse = Ui.Ergebnisse()
                Assert.Equal({"Schnitzel", "Salat", "Braten"}, Ui.Eintraege(ergebnisse.Finderbox))
                ergebnisse.Alphabet.Checked = True
                Assert.Equal({"Braten", "Salat", "Schnitzel"}, Ui.Eintraege(ergebnisse.Finderbox))
                ' Zeit restores the order of entry, not an order by cooking time. Sorted by time,
                ' Salat would come first.
                ergebnisse.Zeit.Checked = True
                Assert.Equal({"Schnitzel", "Salat", "Braten"}, Ui.Eintraege(ergebnisse.Finderbox))
                ergebnisse.Alphabet.Checked = True
                haupt.Essensartcb.Text = "Fleisch"
                ' Alphabet was left checked on the same results window, so the new Fleisch search
                ' comes back already sorted. The sort choice outlives a search.
                haupt.Button12.PerformClick()
                Assert.Equal({"Braten", "Schnitzel"}, Ui.Eintraege(ergebnisse.Finderbox))
                ergebnisse.Zeit.Checked = True
                Assert.Equal({"Schnitzel", "Braten"}, Ui.Eintraege(ergebnisse.Finderbox))
            End Sub)
    End Sub

    <Fact>
    Sub Ordner_NaechsteSpeiseGehtInDenNeuenOrdner()
        Ui.Ausfuehren(
            Sub(pfad)
                Dim ordner = Path.Combine(Path.GetDirectoryName(pfad), "Neu")
                Dim haupt = Ui.Hauptfenster()
                ' The one queued answer goes into the folder input box that the PictureBox7 click
                ' opens.
                Using boxen As New Dialoge(ordner)
                    Ui.Ausloesen(haupt.PictureBox7, "Click")
                    Assert.Equal("Pfad geändert", boxen.Titel.Last())
                    haupt.Eintragencheck.Checked = True
                    haupt.Namebox.Text = "Gulasch"
                    haupt.Essensartcb.Text = "Fleisch"
                    haupt.Kochzeitcb.Text = "1 Stunde"
                    haupt.Button12.PerformClick()
                End Using
                ' The setting is compared as a plain string: the typed folder, a slash and
                ' Data.txt, unlike the data.txt the test started with.
                Assert.Equal(ordner & "/Data.txt", Global.EssenFinder.My.Settings.Pfad)
                Assert.Equal({"Gulasch~Fleisch~1 Stunde"}, File.ReadAllLines(Path.Combine(ordner, "Data.txt")))
            End Sub)
    End Sub

    <Fact>
    Sub Platzhalter_KlickLeertFeldPanelFuelltLeereFelder()
        Ui.Ausfuehren(
            Sub(pfad)
                Dim haupt = Ui.Hauptfenster()
                haupt.Eintragencheck.Checked = True
                ' Each click empties its field, as the three empty strings below show.
                Ui.Ausloesen(haupt.Namebox, "Click")
                Ui.Ausloesen(haupt.Essensartcb, "Click")
                Ui.Ausloesen(haupt.Kochzeitcb, "Click")
                Assert.Equal({"", "", ""}, {haupt.Namebox.Text, haupt.Essensartcb.Text, haupt.Kochzeitcb.Text})
                haupt.Kochzeitcb.Text = "Unter 10min"
                ' Entering Panel2 puts the placeholders Name and Essensart back into the empty
                ' fields and leaves the typed Kochzeit as it is.
                Ui.Ausloesen(haupt.Panel2, "MouseEnter")
                Assert.Equal({"Name", "Essensart", "Unter 10min"}, {haupt.Namebox.Text, haupt.Essensartcb.Text, haupt.Kochzeitcb.Text})
            End Sub)
    End Sub

    <Fact>
    Sub Ergebnisfenster_SchliesstUeberSchliessenbild()
        Ui.Ausfuehren(
            Sub(pfad)
                Speisen(pfad)
                Ui.Hauptfenster().Button12.PerformClick()
                Dim ergebnisse = Ui.Ergebnisse()
                ' Closing a shown, non-modal form disposes it, so IsDisposed proves the click
                ' closed the results window.
                Ui.Ausloesen(ergebnisse.PictureBox5, "Click")
                Assert.True(ergebnisse.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Sub Ziehen_ErreichtUser32UndFensterBleiben()
        Ui.Ausfuehren(
            Sub(pfad)
                Speisen(pfad)
                Dim haupt = Ui.Hauptfenster()
                haupt.Button12.PerformClick()
                ' Left button, one click, at point 5,5, with no wheel movement: a press like the
                ' one a user makes to drag a window.
                Dim linksDruck As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
                Ui.Ausloesen(haupt.PictureBox1, "MouseDown", linksDruck)
                Ui.Ausloesen(Ui.Ergebnisse().PictureBox1, "MouseDown", linksDruck)
                ' This test checks only that both windows stay visible after the presses are
                ' handled.
                Assert.True(haupt.Visible AndAlso Ui.Ergebnisse().Visible)
            End Sub)
    End Sub

End Class
