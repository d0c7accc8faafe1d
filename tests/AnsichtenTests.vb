Imports Database
Imports PTC

''' <summary>
''' Each test works the program's forms as a user would, by setting control texts and firing clicks
''' or handlers, and then checks either control texts or the data the document holds afterwards.
''' </summary>
Public Class AnsichtenTests

    ''' <summary>Start: Optionen ohne Standarddokument kommen wie in Start über Update, ExportXML,
    ''' ImportXML und Fill aus der Optionen.xml zurück.</summary>
    <Fact>
    Public Sub OptionenOhneStandarddokumentKommenAusDerDateiZurück()
        ' The options file is written into this new folder, so the import below can only read what
        ' this test exported.
        Dim Pfad As String = NeuerOrdner()
        Dim Alt As New PTCdok
        ' Standarddokument stays unset on purpose; the last assertion checks that it is still
        ' empty after the round trip.
        Dim Gespeichert As New Objects.Optionen With {.Arbeitsverzeichnis = Pfad, .Startaktion = "Übersicht", .Saldohinweis = 2}
        Assert.True(Gespeichert.Update(Alt.Daten))
        Assert.True(Alt.ExportXML("Optionen", Pfad, False))

        ' A second, separate document ensures the values come from the file and not from the
        ' memory of Alt.
        Dim Neu As New PTCdok
        Dim Optionen As New Objects.Optionen
        Assert.True(Neu.ImportXML("Optionen", Pfad))
        Assert.True(Optionen.Fill(Neu.Daten))
        ' Saldohinweis is compared as text so all three values fit one string array; 2 must come
        ' back as "2".
        Assert.Equal({Pfad, "Übersicht", "2"}, {Optionen.Arbeitsverzeichnis, Optionen.Startaktion, Optionen.Saldohinweis.ToString})
        ' In VB, comparing a String with = Nothing is true for both Nothing and an empty string,
        ' so either result passes.
        Assert.True(Optionen.Standarddokument = Nothing)
    End Sub

    ''' <summary>Neues Dokument: Uhrzeitprüfung der Standardwerte, dann die sieben Schritte bis
    ''' zum Dokument mit einer Zeile je Tag und den eingegebenen Werten.</summary>
    <Fact>
    Public Sub AssistentPrüftUhrzeitenUndLegtDasDokumentAn()
        Dim Pfad As String = NeuerOrdner()
        Using Assistent As New frmNeu
            Assistent.Show()
            Dim Fehler As ErrorProvider = Intern(Assistent, "MyErrorProvider")
            ' Setting Text in code does not raise Validating, so the private handler is invoked by
            ' reflection, with the end-time box as sender.
            Dim Prüfen = Sub() Assistent.GetType.GetMethod("Uhrzeitfelder_Validating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Assistent, {Feld(Assistent, "txtMontagEnde"), New System.ComponentModel.CancelEventArgs})
            Feld(Assistent, "txtMontagSoll").Text = "8" : Feld(Assistent, "txtMontagPause").Text = "0,5"

            Feld(Assistent, "txtMontagBeginn").Text = "25:99" : Feld(Assistent, "txtMontagEnde").Text = "16:30" : Prüfen()
            ' The message is read from the begin box although the handler was given the end box,
            ' so the handler places its error on the begin field.
            Assert.Equal("Eine der beiden eingegebene Uhrzeiten ist ungültig.", Fehler.GetError(Feld(Assistent, "txtMontagBeginn")))
            Feld(Assistent, "txtMontagBeginn").Text = "16:30" : Feld(Assistent, "txtMontagEnde").Text = "08:00" : Prüfen()
            Assert.Equal("Die Uhrzeit für den Arbeitsbeginn muss vor dem Arbeitsende liegen.", Fehler.GetError(Feld(Assistent, "txtMontagBeginn")))
            ' A valid pair with begin before end must clear the error; ErrorProvider.GetError
            ' returns an empty string when no error is set.
            Feld(Assistent, "txtMontagBeginn").Text = "08:00" : Feld(Assistent, "txtMontagEnde").Text = "16:30" : Prüfen()
            Assert.Equal("", Fehler.GetError(Feld(Assistent, "txtMontagBeginn")))

            ' Each entry pairs a text box name with its value, separated by the equals sign.
            For Each Eingabe In {"txtDatenbank=Neu", "txtSpeicherort=" & Pfad, "txtKennwort=geheim", "txtWiederholung=geheim", "txtFirma=Muster GmbH", "txtJahr=2024"}
                Feld(Assistent, Eingabe.Split("="c)(0)).Text = Eingabe.Split("="c)(1)
            Next
            ' Together with the two btnStart clicks below, these five clicks make the seven steps
            ' of the assistant.
            For Schritt As Integer = 1 To 5
                Feld(Assistent, "btnWeiter").PerformClick()
            Next
            ' The first btnStart click creates the document and reports success; the second click
            ' closes the dialog with OK.
            Feld(Assistent, "btnStart").PerformClick()
            Assert.StartsWith("Das Dokument wurde erfolgreich angelegt.", Feld(Assistent, "txtBericht").Text)
            Feld(Assistent, "btnStart").PerformClick()
            Assert.Equal(DialogResult.OK, Assistent.DialogResult)
        End Using

        ' The document is opened under the name, folder and password entered in the assistant.
        Dim Dok As New PTCdok
        Assert.True(Dok.Load("Neu", Pfad, "geheim"))
        ' One data row per day of the entered year; a leap year gives 366.
        Assert.Equal(366, Dok.Daten.Daten.Count)
        Assert.Equal({"Muster GmbH", "08:00", "16:30"}, {Dok.Stammdaten.Firma, Dok.Standardwoche.Montag.Beginn, Dok.Standardwoche.Montag.Ende})
    End Sub

    ''' <summary>Übersicht: nach Urlaub und Krankheit zeigt der Menüpunkt Übersicht Resturlaub und
    ''' Fehltage des Dokuments, nicht die vom Laden.</summary>
    <Fact>
    Public Sub ÜbersichtZeigtGebuchtenUrlaubUndFehltage()
        Dim Fenster As frmDokument = Hauptfenster()
        Erfassen(Fenster.MyDoc, #3/4/2024#, "", "", "U")
        Erfassen(Fenster.MyDoc, #3/5/2024#, "", "", "U")
        Erfassen(Fenster.MyDoc, #3/6/2024#, "", "", "K")
        Klick(Feld(Fenster, "btnÜbersicht"))
        Assert.StartsWith("Resturlaub: 30 Tage", Feld(Fenster, "btnUrlaub").Text)
        ' The single K day is the only absence counted.
        Assert.Equal("Fehltage: 1 Tage", Feld(Fenster, "btnFehltage").Text)
    End Sub

    ''' <summary>Zeitraum: die Tage und Arbeitstage des Bereichs; ein Ende vor dem Start sperrt Start.</summary>
    <Fact>
    Public Sub ZeitraumZähltArbeitstageUndSperrtEinEndeVorDemStart()
        ' The returned form is unused; the call is made only for the state it leaves before
        ' frmZeitraum is built.
        Hauptfenster()
        Using Zeitraum As New frmZeitraum
            Dim Start As DateTimePicker = Feld(Zeitraum, "StartDate"), Ende As DateTimePicker = Feld(Zeitraum, "EndDate")
            Start.Value = #3/1/2024# : Ende.Value = #3/10/2024#
            ' Both ends of the range count, giving ten days; six of them fall on Monday to Friday,
            ' and a valid range enables btnStart.
            Assert.Equal({"10", "6", "True"}, {Feld(Zeitraum, "txtTage").Text, Feld(Zeitraum, "txtArbeitstage").Text, Feld(Zeitraum, "btnStart").Enabled.ToString})
            Ende.Value = #2/28/2024#
            Assert.False(Feld(Zeitraum, "btnStart").Enabled)
            Assert.Equal("Der angegebene Zeitraum ungültig.", CType(Intern(Zeitraum, "MyErrorProvider"), ErrorProvider).GetError(Ende))
        End Using
    End Sub

    ''' <summary>Jahresübersicht: ein Knopf je Tag nach Art gefärbt, ein Klick zeigt den Tag im
    ''' Hauptfenster, Aktualisieren übernimmt Änderungen.</summary>
    <Fact>
    Public Sub JahresübersichtFärbtTageUndÖffnetEinenTag()
        Dim Fenster As frmDokument = Hauptfenster()
        Erfassen(Fenster.MyDoc, #3/4/2024#, "", "", "U")
        Using Plan As New frmPlan
            Plan.Show()
            ' Day and month are joined without separators, so day 4 of month 3 gives "Wert43"
            ' followed by the year.
            Dim Tag = Function(Datum As Date) CType(Feld(Plan, "Wert" & Datum.Day & Datum.Month & Datum.Year), Button)
            Assert.Equal({"U", Drawing.Color.LimeGreen.ToArgb.ToString}, {Tag(#3/4/2024#).Text, Tag(#3/4/2024#).BackColor.ToArgb.ToString})
            ' ContentPanel is searched recursively, and only the day buttons, whose names start
            ' with Wert, are counted: one per day of the leap year.
            Assert.Equal(366, Plan.Controls.Find("ContentPanel", True).Single.Controls.OfType(Of Button).Count(Function(b) b.Name.StartsWith("Wert")))

            ' A click on a day button selects that day in the main form, which is checked through
            ' its date label.
            Tag(#3/6/2024#).PerformClick()
            Assert.Equal("Mittwoch, 06.03.2024", Feld(Fenster, "lblTagesdatum").Text)

            ' This change is made after the plan was built, so its colour only shows once
            ' btnRefresh rebuilds the buttons.
            Erfassen(Fenster.MyDoc, #3/5/2024#, "", "", "K")
            Feld(Plan, "btnRefresh").PerformClick()
            Assert.Equal({"K", Drawing.Color.Red.ToArgb.ToString}, {Tag(#3/5/2024#).Text, Tag(#3/5/2024#).BackColor.ToArgb.ToString})
            Plan.Close()
        End Using
    End Sub

End Class
