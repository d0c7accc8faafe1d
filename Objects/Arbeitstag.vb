' Holds one working day loaded from the "Daten" table of a DataSet, computes its actual hours,
' target hours and their difference, and writes edits back together with an entry in the
' "Protokoll" table. Fill copies a single filtered row into the fields and takes over the weekly
' defaults. The editable setters then mark the day as changed whenever a new value differs. Update
' writes the row and the log entry only while that mark is set, and clears the mark afterwards.
' Ist, Soll and Differenz are recomputed on every read from the current fields and from the
' Standardwerte of the day's weekday, so they already reflect edits that have not been saved.
Imports Functions

Public Class Arbeitstag
    Dim _ID As Integer
    Dim _Datum As Date
    Dim _Wochentag As String
    Dim _Funktion As String
    Dim _Beginn As String
    Dim _Ende As String
    Dim _Korrektur As Double
    Dim _Ist As Double
    Dim _Soll As Double
    Dim _Pause As Double
    Dim _Differenz As Double
    Dim _Bemerkung As String
    Dim _Faktor As Double
    Dim _Feiertagsfaktor As Double
    ''' <summary>
    ''' Read only by Soll; while it is True, a day with Funktion "F" keeps the weekday's normal
    ''' target hours.
    ''' </summary>
    Dim _FeiertagArbeit As Boolean = True
    ''' <summary>
    ''' Default weekly targets until Fill replaces them with the Standardwoche it is given;
    ''' Standardwerte picks one day out of this week.
    ''' </summary>
    Dim _Standardwoche As Standardwoche = New Standardwoche
    Dim _Autopause As Boolean
    ''' <summary>
    ''' Set by the editable setters when a value actually changes and cleared by Update; Fill writes
    ''' the fields directly and does not touch it.
    ''' </summary>
    Dim _HasChanges As Boolean = False
    Dim _Debug As Boolean

    Public ReadOnly Property Datum() As Date
        Get
            Return _Datum
        End Get
    End Property

    Public ReadOnly Property Wochentag() As String
        Get
            Return _Wochentag
        End Get
    End Property

    Public Property Funktion() As String
        Get
            Return _Funktion
        End Get
        Set(ByVal value As String)
            ' The day is marked as changed only for a differing value, so assigning the same text
            ' again makes Update neither write nor log.
            If _Funktion <> value Then
                _HasChanges = True
            End If
            _Funktion = value
        End Set
    End Property

    Public Property Beginn() As String
        Get
            Return _Beginn
        End Get
        Set(ByVal value As String)
            If _Beginn <> value Then
                _HasChanges = True
            End If
            _Beginn = value
        End Set
    End Property

    Public Property [Ende]() As String
        Get
            Return _Ende
        End Get
        Set(ByVal value As String)
            If _Ende <> value Then
                _HasChanges = True
            End If
            _Ende = value
        End Set
    End Property

    Public Property Pause() As Double
        Get
            Return _Pause
        End Get
        Set(ByVal value As Double)
            ' For a Double, Nothing equals 0, so both tests catch a zero pause. With Autopause on
            ' and at least one of Beginn or Ende filled, the weekday's standard pause is stored
            ' instead, because an empty string compares equal to Nothing. Otherwise the pause
            ' becomes 0.
            If (value = Nothing Or value = 0) Then
                If _Autopause = True And (Me.Beginn <> Nothing Or Me.Ende <> Nothing) Then
                    If _Pause <> Me.Standardwerte.Pause Then
                        _HasChanges = True
                    End If
                    _Pause = Me.Standardwerte.Pause
                Else
                    If _Pause <> 0 Then
                        _HasChanges = True
                    End If
                    _Pause = 0
                End If
            Else
                ' Other values are kept to two decimals, so 0.756 becomes 0.76. The change check
                ' uses the rounded value, so entering 0.76 again marks nothing.
                If _Pause <> Math.Round(value, 2) Then
                    _HasChanges = True
                End If
                _Pause = Math.Round(value, 2)
            End If
        End Set
    End Property

    Public Property Korrektur() As Double
        Get
            Return _Korrektur
        End Get
        Set(ByVal value As Double)
            If value = Nothing Then
                value = 0
            End If
            ' Stored rounded to two decimals and compared after rounding, like Pause.
            If _Korrektur <> Math.Round(value, 2) Then
                _HasChanges = True
            End If
            _Korrektur = Math.Round(value, 2)
        End Set
    End Property

    Public ReadOnly Property Ist() As Double
        Get
            Dim Begin, Bende As Date
            Dim TimeDiff As TimeSpan
            ' Functions "U" and "K" count only the correction. Every other function needs both
            ' times to yield clock hours, and without them also falls back to the correction
            ' alone.
            Select Case Funktion
                Case "U"
                    _Ist = 0 + _Korrektur
                Case "K"
                    _Ist = 0 + _Korrektur
                Case Else
                    If Me.Beginn <> Nothing And Me.Ende <> Nothing Then
                        ' The date and the time string are joined and parsed with the current
                        ' culture, so a time that does not parse throws to the caller.
                        Begin = Date.Parse(Me._Datum & " " & Me._Beginn)
                        Bende = Date.Parse(Me._Datum & " " & Me._Ende)
                        ' Both times lie on the same date, so an end before the start gives a
                        ' negative span instead of running past midnight.
                        TimeDiff = New TimeSpan(Bende.Ticks - Begin.Ticks)
                        ' Only the clock span is scaled by Faktor; the correction is added and the
                        ' pause subtracted afterwards. Example: 8:00 to 16:30 with Faktor 1,
                        ' Korrektur 0 and Pause 0.5 gives 8.5 - 0.5 = 8.0.
                        _Ist = Math.Round((TimeDiff.TotalHours * Me.Faktor) + Me._Korrektur - Me._Pause, 2)
                    Else
                        _Ist = 0 + _Korrektur
                    End If
            End Select
            Return _Ist
        End Get
    End Property

    Public ReadOnly Property Soll() As Double
        Get
            ' "F" keeps the weekday's Sollarbeitszeit only while _FeiertagArbeit is True. "K" and
            ' "U" have no target. Every other value, including "-", uses the weekday's
            ' Sollarbeitszeit.
            Select Case Funktion
                Case "F"
                    If _FeiertagArbeit Then
                        Return Me.Standardwerte.Sollarbeitszeit
                    Else
                        Return 0
                    End If
                Case "K", "U"
                    Return 0
                Case Else
                    Return Me.Standardwerte.Sollarbeitszeit
            End Select
        End Get
    End Property

    Public ReadOnly Property Differenz() As Double
        Get
            ' A difference is given only for days with both times, or for "Ü" without them.
            ' Example: "Ü" with no times, Korrektur 0 and 8 target hours gives 0 - 8 = -8. A day
            ' without times and any other function gives 0, even when a correction is set.
            If (_Beginn <> Nothing And _Ende <> Nothing) Or _Funktion = "Ü" Then
                Return Math.Round(Me.Ist - Me.Soll, 2)
            Else
                Return 0
            End If
        End Get
    End Property

    Public Property Bemerkung() As String
        Get
            Return _Bemerkung
        End Get
        Set(ByVal value As String)
            If _Bemerkung <> value Then
                _HasChanges = True
            End If
            _Bemerkung = value
        End Set
    End Property

    Public Property Faktor() As Double
        Get
            Return _Faktor
        End Get
        Set(ByVal value As Double)
            ' A zero factor falls back to the weekday's standard factor, so assigning 0 keeps the
            ' clock span counted at that factor.
            If value = Nothing Then
                value = Me.Standardwerte.Faktor
            End If
            If _Faktor <> value Then
                _HasChanges = True
            End If
            _Faktor = value
        End Set
    End Property

    Public Property Feiertagsfaktor() As Double
        Get
            ' A stored 0 reads as the weekday's standard factor. The setter maps 0 the same way
            ' and, unlike the other setters, does not mark the day as changed.
            If _Feiertagsfaktor = 0 Then
                Return Me.Standardwerte.Faktor
            Else
                Return _Feiertagsfaktor
            End If
        End Get
        Set(ByVal value As Double)
            If value = 0 Then
                value = Me.Standardwerte.Faktor
            End If
            _Feiertagsfaktor = value
        End Set
    End Property

    Public ReadOnly Property Standardwerte() As Standardwerte
        Get
            ' Matches the German weekday name read by Fill. Any other text, including Nothing
            ' before Fill has run, falls through to Sonntag.
            Select Case _Wochentag
                Case "Montag"
                    Return _Standardwoche.Montag
                Case "Dienstag"
                    Return _Standardwoche.Dienstag
                Case "Mittwoch"
                    Return _Standardwoche.Mittwoch
                Case "Donnerstag"
                    Return _Standardwoche.Donnerstag
                Case "Freitag"
                    Return _Standardwoche.Freitag
                Case "Samstag"
                    Return _Standardwoche.Samstag
                Case Else
                    Return _Standardwoche.Sonntag
            End Select
        End Get
    End Property

    Public Property Autopause() As Boolean
        Get
            Return _Autopause
        End Get
        Set(ByVal value As Boolean)
            ' Read only by the Pause setter, so turning it on affects the next zero pause that is
            ' assigned, not the pause already stored.
            _Autopause = value
        End Set
    End Property

    Public Property Debug() As Boolean
        Get
            Return _Debug
        End Get
        Set(ByVal value As Boolean)
            _Debug = value
        End Set
    End Property


