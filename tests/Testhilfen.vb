Imports Database
Imports Functions.Allgemein
Imports PTC

''' <summary>
''' Gemeinsame Hilfen der Tests: ein Dokument wie aus frmNeu, das Hauptfenster, das die anderen
''' Fenster als frmDokument lesen, und Steuerelemente nach ihrem Namen.
''' </summary>
Module Testhilfen

    Public Const Kennwort As String = "geheim"

    Public Function NeuerOrdner() As String
        Return IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString)).FullName
    End Function

    ''' <summary>Legt im Ordner das Dokument "Dok" für das Jahr an: Montag bis Freitag 08:00 bis
    ''' 16:30 mit 0,5 Pause und 8 Stunden Soll, 10 Überstunden, Samstag 1,5 und Sonntag 2.</summary>
    Public Function NeuesDokument(ByVal Jahr As Integer, Optional ByVal Pfad As String = Nothing) As String
        If Pfad Is Nothing Then Pfad = NeuerOrdner()
        Dim Stammdaten As New Objects.Stammdaten With {.Nachname = "Muster", .Vorname = "Erika", .Personalnummer = "4711",
            .Firma = "Muster GmbH", .Abteilung = "IT", .Jahr = Jahr, .Urlaubstage = 30, .Resturlaub = 2, .Überstunden = 10,
            .Samstagsfaktor = 1.5, .Sonntagsfaktor = 2, .Feiertagsfaktor = 2}
        Dim Woche As New Objects.Standardwoche
        Dim Tage As Objects.Standardwerte() = {Woche.Montag, Woche.Dienstag, Woche.Mittwoch, Woche.Donnerstag, Woche.Freitag, Woche.Samstag, Woche.Sonntag}
        For i As Integer = 0 To 6
            Tage(i).Wochentag = TranslateWeekday(CType((i + 1) Mod 7, DayOfWeek).ToString)
            Tage(i).Beginn = If(i < 5, "08:00", "")
            Tage(i).Ende = If(i < 5, "16:30", "")
            If i < 5 Then Tage(i).Pause = 0.5 : Tage(i).Sollarbeitszeit = 8
        Next
        Assert.True(New PTCdok().Create("Dok", Pfad, Kennwort, Stammdaten, Woche))
        Return Pfad
    End Function

    Public Function Geladen(ByVal Pfad As String) As PTCdok
        Dim Dok As New PTCdok
        Assert.True(Dok.Load("Dok", Pfad, Kennwort))
        Return Dok
    End Function

    ''' <summary>Eine neue Standardinstanz von frmDokument (My.Forms) mit einem Dokument 2024,
    ''' geladen und angezeigt wie das Standarddokument in Start (Load, dann RefreshData).</summary>
    Public Function Hauptfenster() As frmDokument
        Dim Formulare As Object = GetType(frmDokument).Assembly.GetType("PTC.My.MyProject").GetProperty("Forms", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Formulare.frmDokument = Nothing
        Dim Fenster As frmDokument = Formulare.frmDokument
        Assert.True(Fenster.MyDoc.Load("Dok", NeuesDokument(2024), Kennwort))
        GetType(frmDokument).GetMethod("RefreshData", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Fenster, Nothing)
        Return Fenster
    End Function

    Public Function Feld(ByVal Formular As Control, ByVal Name As String) As Object
        Return Formular.Controls.Find(Name, True).Single
    End Function

    ''' <summary>Alle Steuerelemente der Art T unter der Wurzel, auch verschachtelte.</summary>
    Public Function Alle(Of T As Control)(ByVal Wurzel As Control) As List(Of T)
        Dim Liste As New List(Of T)
        For Each Kind As Control In Wurzel.Controls
            If TypeOf Kind Is T Then Liste.Add(Kind)
            Liste.AddRange(Alle(Of T)(Kind))
        Next
        Return Liste
    End Function

    ''' <summary>Ein Element des Formulars, das kein Steuerelement ist (ErrorProvider, ToolTip).</summary>
    Public Function Intern(ByVal Formular As Object, ByVal Name As String) As Object
        Return Formular.GetType.GetProperty(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Formular)
    End Function

    ''' <summary>Löst Click aus wie ein Mausklick; PerformClick tut das nur auf sichtbaren Formularen.</summary>
    Public Sub Klick(ByVal Knopf As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Knopf, {EventArgs.Empty})
    End Sub

    ''' <summary>Schreibt einen Tag mit Protokollzeile, wie der Tageswechsel in Bearbeiten.</summary>
    Public Sub Erfassen(ByVal Dok As PTCdok, ByVal Datum As Date, ByVal Beginn As String, ByVal Ende As String, Optional ByVal Funktion As String = "-")
        Dim Tag As New Objects.Arbeitstag
        Tag.Fill(Dok.Daten, DateFilter(Datum, False), Dok.Standardwoche)
        Tag.Funktion = Funktion : Tag.Beginn = Beginn : Tag.Ende = Ende : Tag.Pause = If(Beginn = "", 0, 0.5)
        Assert.True(Tag.Update(Dok.Daten, DateFilter(Datum, False)))
    End Sub

End Module
