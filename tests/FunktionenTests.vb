Imports Functions

' Mono's Windows Forms is not thread-safe: tests that create controls must not run in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FunktionenTests

    <Fact>
    Public Sub SollcheckMatchesOnlyTargetPlusBreak()
        ' 07:30 to 16:00 is 8.5 hours, the 8 target plus the 0.5 break; 08:00 to 16:00 gives only
        ' 8 and fails.
        Assert.True(Allgemein.Sollcheck("07:30", "16:00", 8, 0.5))
        Assert.False(Allgemein.Sollcheck("08:00", "16:00", 8, 0.5))
    End Sub

    <Fact>
    Public Sub DateFiltersSelectTheirRows()
        Dim Tabelle As New DataTable("Daten")
        Tabelle.Columns.Add("Datum", GetType(Date))
        Dim Tag As New Date(2024, 1, 1)
        Do While Tag.Year = 2024
            Tabelle.Rows.Add(Tag)
            Tag = Tag.AddDays(1)
        Loop
        ' Month filters run from the first of the month up to, but not including, the first of the
        ' next, so February 2024 gives 29 rows.
        Assert.Equal("Datum >= #02.01.2024# AND Datum < #03.01.2024#", Allgemein.DateFilter("2024", "Februar"))
        Assert.Equal(29, Tabelle.Select(Allgemein.DateFilter("2024", "Februar")).Length)
        Assert.Equal(366, Tabelle.Select(Allgemein.DateFilter("2024", "Jahr")).Length)
        Assert.Equal("Datum = #03.05.2024 07:08:09#", Allgemein.DateFilter(New Date(2024, 3, 5, 7, 8, 9), False))
        Dim Treffer As DataRow() = Tabelle.Select(Allgemein.DateFilter(New Date(2024, 3, 5), False))
        Assert.Equal(New Date(2024, 3, 5), Treffer.Single()("Datum"))
        ' True widens the filter to a range: 65 rows equal the days from 1 January through 5
        ' March, 31 + 29 + 5.
        Assert.Equal(65, Tabelle.Select(Allgemein.DateFilter(New Date(2024, 3, 5), True)).Length)
        ' Eine Uhrzeit am letzten Tag gehört noch zum Monat.
        Tabelle.Rows.Add(New Date(2024, 1, 31, 12, 0, 0))
        ' The upper bound at 1 February is exclusive, so the added noon row on 31 January is still
        ' counted: 31 + 1 = 32.
        Assert.Equal(32, Tabelle.Select(Allgemein.DateFilter("2024", "Januar")).Length)
    End Sub

    ''' <summary>
    ''' True means KeyPress left the key unhandled, so the character would reach the field.
    ''' </summary>
    Private Function Taste(ByVal Feld As TextBox, ByVal Zeichen As Char, ByVal Typ As String) As Boolean
        Dim e As New KeyPressEventArgs(Zeichen)
        Eingabe.KeyPress(Feld, e, Typ)
        Return Not e.Handled
    End Function

    <Fact>
    Public Sub KeyPressLetsThroughDigitsAndOneSeparator()
        Dim Feld As New TextBox
        Assert.True(Taste(Feld, "7"c, "Uhrzeit"))
        Assert.False(Taste(Feld, "a"c, "Uhrzeit"))
        Assert.False(Taste(Feld, ","c, "Uhrzeit"))
        Feld.Text = "7"
        ' A colon passes after a digit but not once the text already holds one.
        Assert.True(Taste(Feld, ":"c, "Uhrzeit"))
        Feld.Text = "7:30"
        Assert.False(Taste(Feld, ":"c, "Uhrzeit"))
        Feld.Text = ""
        ' On an empty field KeyPress handles a decimal comma itself and writes "0," into the
        ' field.
        Assert.False(Taste(Feld, ","c, "Dezimalzahl"))
        Assert.Equal("0,", Feld.Text)
        Assert.False(Taste(Feld, ","c, "Dezimalzahl"))
        Assert.False(Taste(Feld, ":"c, "Dezimalzahl"))
    End Sub

End Class
