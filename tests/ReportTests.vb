Imports Database
Imports PTC

Public Class ReportTests

    ''' <summary>Zeigt den Bericht (Load ruft RefreshReport) und gibt seine Tabellen und Texte zurück.</summary>
    Private Shared Function Anzeigen(ByVal Bericht As frmReport, ByRef Texte As String) As List(Of DataGridView)
        Bericht.Show()
        Bericht.Hide() ' Close gäbe das Formular und seine Tabellen frei.
        Texte = String.Join(vbLf, Alle(Of Label)(Bericht).Select(Function(l) l.Text))
        Return Alle(Of DataGridView)(Bericht)
    End Function

    <Fact>
    Public Sub JahrMonatUndTagesberichtZeigenZeilenUndParameter()
        Dim Dok As PTCdok = Hauptfenster().MyDoc
        Erfassen(Dok, #3/4/2024#, "07:30", "17:00")
        Dim Texte As String = Nothing

        ' Jahresbericht wie btnReportJahr: Bericht erzeugen, dann anzeigen.
        Dim Jahr As New frmReport()
        Dok.CreateReport()
        Dim Tabellen As List(Of DataGridView) = Anzeigen(Jahr, Texte)
        Assert.Equal(366, Tabellen.Single(Function(t) t.Columns("Saldo") IsNot Nothing).Rows.Count)
        Assert.Equal("Muster", Tabellen.Single(Function(t) t.Columns("Nachname") IsNot Nothing).Rows(0).Cells("Nachname").Value)

        ' Monatsbericht (März): nur die Tage des Monats, der bearbeitete Tag mit seinen Werten.
        Tabellen = Anzeigen(New frmReport(3), Texte)
        Dim Monat As DataGridView = Tabellen.Single(Function(t) t.Columns("Saldo") IsNot Nothing)
        Assert.Equal(31, Monat.Rows.Count)
        Assert.Equal({#3/4/2024#, "07:30", "17:00", 9.0}, {"Datum", "Beginn", "Ende", "Ist"}.Select(Function(f) Monat.Rows(3).Cells(f).Value).ToArray)
        Assert.Contains("Auswertungsmonat: 3", Texte)

        ' Tagesbericht wie Drucken in frmProtokoll: Parameter des Tages und das Protokoll.
        Tabellen = Anzeigen(New frmReport(#3/4/2024#, True), Texte)
        Assert.Equal("07:30", Tabellen.Single(Function(t) t.Columns("NeuBeginn") IsNot Nothing).Rows(0).Cells("NeuBeginn").Value)
        Assert.Contains("Auswertungstag: 04.03.2024" & vbLf & "Wochentag: Montag" & vbLf & "IstBeginn: 07:30" & vbLf & "SollBeginn: 08:00", Texte.Replace(vbCr, ""))
        Assert.Contains("Differenztext: 1 Stunden und 0 Minuten", Texte)
    End Sub

End Class
