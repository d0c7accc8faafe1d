Imports Database
Imports Functions.Allgemein

''' <summary>
''' Tests PTCdok on its own, without forms: creating, loading, saving, report building and XML
''' export and import, each on a newly created document.
''' </summary>
Public Class DokumentTests

    <Fact>
    Public Sub CreateThenLoadGivesOneRowADay()
        Dim Dok As PTCdok = Geladen(NeuesDokument(2024))
        ' One row per day of a leap year, a single Stammdaten row and one Standardwerte row for
        ' each weekday.
        Assert.Equal(366, Dok.Daten.Daten.Count)
        Assert.Equal(1, Dok.Daten.Stammdaten.Count)
        Assert.Equal(7, Dok.Daten.Standardwerte.Count)
        Assert.Equal(2024, Dok.Stammdaten.Jahr)
        Assert.Equal(2024, Dok.Jahr)
        Assert.Equal("08:00", Dok.Standardwoche.Freitag.Beginn)
        ' 6. Januar 2024 ist ein Samstag, dann Sonntag und Montag.
        Dim Tage() As DataRow = Dok.Daten.Daten.Select("Datum >= #01.06.2024# AND Datum <= #01.08.2024#", "Datum")
        Assert.Equal({"Samstag", "Sonntag", "Montag"}, Tage.Select(Function(Zeile) CStr(Zeile("Wochentag"))).ToArray)
        ' Each day carries a factor that depends on its weekday; the weekend rows have the higher
        ' values.
        Assert.Equal({1.5, 2.0, 1.0}, Tage.Select(Function(Zeile) CDbl(Zeile("Faktor"))).ToArray)
        Assert.Equal(31, Dok.Januar.Count)
    End Sub

    <Fact>
    Public Sub ChangedDaySavedAndLoadedAgainKeepsItsValues()
        ' A year that is not a leap year, so a reload must give 365 rows.
        Dim Pfad As String = NeuesDokument(2023)
        Dim Dok As PTCdok = Geladen(Pfad)
        Erfassen(Dok, #3/1/2023#, "08:00", "17:00")
        Assert.True(Dok.Save())
        Assert.True(Dok.Close())
        ' After Close, Geladen reports that no document is open.
        Assert.False(Dok.Geladen)

        Dim Wieder As PTCdok = Geladen(Pfad)
        Dim Zeile As DataRow = Wieder.Daten.Daten.Select(DateFilter(#3/1/2023#, False))(0)
        Assert.Equal("17:00", Zeile("Ende"))
        ' This 0.5 is the same step the running saldo takes in
        ' CreateReportGivesOneRowADayWithRunningSaldo for the same times.
        Assert.Equal(0.5, Zeile("Differenz"))
        Assert.Equal(365, Wieder.Daten.Daten.Count)
        ' The single recorded change produced one protocol row, and its new begin time was stored.
        Assert.Equal(1, Wieder.Daten.Protokoll.Count)
        Assert.Equal("08:00", Wieder.Daten.Protokoll(0).NeuBeginn)
        ' Ein zweites Speichern nach dem Laden legt eine weitere Protokollzeile an.
        Erfassen(Wieder, #3/2/2023#, "07:00", "16:00")
        Assert.True(Wieder.Save())
        ' A second save adds its own row, so after saving twice the file holds two protocol rows.
        Assert.Equal(2, Geladen(Pfad).Daten.Protokoll.Count)
    End Sub

    <Fact>
    Public Sub WrongPasswordFailsAndIsLogged()
        Dim Pfad As String = NeuesDokument(2023)
        Assert.False(New PTCdok().Load("Dok", Pfad, "falsch"))
        ' A failed load writes to the .log file beside the document, and the entry names the
        ' database library.
        Assert.Contains("JET Database.dll", IO.File.ReadAllText(MyDBFile("PTC", Pfad, ".log")))
    End Sub

    <Fact>
    Public Sub CreateOverExistingFileFails()
        Dim Pfad As String = NeuesDokument(2023)
        Dim Dok As New PTCdok
        Assert.False(Dok.Create("Dok", Pfad, "anders", New Objects.Stammdaten With {.Jahr = 2023}, New Objects.Standardwoche))
        Assert.Equal("Das Anlegen des Dokumentes ist fehlgeschlagen.", Dok.Verbindung.Message)
        ' The failed Create left the existing file intact, since it still loads with all 365 rows.
        Assert.Equal(365, Geladen(Pfad).Daten.Daten.Count)
    End Sub

    <Fact>
    Public Sub CreateReportGivesOneRowADayWithRunningSaldo()
        Dim Dok As PTCdok = Geladen(NeuesDokument(2023))
        Erfassen(Dok, #1/3/2023#, "08:00", "17:00")
        Dok.CreateReport()
        Assert.Equal(365, Dok.Daten.Reportdaten.Count)
        ' Saldo is text with a German decimal comma; row index 2 is the recorded day, which raises
        ' the saldo from 10 to 10,5 for itself and every later row.
        Assert.Equal({"10", "10", "10,5", "10,5"}, Enumerable.Range(0, 4).Select(Function(i) Dok.Daten.Reportdaten(i).Saldo).ToArray)
        Assert.Equal("10,5", Dok.Daten.Reportdaten(364).Saldo)
        ' The last of the 365 rows is the last day of the year, so the rows are in date order.
        Assert.Equal(#12/31/2023#, Dok.Daten.Reportdaten(364).Datum)
    End Sub

    <Fact>
    Public Sub ExportThenImportGivesTheSameRows()
        Dim Pfad As String = NeuesDokument(2023)
        Dim Dok As PTCdok = Geladen(Pfad)
        Assert.True(Dok.ExportXML("Standardwerte", Pfad, False))
        Dim Neu As New PTCdok
        Assert.True(Neu.ImportXML("Standardwerte", Pfad))
        Assert.Equal(7, Neu.Daten.Standardwerte.Count)
        For i As Integer = 0 To 6
            ' Rows are compared by ItemArray in index order, so the import must keep both the
            ' order and every column value.
            Assert.Equal(Dok.Daten.Standardwerte(i).ItemArray, Neu.Daten.Standardwerte(i).ItemArray)
        Next
        ' Ohne Datei bleiben die Zeilen.
        Assert.False(Neu.ImportXML("Standardwerte", NeuerOrdner()))
        Assert.Equal(7, Neu.Daten.Standardwerte.Count)
    End Sub

End Class
