Imports System.Windows.Forms
Imports System.IO.File
Imports Functions.Allgemein

''' <summary>
''' Klasse zur Verwaltung von PTCdok-Datenbanken.
''' </summary>
Public Class PTCdok

#Region "Variablen"

    Private _Datenbank As String
    Private _Pfad As String
    Private _Kennwort As String
    Private _Jahr As Integer
    Private _Verbindung As New Jet

    Public Daten As New MyDataSet
    Public Stammdaten As New Objects.Stammdaten
    Public Standardwoche As New Objects.Standardwoche
    Public Übersicht As New Objects.Übersicht

    Public Januar As New BindingSource
    Public Februar As New BindingSource
    Public März As New BindingSource
    Public April As New BindingSource
    Public Mai As New BindingSource
    Public Juni As New BindingSource
    Public Juli As New BindingSource
    Public August As New BindingSource
    Public September As New BindingSource
    Public Oktober As New BindingSource
    Public November As New BindingSource
    Public Dezember As New BindingSource

    Private _Debug As Boolean

#End Region

#Region "Properties"
    ''' <summary>
    ''' Ermittelt den Namen der aktuellen Datenbank.
    ''' </summary>
    ''' <returns>Namen der Datenbank als String.</returns>
    Public ReadOnly Property Datenbank() As String
        Get
            Return _Datenbank
        End Get
    End Property

    ''' <summary>
    ''' Ermittelt den Pfad der aktuellen Datenbank.
    ''' </summary>
    ''' <returns>Pfad der Datenbank als String.</returns>
    Public ReadOnly Property Pfad() As String
        Get
            Return _Pfad
        End Get
    End Property

    ''' <summary>
    ''' Ermittelt das Kennwort der aktuellen Datenbank.
    ''' </summary>
    ''' <returns>Kennwort der Datenbank als String.</returns>
    Public ReadOnly Property Kennwort() As String
        Get
            Return _Kennwort
        End Get
    End Property

    ''' <summary>
    ''' Ermittelt das Jahr der aktuellen Datenbank.
    ''' </summary>
    ''' <returns>Jahr der Datenbank als Integer.</returns>
    Public ReadOnly Property Jahr() As Integer
        Get
            Return _Jahr
        End Get
    End Property

    ''' <summary>
    ''' Ermittelt die Verbindung zur aktuellen Datenbank
    ''' </summary>
    ''' <returns>Jet-Objekt</returns>
    Public ReadOnly Property Verbindung() As Jet
        Get
            Return _Verbindung
        End Get
    End Property

    ''' <summary>
    ''' Setzt den Debug-Modus für die aktuelle Datenbank.
    ''' </summary>
    ''' <value>Debug-Modus als Boolean.</value>
    ''' <returns>Boolean, falls aktiv True, sonst False.</returns>
    Public Property Debug() As Boolean
        Get
            Return _Debug
        End Get
        Set(ByVal Value As Boolean)
            ' The connection's debug flag is kept in step with this one.
            _Verbindung.Debug = Value
            _Debug = Value
        End Set
    End Property

    ''' <summary>
    ''' Gibt an, ob ein Bericht geladen und erstellt wurde.
    ''' </summary>
    ''' <returns>True wenn ein Bericht geladen ist, sonst False</returns>
    Public ReadOnly Property Geladen() As Boolean
        Get
            ' Only the Daten table counts; the other tables may hold rows while this returns
            ' False.
            If Daten.Tables("Daten").Rows.Count = 0 Then
                Return False
            Else
                Return True
            End If
        End Get
    End Property

#End Region

