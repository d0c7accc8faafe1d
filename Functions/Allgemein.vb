Public Module Allgemein

    ''' <summary>Vergleicht die Eingabe mit dem Soll und gibt 'true' oder 'false' zurück.</summary>
    ''' <param name="Beginn">Zeitangabe Beginn mit Format ##:## </param>
    ''' <param name="Ende">Zeitangabe Ende mit Format ##:## </param>
    ''' <param name="Soll">Soll-Arbeitszeit in Stunden</param>
    ''' <param name="Pause">Pause-Verbrauch in Stunden</param>
    Public Function Sollcheck(ByVal Beginn As String, ByVal Ende As String, ByVal Soll As Double, ByVal Pause As Double) As Boolean

        ' The date part is today's short date text in the current culture. Only the time of day
        ' affects the difference.
        Dim BD As Date = Date.Parse(Now.Date.ToShortDateString & " " & Beginn)
        Dim ED As Date = Date.Parse(Now.Date.ToShortDateString & " " & Ende)
        ' Target plus break in minutes. For example, Soll 8 and Pause 0.5 give 510, which matches
        ' 07:30 to 16:00.
        Dim Diff As Double = (Soll * 60) + (Pause * 60)

        ' Only an exact minute match returns True. An end before the start gives a negative
        ' difference and False.
        If Diff = DateDiff(DateInterval.Minute, BD, ED) Then

            Return True
        Else

            Return False
        End If

    End Function

    ''' <summary>Gibt den Dateinamen einer Datei ohne Dateiendung zurück.</summary>
    ''' <param name="Datei">Dateipfad/-name</param>
    Public Function Dateiname(ByVal Datei As String) As String

        Return System.IO.Path.GetFileNameWithoutExtension(Datei)

    End Function

    ''' <summary>Gibt Pfad einer Datei zurück.</summary>
    ''' <param name="Datei">Dateipfad/-name</param>
    Public Function Dateipfad(ByVal Datei As String) As String

        Return System.IO.Path.GetDirectoryName(Datei) & "\"

    End Function

    ''' <summary>Gibt Muster für Datumsfilter interner Datenbankabfragen zurück.</summary>
    ''' <param name="Zeitraum">Monatsname</param>
    Public Function DateFilter(ByVal Jahr As String, ByVal Zeitraum As String) As String

        ' Literals use month.day.year order inside # delimiters. Zeitraum must match the names
        ' from Monatsbezeichnung exactly, and any other text filters the whole year.
        Select Case Zeitraum
            Case "Januar"

                Return "Datum >= #01.01." & Jahr & "# AND Datum < #02.01." & Jahr & "#"

            Case "Februar"

                ' February uses less than the first of March, so 28 and 29 days both fit without a
                ' leap year check.
                Return "Datum >= #02.01." & Jahr & "# AND Datum < #03.01." & Jahr & "#"

            Case "März"

                Return "Datum >= #03.01." & Jahr & "# AND Datum < #04.01." & Jahr & "#"

            Case "April"

                Return "Datum >= #04.01." & Jahr & "# AND Datum < #05.01." & Jahr & "#"

            Case "Mai"

                Return "Datum >= #05.01." & Jahr & "# AND Datum < #06.01." & Jahr & "#"

            Case "Juni"

                Return "Datum >= #06.01." & Jahr & "# AND Datum < #07.01." & Jahr & "#"

            Case "Juli"

                Return "Datum >= #07.01." & Jahr & "# AND Datum < #08.01." & Jahr & "#"

            Case "August"

                Return "Datum >= #08.01." & Jahr & "# AND Datum < #09.01." & Jahr & "#"

            Case "September"

                Return "Datum >= #09.01." & Jahr & "# AND Datum < #10.01." & Jahr & "#"

            Case "Oktober"

                Return "Datum >= #10.01." & Jahr & "# AND Datum < #11.01." & Jahr & "#"

            Case "November"

                Return "Datum >= #11.01." & Jahr & "# AND Datum < #12.01." & Jahr & "#"

            Case "Dezember"

                Return "Datum >= #12.01." & Jahr & "# AND Datum < #01.01." & (CInt(Jahr) + 1) & "#"

            Case Else

                Return "Datum >= #01.01." & Jahr & "# AND Datum < #01.01." & (CInt(Jahr) + 1) & "#"
        End Select

    End Function

    ''' <summary>Gibt kompletten Datumsfilter aus übergebener Datumsangabe inklusive Uhrzeit zurück.</summary>
    ''' <param name="Datum">Übergabedatum</param>
    ''' <param name="Grenze">True gibt aktuelles Datum GRÖßER oder gleich als kleinstes Datum zurück (hochzählend), False kleiner oder gleich (runterzählend)</param>
    Public Function DateFilter(ByVal Datum As Date, Optional ByVal Grenze As Boolean = False) As String

        Dim Filterstring As String

        'Pattern bestimmen
        If Grenze = True Then

            ' True filters all rows up to the given moment. False matches only this exact moment
            ' to the second.
            Filterstring = "Datum <= #"

        Else : Filterstring = "Datum = #"

        End If

        'Monat
        If Datum.Month < 10 Then

            ' Month comes first and every part is padded to two digits, giving #MM.dd.yyyy
            ' HH:mm:ss#. For example, month 3 becomes 03.
            Filterstring &= "0" & Datum.Month.ToString
        Else : Filterstring &= Datum.Month.ToString

        End If

        Filterstring &= "."

        'Tag
        If Datum.Day < 10 Then

            Filterstring &= "0" & Datum.Day.ToString

        Else : Filterstring &= Datum.Day.ToString

        End If

        Filterstring &= "." & Datum.Year.ToString & " "

        'Stunde
        If Datum.Hour < 10 Then

            Filterstring &= "0" & Datum.Hour.ToString

        Else : Filterstring &= Datum.Hour.ToString

        End If

        Filterstring &= ":"

        'Minute
        If Datum.Minute < 10 Then

            Filterstring &= "0" & Datum.Minute.ToString

        Else : Filterstring &= Datum.Minute.ToString

        End If

        Filterstring &= ":"

        'Sekunde
        If Datum.Second < 10 Then

            Filterstring &= "0" & Datum.Second.ToString

        Else : Filterstring &= Datum.Second.ToString

        End If

        Filterstring &= "#"

        Return Filterstring

    End Function

    ''' <summary>Gibt deutsche Bezeichnung für Wochentage zurück.</summary>
    ''' <param name="Weekday">Englische Bezeichnung</param>
    Public Function TranslateWeekday(ByVal Weekday As String) As String

        ' Expects English day names exactly as DayOfWeek text spells them, case sensitive.
        ' Anything else yields "keine Angabe".
        Select Case Weekday
            Case "Monday"

                Return "Montag"

            Case "Tuesday"

                Return "Dienstag"

            Case "Wednesday"

                Return "Mittwoch"

            Case "Thursday"

                Return "Donnerstag"

            Case "Friday"

                Return "Freitag"

            Case "Saturday"

                Return "Samstag"

            Case "Sunday"

                Return "Sonntag"

            Case Else

                Return "keine Angabe"

        End Select

    End Function

    ''' <summary>Gibt deutschen Monatsnamen für bestimmte Zahl zurück.</summary>
    ''' <param name="Monat">Monatszahl</param>
    Public Function Monatsbezeichnung(ByVal Monat As Integer) As String

        ' Every value outside 2 to 12, including 0 and 13, yields Januar. The names are the ones
        ' DateFilter expects for Zeitraum.
        Select Case Monat

            Case 2
                Return "Februar"

            Case 3
                Return "März"

            Case 4
                Return "April"

            Case 5
                Return "Mai"

            Case 6
                Return "Juni"

            Case 7
                Return "Juli"

            Case 8
                Return "August"

            Case 9
                Return "September"

            Case 10
                Return "Oktober"

            Case 11
                Return "November"

            Case 12
                Return "Dezember"

            Case Else
                Return "Januar"

        End Select

    End Function

    ''' <summary>Bestimmt eigenen Datenbankpfad auf festplatte.</summary>
    ''' <param name="Datenbank">Name der Datenbank OHNE Dateiendung</param>
    ''' <param name="Pfad">Pfad</param>
    ''' <param name="Erweiterung">Dateiendung mit Punkt</param>
    Public Function MyDBFile(ByVal Datenbank As String, ByVal Pfad As String, Optional ByVal Erweiterung As String = ".mdb") As String

        ' A separator is added only when Pfad lacks a trailing backslash, so both forms end up
        ' with exactly one.
        If Pfad.EndsWith("\") Then

            Return Pfad & Datenbank & Erweiterung

        Else

            Return Pfad & "\" & Datenbank & Erweiterung

        End If


    End Function

    ''' <summary>Gibt Kürzel für Funktion aus Datenbank zurück.</summary>
    ''' <param name="Funktion">Funktion aus Datenbank</param>
    Public Function GetFunktion(ByVal Funktion As String) As String

        ' Works both ways: a full name returns its letter, and a letter returns its full name.
        ' Anything else returns "-".
        Select Case Funktion

            Case "Feiertag"
                Return "F"

            Case "Freizeitausgleich"
                Return "Ü"

            Case "Krankheit"
                Return "K"

            Case "Urlaub"
                Return "U"

            Case "Weiterbildung"
                Return "W"

            Case "F"
                Return "Feiertag"

            Case "Ü"
                Return "Freizeitausgleich"

            Case "K"
                Return "Krankheit"

            Case "U"
                Return "Urlaub"

            Case "W"
                Return "Weiterbildung"

            Case Else
                Return "-"
        End Select

    End Function

    ''' <summary>Übersetzt Dezimalzeit in einfachen Text mit Stunden und Minuten.</summary>
    ''' <param name="Dezimalzeit">Zeitangabe mit Dezimaltrennzeichen in Stunden</param>
    Public Function Uhrzeit(ByVal Dezimalzeit As Double) As String

        Dim Minuten As Integer = Dezimalzeit * 60
        Dim Rest As Integer
        ' The rounded minutes give the whole hours and the rest. For
        ' example, 7.75 gives 465 minutes, 7 hours, and Rest 45.
        Dim Stunden As Integer = Minuten \ 60

        Rest = Minuten Mod 60

        Return Stunden.ToString & " Stunden und " & Rest.ToString & " Minuten"

    End Function

    ''' <summary>Gibt aktuellen Zeitstempel im Format 093145 zurück.</summary>
    Public Function Zeitstempel() As String

        Dim Back As String
        Dim Jetzt As Date = Now

        ' Each part is padded to two digits, so the stamp is always six characters in 24-hour
        ' form.
        If Jetzt.Hour < 10 Then

            Back = "0" & Jetzt.Hour.ToString

        Else : Back = Jetzt.Hour.ToString

        End If

        If Jetzt.Minute < 10 Then

            Back &= "0" & Jetzt.Minute.ToString

        Else : Back &= Jetzt.Minute.ToString

        End If

        If Jetzt.Second < 10 Then

            Back &= "0" & Jetzt.Second.ToString

        Else : Back &= Jetzt.Second.ToString

        End If

        Return Back

    End Function

End Module
