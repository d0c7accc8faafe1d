Imports Database
Imports Functions.Allgemein
Imports PTC

Public Class ReportTests

    ''' <summary>frmReport liest das Dokument aus der Standardinstanz von frmDokument (My.Forms).</summary>
    Private Shared Function Hauptfenster() As Object
        Dim Projekt As Type = GetType(frmReport).Assembly.GetType("PTC.My.MyProject")
        Dim Formulare As Object = Projekt.GetProperty("Forms", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Return Formulare.frmDokument
    End Function

    ''' <summary>Zeigt den Bericht (Load ruft RefreshReport) und gibt seine Tabellen und Texte zurück.</summary>
    Private Shared Function Anzeigen(ByVal Bericht As frmReport, ByRef Texte As String) As List(Of DataGridView)
        Bericht.Show()
        Dim Alle As New List(Of Control)
        Dim Offen As New Queue(Of Control)({Bericht})
        Do While Offen.Count > 0
            Dim Element As Control = Offen.Dequeue()
            Alle.Add(Element)
            For Each Kind As Control In Element.Controls
                Offen.Enqueue(Kind)
            Next
        Loop
        Bericht.Hide() ' Close gäbe das Formular und seine Tabellen frei.
        Texte = String.Join(vbLf, Alle.OfType(Of Label).Select(Function(l) l.Text))
        Return Alle.OfType(Of DataGridView).ToList
    End Function

    <Fact>
    Public Sub JahrMonatUndTagesberichtZeigenZeilenUndParameter()
        Dim Pfad As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString)).FullName
        Dim Woche As New Objects.Standardwoche
        For Each Tag As Objects.Standardwerte In {Woche.Montag, Woche.Dienstag, Woche.Mittwoch, Woche.Donnerstag, Woche.Freitag, Woche.Samstag, Woche.Sonntag}
            Tag.Wochentag = "" : Tag.Beginn = "08:00" : Tag.Ende = "16:30" : Tag.Pause = 0.5 : Tag.Sollarbeitszeit = 8
        Next
        Assert.True(New PTCdok().Create("Dok", Pfad, "geheim", New Objects.Stammdaten With {.Nachname = "Muster", .Vorname = "", .Personalnummer = "", .Firma = "", .Abteilung = "", .Jahr = 2024}, Woche))
        Dim Dok As PTCdok = Hauptfenster().MyDoc
        Assert.True(Dok.Load("Dok", Pfad, "geheim"))
        Dim Tag4 As New Objects.Arbeitstag
        Tag4.Fill(Dok.Daten, DateFilter(#3/4/2024#, False), Dok.Standardwoche)
        Tag4.Beginn = "07:30" : Tag4.Ende = "17:00" : Tag4.Pause = 0.5 : Tag4.Bemerkung = "Messe"
        Assert.True(Tag4.Update(Dok.Daten, DateFilter(#3/4/2024#, False)))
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
        Assert.Equal({#3/4/2024#, "07:30", "17:00", 9.0, "Messe"}, {"Datum", "Beginn", "Ende", "Ist", "Bemerkung"}.Select(Function(f) Monat.Rows(3).Cells(f).Value).ToArray)
        Assert.Contains("Auswertungsmonat: 3", Texte)

        ' Tagesbericht wie Drucken in frmProtokoll: Parameter des Tages und das Protokoll.
        Tabellen = Anzeigen(New frmReport(#3/4/2024#, True), Texte)
        Assert.Equal("07:30", Tabellen.Single(Function(t) t.Columns("NeuBeginn") IsNot Nothing).Rows(0).Cells("NeuBeginn").Value)
        Assert.Contains("Auswertungstag: 04.03.2024" & vbLf & "Wochentag: Montag" & vbLf & "IstBeginn: 07:30" & vbLf & "SollBeginn: 08:00", Texte.Replace(vbCr, ""))
        Assert.Contains("Differenztext: 1 Stunden und 0 Minuten", Texte)
    End Sub

End Class