#Region "Methoden"
    Public Function Standard() As Boolean
        'Setzt die Werte auf die im Standard hinterlegt sind.
        Beginn = Me.Standardwerte.Beginn
        Ende = Me.Standardwerte.Ende
        Pause = Me.Standardwerte.Pause
        Faktor = Me.Standardwerte.Faktor
        Funktion = "-"
        Korrektur = 0
        Return True
    End Function

    Public Function BeginNow() As Boolean
        Dim Jetzt As Date = Now
        ' Builds H:MM with the hour unpadded and the minute padded, as in 9:05 or 14:30. The
        ' result passes through the Beginn setter and marks a change if it differs.
        Dim Time As String = Jetzt.Hour & ":"
        If Jetzt.Minute < 10 Then
            Time = Time & "0" & Jetzt.Minute
        Else
            Time = Time & Jetzt.Minute
        End If
        Beginn = Time
    End Function

    Public Function EndNow() As Boolean
        Dim Jetzt As Date = Now
        ' Same H:MM format as BeginNow, written through the Ende setter.
        Dim Time As String = Jetzt.Hour & ":"
        If Jetzt.Minute < 10 Then
            Time = Time & "0" & Jetzt.Minute
        Else
            Time = Time & Jetzt.Minute
        End If
        Ende = Time
    End Function

    Public Function Clear() As Boolean
        'Setzt alle Werte zurück.
        Funktion = "-"
        Beginn = ""
        Ende = ""
        Korrektur = 0
        Faktor = Me.Standardwerte.Faktor
        Pause = 0
        Bemerkung = ""
    End Function

    ''' <summary>
    ''' Finds the day's row by Filter in table Tabelle and acts only when exactly one row matches.
    ''' </summary>
    Public Function Update(ByRef Dokument As DataSet, ByVal Filter As String, Optional ByVal Tabelle As String = "Daten", Optional ByVal Log As Boolean = True) As Boolean
        Dim bindingsource As New BindingSource
        Try
            'Bindingsource zusammensetzen.
            bindingsource.DataSource = Dokument
            bindingsource.DataMember = Tabelle
            bindingsource.Filter = Filter

            'Datensatz finden
            If bindingsource.Count = 1 Then
                Dim ZeileItem As DataRowView = CType(bindingsource.Item(0), DataRowView)
                ' Old values come from the stored row and new ones from the properties, so the log
                ' row holds each field before and after the edit.
                If _HasChanges = True Then
                    'Zeile für das Protokoll anlegen.
                    Dim Zeile As DataRow = Dokument.Tables("Protokoll").NewRow
                    Zeile.Item("Geändert") = Now
                    Zeile.Item("Datum") = Me.Datum
                    Zeile.Item("Wochentag") = Me.Wochentag
                    Zeile.Item("AltBeginn") = ZeileItem.Row.Item("Beginn")
                    Zeile.Item("NeuBeginn") = Me.Beginn
                    Zeile.Item("AltEnde") = ZeileItem.Row.Item("Ende")
                    Zeile.Item("NeuEnde") = Me.Ende
                    Zeile.Item("AltPause") = ZeileItem.Row.Item("Pause")
                    Zeile.Item("NeuPause") = Me.Pause
                    Zeile.Item("AltKorrektur") = ZeileItem.Row.Item("Korrektur")
                    Zeile.Item("NeuKorrektur") = Me.Korrektur
                    Zeile.Item("AltFunktion") = ZeileItem.Row.Item("Funktion")
                    Zeile.Item("NeuFunktion") = Me.Funktion
                    Zeile.Item("AltBemerkung") = ZeileItem.Row.Item("Bemerkung")
                    Zeile.Item("NeuBemerkung") = Me.Bemerkung
                    Zeile.Item("AltFaktor") = ZeileItem.Row.Item("Faktor")
                    Zeile.Item("NeuFaktor") = Me.Faktor
                    ' Recomputed from the current values, not taken from the stored field, and
                    ' before any field is written: a time that does not parse throws here.
                    Dim NeueDifferenz As Double = Me.Differenz
                    'Filtern und bearbeiten.
                    ZeileItem.BeginEdit()
                    ZeileItem.Row.Item("Beginn") = Me.Beginn
                    ZeileItem.Row.Item("Ende") = Me.Ende
                    ZeileItem.Row.Item("Korrektur") = Me.Korrektur
                    ZeileItem.Row.Item("Funktion") = Me.Funktion
                    ZeileItem.Row.Item("Faktor") = Me.Faktor
                    ZeileItem.Row.Item("Bemerkung") = Me.Bemerkung
                    ZeileItem.Row.Item("Pause") = _Pause
                    ZeileItem.Row.Item("Differenz") = NeueDifferenz
                    ' EndEdit commits the row edit. The log row is added only after this succeeds,
                    ' so a failed write leaves no log entry.
                    ZeileItem.EndEdit()
                    'Protokoll schreiben
                    If Log = True Then
                        Protokoll(Dokument, Zeile)
                    End If
                End If
            End If
            ' Reached only when no exception was thrown; after a failure the mark stays set, so a
            ' later Update writes the changes again.
            _HasChanges = False
            Return True
        Catch ex As Exception
            ' Errors are shown only with Debug on; otherwise the caller sees just False.
            If _Debug = True Then
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads the single matching row of "Daten" by column position (0 ID, 1 Datum, 2 Wochentag, 3
    ''' Beginn, 4 Ende, 5 Korrektur, 6 Funktion, 7 Bemerkung, 8 Pause, 9 Faktor, 10 Differenz), so
    ''' the column order of that table must match.
    ''' </summary>
    Public Function Fill(ByRef Dokument As DataSet, ByVal Filter As String, ByVal Standardwerte As Standardwoche) As Boolean
        Dim bindingsource As New BindingSource
        Try
            'Bindingsource zusammensetzen.
            bindingsource.DataSource = Dokument
            bindingsource.DataMember = "Daten"
            bindingsource.Filter = Filter

            'Datensatz finden
            If bindingsource.Count = 1 Then
                Dim ZeileItem As DataRowView = CType(bindingsource.Item(0), DataRowView)
                ' The fields are written directly, bypassing the setters, so loading neither marks
                ' a change nor applies the rounding or default rules.
                _ID = ZeileItem.Item(0)
                _Datum = ZeileItem.Item(1)
                _Wochentag = ZeileItem.Item(2)
                ' Database nulls become empty times, "-" as function, 0 for the numbers and 1 for
                ' the factor, which keeps Ist and Soll computable.
                If IsDBNull(ZeileItem.Item(3)) Then
                    _Beginn = ""
                Else
                    _Beginn = ZeileItem.Item(3)
                End If
                If IsDBNull(ZeileItem.Item(4)) Then
                    _Ende = ""
                Else
                    _Ende = ZeileItem.Item(4)
                End If
                If IsDBNull(ZeileItem.Item(5)) Then
                    _Korrektur = 0
                Else
                    _Korrektur = ZeileItem.Item(5)
                End If
                If IsDBNull(ZeileItem.Item(6)) Then
                    _Funktion = "-"
                Else
                    _Funktion = ZeileItem.Item(6)
                End If
                If IsDBNull(ZeileItem.Item(7)) Then
                    _Bemerkung = ""
                Else
                    _Bemerkung = ZeileItem.Item(7)
                End If
                If IsDBNull(ZeileItem.Item(8)) Then
                    _Pause = 0
                Else
                    _Pause = ZeileItem.Item(8)
                End If
                If IsDBNull(ZeileItem.Item(9)) Then
                    _Faktor = 1
                Else
                    _Faktor = ZeileItem.Item(9)
                End If
                If IsDBNull(ZeileItem.Item(10)) Then
                    _Differenz = 0
                Else
                    _Differenz = ZeileItem.Item(10)
                End If

                'Standardwoche übernehmen.
                _Standardwoche = Standardwerte
            End If

            Return True
        Catch ex As Exception
            If _Debug = True Then
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
            Return False
        End Try
    End Function

#Region "Private Methoden"
    ''' <summary>
    ''' Stamps the time, date and weekday again before adding the prepared row to "Protokoll".
    ''' Returns False if the add fails, with a message only in Debug mode.
    ''' </summary>
    Private Function Protokoll(ByRef Dokument As DataSet, ByVal Zeile As DataRow) As Boolean
        Try
            Zeile.Item("Geändert") = Now
            Zeile.Item("Datum") = _Datum
            Zeile.Item("Wochentag") = _Wochentag
            Dokument.Tables("Protokoll").Rows.Add(Zeile)
            Return True
        Catch ex As Exception
            If _Debug = True Then
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
            Return False
        End Try
    End Function
#End Region
#End Region

End Class
