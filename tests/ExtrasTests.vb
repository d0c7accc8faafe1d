Imports Database
Imports PTC

Public Class ExtrasTests

    ''' <summary>Änderungsprotokoll, geöffnet wie btnÄnderungsprotokoll auf ein Dokument eines
    ''' anderen Jahres: der Kalender zeigt die Änderungen eines Tages, und Drucken (Tagesbericht
    ''' für den Tag des Kalenders) listet nur dessen Protokollzeilen.</summary>
    <Fact>
    Public Sub ÄnderungsprotokollUndTagesberichtZeigenDenGewähltenTag()
        Dim Fenster As frmDokument = Hauptfenster()
        Dim Dok As PTCdok = Fenster.MyDoc
        Erfassen(Dok, #3/4/2024#, "07:30", "17:00")
        Erfassen(Dok, #3/5/2024#, "06:00", "19:30")
        Using Protokoll As New frmProtokoll
            Feld(Protokoll, "MyKalender").MinDate = Feld(Fenster, "ProCalendar").MinDate
            Feld(Protokoll, "MyKalender").MaxDate = Feld(Fenster, "ProCalendar").MaxDate ' verschiebt die Auswahl vor Load
            Protokoll.Show()
            Dim Kalender As MonthCalendar = Feld(Protokoll, "MyKalender")
            Kalender.SetDate(#3/4/2024#)
            Dim Liste As DataGridView = Feld(Protokoll, "DGVProtokoll")
            Assert.Equal({"07:30"}, Liste.Rows.Cast(Of DataGridViewRow).Select(Function(z) CStr(z.Cells("NeuBeginn").Value)))

            Using Bericht As New frmReport(Kalender.SelectionRange.Start.Date, True)
                Bericht.Show()
                Dim Zeilen As DataGridViewRowCollection = Alle(Of DataGridView)(Bericht).Single(Function(t) t.Columns("NeuBeginn") IsNot Nothing).Rows
                Assert.Equal({"07:30"}, Zeilen.Cast(Of DataGridViewRow).Select(Function(z) CStr(z.Cells("NeuBeginn").Value)))
            End Using
        End Using
    End Sub

    ''' <summary>Daten prüfen: Fehler, Warnung und Meldung vergangener Tage lesbar in der Liste,
    ''' Aktualisieren prüft neu, ein Doppelklick zeigt den Tag im Hauptfenster.</summary>
    <Fact>
    Public Sub FehlerprotokollZeigtEinträgeUndÖffnetDenTag()
        Dim Fenster As frmDokument = Hauptfenster()
        Fenster.MeineOptionen.Update(Fenster.MyDoc.Daten) ' wie Start: die Prüfung liest MaxSollIstDiff
        Erfassen(Fenster.MyDoc, #3/4/2024#, "06:00", "19:30")
        Using Prüfung As New frmFehlerprotokoll
            Prüfung.Show()
            Assert.Equal("Fehlerprotokoll - 261 Fehler / 1 Warnungen / 1 Meldungen", Prüfung.Text)

            ' Der Text der ersten Zeile ist gezeichnet (dunkle Punkte in der Beschreibung).
            Dim Liste As DataGridView = Feld(Prüfung, "DGVFehlerprotokoll")
            Dim Bild As New Drawing.Bitmap(Liste.Width, Liste.Height)
            Liste.DrawToBitmap(Bild, New Drawing.Rectangle(0, 0, Liste.Width, Liste.Height))
            Dim Zelle As Drawing.Rectangle = Liste.GetCellDisplayRectangle(Liste.Columns("Fehlerbeschreibung").Index, 0, False)
            Assert.Contains(Enumerable.Range(Zelle.Left, Zelle.Width).SelectMany(Function(x) Enumerable.Range(Zelle.Top, Zelle.Height).Select(Function(y) Bild.GetPixel(x, y))), Function(p) p.R < 100 AndAlso p.G < 100 AndAlso p.B < 100)

            Erfassen(Fenster.MyDoc, #1/1/2024#, "08:00", "16:30")
            Klick(Feld(Prüfung, "btnRefresh"))
            Assert.StartsWith("Fehlerprotokoll - 260 Fehler", Prüfung.Text)

            Liste.CurrentCell = Liste.Rows(0).Cells("Datum")
            GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Liste, {New DataGridViewCellEventArgs(0, 0)})
            Assert.Equal("Dienstag, 02.01.2024", Feld(Fenster, "lblTagesdatum").Text)
        End Using
        Using Leer As New frmFehlerprotokoll ' nicht geladen: keine Einträge; Doppelklick auf den Spaltenkopf
            GetType(frmFehlerprotokoll).GetMethod("DGVFehlerprotokoll_CellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Leer, {Feld(Leer, "DGVFehlerprotokoll"), New DataGridViewCellEventArgs(0, -1)})
        End Using
    End Sub

    ''' <summary>Daten prüfen nach Dokument öffnen: die Optionen, die Close leert, stehen wieder im
    ''' Dokument, und die Prüfung listet die Einträge des neu geöffneten Dokuments.</summary>
    <Fact>
    Public Sub FehlerprotokollNachDokumentÖffnen()
        Dim Fenster As frmDokument = Hauptfenster()
        Fenster.MeineOptionen.Update(Fenster.MyDoc.Daten) ' wie Start
        ' Inhaber "-" wie ein Dokument des Assistenten ohne Lizenzdatei, so besteht es LizenzCheck.
        Fenster.MyDoc.Daten.Stammdaten.Rows(0)("Nachname") = "-" : Assert.True(Fenster.MyDoc.Save())
        GetType(frmDokument).GetMethod("DokumentLaden", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Fenster, {"Dok", Fenster.MyDoc.Pfad, Kennwort})
        Assert.Equal(1, Fenster.MyDoc.Daten.Optionen.Count) : Assert.False(Fenster.MyDoc.Daten.HasChanges)
        Using Prüfung As New frmFehlerprotokoll
            Prüfung.Show()
            Assert.Equal("Fehlerprotokoll - 262 Fehler / 0 Warnungen / 0 Meldungen", Prüfung.Text)
        End Using
    End Sub

    ''' <summary>Optionen: die Seite zeigt die Optionen samt QuickInfo-Schalter, ein X leert sein
    ''' Feld, Standardoptionen zeigt die Vorgaben.</summary>
    <Fact>
    Public Sub OptionenSeiteZeigtOptionenUndStandardoptionen()
        Using Fenster As New frmDokument
            With Fenster.MeineOptionen
                .Startaktion = "Extras" : .Standarddokument = "/tmp/a.mdb" : .Arbeitsverzeichnis = "/tmp" : .Saldohinweis = 12 : .ToolTip = False : .Vollbild = True
            End With
            Klick(Feld(Fenster, "btnOptionenLaden")) ' ohne Optionen.xml im Programmordner: nur anzeigen
            Assert.Equal({"Extras", "/tmp/a.mdb", "/tmp", "12", "False", "True"}, {Feld(Fenster, "cbxStartaktion").Text, Feld(Fenster, "txtStandarddokument").Text, Feld(Fenster, "txtArbeitsverzeichnis").Text, Feld(Fenster, "txtSaldohinweis").Text, Feld(Fenster, "bolToolTip").Checked.ToString, Feld(Fenster, "bolVollbild").Checked.ToString})
            Assert.False(Intern(Fenster, "StandardToolTip").Active)

            Klick(Feld(Fenster, "btnArbeitsverzeichnisLöschen"))
            Assert.Equal("", Feld(Fenster, "txtArbeitsverzeichnis").Text)
            Klick(Feld(Fenster, "btnStandardoptionen"))
            Assert.Equal({"Datei", "", "25", "50", "5"}, {Feld(Fenster, "cbxStartaktion").Text, Feld(Fenster, "txtStandarddokument").Text, Feld(Fenster, "txtSaldohinweis").Text, Feld(Fenster, "txtSaldowarnung").Text, Feld(Fenster, "txtMaxSollIstDiff").Text})
            Assert.True(Intern(Fenster, "StandardToolTip").Active)
        End Using
    End Sub

    ''' <summary>Stammdaten: das Fenster zeigt Stammdaten und Standardwoche des Dokuments.</summary>
    <Fact>
    Public Sub StammdatenZeigenDasDokument()
        Dim Dok As PTCdok = Hauptfenster().MyDoc
        Using Stammdaten As New frmStammdaten(Dok.Stammdaten, Dok.Standardwoche)
            Assert.Equal({"Person: Erika Muster", "Personalnummer: 4711", "Jahr: 2024", "Muster GmbH", "08:00", "16:30", "0,5", "8", "0"},
                         {"lblPerson", "lblPersonalnummer", "lblJahr", "txtFirma", "lblMontagBeginn", "lblFreitagEnde", "lblDienstagPause", "lblMittwochSoll", "lblSonntagSoll"}.Select(Function(n) CStr(Feld(Stammdaten, n).Text)))
        End Using
    End Sub

    ''' <summary>Information: Typ und Inhaber der Lizenz des Programms; ohne Lizenzdatei, wie nach
    ''' Start im Lizenzfenster, eine Personal Edition ohne Inhaber.</summary>
    <Fact>
    Public Sub InformationZeigtDieLizenz()
        Hauptfenster()
        Using Info As New frmInformation
            Info.Show()
            Assert.Equal("Personal Edition", Feld(Info, "lblTyp").Text)
            Assert.StartsWith("-" & vbCrLf, Feld(Info, "lblLizenzinhaber").Text)
        End Using
    End Sub

End Class
