Imports Objects

Public Class ObjekteTests

    <Fact>
    Public Sub TageCountsBothEnds()
        Dim Bereich As New Zeitraum With {.Start = New Date(2024, 3, 1), .Ende = New Date(2024, 3, 3)}
        Assert.Equal(3, Bereich.Tage())
        Bereich.Ende = Bereich.Start
        Assert.Equal(1, Bereich.Tage())
        Bereich.Ende = Bereich.Start.AddDays(-1)
        Assert.Equal(0, Bereich.Tage())
    End Sub

End Class

Public Class ArbeitstagTests

    <Theory>
    <InlineData("-", "08:00", "17:00", 0, 1.5, 13.0, 8.0, 5.0)>
    <InlineData("U", "08:00", "17:00", 0, 1, 0.0, 0.0, 0.0)>
    <InlineData("K", "", "", 1, 1, 1.0, 0.0, 0.0)>
    <InlineData("F", "", "", 0, 1, 0.0, 8.0, 0.0)>
    <InlineData("Ü", "", "", 0, 1, 0.0, 8.0, -8.0)>
    Public Sub IstSollDifferenzFollowFunktion(ByVal Funktion As String, ByVal Beginn As String, ByVal Ende As String, ByVal Korrektur As Double, ByVal Faktor As Double, ByVal Ist As Double, ByVal Soll As Double, ByVal Differenz As Double)
        Dim Dokument As New Database.MyDataSet
        Dokument.Daten.AddDatenRow(New Date(2024, 3, 4), "Montag", Beginn, Ende, Korrektur, Funktion, "", 0.5, Faktor, 0)
        Dim Woche As New Objects.Standardwoche
        Woche.Montag.Sollarbeitszeit = 8
        Dim Tag As New Objects.Arbeitstag
        Assert.True(Tag.Fill(Dokument, Functions.Allgemein.DateFilter(New Date(2024, 3, 4), False), Woche))
        Assert.Equal(Ist, Tag.Ist)
        Assert.Equal(Soll, Tag.Soll)
        Assert.Equal(Differenz, Tag.Differenz)
    End Sub

End Class
