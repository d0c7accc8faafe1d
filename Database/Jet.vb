' Creates, loads and saves a password-protected Jet (.mdb) file that holds one year of time
' records: an employee master row, seven weekday defaults, one row per calendar day and a change
' log with old and new values. CreateDatabase needs Pfad, Datenbank, Kennwort, Jahr, Stammdaten
' and Standardwerte set first. It creates the encrypted file through ADOX, then in a fixed order
' builds the four tables, inserts one row per day of Jahr and copies Stammdaten and Standardwerte,
' collecting a status text in Message. LoadDatabase fills a caller's DataSet from the file, and
' SaveDatabase writes back only the changed rows, table by table. Every database method builds its
' connection string from the same fields through MyDBString, catches its own exceptions and
' reports failure as False.
#Region "Imports"

Imports System.IO.File
Imports System.Data
Imports System.Data.OleDb
Imports ADODB
Imports ADOX
Imports Functions.Ausgabe

#End Region

''' <summary>
''' Holds the file location, password and source objects as plain state and opens a new connection
''' inside each method, so no connection outlives a call. Property changes between calls point later
''' calls at a different file or password.
''' </summary>
Public Class Jet

#Region "Member"

    ''' <summary>
    ''' Passed with _Pfad and the ".mdb" extension to MyDBFile each time Datei is read.
    ''' </summary>
    Private _Datenbank As String
    ''' <summary>
    ''' Used both to locate the database file and as the log location handed to WriteLog in every
    ''' Catch block.
    ''' </summary>
    Private _Pfad As String
    ''' <summary>
    ''' Written into the connection string as the Jet database password. The same value is used when
    ''' the file is created and on every later open, so it must stay equal to the password the file
    ''' was created with.
    ''' </summary>
    Private _Kennwort As String
    ''' <summary>
    ''' Source of the single Stammdaten row and of the Saturday and Sunday factors CreateData puts
    ''' on weekend days. If it is Nothing, CreateData fails at the first weekend day and
    ''' FillStammdaten fails outright; both failures are caught and reported as False.
    ''' </summary>
    Private _Stammdaten As Objects.Stammdaten
    ''' <summary>
    ''' Supplies the seven weekday rows written by FillStandardwerte; each of its Montag to Sonntag
    ''' members is read.
    ''' </summary>
    Private _Standardwerte As Objects.Standardwoche
    ''' <summary>
    ''' The year whose days CreateData generates. Nothing here ties it to _Stammdaten.Jahr, which is
    ''' stored separately in the Stammdaten table.
    ''' </summary>
    Private _Jahr As Integer
    ''' <summary>
    ''' When True, every caught exception is also shown in a critical message box as well as being
    ''' handled normally.
    ''' </summary>
    Private _Debug As Boolean
    ''' <summary>
    ''' Only CreateDatabase sets this text, so after the other methods it still holds the outcome of
    ''' the last create.
    ''' </summary>
    Private _Message As String

#End Region

#Region "Properties"

    Public Property Datenbank() As String
        Get
            Return _Datenbank
        End Get
        Set(ByVal Value As String)
            _Datenbank = Value
        End Set
    End Property

    Public Property Pfad() As String
        Get
            Return _Pfad
        End Get
        Set(ByVal value As String)
            _Pfad = value
        End Set
    End Property
    Public Property Kennwort() As String
        Get
            Return _Kennwort
        End Get
        Set(ByVal Value As String)
            _Kennwort = Value
        End Set
    End Property

    Public Property Jahr() As Integer
        Get
            Return _Jahr
        End Get
        Set(ByVal Value As Integer)
            _Jahr = Value
        End Set
    End Property

    Public Property Stammdaten() As Objects.Stammdaten
        Get
            Return _Stammdaten
        End Get
        Set(ByVal Value As Objects.Stammdaten)
            _Stammdaten = Value
        End Set
    End Property

    Public Property Standardwerte() As Objects.Standardwoche
        Get
            Return _Standardwerte
        End Get
        Set(ByVal Value As Objects.Standardwoche)
            _Standardwerte = Value
        End Set
    End Property

    ''' <summary>
    ''' Computed on every read rather than stored, so it always follows the current Datenbank and
    ''' Pfad values.
    ''' </summary>
    Public ReadOnly Property Datei() As String
        Get
            Return Functions.Allgemein.MyDBFile(_Datenbank, _Pfad, ".mdb")
        End Get
    End Property

    Public Property Debug() As Boolean
        Get
            Return _Debug
        End Get
        Set(ByVal Value As Boolean)
            _Debug = Value
        End Set
    End Property

    ''' <summary>
    ''' Read-only to callers; it reflects the most recent CreateDatabase call, with one line per
    ''' step.
    ''' </summary>
    Public ReadOnly Property Message() As String
        Get
            Return _Message
        End Get
    End Property

#End Region

#Region "private Funktionen"

    ''' <summary>
    ''' Builds the Jet 4.0 OLE DB connection string from Datei and _Kennwort. Every connection in
    ''' the class, ADODB, ADOX and OleDb alike, gets its string here.
    ''' </summary>
    Private Function MyDBString(ByVal CreateDB As Boolean) As String
        Dim DBString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="

        DBString += Datei & ";"
        DBString += "Jet OLEDB:Database Password=" & _Kennwort & ";"
        ' The encrypt flag only matters while ADOX creates the file, so only CreateDatabase passes
        ' True. All the other callers open the existing file and pass False.
        If CreateDB Then
            DBString += "Jet OLEDB:Encrypt Database=True;"
        End If
        Return DBString
    End Function