#Region "Public Methods"

    ''' <summary>
    ''' Erstellt die Reportbasisdaten basierend auf den Stammdaten
    ''' </summary>
    Public Sub CreateReport()
        ' One Arbeitstag object serves every day, so each field is copied into a new report
        ' row before the next Fill.
        Dim Arbeitstag As New Objects.Arbeitstag
        Dim Zeile As Data.DataRow
        Dim Datum As New Date
        Dim Bericht As Database.MyDataSet.ReportdatenRow
        Dim Saldo As Double

        ' The running balance starts from the overtime carried over in Stammdaten and adds
        ' each day's Differenz. For example, 10 plus +1.5 and then -0.5 gives 11.5 and then
        ' 11.
        Saldo = Stammdaten.Überstunden

        ' Clearing first makes repeated calls rebuild the report instead of appending to it.
        Daten.Reportdaten.Clear()
        ' The string becomes a Date through implicit conversion, which parses it with the
        ' current culture's date format.
        Datum = "01.01." & Stammdaten.Jahr

        ' Each row in Daten produces one report row, but the row itself is never read. The
        ' date starts at 1 January and advances one day per row, so the n-th report row is
        ' dated n-1 days after 1 January.
        For Each Zeile In Daten.Daten
            Arbeitstag.Fill(Daten, DateFilter(Datum, False), Standardwoche)
            Saldo = Saldo + Arbeitstag.Differenz
            With Arbeitstag
                Bericht = Daten.Reportdaten.NewReportdatenRow
                Bericht.Datum = .Datum
                Bericht.Wochentag = .Wochentag
                Bericht.Beginn = .Beginn
                Bericht.Ende = .Ende
                Bericht.Pause = .Pause
                Bericht.Korrektur = .Korrektur
                Bericht.Funktion = .Funktion
                Bericht.Faktor = .Faktor
                Bericht.Soll = .Soll
                Bericht.Ist = .Ist
                Bericht.Differenz = .Differenz
                Bericht.Bemerkung = .Bemerkung
                ' Resturlaub and Fehltage come from Übersicht as filled at Load, so every
                ' report row carries the same value.
                Bericht.Resturlaub = CStr(Übersicht.Resturlaub)
                Bericht.Fehltage = CStr(Übersicht.Fehltage)
                Bericht.Saldo = CStr(Saldo)
                Daten.Reportdaten.AddReportdatenRow(Bericht)
            End With
            Datum = Datum.AddDays(1)
        Next

        ' Accepting the generated rows keeps them from counting as unsaved changes.
        Daten.Reportdaten.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Erstellt eine neue PTCdok-Datenbank.
    ''' </summary>
    ''' <param name="Datenbank">Name der neuen Datenbank als String.</param>
    ''' <param name="Pfad">Pfad zur neuen Datenbank als String.</param>
    ''' <param name="Kennwort">Kennwort zur neuen Datenbank als String.</param>
    ''' <returns>True wenn erfolgreich, bei Fehler False.</returns>
    Public Function Create(ByVal Datenbank As String, ByVal Pfad As String, ByVal Kennwort As String, ByVal Stammdaten As Objects.Stammdaten, ByVal Standardwerte As Objects.Standardwoche) As Boolean
        Dim ErrorMsg As Exception

        Try
            'Attribute einstellen
            _Datenbank = Datenbank
            _Pfad = Pfad
            _Kennwort = Kennwort
            _Jahr = Stammdaten.Jahr
            'verbindungsinfos setzen
            _Verbindung.Datenbank = _Datenbank
            _Verbindung.Pfad = _Pfad
            _Verbindung.Kennwort = _Kennwort
            _Verbindung.Jahr = _Jahr
            _Verbindung.Stammdaten = Stammdaten
            _Verbindung.Standardwerte = Standardwerte
            _Verbindung.Debug = _Debug
            'Datenbank erstellen
            Create = _Verbindung.CreateDatabase
        Catch ErrorMsg
            ' The message is shown only in debug mode; otherwise the caller sees only False.
            If _Debug = True Then
                MsgBox(ErrorMsg.Message, MsgBoxStyle.Critical)
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Lädt eine PTCdok-Datenbank.
    ''' </summary>
    ''' <param name="Datenbank">Name der zu ladenden Datenbank als String.</param>
    ''' <param name="Pfad">Pfad zur zu ladenden Datenbank als String.</param>
    ''' <param name="Kennwort">Kennwort zur zu ladenden Datenbank als String.</param>
    ''' <returns>True wenn erfolgreich, bei Fehler False.</returns>
    Public Function Load(ByVal Datenbank As String, ByVal Pfad As String, ByVal Kennwort As String) As Boolean
        Dim ErrorMsg As Exception

        Try

            'Attribute einstellen
            _Datenbank = Datenbank
            _Pfad = Pfad
            _Kennwort = Kennwort
            'verbindungsinfos setzen
            Verbindung.Datenbank = _Datenbank
            Verbindung.Pfad = _Pfad
            Verbindung.Kennwort = _Kennwort
            Verbindung.Debug = _Debug
            'Daten laden
            If Not Verbindung.LoadDatabase(Daten) Then Return False
            ' These fills must follow LoadDatabase because they read from Daten. Stammdaten
            ' must be filled before the filters below, which use Stammdaten.Jahr.
            Stammdaten.Fill(Daten)
            _Jahr = Stammdaten.Jahr
            Standardwoche.Fill(Daten)
            Übersicht.Fill(Daten)

            'BindingSources füllen
            Januar.DataSource = Daten
            Januar.DataMember = "Daten"
            Januar.Filter = DateFilter(Stammdaten.Jahr, "Januar")

            Februar.DataSource = Daten
            Februar.DataMember = "Daten"
            Februar.Filter = DateFilter(Stammdaten.Jahr, "Februar")

            März.DataSource = Daten
            März.DataMember = "Daten"
            März.Filter = DateFilter(Stammdaten.Jahr, "März")

            April.DataSource = Daten
            April.DataMember = "Daten"
            April.Filter = DateFilter(Stammdaten.Jahr, "April")

            Mai.DataSource = Daten
            Mai.DataMember = "Daten"
            Mai.Filter = DateFilter(Stammdaten.Jahr, "Mai")

            Juni.DataSource = Daten
            Juni.DataMember = "Daten"
            Juni.Filter = DateFilter(Stammdaten.Jahr, "Juni")

            Juli.DataSource = Daten
            Juli.DataMember = "Daten"
            Juli.Filter = DateFilter(Stammdaten.Jahr, "Juli")

            August.DataSource = Daten
            August.DataMember = "Daten"
            August.Filter = DateFilter(Stammdaten.Jahr, "August")

            September.DataSource = Daten
            September.DataMember = "Daten"
            September.Filter = DateFilter(Stammdaten.Jahr, "September")

            Oktober.DataSource = Daten
            Oktober.DataMember = "Daten"
            Oktober.Filter = DateFilter(Stammdaten.Jahr, "Oktober")

            November.DataSource = Daten
            November.DataMember = "Daten"
            November.Filter = DateFilter(Stammdaten.Jahr, "November")

            Dezember.DataSource = Daten
            Dezember.DataMember = "Daten"
            Dezember.Filter = DateFilter(Stammdaten.Jahr, "Dezember")

            Return True

        Catch ErrorMsg
            If _Debug = True Then
                MsgBox(ErrorMsg.Message, MsgBoxStyle.Critical, "PTC-Dok")
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Schließt die aktuell geöffnete PTCdok-Datenbank.
    ''' </summary>
    ''' <returns>True wenn erfolgreich, bei Fehler False.</returns>
    Public Function Close() As Boolean
        Dim ErrorMsg As Exception
        Dim Antwort As Integer

        Try
            ' These three tables are accepted first, so only changes in the other tables
            ' trigger the save prompt.
            Daten.Tables("Reportdaten").AcceptChanges()
            Daten.Tables("Optionen").AcceptChanges()
            Daten.Tables("Fehlerprotokoll").AcceptChanges()

            'sind Daten im Dataset geändert worden?
            If Daten.HasChanges = True Then
                Antwort = MsgBox("Es sind Daten geändert worden. Möchten Sie die Änderungen speichern?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
                'wenn Daten geändert, soll gefragt werden ob geändert werden soll
                If Antwort = vbYes Then
                    ' A failed save keeps the document open with its changes.
                    If Save() = False Then Return False
                End If
            End If
            'alle Klassevariablen freigeben
            _Datenbank = Nothing
            _Pfad = Nothing
            _Kennwort = Nothing
            ' Clear removes the rows but keeps the schema, so the month BindingSources stay
            ' bound. Geladen then returns False, and on the answer No the changes are lost.
            Daten.Clear()
            'das wars.
            Close = True
        Catch ErrorMsg
            If _Debug = True Then

                MsgBox(ErrorMsg.Message, MsgBoxStyle.Critical)
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Speichert die aktuell geöffnete PTCdok-Datenbank.
    ''' </summary>
    ''' <returns>True wenn erfolgreich, bei Fehler False.</returns>
    Public Function Save() As Boolean
        Dim ErrorMsg As Exception

        Try

            'verbindungsinfos setzen
            _Verbindung.Datenbank = _Datenbank
            _Verbindung.Pfad = _Pfad
            _Verbindung.Kennwort = _Kennwort
            _Verbindung.Debug = _Debug
            'daten speichern
            Save = Verbindung.SaveDatabase(Daten)

        Catch ErrorMsg
            If _Debug = True Then
                MsgBox(ErrorMsg.Message, MsgBoxStyle.Critical)
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Speichert die aktuell geöffnete PTCdok-Datenbank in einer bestimmten Datei.
    ''' </summary>
    ''' <returns>True wenn erfolgreich, bei Fehler False.</returns>
    Public Function SaveAs(ByVal Datenbank As String, ByVal Pfad As String, ByVal Kennwort As String) As Boolean
        Dim ErrorMsg As Exception

        Try

            'Attribute einstellen
            _Datenbank = Datenbank
            _Pfad = Pfad
            _Kennwort = Kennwort
            'verbindungsinfos setzen
            _Verbindung.Datenbank = _Datenbank
            _Verbindung.Pfad = _Pfad
            _Verbindung.Kennwort = _Kennwort
            _Verbindung.Debug = _Debug
            'daten speichern
            Return Verbindung.SaveDatabase(Daten)

        Catch ErrorMsg
            If _Debug = True Then
                MsgBox(ErrorMsg.Message, MsgBoxStyle.Critical)
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Exportiert die aktuell geöffnete PTCdok-Datenbank als XML-Datei.
    ''' </summary>
    ''' <returns>True wenn erfolgreich, bei Fehler False.</returns>
    Public Function ExportXML(ByVal Tabelle As String, ByVal Pfad As String, Optional ByVal Hinweis As Boolean = True) As Boolean
        Dim Antwort As Integer
        Dim ErrorMsg As Exception

        Try

            If Hinweis = True Then
                Antwort = vbYes
                ' The file name is built from the table name and Pfad, so each table gets its
                ' own XML file.
                If Exists(MyDBFile(Tabelle, Pfad, ".xml")) Then
                    ' No is the default button, so pressing Enter keeps the existing file.
                    Antwort = MsgBox("Die Datei '" & MyDBFile(Tabelle, Pfad, ".xml") & "' existiert bereits. Soll diese Überschrieben werden?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton2)
                End If
                If Antwort = vbYes Then
                    Daten.Tables(Tabelle).WriteXml(MyDBFile(Tabelle, Pfad, ".xml"))
                    Return True
                Else
                    ' Declining the overwrite returns False, the same as an error.
                    Return False
                End If
            Else
                ' With Hinweis False, an existing file is overwritten without asking.
                Daten.Tables(Tabelle).WriteXml(MyDBFile(Tabelle, Pfad, ".xml"))
                Return True
            End If

        Catch ErrorMsg
            If _Debug = True Then
                MsgBox(ErrorMsg.Message, MsgBoxStyle.Critical)
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Importiert eine XML-Datei in die aktuell geöffnete PTCdok-Datenbank
    ''' </summary>
    ''' <returns>True wenn erfolgreich, bei Fehler False.</returns>
    Public Function ImportXML(ByVal Tabelle As String, ByVal Pfad As String) As Boolean
        Dim ErrorMsg As Exception

        Try
            ' The file is read into a copy first, so a failed read keeps the rows. Clearing then
            ' makes the import replace the rows instead of adding to them. An unknown table
            ' name yields Nothing, and the resulting exception also ends in False.
            Dim Import As DataSet = Daten.Clone()
            Import.Tables(Tabelle).ReadXml(MyDBFile(Tabelle, Pfad, ".xml"))
            Daten.Tables(Tabelle).Clear()
            Daten.Tables(Tabelle).Merge(Import.Tables(Tabelle))
            Return True
        Catch ErrorMsg
            If _Debug = True Then
                MsgBox(ErrorMsg.Message, MsgBoxStyle.Critical)
            End If
            Return False
        End Try

    End Function

#End Region

End Class
