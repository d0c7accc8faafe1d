Imports Database
Imports Functions.Allgemein

Public Class DokumentTests

    Private Const Kennwort As String = "geheim"

    ''' <summary>Legt in einem eigenen Temp-Ordner ein Dokument für das Jahr an, wie frmNeu es tut.</summary>
    Private Function NeuesDokument(ByVal Jahr As Integer, ByRef Pfad As String) As Boolean
        Pfad = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString)).FullName
        Dim Stammdaten As New Objects.Stammdaten With {.Nachname = "Muster", .Vorname = "Erika", .Personalnummer = "1",
            .Firma = "Firma", .Abteilung = "IT", .Jahr = Jahr, .Urlaubstage = 30, .Resturlaub = 2, .Überstunden = 10,
            .Samstagsfaktor = 1.5, .Sonntagsfaktor = 2, .Feiertagsfaktor = 2}
        Dim Woche As New Objects.Standardwoche
        For Each Tag As Objects.Standardwerte In {Woche.Montag, Woche.Dienstag, Woche.Mittwoch, Woche.Donnerstag, Woche.Freitag}
            Tag.Beginn = "08:00" : Tag.Ende = "16:30" : Tag.Pause = 0.5 : Tag.Sollarbeitszeit = 8
        Next
        For Each Tag As Objects.Standardwerte In {Woche.Samstag, Woche.Sonntag}
            Tag.Beginn = "" : Tag.Ende = ""
        Next
        Woche.Montag.Wochentag = "Montag" : Woche.Dienstag.Wochentag = "Dienstag" : Woche.Mittwoch.Wochentag = "Mittwoch"
        Woche.Donnerstag.Wochentag = "Donnerstag" : Woche.Freitag.Wochentag = "Freitag"
        Woche.Samstag.Wochentag = "Samstag" : Woche.Sonntag.Wochentag = "Sonntag"
        Return New PTCdok().Create("Dok", Pfad, Kennwort, Stammdaten, Woche)
    End Function

    Private Function Geladen(ByVal Pfad As String) As PTCdok
        Dim Dok As New PTCdok
        Assert.True(Dok.Load("Dok", Pfad, Kennwort))
        Return Dok
    End Function

    ''' <summary>Setzt Beginn und Ende eines Tages über Arbeitstag.Update, wie Bearbeiten es tut.</summary>
    Private Sub TagSetzen(ByVal Dok As PTCdok, ByVal Datum As Date, ByVal Beginn As String, ByVal Ende As String)
        Dim Tag As New Objects.Arbeitstag
        Tag.Fill(Dok.Daten, DateFilter(Datum, False), Dok.Standardwoche)
        Tag.Beginn = Beginn
        Tag.Ende = Ende
        Tag.Pause = 0.5
        Assert.True(Tag.Update(Dok.Daten, DateFilter(Datum, False)))
    End Sub

    <Fact>
    Public Sub CreateThenLoadGivesOneRowADay()
        Dim Pfad As String = Nothing
        Assert.True(NeuesDokument(2024, Pfad))
        Dim Dok As PTCdok = Geladen(Pfad)
        Assert.Equal(366, Dok.Daten.Daten.Count)
        Assert.Equal(1, Dok.Daten.Stammdaten.Count)
        Assert.Equal(7, Dok.Daten.Standardwerte.Count)
        Assert.Equal(2024, Dok.Stammdaten.Jahr)
        Assert.Equal("08:00", Dok.Standardwoche.Freitag.Beginn)
        ' 6. Januar 2024 ist ein Samstag, dann Sonntag und Montag.
        Dim Tage() As DataRow = Dok.Daten.Daten.Select("Datum >= #01.06.2024# AND Datum <= #01.08.2024#", "Datum")
        Assert.Equal({"Samstag", "Sonntag", "Montag"}, Tage.Select(Function(Zeile) CStr(Zeile("Wochentag"))).ToArray)
        Assert.Equal({1.5, 2.0, 1.0}, Tage.Select(Function(Zeile) CDbl(Zeile("Faktor"))).ToArray)
        Assert.Equal(31, Dok.Januar.Count)
    End Sub

    <Fact>
    Public Sub ChangedDaySavedAndLoadedAgainKeepsItsValues()
        Dim Pfad As String = Nothing
        Assert.True(NeuesDokument(2023, Pfad))
        Dim Dok As PTCdok = Geladen(Pfad)
        TagSetzen(Dok, #3/1/2023#, "08:00", "17:00")
        Assert.True(Dok.Save())
        Assert.True(Dok.Close())
        Assert.False(Dok.Geladen)

        Dim Wieder As PTCdok = Geladen(Pfad)
        Dim Zeile As DataRow = Wieder.Daten.Daten.Select(DateFilter(#3/1/2023#, False))(0)
        Assert.Equal("17:00", Zeile("Ende"))
        Assert.Equal(0.5, Zeile("Differenz"))
        Assert.Equal(365, Wieder.Daten.Daten.Count)
        Assert.Equal(1, Wieder.Daten.Protokoll.Count)
        Assert.Equal("08:00", Wieder.Daten.Protokoll(0).NeuBeginn)
        ' Ein zweites Speichern nach dem Laden legt eine weitere Protokollzeile an.
        TagSetzen(Wieder, #3/2/2023#, "07:00", "16:00")
        Assert.True(Wieder.Save())
        Assert.Equal(2, Geladen(Pfad).Daten.Protokoll.Count)
    End Sub

    <Fact>
    Public Sub WrongPasswordFailsAndIsLogged()
        Dim Pfad As String = Nothing
        Assert.True(NeuesDokument(2023, Pfad))
        Assert.False(New PTCdok().Load("Dok", Pfad, "falsch"))
        Assert.Contains("JET Database.dll", IO.File.ReadAllText(MyDBFile("PTC", Pfad, ".log")))
    End Sub

    <Fact>
    Public Sub CreateOverExistingFileFails()
        Dim Pfad As String = Nothing
        Assert.True(NeuesDokument(2023, Pfad))
        Dim Dok As New PTCdok
        Assert.False(Dok.Create("Dok", Pfad, "anders", New Objects.Stammdaten With {.Jahr = 2023}, New Objects.Standardwoche))
        Assert.Equal("Das Anlegen des Dokumentes ist fehlgeschlagen.", Dok.Verbindung.Message)
        Assert.Equal(365, Geladen(Pfad).Daten.Daten.Count)
    End Sub

    <Fact>
    Public Sub CreateReportGivesOneRowADayWithRunningSaldo()
        Dim Pfad As String = Nothing
        Assert.True(NeuesDokument(2023, Pfad))
        Dim Dok As PTCdok = Geladen(Pfad)
        TagSetzen(Dok, #1/3/2023#, "08:00", "17:00")
        Dok.CreateReport()
        Assert.Equal(365, Dok.Daten.Reportdaten.Count)
        Assert.Equal({"10", "10", "10,5", "10,5"}, Enumerable.Range(0, 4).Select(Function(i) Dok.Daten.Reportdaten(i).Saldo).ToArray)
        Assert.Equal("10,5", Dok.Daten.Reportdaten(364).Saldo)
        Assert.Equal(#12/31/2023#, Dok.Daten.Reportdaten(364).Datum)
    End Sub

    <Fact>
    Public Sub ExportThenImportGivesTheSameRows()
        Dim Pfad As String = Nothing
        Assert.True(NeuesDokument(2023, Pfad))
        Dim Dok As PTCdok = Geladen(Pfad)
        Assert.True(Dok.ExportXML("Standardwerte", Pfad, False))
        Dim Neu As New PTCdok
        Assert.True(Neu.ImportXML("Standardwerte", Pfad))
        Assert.Equal(7, Neu.Daten.Standardwerte.Count)
        For i As Integer = 0 To 6
            Assert.Equal(Dok.Daten.Standardwerte(i).ItemArray, Neu.Daten.Standardwerte(i).ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub CheckAndWorkdaysOnALoadedDocument()
        Dim Pfad As String = Nothing
        Assert.True(NeuesDokument(2023, Pfad))
        Dim Dok As PTCdok = Geladen(Pfad)
        Dim Optionen As New Objects.Optionen
        Optionen.Standard()
        Optionen.Update(Dok.Daten)
        TagSetzen(Dok, #1/3/2023#, "08:00", "21:00")
        Dim Prüfung As New Objects.Fehlerprotokoll(Dok.Daten, Dok.Standardwoche)
        Prüfung.StartCheck()
        ' 2023 hat 260 Werktage; einer davon ist eingetragen, mit 12,5 Stunden.
        Assert.Equal(259, Prüfung.Fehleranzahl)
        Assert.Equal(1, Prüfung.Warnunganzahl)
        Dim Januar As New Objects.Zeitraum With {.Start = #1/1/2023#, .Ende = #1/31/2023#}
        Assert.Equal(22, Januar.Arbeitstage(Dok.Daten, Dok.Standardwoche))
    End Sub

End Class