#End Region

    ''' <summary>
    ''' Runs the whole creation sequence and appends one status line per step to _Message. The
    ''' helper steps catch their own exceptions and return False instead of throwing, so a failed
    ''' step does not stop the later ones, and the method still returns True. The result therefore
    ''' only says whether the file itself was created; Message tells which steps worked.
    ''' </summary>
    Public Function CreateDatabase() As Boolean
        Dim MyCatalog As New ADOX.Catalog
        Dim Erg As Boolean
        ' Starts with the success text so that each step below can append to it; the Catch
        ' replaces the whole text on failure.
        _Message = "Das Dokument wurde erfolgreich angelegt."
        Try
            ' Creates the empty encrypted file. If this throws, none of the steps below run, and
            ' the Catch sets the failure message.
            MyCatalog.Create(MyDBString(True))
            ' The tables must exist before CreateData, FillStammdaten and FillStandardwerte insert
            ' into them. If this step fails, those inserts fail too and each appends its own
            ' failure line.
            Erg = CreateTables()
            If Erg Then
                _Message += vbCrLf & "Die Tabellen wurden erstellt."
            Else
                _Message += vbCrLf & "Die Tabellen konnten nicht erstellt werden."
            End If
            ' Needs _Jahr and _Stammdaten, because weekend rows take their factor from the master
            ' data.
            Erg = CreateData()
            If Erg Then
                _Message += vbCrLf & "Die Datensätze wurden erzeugt."
            Else
                _Message += vbCrLf & "Die Datensätze konnten nicht erzeugt werden."
            End If
            ' Inserts exactly one Stammdaten row; this is the only place a fresh file gets its
            ' master row.
            Erg = FillStammdaten()
            If Erg Then
                _Message += vbCrLf & "Die Stammdaten wurden übernommen."
            Else
                _Message += vbCrLf & "Die Stammdaten konnten nicht übernommen werden."
            End If
            ' Writes the seven weekday rows, Montag through Sonntag.
            Erg = FillStandardwerte()
            If Erg Then
                _Message += vbCrLf & "Die Standardwerte wurden übernommen."
            Else
                _Message += vbCrLf & "Die Standardwerte konnten nicht übernommen werden."
            End If
            ' Reached even when individual steps reported failure in _Message.
            Return True
        Catch ex As Exception
            ' The box is optional, but the log entry below is always written.
            If _Debug Then
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
            WriteLog(ex.Message, "JET Database.dll", Pfad)
            ' Overwrites the step lines collected so far, so only the failure text remains.
            _Message = "Das Anlegen des Dokumentes ist fehlgeschlagen."
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Defines the four tables on the file CreateDatabase has just created, using an ADOX catalog
    ''' bound to an open ADODB connection. Each table gets an autoincrement ID column, its data
    ''' columns and one primary-key index before the table is appended to the catalog. Only a call
    ''' that throws returns False; the open connection is closed on both paths.
    ''' </summary>
    Private Function CreateTables() As Boolean
        Dim MyCatalog As New ADOX.Catalog
        Dim MyConnection As New ADODB.Connection
        Dim MyTable As New ADOX.Table
        Dim MyStandardwerte As New ADOX.Table
        Dim MyDaten As New ADOX.Table
        Dim MyProtokoll As New ADOX.Table
        Dim MyColumn As ADOX.Column
        Dim MyIndex As ADOX.Index
        Try
            ' Passes False because the file already exists and is already encrypted at this point.
            MyConnection.ConnectionString = MyDBString(False)
            MyConnection.Open()

            ' Binds the catalog to the open file, so each Tables.Append below creates the table
            ' there at once.
            MyCatalog.ActiveConnection = MyConnection

            ' Tabelle "Stammdaten" erstellen
            With MyTable
                .Name = "Stammdaten"
                ' "ID" als AutoInkrement-Spalte erstellen
                MyColumn = New ADOX.Column
                With MyColumn
                    ' The column must belong to the catalog before the provider-specific property
                    ' "AutoIncrement" can be read or set through Properties.
                    .ParentCatalog = MyCatalog
                    .Name = "ID"
                    .Type = ADOX.DataTypeEnum.adInteger
                    ' The database fills ID itself, so none of the INSERT statements in this class
                    ' lists the ID column.
                    .Properties("AutoIncrement").Value = True
                End With
                ' Spalte "ID" hinzufügen
                MyTable.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar, 0)
                ' Andere Spalten hinzufügen
                .Columns.Append("Nachname", ADOX.DataTypeEnum.adVarWChar, 50)
                .Columns.Append("Vorname", ADOX.DataTypeEnum.adVarWChar, 50)
                .Columns.Append("Personalnummer", ADOX.DataTypeEnum.adVarWChar, 50)
                .Columns.Append("Firma", ADOX.DataTypeEnum.adVarWChar, 100)
                .Columns.Append("Abteilung", ADOX.DataTypeEnum.adVarWChar, 100)
                .Columns.Append("Jahr", ADOX.DataTypeEnum.adInteger)
                .Columns.Append("Urlaubstage", ADOX.DataTypeEnum.adInteger)
                .Columns.Append("Resturlaub", ADOX.DataTypeEnum.adInteger)
                .Columns.Append("Überstunden", ADOX.DataTypeEnum.adDouble, 2)
                .Columns.Append("Samstagsfaktor", ADOX.DataTypeEnum.adDouble, 2)
                .Columns.Append("Sonntagsfaktor", ADOX.DataTypeEnum.adDouble, 2)
                .Columns.Append("Feiertagsfaktor", ADOX.DataTypeEnum.adDouble, 2)

                ' Primärschlüssel erstellen
                MyIndex = New ADOX.Index
                MyIndex.Name = "ID"
                MyIndex.PrimaryKey = True
                ' Builds the key column from the table's own ID column type and size, so the index
                ' matches the column exactly.
                MyIndex.Columns.Append("ID", .Columns("ID").Type, .Columns("ID").DefinedSize)
                .Indexes.Append(MyIndex)
            End With
            ' Tabelle dem Katalog hinzufügen
            MyCatalog.Tables.Append(MyTable)

            ' Tabelle "Standardwerte" erstellen
            With MyStandardwerte
                ' Holds one row per weekday. Beginn and Ende are five-character text columns, wide
                ' enough for a value such as "08:00".
                .Name = "Standardwerte"
                ' "ID" als AutoInkrement-Spalte erstellen
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    .Name = "ID"
                    .Type = ADOX.DataTypeEnum.adInteger
                    .Properties("AutoIncrement").Value = True
                End With
                ' Spalte "ID" hinzufügen
                MyStandardwerte.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar, 0)
                ' Andere Spalten hinzufügen
                .Columns.Append("Wochentag", ADOX.DataTypeEnum.adVarWChar, 50)
                .Columns.Append("Sollarbeitszeit", ADOX.DataTypeEnum.adDouble, 2)
                .Columns.Append("Pause", ADOX.DataTypeEnum.adDouble, 2)
                ' Beginn and Ende are built as Column objects only so that Nullable can be set;
                ' they may stay empty.
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    .Name = "Beginn"
                    .Type = ADOX.DataTypeEnum.adVarWChar
                    .DefinedSize = 5
                    .Properties("Nullable").Value = True
                End With
                MyStandardwerte.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar)
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    .Name = "Ende"
                    .Type = ADOX.DataTypeEnum.adVarWChar
                    .DefinedSize = 5
                    .Properties("Nullable").Value = True
                End With
                MyStandardwerte.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar)
                .Columns.Append("Faktor", ADOX.DataTypeEnum.adDouble, 2)

                ' Primärschlüssel erstellen
                MyIndex = New ADOX.Index
                MyIndex.Name = "ID"
                MyIndex.PrimaryKey = True
                MyIndex.Columns.Append("ID", .Columns("ID").Type, .Columns("ID").DefinedSize)
                .Indexes.Append(MyIndex)
            End With
            ' Tabelle dem Katalog hinzufügen
            MyCatalog.Tables.Append(MyStandardwerte)

            ' Tabelle "Daten" erstellen
            With MyDaten
                ' Holds one row per calendar day of the year that CreateData generates.
                .Name = "Daten"
                ' "ID" als AutoInkrement-Spalte erstellen
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    .Name = "ID"
                    .Type = ADOX.DataTypeEnum.adInteger
                    .Properties("AutoIncrement").Value = True
                End With
                ' Spalte "ID" hinzufügen
                MyDaten.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar, 0)
                ' Datum, not ID, becomes the primary key below, so the table cannot hold two rows
                ' for the same date.
                .Columns.Append("Datum", ADOX.DataTypeEnum.adDate)
                .Columns.Append("Wochentag", ADOX.DataTypeEnum.adVarWChar, 50)
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    .Name = "Beginn"
                    .Type = ADOX.DataTypeEnum.adVarWChar
                    .DefinedSize = 5
                    .Properties("Nullable").Value = True
                End With
                MyDaten.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar)
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    .Name = "Ende"
                    .Type = ADOX.DataTypeEnum.adVarWChar
                    .DefinedSize = 5
                    .Properties("Nullable").Value = True
                End With
                MyDaten.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar)
                .Columns.Append("Pause", ADOX.DataTypeEnum.adDouble, 2)
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    .Name = "Korrektur"
                    .Type = ADOX.DataTypeEnum.adDouble
                    .Properties("Nullable").Value = True
                End With
                ' Korrektur and Bemerkung are the nullable value columns here, just like Beginn
                ' and Ende.
                MyDaten.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar)
                ' Funktion is created without an explicit size. CreateData fills it with "-" for
                ' every new day.
                .Columns.Append("Funktion", ADOX.DataTypeEnum.adVarWChar)
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    .Name = "Bemerkung"
                    .Type = ADOX.DataTypeEnum.adLongVarWChar
                    .Properties("Nullable").Value = True
                End With
                MyDaten.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar)
                ' Faktor and Differenz are appended with only a type. CreateData supplies a value
                ' for both on every row it inserts.
                .Columns.Append("Faktor", ADOX.DataTypeEnum.adDouble)
                .Columns.Append("Differenz", ADOX.DataTypeEnum.adDouble)

                ' Primärschlüssel erstellen
                MyIndex = New ADOX.Index
                ' The key on Datum is what SaveTable's generated commands use to find a day's row
                ' when updating or deleting it.
                MyIndex.Name = "Datum"
                MyIndex.PrimaryKey = True
                MyIndex.Columns.Append("Datum", .Columns("Datum").Type, .Columns("Datum").DefinedSize)
                .Indexes.Append(MyIndex)
            End With
            ' Tabelle dem Katalog hinzufügen
            MyCatalog.Tables.Append(MyDaten)

            ' Tabelle "Protokoll" erstellen
            With MyProtokoll
                ' Stores one change per row, with a timestamp in Geändert and Alt/Neu pairs for
                ' the editable Daten columns Beginn, Ende, Pause, Korrektur, Funktion, Bemerkung
                ' and Faktor. Differenz has no pair.
                .Name = "Protokoll"
                ' "ID" als AutoInkrement-Spalte erstellen
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    .Name = "ID"
                    .Type = ADOX.DataTypeEnum.adInteger
                    .Properties("AutoIncrement").Value = True
                End With
                ' Spalte "ID" hinzufügen
                MyProtokoll.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar, 0)
                ' Andere Spalten hinzufügen
                .Columns.Append("Geändert", ADOX.DataTypeEnum.adDate)
                .Columns.Append("Datum", ADOX.DataTypeEnum.adDate)
                .Columns.Append("Wochentag", ADOX.DataTypeEnum.adVarWChar, 50)
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    ' Each Alt/Neu pair uses the same type and nullability as its Daten column, so
                    ' old and new values fit unchanged.
                    .Name = "AltBeginn"
                    .Type = ADOX.DataTypeEnum.adVarWChar
                    .DefinedSize = 5
                    .Properties("Nullable").Value = True
                End With
                MyProtokoll.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar)
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    .Name = "NeuBeginn"
                    .Type = ADOX.DataTypeEnum.adVarWChar
                    .DefinedSize = 5
                    .Properties("Nullable").Value = True
                End With
                MyProtokoll.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar)
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    .Name = "AltEnde"
                    .Type = ADOX.DataTypeEnum.adVarWChar
                    .DefinedSize = 5
                    .Properties("Nullable").Value = True
                End With
                MyProtokoll.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar)
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    .Name = "NeuEnde"
                    .Type = ADOX.DataTypeEnum.adVarWChar
                    .DefinedSize = 5
                    .Properties("Nullable").Value = True
                End With
                MyProtokoll.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar)
                .Columns.Append("AltPause", ADOX.DataTypeEnum.adDouble, 2)
                .Columns.Append("NeuPause", ADOX.DataTypeEnum.adDouble, 2)
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    .Name = "AltKorrektur"
                    .Type = ADOX.DataTypeEnum.adDouble
                    .Properties("Nullable").Value = True
                End With
                MyProtokoll.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar)
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    .Name = "NeuKorrektur"
                    .Type = ADOX.DataTypeEnum.adDouble
                    .Properties("Nullable").Value = True
                End With
                MyProtokoll.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar)
                .Columns.Append("AltFunktion", ADOX.DataTypeEnum.adVarWChar)
                .Columns.Append("NeuFunktion", ADOX.DataTypeEnum.adVarWChar)
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    .Name = "AltBemerkung"
                    .Type = ADOX.DataTypeEnum.adLongVarWChar
                    .Properties("Nullable").Value = True
                End With
                MyProtokoll.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar)
                MyColumn = New ADOX.Column
                With MyColumn
                    .ParentCatalog = MyCatalog
                    .Name = "NeuBemerkung"
                    .Type = ADOX.DataTypeEnum.adLongVarWChar
                    .Properties("Nullable").Value = True
                End With
                MyProtokoll.Columns.Append(MyColumn, ADOX.DataTypeEnum.adVarWChar)
                .Columns.Append("AltFaktor", ADOX.DataTypeEnum.adDouble)
                .Columns.Append("NeuFaktor", ADOX.DataTypeEnum.adDouble)

                ' Primärschlüssel erstellen
                MyIndex = New ADOX.Index
                ' Log entries are keyed by their autoincrement ID, so two entries for the same
                ' date are allowed.
                MyIndex.Name = "ID"
                MyIndex.PrimaryKey = True
                MyIndex.Columns.Append("ID", .Columns("ID").Type, .Columns("ID").DefinedSize)
                .Indexes.Append(MyIndex)
            End With
            ' Tabelle dem Katalog hinzufügen
            MyCatalog.Tables.Append(MyProtokoll)

            ' Closing releases the file, which the later OleDb steps open again through their own
            ' connections.
            MyConnection.Close()

            Return True
        Catch ex As Exception
            If _Debug Then
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
            ' Logged together with the file location; the connection is then closed before
            ' returning False.
            WriteLog(ex.Message, "JET Database.dll", Pfad)
            MyConnection.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Inserts one Daten row per day of _Jahr over a single open connection, reusing one command
    ''' and changing only its three parameter values. Rows are sent one by one without a
    ''' transaction, so a failure part way keeps the days already written. An invalid _Jahr makes
    ''' the Date constructor throw inside the Try, and the method returns False.
    ''' </summary>
    Private Function CreateData() As Boolean
        Dim MyConnection As New OleDb.OleDbConnection
        Dim MyCommand As New OleDb.OleDbCommand

        Dim MyParameter1 As New OleDb.OleDbParameter
        Dim MyParameter2 As New OleDb.OleDbParameter
        Dim MyParameter3 As New OleDb.OleDbParameter
        Dim Datum As Date

        ' Opens the existing file without the encrypt flag.
        MyConnection.ConnectionString = MyDBString(False)

        ' The OLE DB provider binds parameters by position, not by name, so the order of the Add
        ' calls must match the order of the placeholders in the SQL below.
        MyParameter1.ParameterName = "@Datum"
        MyCommand.Parameters.Add(MyParameter1)
        MyParameter2.ParameterName = "@Wochentag"
        MyCommand.Parameters.Add(MyParameter2)
        MyParameter3.ParameterName = "@Faktor"
        MyCommand.Parameters.Add(MyParameter3)

        ' Pause, Funktion, Korrektur and Differenz get the fixed start values 0, "-", 0 and 0.
        ' Beginn, Ende and Bemerkung are left out and stay empty.
        MyCommand.CommandText = "INSERT INTO Daten (Datum, Wochentag, Pause, Funktion, Faktor, Korrektur, Differenz)" _
            & " VALUES (@Datum, @Wochentag,0,'-',@Faktor,0,0)"
        MyCommand.Connection = MyConnection

        Try
            MyConnection.Open()
            ' Tage anlegen
            Datum = New Date(_Jahr, 1, 1)
            ' Starts on 1 January and moves one day at a time until the year changes, so a normal
            ' year gives 365 rows and a leap year gives 366.
            Do While Datum.Year = _Jahr
                MyParameter1.Value = Datum
                ' Turns the English DayOfWeek name into the German weekday text, which is stored
                ' and also compared in the Select below.
                MyParameter2.Value = Functions.Allgemein.TranslateWeekday(Datum.DayOfWeek.ToString)
                ' Only the exact strings "Samstag" and "Sonntag" pick the weekend factors. For
                ' example, a Saturday with Samstagsfaktor 1.5 is stored with Faktor 1.5, while a
                ' Tuesday gets 1. Feiertagsfaktor is not used here.
                Select Case MyParameter2.Value
                    Case "Samstag"
                        MyParameter3.Value = _Stammdaten.Samstagsfaktor
                    Case "Sonntag"
                        MyParameter3.Value = _Stammdaten.Sonntagsfaktor
                    Case Else
                        MyParameter3.Value = 1
                End Select
                ' Fails if the date already exists, because Datum is the table's primary key.
                MyCommand.ExecuteNonQuery()
                Datum = Datum.AddDays(1)
            Loop
            MyConnection.Close()
            Return True
        Catch ex As Exception
            If _Debug Then
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
            WriteLog(ex.Message, "JET Database.dll", Pfad)
            MyConnection.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Inserts one row into Stammdaten from the current _Stammdaten object. Besides CreateDatabase
    ''' it can be called on its own, and each call adds another row with a new ID; nothing here
    ''' checks for an existing row.
    ''' </summary>
    Public Function FillStammdaten() As Boolean
        Dim MyConnection As New OleDb.OleDbConnection
        Dim MyCommand As New OleDb.OleDbCommand()

        Dim StammdatenParameter1 As New OleDb.OleDbParameter
        Dim StammdatenParameter2 As New OleDb.OleDbParameter
        Dim StammdatenParameter3 As New OleDb.OleDbParameter
        Dim StammdatenParameter4 As New OleDb.OleDbParameter
        Dim StammdatenParameter5 As New OleDb.OleDbParameter
        Dim StammdatenParameter6 As New OleDb.OleDbParameter
        Dim StammdatenParameter7 As New OleDb.OleDbParameter
        Dim StammdatenParameter8 As New OleDb.OleDbParameter
        Dim StammdatenParameter9 As New OleDb.OleDbParameter
        Dim StammdatenParameter10 As New OleDb.OleDbParameter
        Dim StammdatenParameter11 As New OleDb.OleDbParameter
        Dim StammdatenParameter12 As New OleDb.OleDbParameter

        MyConnection.ConnectionString = MyDBString(False)

        ' The Add order matches the column list and the placeholders of the INSERT, which is what
        ' counts for the positional OLE DB binding.
        StammdatenParameter1.ParameterName = "@Nachname"
        MyCommand.Parameters.Add(StammdatenParameter1)
        StammdatenParameter2.ParameterName = "@Vorname"
        MyCommand.Parameters.Add(StammdatenParameter2)
        StammdatenParameter3.ParameterName = "@Personalnummer"
        MyCommand.Parameters.Add(StammdatenParameter3)
        StammdatenParameter4.ParameterName = "@Firma"
        MyCommand.Parameters.Add(StammdatenParameter4)
        StammdatenParameter5.ParameterName = "@Abteilung"
        MyCommand.Parameters.Add(StammdatenParameter5)
        StammdatenParameter6.ParameterName = "@Jahr"
        MyCommand.Parameters.Add(StammdatenParameter6)
        StammdatenParameter7.ParameterName = "@Urlaubstage"
        MyCommand.Parameters.Add(StammdatenParameter7)
        StammdatenParameter8.ParameterName = "@Resturlaub"
        MyCommand.Parameters.Add(StammdatenParameter8)
        StammdatenParameter9.ParameterName = "@Überstunden"
        MyCommand.Parameters.Add(StammdatenParameter9)
        StammdatenParameter10.ParameterName = "@Samstagsfaktor"
        MyCommand.Parameters.Add(StammdatenParameter10)
        StammdatenParameter11.ParameterName = "@Sonntagsfaktor"
        MyCommand.Parameters.Add(StammdatenParameter11)
        StammdatenParameter12.ParameterName = "@Feiertagsfaktor"
        MyCommand.Parameters.Add(StammdatenParameter12)

        MyCommand.CommandText = "INSERT INTO Stammdaten" _
            & " (Nachname, Vorname, Personalnummer, Firma, Abteilung, Jahr, Urlaubstage, Resturlaub, Überstunden, Samstagsfaktor, Sonntagsfaktor, Feiertagsfaktor)" _
            & " VALUES (@Nachname, @Vorname, @Personalnummer, @Firma, @Abteilung, @Jahr, @Urlaubstage, @Resturlaub, @Überstunden, @Samstagsfaktor, @Sonntagsfaktor, @Feiertagsfaktor)"
        MyCommand.Connection = MyConnection

        Try
            MyConnection.Open()
            ' The values are read inside the Try, so a missing _Stammdaten is caught and reported
            ' as False.
            StammdatenParameter1.Value = _Stammdaten.Nachname
            StammdatenParameter2.Value = _Stammdaten.Vorname
            StammdatenParameter3.Value = _Stammdaten.Personalnummer
            StammdatenParameter4.Value = _Stammdaten.Firma
            StammdatenParameter5.Value = _Stammdaten.Abteilung
            StammdatenParameter6.Value = _Stammdaten.Jahr
            StammdatenParameter7.Value = _Stammdaten.Urlaubstage
            StammdatenParameter8.Value = _Stammdaten.Resturlaub
            StammdatenParameter9.Value = _Stammdaten.Überstunden
            StammdatenParameter10.Value = _Stammdaten.Samstagsfaktor
            StammdatenParameter11.Value = _Stammdaten.Sonntagsfaktor
            StammdatenParameter12.Value = _Stammdaten.Feiertagsfaktor
            MyCommand.ExecuteNonQuery()
            MyConnection.Close()
            Return True
        Catch ex As Exception
            If _Debug Then
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
            WriteLog(ex.Message, "JET Database.dll", Pfad)
            MyConnection.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Inserts seven Standardwerte rows, Montag through Sonntag, reusing one command and changing
    ''' only the parameter values. Because ID is an autoincrement, the insert order becomes the ID
    ''' order that LoadDatabase sorts by, so Montag comes first.
    ''' </summary>
    Public Function FillStandardwerte() As Boolean
        Dim MyConnection As New OleDb.OleDbConnection
        Dim MyCommand As New OleDb.OleDbCommand()

        Dim Parameter1 As New OleDb.OleDbParameter
        Dim Parameter2 As New OleDb.OleDbParameter
        Dim Parameter3 As New OleDb.OleDbParameter
        Dim Parameter4 As New OleDb.OleDbParameter
        Dim Parameter5 As New OleDb.OleDbParameter
        Dim Parameter6 As New OleDb.OleDbParameter

        MyConnection.ConnectionString = MyDBString(False)

        ' The variable numbers do not follow the binding order; what counts is the Add order
        ' Wochentag, Faktor, Soll, Pause, Beginn, Ende, which matches the INSERT's placeholders.
        Parameter1.ParameterName = "@Wochentag"
        Parameter1.DbType = DbType.String
        MyCommand.Parameters.Add(Parameter1)
        Parameter6.ParameterName = "@Faktor"
        Parameter6.DbType = DbType.Double
        MyCommand.Parameters.Add(Parameter6)
        ' This parameter gets no DbType, so its type is taken from the Sollarbeitszeit value
        ' assigned to it.
        Parameter5.ParameterName = "@Soll"

        MyCommand.Parameters.Add(Parameter5)
        Parameter4.ParameterName = "@Pause"
        Parameter4.DbType = DbType.Double
        MyCommand.Parameters.Add(Parameter4)
        Parameter2.ParameterName = "@Beginn"
        Parameter2.DbType = DbType.String
        MyCommand.Parameters.Add(Parameter2)
        Parameter3.ParameterName = "@Ende"
        Parameter3.DbType = DbType.String
        MyCommand.Parameters.Add(Parameter3)
        ' The parameters were added in the same sequence as the columns listed here.
        MyCommand.CommandText = "INSERT INTO Standardwerte (Wochentag, Faktor, Sollarbeitszeit, Pause, Beginn, Ende) " _
            & " VALUES (@Wochentag, @Faktor, @Soll, @Pause, @Beginn, @Ende)"
        MyCommand.Connection = MyConnection
        Try
            MyConnection.Open()
            ' Montag
            Parameter1.Value = _Standardwerte.Montag.Wochentag
            ' Each weekday block sets all six parameters before running the command, so no value
            ' is carried over from the previous day.
            Parameter6.Value = _Standardwerte.Montag.Faktor
            Parameter2.Value = _Standardwerte.Montag.Beginn
            Parameter3.Value = _Standardwerte.Montag.Ende
            Parameter4.Value = _Standardwerte.Montag.Pause
            Parameter5.Value = _Standardwerte.Montag.Sollarbeitszeit
            MyCommand.ExecuteNonQuery()

            ' Dienstag
            Parameter1.Value = _Standardwerte.Dienstag.Wochentag
            Parameter6.Value = _Standardwerte.Dienstag.Faktor
            Parameter2.Value = _Standardwerte.Dienstag.Beginn
            Parameter3.Value = _Standardwerte.Dienstag.Ende
            Parameter4.Value = _Standardwerte.Dienstag.Pause
            Parameter5.Value = _Standardwerte.Dienstag.Sollarbeitszeit
            MyCommand.ExecuteNonQuery()

            ' Mittwoch
            Parameter1.Value = _Standardwerte.Mittwoch.Wochentag
            Parameter6.Value = _Standardwerte.Mittwoch.Faktor
            Parameter2.Value = _Standardwerte.Mittwoch.Beginn
            Parameter3.Value = _Standardwerte.Mittwoch.Ende
            Parameter4.Value = _Standardwerte.Mittwoch.Pause
            Parameter5.Value = _Standardwerte.Mittwoch.Sollarbeitszeit
            MyCommand.ExecuteNonQuery()

            ' Donnerstag
            Parameter1.Value = _Standardwerte.Donnerstag.Wochentag
            Parameter6.Value = _Standardwerte.Donnerstag.Faktor
            Parameter2.Value = _Standardwerte.Donnerstag.Beginn
            Parameter3.Value = _Standardwerte.Donnerstag.Ende
            Parameter4.Value = _Standardwerte.Donnerstag.Pause
            Parameter5.Value = _Standardwerte.Donnerstag.Sollarbeitszeit
            MyCommand.ExecuteNonQuery()

            ' Freitag
            Parameter1.Value = _Standardwerte.Freitag.Wochentag
            Parameter6.Value = _Standardwerte.Freitag.Faktor
            Parameter2.Value = _Standardwerte.Freitag.Beginn
            Parameter3.Value = _Standardwerte.Freitag.Ende
            Parameter4.Value = _Standardwerte.Freitag.Pause
            Parameter5.Value = _Standardwerte.Freitag.Sollarbeitszeit
            MyCommand.ExecuteNonQuery()

            ' Samstag
            Parameter1.Value = _Standardwerte.Samstag.Wochentag
            Parameter6.Value = _Standardwerte.Samstag.Faktor
            Parameter2.Value = _Standardwerte.Samstag.Beginn
            Parameter3.Value = _Standardwerte.Samstag.Ende
            Parameter4.Value = _Standardwerte.Samstag.Pause
            Parameter5.Value = _Standardwerte.Samstag.Sollarbeitszeit
            MyCommand.ExecuteNonQuery()

            ' Sonntag
            Parameter1.Value = _Standardwerte.Sonntag.Wochentag
            Parameter6.Value = _Standardwerte.Sonntag.Faktor
            Parameter2.Value = _Standardwerte.Sonntag.Beginn
            Parameter3.Value = _Standardwerte.Sonntag.Ende
            Parameter4.Value = _Standardwerte.Sonntag.Pause
            Parameter5.Value = _Standardwerte.Sonntag.Sollarbeitszeit
            ' An exception on any weekday stops the remaining inserts, but the rows already
            ' written stay in the table.
            MyCommand.ExecuteNonQuery()

            MyConnection.Close()
            Return True
        Catch ex As Exception
            If _Debug Then
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
            WriteLog(ex.Message, "JET Database.dll", Pfad)
            MyConnection.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads all four tables into the caller's DataSet, which must already contain tables named
    ''' Stammdaten, Standardwerte, Daten and Protokoll. If the DataSet has unsaved changes, the user
    ''' is asked first; answering No leaves it untouched and still returns True. Otherwise each
    ''' table is cleared and refilled over one connection.
    ''' </summary>
    Public Function LoadDatabase(ByRef Dokument As DataSet) As Boolean
        Dim MyConnection As New OleDb.OleDbConnection
        Dim MyDaten As New OleDb.OleDbDataAdapter
        Dim MyDatenCommand As New OleDb.OleDbCommand
        Dim MyProtokoll As New OleDb.OleDbDataAdapter
        Dim MyProtokollCommand As New OleDb.OleDbCommand
        Dim MyStammdaten As New OleDb.OleDbDataAdapter
        Dim MyStammdatenCommand As New OleDb.OleDbCommand
        Dim MyStandardwerte As New OleDb.OleDbDataAdapter
        Dim MyStandardwerteCommand As New OleDb.OleDbCommand

        ' All four adapters share this connection, so it is opened once for the four Fill calls.
        MyConnection.ConnectionString = MyDBString(False)

        ' Stammdaten
        MyStammdatenCommand.CommandText = "SELECT * FROM Stammdaten ORDER BY ID"
        MyStammdatenCommand.Connection = MyConnection
        MyStammdaten.SelectCommand = MyStammdatenCommand

        ' Standardwerte
        MyStandardwerteCommand.CommandText = "SELECT * FROM Standardwerte ORDER BY ID"
        MyStandardwerteCommand.Connection = MyConnection
        MyStandardwerte.SelectCommand = MyStandardwerteCommand

        ' Daten
        MyDatenCommand.CommandText = "SELECT * FROM Daten ORDER BY Datum"
        ' Daten comes back sorted by date and Protokoll by change time, whatever their IDs are.
        MyDatenCommand.Connection = MyConnection
        MyDaten.SelectCommand = MyDatenCommand

        ' Protokoll
        MyProtokollCommand.CommandText = "SELECT * FROM Protokoll ORDER BY Geändert"
        MyProtokollCommand.Connection = MyConnection
        MyProtokoll.SelectCommand = MyProtokollCommand

        Try
            ' Pending edits would be lost by the clear below, which is why they trigger the
            ' question.
            If Dokument.HasChanges Then
                ' The message box appears whether or not _Debug is set.
                If MsgBox("Wollen Sie die bisher gemachten Änderungen verwerfen?", _
                    MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' Speicher löschen
                    Dokument.Tables("Stammdaten").Clear()
                    ' Clearing first keeps rows from a previous load from mixing with the new
                    ' ones, and it also drops all pending changes in those tables.
                    Dokument.Tables("Standardwerte").Clear()
                    Dokument.Tables("Daten").Clear()
                    Dokument.Tables("Protokoll").Clear()
                    ' Dokument einlesen
                    MyConnection.Open()
                    ' Filled rows arrive unchanged, so a SaveDatabase right after loading finds
                    ' nothing to write.
                    MyStammdaten.Fill(Dokument, "Stammdaten")
                    MyStandardwerte.Fill(Dokument, "Standardwerte")
                    MyDaten.Fill(Dokument, "Daten")
                    MyProtokoll.Fill(Dokument, "Protokoll")
                    MyConnection.Close()
                End If
            Else
                ' Speicher löschen
                Dokument.Tables("Stammdaten").Clear()
                Dokument.Tables("Standardwerte").Clear()
                Dokument.Tables("Daten").Clear()
                Dokument.Tables("Protokoll").Clear()
                ' Dokument einlesen
                MyConnection.Open()
                ' Same load sequence as above, used when there is nothing to discard.
                MyStammdaten.Fill(Dokument, "Stammdaten")
                MyStandardwerte.Fill(Dokument, "Standardwerte")
                MyDaten.Fill(Dokument, "Daten")
                MyProtokoll.Fill(Dokument, "Protokoll")
                MyConnection.Close()
            End If
            ' Also returned when the user answered No and nothing was loaded.
            Return True
        Catch ex As Exception
            If _Debug Then
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
            WriteLog(ex.Message, "JET Database.dll", Pfad)
            MyConnection.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves the four tables one after another through SaveTable. A failed table does not stop the
    ''' following ones, and the result is False if any of them failed.
    ''' </summary>
    Public Function SaveDatabase(ByRef Dokument As DataSet) As Boolean
        Dim RetValue As Boolean = True

        Try
            ' Each SaveTable call uses its own connection, so the tables are not saved as one
            ' unit.
            If Not SaveTable(Dokument, "Stammdaten") Then RetValue = False
            If Not SaveTable(Dokument, "Standardwerte") Then RetValue = False
            If Not SaveTable(Dokument, "Daten") Then RetValue = False
            If Not SaveTable(Dokument, "Protokoll") Then RetValue = False
            Return RetValue
        Catch ex As Exception
            If _Debug Then
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
            WriteLog(ex.Message, "JET Database.dll", Pfad)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes the added, modified and deleted rows of one table back to the file. It uses a command
    ''' builder, which derives INSERT, UPDATE and DELETE statements from a SELECT over the whole
    ''' table and the table's primary key. After a successful update, the in-memory table's changes
    ''' are accepted, so a second call writes nothing.
    ''' </summary>
    Private Function SaveTable(ByRef Dokument As DataSet, ByVal Tabelle As String) As Boolean
        Dim MyConnection As New OleDb.OleDbConnection
        Dim MyAdapter As New OleDb.OleDbDataAdapter
        Dim MyCommand As New OleDb.OleDbCommand
        ' The builder attaches to the adapter here and generates its commands from SelectCommand
        ' when Update runs. Updates and deletes find rows through the primary key: ID for three
        ' tables and Datum for Daten.
        Dim MyCommandBuilder As New OleDb.OleDbCommandBuilder(MyAdapter)
        ' GetChanges returns a separate table holding only the pending rows, or Nothing when there
        ' are none. Any values the database assigns during the update are stored in that copy, not
        ' in Dokument.
        Dim MyChanges As System.Data.DataTable = Dokument.Tables(Tabelle).GetChanges

        MyConnection.ConnectionString = MyDBString(False)
        ' The table name is put directly into the SQL, so it must be one of the four table names.
        MyCommand.CommandText = "SELECT * FROM " & Tabelle
        MyCommand.Connection = MyConnection
        MyAdapter.SelectCommand = MyCommand

        Try
            ' With no pending changes the file is not opened at all, and the call returns True.
            If Not MyChanges Is Nothing Then
                MyConnection.Open()
                ' Opening the connection first lets all generated commands run over the same
                ' connection, which is closed afterwards.
                MyAdapter.Update(MyChanges)
                ' Marks the original rows as saved. This is reached only when Update did not
                ' throw; otherwise Dokument keeps its pending changes for another try.
                Dokument.Tables(Tabelle).AcceptChanges()
                MyConnection.Close()
            End If
            Return True
        Catch DBEx As DBConcurrencyException
            ' A concurrency exception means a generated UPDATE or DELETE affected no row. It is
            ' only shown, not logged, and the method returns False.
            If _Debug Then
                MsgBox(DBEx.Message, MsgBoxStyle.Critical)
            End If
            MyConnection.Close()
            Return False
        Catch ex As Exception
            If _Debug Then
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
            WriteLog(ex.Message, "JET Database.dll", Pfad)
            MyConnection.Close()
            Return False
        End Try
    End Function

End Class
