' The rules the tasks rest on, and their error paths.
Public Class RegelTests

    <Fact>
    Sub Filter_PlatzhalterOderLeerFiltertNichtSonstGenau()
        ' The first two arguments are the chosen filter, the next two the dish's kind and time,
        ' and the last the name added when the dish passes. The list is cleared first so that only
        ' these six calls count.
        Ui.Ausfuehren(
            Sub(pfad)
                Dim haupt = Ui.Hauptfenster()
                Ui.Ergebnisse().Finderbox.Items.Clear()
                haupt.eintragenwithcheck("Essensart", "Kochzeit", "Fleisch", "1 Stunde", "Platzhalter")
                haupt.eintragenwithcheck("", "", "Fleisch", "1 Stunde", "Leer")
                haupt.eintragenwithcheck("Fleisch", "1 Stunde", "Fleisch", "1 Stunde", "Gleich")
                haupt.eintragenwithcheck("fleisch", "Kochzeit", "Fleisch", "1 Stunde", "Grossschreibung")
                haupt.eintragenwithcheck("Vegetarisch", "", "Fleisch", "1 Stunde", "AndereArt")
                haupt.eintragenwithcheck("Essensart", "Unter 10min", "Fleisch", "1 Stunde", "AndereZeit")
                ' A filter field passes when it holds its placeholder or is empty, and otherwise
                ' only on an exact, case-sensitive match. One failing field rejects the dish even
                ' when the other passes.
                Assert.Equal({"Platzhalter", "Leer", "Gleich"}, Ui.Eintraege(Ui.Ergebnisse().Finderbox))
            End Sub)
    End Sub

    <Fact>
    Sub Pflichtfelder_JedesFehlendeFeldSperrtEintrag()
        Ui.Ausfuehren(
            Sub(pfad)
                Dim haupt = Ui.Hauptfenster()
                ' Sets all three fields and returns whether checkeintraghide accepts them.
                Dim vollstaendig = Function(art As String, zeit As String, name As String)
                                       haupt.Essensartcb.Text = art
                                       haupt.Kochzeitcb.Text = zeit
                                       haupt.Namebox.Text = name
                                       Return CBool(haupt.checkeintraghide())
                                   End Function
                haupt.Eintragencheck.Checked = True
                Assert.True(vollstaendig("Fleisch", "1 Stunde", "Gulasch"))
                ' In Eintragen mode each field fails when it is empty or still shows its
                ' placeholder.
                Assert.False(vollstaendig("Essensart", "1 Stunde", "Gulasch"))
                Assert.False(vollstaendig("", "1 Stunde", "Gulasch"))
                Assert.False(vollstaendig("Fleisch", "Kochzeit", "Gulasch"))
                Assert.False(vollstaendig("Fleisch", "", "Gulasch"))
                Assert.False(vollstaendig("Fleisch", "1 Stunde", ""))
                Assert.False(vollstaendig("Fleisch", "1 Stunde", "Name"))
                haupt.Suchencheck.Checked = True
                ' In Suchen mode the name is not required, so the placeholder Name passes.
                Assert.True(vollstaendig("Fleisch", "1 Stunde", "Name"))
            End Sub)
    End Sub

    <Fact>
    Sub Hinweis_NurBeiLeererListeUndNurEinmal()
        Ui.Ausfuehren(
            Sub(pfad)
                Dim leer As New Finder()
                leer.aktfinderbox()
                ' The second call adds no second hint, because the list is no longer empty.
                leer.aktfinderbox()
                Assert.Equal({"Keine ergebnisse gefunden!"}, Ui.Eintraege(leer.Finderbox))
                Dim voll As New Finder()
                ' The list is cleared first so it holds exactly the one name, which aktfinderbox
                ' then leaves untouched.
                voll.Finderbox.Items.Clear()
                voll.Finderbox.Items.Add("Gulasch")
                voll.aktfinderbox()
                Assert.Equal({"Gulasch"}, Ui.Eintraege(voll.Finderbox))
            End Sub)
    End Sub

    <Fact>
    Sub Ordner_LeereEingabeBehaeltPfad()
        Ui.Ausfuehren(
            Sub(pfad)
                ' The empty answer is the only one queued. A single caption means no Pfad geändert
                ' box followed the input box.
                Using boxen As New Dialoge("")
                    Ui.Ausloesen(Ui.Hauptfenster().PictureBox7, "Click")
                    Assert.Single(boxen.Titel)
                End Using
                Assert.Equal(pfad, Global.EssenFinder.My.Settings.Pfad)
            End Sub)
    End Sub

    <Fact>
    Sub Fehlerwege_FehlendeDateiUndUnbeschreibbarerPfad()
        Ui.Ausfuehren(
            Sub(pfad)
                Dim haupt = Ui.Hauptfenster()
                Using boxen As New Dialoge()
                    ' No data file exists yet, so the search shows an error box instead of the
                    ' results window.
                    haupt.Button12.PerformClick()
                    Assert.False(Ui.Ergebnisse().Visible)
                    ' A folder at the data file's path makes writing the entry fail, which gives
                    ' the second error box.
                    Directory.CreateDirectory(pfad)
                    haupt.Eintragencheck.Checked = True
                    haupt.Namebox.Text = "Gulasch"
                    haupt.Essensartcb.Text = "Fleisch"
                    haupt.Kochzeitcb.Text = "1 Stunde"
                    haupt.Button12.PerformClick()
                    Assert.Equal({"Fehler", "Fehler"}, boxen.Titel)
                End Using
            End Sub)
    End Sub

End Class
