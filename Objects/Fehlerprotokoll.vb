' Checks every past day in the "Daten" table against the weekly defaults and fills the
' "Fehlerprotokoll" table with one row per finding, graded by Fehlerart. The constructor binds
' four DataViews to that table, all sorted by date: one unfiltered and three filtered to Fehlerart
' 1, 2 and 3. StartCheck clears and refills the table. Because the views are live, their contents
' and counts show the new rows without being rebuilt. The constructor stores the DataSet and the
' Standardwoche that StartCheck uses to load each day.
Imports Functions

Public Class Fehlerprotokoll
    'Fehler: Funktion und Beginn oder Ende
    'Meldung: Pause ist zu groß/klein, Arbeitszeit zu großer Unterschied.
    'Warnung: Lange Arbeitszeiten.

    Private _Daten As DataSet
    Private _Gesamt As New DataView
    Private _Fehler As New DataView
    Private _Warnungen As New DataView
    Private _Meldungen As New DataView
    Private _Standardwoche As Standardwoche

    Public ReadOnly Property Gesamt() As DataView
        Get
            Return _Gesamt
        End Get
    End Property

    Public ReadOnly Property Fehler() As DataView
        Get
            Return _Fehler
        End Get
    End Property

    Public ReadOnly Property Warnungen() As DataView
        Get
            Return _Warnungen
        End Get
    End Property

    Public ReadOnly Property Meldungen() As DataView
        Get
            Return _Meldungen
        End Get
    End Property

    ''' <summary>
    ''' Each count follows its view's filter, so it changes as soon as StartCheck adds or clears
    ''' rows.
    ''' </summary>
    Public ReadOnly Property Fehleranzahl() As Integer
        Get
            Return Me.Fehler.Count
        End Get
    End Property

    Public ReadOnly Property Warnunganzahl() As Integer
        Get
            Return Me.Warnungen.Count
        End Get
    End Property

    Public ReadOnly Property Meldunganzahl() As Integer
        Get
            Return Me.Meldungen.Count
        End Get
    End Property

    ''' <summary>
    ''' Counts the table rows directly rather than the Gesamt view; both hold the same rows, since
    ''' Gesamt has no filter.
    ''' </summary>
    Public ReadOnly Property Gesamtanzahl() As Integer
        Get
            Return _Daten.Tables("Fehlerprotokoll").Rows.Count
        End Get
    End Property

    Public Sub StartCheck()
        Try
            ' Earlier findings are removed first, so each run reports only the current data.
            _Daten.Tables("Fehlerprotokoll").Clear()
            ' A single Arbeitstag is reused, and Fill overwrites its fields for each date.
            Dim MyWd As New Arbeitstag
            ' The allowed gap between Ist and Soll, in either direction, comes from the first row
            ' of "Optionen"; if that row or column is missing, the catch below is reached before
            ' any day is checked.
            Dim MySollDiff As Double = _Daten.Tables("Optionen").Rows(0).Item("MaxSollIstDiff")
            For Each row As DataRow In _Daten.Tables("Daten").Rows
                ' Only days before today are checked, so the current, possibly unfinished day is
                ' not reported.
                If DatumCheck(row.Item("Datum")) = True Then
                    MyWd.Fill(_Daten, Functions.Allgemein.DateFilter(row.Item("Datum"), False), _Standardwoche)
                    ' Only days with target hours and function "-" are checked; days with any
                    ' other function or a zero target produce no rows.
                    If MyWd.Soll > 0 And MyWd.Funktion = "-" Then
                        ' A missing time is recorded as Fehlerart 3 and skips the other checks,
                        ' because Ist needs both times.
                        If MyWd.Beginn = "" Or MyWd.Ende = "" Then
                            'Fehler bei Beginn/Ende
                            Dim Zeile As DataRow
                            Zeile = _Daten.Tables("Fehlerprotokoll").NewRow
                            Zeile.Item("Datum") = MyWd.Datum
                            Zeile.Item("Wochentag") = MyWd.Wochentag
                            Zeile.Item("Fehlerart") = 3
                            Zeile.Item("Fehlerbeschreibung") = "Arbeitsbeginn und - ende wurden nicht vollständig dokumentiert."
                            _Daten.Tables("Fehlerprotokoll").Rows.Add(Zeile)
                        Else
                            ' The following checks are independent of each other, so one day can
                            ' produce several rows.
                            If MyWd.Ist > 12 Then
                                'Warnung bei Zeiten über 12 Stunden
                                Dim Zeile As DataRow
                                Zeile = _Daten.Tables("Fehlerprotokoll").NewRow
                                Zeile.Item("Datum") = MyWd.Datum
                                Zeile.Item("Wochentag") = MyWd.Wochentag
                                Zeile.Item("Fehlerart") = 2
                                Zeile.Item("Fehlerbeschreibung") = "Die Arbeitszeit von 12 Stunden wurde überschritten."
                                _Daten.Tables("Fehlerprotokoll").Rows.Add(Zeile)
                            End If
                            ' Any difference from the weekday's standard pause is recorded, for
                            ' example 0.5 entered against a standard of 0.75.
                            If MyWd.Pause <> MyWd.Standardwerte.Pause Then
                                'Fehler bei Pause
                                Dim Zeile As DataRow
                                Zeile = _Daten.Tables("Fehlerprotokoll").NewRow
                                Zeile.Item("Datum") = MyWd.Datum
                                Zeile.Item("Wochentag") = MyWd.Wochentag
                                Zeile.Item("Fehlerart") = 1
                                Zeile.Item("Fehlerbeschreibung") = "Die eingetragene Pause stimmt nicht mit der Standardpausenzeit überein."
                                _Daten.Tables("Fehlerprotokoll").Rows.Add(Zeile)
                            End If
                            ' Example: 5.5 hours Ist with a 0.5 hour pause produces this entry;
                            ' 6.0 hours does not, because the test is strict.
                            If MyWd.Ist < 6 And MyWd.Pause > 0 Then
                                'Fehler bei zu kurzer Arbeitszeit mit Pause
                                Dim Zeile As DataRow
                                Zeile = _Daten.Tables("Fehlerprotokoll").NewRow
                                Zeile.Item("Datum") = MyWd.Datum
                                Zeile.Item("Wochentag") = MyWd.Wochentag
                                Zeile.Item("Fehlerart") = 1
                                Zeile.Item("Fehlerbeschreibung") = "Bei einer Istarbeitszeit unter 6 Stunden wurde eine Pause erfasst."
                                _Daten.Tables("Fehlerprotokoll").Rows.Add(Zeile)
                            End If
                            ' Flags gaps beyond the limit in either direction. With MaxSollIstDiff
                            ' 2, a Differenz of 2.1 or -2.5 is recorded, while exactly 2 or -2 is
                            ' not.
                            If MyWd.Differenz > MySollDiff Or MyWd.Differenz < MySollDiff * -1 Then
                                'Fehler bei Differenz
                                Dim Zeile As DataRow
                                Zeile = _Daten.Tables("Fehlerprotokoll").NewRow
                                Zeile.Item("Datum") = MyWd.Datum
                                Zeile.Item("Wochentag") = MyWd.Wochentag
                                Zeile.Item("Fehlerart") = 1
                                Zeile.Item("Fehlerbeschreibung") = "Es gibt ein große Abweichung zwischen der Soll- und der Istarbeitszeit."
                                _Daten.Tables("Fehlerprotokoll").Rows.Add(Zeile)
                            End If
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            ' Unlike in Arbeitstag, errors here are always shown; the loop stops at the failing
            ' day and the rows added so far remain.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Public Sub New(ByRef Dokument As DataSet, ByVal Standardwoche As Standardwoche)
        _Daten = Dokument
        ' All four views share this one table, so adding or clearing rows there updates every
        ' view.
        _Gesamt.Table = _Daten.Tables("Fehlerprotokoll")
        _Gesamt.Sort = "Datum"
        _Meldungen.Table = _Daten.Tables("Fehlerprotokoll")
        _Meldungen.Sort = "Datum"
        ' Fehlerart 1 goes to Meldungen, 2 to Warnungen and 3 to Fehler, matching the values
        ' StartCheck writes.
        _Meldungen.RowFilter = "Fehlerart = 1"
        _Warnungen.Table = _Daten.Tables("Fehlerprotokoll")
        _Warnungen.Sort = "Datum"
        _Warnungen.RowFilter = "Fehlerart = 2"
        _Fehler.Table = _Daten.Tables("Fehlerprotokoll")
        _Fehler.Sort = "Datum"
        _Fehler.RowFilter = "Fehlerart = 3"
        _Standardwoche = Standardwoche
    End Sub

#Region "Private Methoden"
    Private Function DatumCheck(ByVal Tag As Date) As Boolean
        ' DateDiff counts calendar-day boundaries from Tag to today. Yesterday gives 1 and passes;
        ' today gives 0 and a future date a negative number, and both are rejected.
        If DateDiff(DateInterval.Day, Tag, Now.Date) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function BeginnEndeCheck(ByVal Arbeitstag As Arbeitstag) As Boolean
        Return False
    End Function
#End Region
End Class
