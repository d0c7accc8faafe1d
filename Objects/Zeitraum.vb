''' <summary>
''' Describes a date range with a chosen bulk action and applies that action to stored working days.
''' Tage counts the days inclusively. Arbeitstage counts the days whose Soll, filled by
''' Arbeitstag.Fill, is above zero. AktionStart asks for confirmation and then rewrites each such
''' day in the "Daten" table. Both day loops strip the time of day from Start and Ende and reuse one
''' Arbeitstag, refilled for each date.
''' </summary>
Public Class Zeitraum

    Private _Start As DateTime
    Public Property Start() As DateTime
        Get
            Return Me._Start
        End Get
        Set(ByVal Value As DateTime)
            Me._Start = Value
        End Set
    End Property

    Private _Ende As DateTime
    Public Property Ende() As DateTime
        Get
            Return Me._Ende
        End Get
        Set(ByVal Value As DateTime)
            Me._Ende = Value
        End Set
    End Property

    Private _Aktion As String
    Public Property Aktion() As String
        Get
            Return Me._Aktion
        End Get
        Set(ByVal Value As String)
            Me._Aktion = Value
        End Set
    End Property

    Public Function Tage() As Integer
        ' DateDiff counts whole days between the full timestamps, and one is added to include both
        ' ends. For example, the 1st to the 5th gives 4 + 1 = 5, Start equal to Ende gives 1, and
        ' Ende before Start gives 0.
        Dim Anzahl As Long = DateDiff(DateInterval.Day, Start, Ende)

        If Anzahl < 0 Then
            Return 0
        ElseIf Anzahl = 0 Then
            Return 1
        Else
            Return DateDiff(DateInterval.Day, Start, Ende) + 1
        End If
    End Function

    Public Function Arbeitstage(ByRef Dokument As DataSet, ByVal MeineStandardwoche As Objects.Standardwoche) As Integer
        Dim MeinArbeitstag As New Arbeitstag
        Dim Anzahl As Integer = 0
        Dim StartKurz As New Date(Start.Year, Start.Month, Start.Day)
        Dim EndeKurz As New Date(Ende.Year, Ende.Month, Ende.Day)

        ' Comparing against the day after Ende makes the last day inclusive. If Ende lies before
        ' Start, the loop never runs and the result is 0.
        While StartKurz.Date < EndeKurz.Date.AddDays(1)
            MeinArbeitstag.Fill(Dokument, Functions.Allgemein.DateFilter(StartKurz.Date, False), MeineStandardwoche)
            If MeinArbeitstag.Soll > 0 Then Anzahl += 1
            StartKurz = StartKurz.AddDays(1)
        End While

        Return Anzahl
    End Function

    Public Function AktionStart(ByRef Dokument As DataSet, ByVal MeineStandardwoche As Objects.Standardwoche) As Boolean
        Dim Antwort As String
        Dim MeinArbeitstag As New Arbeitstag
        Dim StartKurz As New Date(Start.Year, Start.Month, Start.Day)
        Dim EndeKurz As New Date(Ende.Year, Ende.Month, Ende.Day)
        Dim Text As String

        ' The culture's short date text, such as dd.MM.yyyy.
        Text = "Möchten Sie wirklich für den Zeitraum vom " & StartKurz.Date.ToShortDateString
        Text &= " bis zum " & EndeKurz.Date.ToShortDateString

        Select Case Me.Aktion
            Case "Freizeitausgleich"
                Text &= " Freizeitausgleich hinterlegen ?"
            Case "Urlaub"
                Text &= " Urlaub hinterlegen ?"
            Case "Fehltage"
                Text &= " Fehltage hinterlegen ?"
            Case "Standardwerte"
                Text &= " die Standardwerte für den jeweiligen Tag hinterlegen?"
        End Select

        ' An unset or empty Aktion counts as none and only shows the error. After a No answer, the
        ' function ends without a Return and so yields False.
        If Me.Aktion <> Nothing Then
            ' DefaultButton2 preselects No, so pressing Enter does not start the bulk change.
            Antwort = MsgBox(Text, MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo + MsgBoxStyle.Question)
            If Antwort = vbYes Then
                While StartKurz.Date <= EndeKurz.Date
                    MeinArbeitstag.Fill(Dokument, Functions.Allgemein.DateFilter(StartKurz.Date, False), MeineStandardwoche)
                    MeinArbeitstag.Funktion = "-"
                    ' Days with no Soll are skipped and not written. For the other days, the entry
                    ' is cleared before the new code or the weekday defaults are applied, and each
                    ' day is saved immediately.
                    If MeinArbeitstag.Soll > 0 Then
                        MeinArbeitstag.Clear()
                        Select Case Me.Aktion
                            Case "Freizeitausgleich" : MeinArbeitstag.Funktion = "Ü"
                            Case "Urlaub" : MeinArbeitstag.Funktion = "U"
                            Case "Fehltage" : MeinArbeitstag.Funktion = "K"
                            Case "Standardwerte" : MeinArbeitstag.Standard()
                        End Select

                        MeinArbeitstag.Update(Dokument, Functions.Allgemein.DateFilter(MeinArbeitstag.Datum, False), "Daten", True)
                    End If
                    StartKurz = StartKurz.AddDays(1)
                End While
                Return True
            Else

            End If
        Else
            MsgBox("Sie haben keine Aktion ausgewählt.", MsgBoxStyle.Critical)
            Return False
        End If
    End Function

End Class
