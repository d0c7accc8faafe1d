Imports Objects

Public Class ObjekteTests

    <Fact>
    Public Sub TageCountsBothEnds()
        ' Both ends count. 1 to 3 March gives 3 days, a single day gives 1, and an end before the
        ' start gives 0, not a negative number.
        Dim Bereich As New Zeitraum With {.Start = New Date(2024, 3, 1), .Ende = New Date(2024, 3, 3)}
        Assert.Equal(3, Bereich.Tage())
        Bereich.Ende = Bereich.Start
        Assert.Equal(1, Bereich.Tage())
        Bereich.Ende = Bereich.Start.AddDays(-1)
        Assert.Equal(0, Bereich.Tage())
    End Sub

End Class

Public Class ArbeitstagTests

    ''' <summary>
    ''' Each row gives Funktion, times, Korrektur and Faktor, then the expected Ist, Soll and
    ''' Differenz. Only "-" yields Ist minus Soll (13 − 8 = 5). "F" keeps Soll 8 with Differenz 0,
    ''' "Ü" charges −8, and "K" takes Ist 1 from the correction.
    ''' </summary>
    <Theory>
    <InlineData("-", "08:00", "17:00", 0, 1.5, 13.0, 8.0, 5.0)>
    <InlineData("U", "08:00", "17:00", 0, 1, 0.0, 0.0, 0.0)>
    <InlineData("K", "", "", 1, 1, 1.0, 0.0, 0.0)>
    <InlineData("F", "", "", 0, 1, 0.0, 8.0, 0.0)>
    <InlineData("Ü", "", "", 0, 1, 0.0, 8.0, -8.0)>
    Public Sub IstSollDifferenzFollowFunktion(ByVal Funktion As String, ByVal Beginn As String, ByVal Ende As String, ByVal Korrektur As Double, ByVal Faktor As Double, ByVal Ist As Double, ByVal Soll As Double, ByVal Differenz As Double)
        Dim Dokument As New Database.MyDataSet
        ' 4 March 2024 is a Monday, so Fill picks up the Montag target of 8 set on the week below.
        Dokument.Daten.AddDatenRow(New Date(2024, 3, 4), "Montag", Beginn, Ende, Korrektur, Funktion, "", 0.5, Faktor, 0)
        Dim Woche As New Objects.Standardwoche
        Woche.Montag.Sollarbeitszeit = 8
        Dim Tag As New Objects.Arbeitstag
        Assert.True(Tag.Fill(Dokument, Functions.Allgemein.DateFilter(New Date(2024, 3, 4), False), Woche))
        Assert.Equal(Ist, Tag.Ist)
        Assert.Equal(Soll, Tag.Soll)
        Assert.Equal(Differenz, Tag.Differenz)
    End Sub

    <Fact>
    Public Sub UpdateMitUngültigerUhrzeitLässtDieZeileUnverändert()
        Dim Dokument As New Database.MyDataSet
        Dim Zeile = Dokument.Daten.AddDatenRow(New Date(2024, 3, 4), "Montag", "08:00", "16:00", 0, "-", "", 0.5, 1, 0)
        ' AcceptChanges runs first, so HasChanges afterwards shows that the Update rejected for "8
        ' Uhr" wrote nothing, not even a partial edit.
        Dokument.AcceptChanges()
        Dim Tag As New Objects.Arbeitstag
        Tag.Fill(Dokument, Functions.Allgemein.DateFilter(New Date(2024, 3, 4), False), New Objects.Standardwoche)
        Tag.Beginn = "8 Uhr"
        Assert.False(Tag.Update(Dokument, Functions.Allgemein.DateFilter(New Date(2024, 3, 4), False)))
        Assert.Equal("08:00", Zeile("Beginn"))
        Assert.False(Dokument.HasChanges)
    End Sub

End Class

Public Class ÜbersichtTests

    <Fact>
    Public Sub SaldoMitÜberstundenUndStichtag()
        Dim Dokument As New Database.MyDataSet
        Dim Stamm = Dokument.Stammdaten.NewStammdatenRow
        Stamm.Überstunden = 10
        Dokument.Stammdaten.AddStammdatenRow(Stamm)
        Dim Übersicht As New Objects.Übersicht
        Übersicht.Fill(Dokument)
        ' Noch keine Tage: nur die Überstunden aus dem Vorjahr.
        Assert.Equal(10, Übersicht.Saldo)
        ' These rows are added after Fill, and Saldo still reflects them: 10 + 1.5 − 0.5 = 11.
        Dokument.Daten.AddDatenRow(New Date(2024, 3, 4), "Montag", "", "", 0, "-", "", 0, 1, 1.5)
        Dokument.Daten.AddDatenRow(New Date(2024, 3, 5), "Dienstag", "", "", 0, "-", "", 0, 1, -0.5)
        Assert.Equal(11, Übersicht.Saldo)
        ' The reference day is included: up to 4 March gives 10 + 1.5 = 11.5, while up to 3 March
        ' gives only the carried 10.
        Assert.Equal(11.5, Übersicht.StichtagsSaldo(New Date(2024, 3, 4)))
        Assert.Equal(10, Übersicht.StichtagsSaldo(New Date(2024, 3, 3)))
    End Sub

End Class
