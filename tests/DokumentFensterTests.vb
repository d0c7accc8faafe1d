Imports PTC

Public Class DokumentFensterTests

    ''' <summary>Jedes Fenster baut seine Oberfläche samt Symbol aus seiner .resx auf, jedes Bild aus
    ''' My.Resources ist da, und das Hauptfenster hat je Monat die Registerkarte, die Start mit
    ''' Monatsbezeichnung wählt und deren Text ÜbersichtSelection liest.</summary>
    <Fact>
    Public Sub FensterEntstehenMitIhrenRessourcen()
        Dim Hauptfenster As New frmDokument
        Dim Fenster As Form() = {Hauptfenster, New frmFehlerprotokoll, New frmInformation, New frmKennwort, New frmKonvertierung, New frmLizenz,
                                 New frmNeu, New frmPlan, New frmProtokoll, New frmReport, New frmStammdaten(New Objects.Stammdaten, New Objects.Standardwoche), New frmZeitraum}

        Dim Bilder As Type = GetType(frmDokument).Assembly.GetType("PTC.My.Resources.Resources")
        For Each Bild In Bilder.GetProperties(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Where(Function(p) p.PropertyType.Name = "Bitmap")
            Assert.NotNull(Bild.GetValue(Nothing))
        Next

        For Monat As Integer = 1 To 12
            Dim Karte As TabPage = Assert.IsType(Of TabPage)(Hauptfenster.Controls.Find(Functions.Allgemein.Monatsbezeichnung(Monat), True).Single)
            Assert.Equal(Karte.Name, Karte.Text)
            Assert.Equal("ListenContext", Assert.IsType(Of DataGridView)(Karte.Controls(0)).ContextMenuStrip.Name)
        Next

        For Each Formular As Form In Fenster
            Formular.Dispose()
        Next
    End Sub

    ''' <summary>Bearbeiten: ein nur angezeigter Tag bleibt ungeändert; ein in den Feldern
    ''' geänderter Tag wird beim Tageswechsel mit seiner Protokollzeile geschrieben, danach zeigen
    ''' die Felder den gewählten Tag.</summary>
    <Fact>
    Public Sub TageswechselSchreibtDenBearbeitetenTag()
        Dim Fenster As frmDokument = Hauptfenster()
        Klick(Feld(Fenster, "btnBearbeiten"))
        Assert.False(Fenster.MyDoc.Daten.HasChanges)

        Feld(Fenster, "ProCalendar").SetDate(#3/4/2024#)
        Feld(Fenster, "txtBeginn").Text = "07:30" : Feld(Fenster, "txtEnde").Text = "17:00" : Feld(Fenster, "txtBemerkung").Text = "Messe"
        Feld(Fenster, "ProCalendar").SetDate(#3/5/2024#)
        Dim Zeile As DataRow = Fenster.MyDoc.Daten.Tables("Daten").Select(Functions.Allgemein.DateFilter(#3/4/2024#, False)).Single
        Assert.Equal({"07:30", "17:00", "Messe"}, {Zeile("Beginn"), Zeile("Ende"), Zeile("Bemerkung")})
        Assert.Equal("Messe", Fenster.MyDoc.Daten.Tables("Protokoll").Rows.Cast(Of DataRow).Single()("NeuBemerkung"))
        Assert.Equal({"Dienstag, 05.03.2024", ""}, {Feld(Fenster, "lblTagesdatum").Text, Feld(Fenster, "txtBeginn").Text})
    End Sub

    ''' <summary>Ein in Bearbeiten geänderter Tag steht nach einem Klick auf Übersicht in den
    ''' Daten der Monatslisten und im Überstundensaldo.</summary>
    <Fact>
    Public Sub ÜbersichtZeigtDenBearbeitetenTag()
        Dim Fenster As frmDokument = Hauptfenster()
        Klick(Feld(Fenster, "btnBearbeiten"))
        Feld(Fenster, "ProCalendar").SetDate(#3/4/2024#)
        Feld(Fenster, "txtBeginn").Text = "07:30" : Feld(Fenster, "txtEnde").Text = "17:00"
        Klick(Feld(Fenster, "btnÜbersicht"))
        Assert.Equal("07:30", Fenster.MyDoc.Daten.Tables("Daten").Select(Functions.Allgemein.DateFilter(#3/4/2024#, False)).Single()("Beginn"))
        Assert.StartsWith("Überstundensaldo: 11,5 Stunden", Feld(Fenster, "btnÜberstunden").Text)
    End Sub

    ''' <summary>Kontextmenü der Monatslisten ohne gewählte Zeile: der zuvor gewählte Tag bleibt.</summary>
    <Fact>
    Public Sub KontextmenüOhneZeileÄndertKeinenTag()
        Dim Fenster As frmDokument = Hauptfenster()
        Erfassen(Fenster.MyDoc, #3/4/2024#, "07:30", "17:00") : Fenster.MyDoc.Daten.AcceptChanges()
        Fenster.AktuellerArbeitstag.Fill(Fenster.MyDoc.Daten, Functions.Allgemein.DateFilter(#3/4/2024#, False), Fenster.MyDoc.Standardwoche)
        CType(Feld(Fenster, "ÜbersichtsTab").SelectedTab.Controls(0), DataGridView).CurrentCell = Nothing
        GetType(frmDokument).GetMethod("LöschenAktuellerArbeitstag_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Fenster, {Nothing, EventArgs.Empty})
        Assert.False(Fenster.MyDoc.Daten.HasChanges)
    End Sub

End Class
