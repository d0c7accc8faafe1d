' Stand-in for System.Data.OleDb with the Jet provider (Microsoft.Jet.OLEDB.4.0): connection,
' INSERT command with positional parameters, data adapter with Fill and Update and the command
' builder, working on a Jet document file (see JetDatei.vb). A global namespace OleDb is found
' before System.Data.OleDb, so the callers bind to these classes.

Imports System.Globalization
Imports System.Text.RegularExpressions

Namespace OleDb

    Public Class OleDbConnection

        Private _ConnectionString As String
        Private _Datei As JetDatei

        Public Property ConnectionString() As String
            Get
                Return _ConnectionString
            End Get
            Set(ByVal Value As String)
                _ConnectionString = Value
            End Set
        End Property

        Public Sub Open()
            _Datei = JetDatei.Öffnen(_ConnectionString)
        End Sub

        ''' <summary>Schreibt die Änderungen in die Datei; eine geschlossene Verbindung bleibt unverändert.</summary>
        Public Sub Close()
            ' Changes reach the file only here, unlike OLE DB with Jet, where each executed
            ' command or Update is written at once.
            If _Datei IsNot Nothing Then _Datei.Schließen()
            _Datei = Nothing
        End Sub

        Friend ReadOnly Property Datei() As JetDatei
            Get
                If _Datei Is Nothing Then Throw New InvalidOperationException("Die Verbindung ist nicht geöffnet.")
                Return _Datei
            End Get
        End Property

    End Class

    Public Class OleDbParameter

        Private _ParameterName As String
        Private _DbType As DbType
        Private _Value As Object

        Public Property ParameterName() As String
            Get
                Return _ParameterName
            End Get
            Set(ByVal Value As String)
                _ParameterName = Value
            End Set
        End Property

        Public Property DbType() As DbType
            Get
                Return _DbType
            End Get
            Set(ByVal Value As DbType)
                _DbType = Value
            End Set
        End Property

        Public Property Value() As Object
            Get
                Return _Value
            End Get
            Set(ByVal Value As Object)
                _Value = Value
            End Set
        End Property

    End Class

    Public Class OleDbCommand

        Private _CommandText As String
        Private _Connection As OleDbConnection
        Private _Parameters As New List(Of OleDbParameter)

        Public Property CommandText() As String
            Get
                Return _CommandText
            End Get
            Set(ByVal Value As String)
                _CommandText = Value
            End Set
        End Property

        Public Property Connection() As OleDbConnection
            Get
                Return _Connection
            End Get
            Set(ByVal Value As OleDbConnection)
                _Connection = Value
            End Set
        End Property

        Public ReadOnly Property Parameters() As List(Of OleDbParameter)
            Get
                Return _Parameters
            End Get
        End Property

        ''' <summary>
        ''' Führt "INSERT INTO Tabelle (Spalten) VALUES (Werte)" aus. Werte sind Zahlen, Texte in
        ''' '...' oder Parameter (@Name oder ?), die wie bei OLE DB nach ihrer Stellung gebunden werden.
        ''' </summary>
        Public Function ExecuteNonQuery() As Integer
            ' Only this INSERT form is accepted and any other statement throws, unlike OLE DB,
            ' which also runs UPDATE, DELETE and other SQL.
            Dim Treffer As Match = Regex.Match(_CommandText, "^\s*INSERT\s+INTO\s+(\w+)\s*\(([^)]*)\)\s*VALUES\s*\((.*)\)\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not Treffer.Success Then Throw New InvalidOperationException("Die SQL-Anweisung wird nicht unterstützt: " & _CommandText)
            Dim Datei As JetDatei = _Connection.Datei
            Dim Tabelle As DataTable = Datei.Tabelle(Treffer.Groups(1).Value)
            Dim Spalten() As String = Treffer.Groups(2).Value.Split(","c)
            Dim Werte() As String = Regex.Split(Treffer.Groups(3).Value, ",(?=(?:[^']*'[^']*')*[^']*$)")
            If Spalten.Length <> Werte.Length Then Throw New InvalidOperationException("Die Anzahl der Spalten und Werte stimmt nicht überein.")
            Dim Zeile As DataRow = Tabelle.NewRow
            Dim Nummer As Integer = 0
            For i As Integer = 0 To Spalten.Length - 1
                Dim Wert As String = Werte(i).Trim
                If Wert.StartsWith("@") Or Wert = "?" Then
                    If Nummer >= _Parameters.Count Then Throw New InvalidOperationException("Für mindestens einen erforderlichen Parameter wurde kein Wert angegeben.")
                    Zeile(Spalten(i).Trim) = If(_Parameters(Nummer).Value, DBNull.Value)
                    Nummer += 1
                ElseIf Wert.StartsWith("'") Then
                    Zeile(Spalten(i).Trim) = Wert.Substring(1, Wert.Length - 2).Replace("''", "'")
                Else
                    ' Unquoted literals are always read as Double, so NULL or a date literal
                    ' throws here, unlike Jet SQL.
                    Zeile(Spalten(i).Trim) = Double.Parse(Wert, CultureInfo.InvariantCulture)
                End If
            Next
            Tabelle.Rows.Add(Zeile)
            Datei.Geändert = True
            Return 1
        End Function

        ''' <summary>Liest "SELECT * FROM Tabelle [ORDER BY Spalte]" und gibt den Tabellennamen zurück.</summary>
        Friend Function Abfrage(ByRef Sortierung As String) As String
            Dim Treffer As Match = Regex.Match(_CommandText, "^\s*SELECT\s+\*\s+FROM\s+(\w+)(?:\s+ORDER\s+BY\s+(\w+))?\s*$", RegexOptions.IgnoreCase)
            If Not Treffer.Success Then Throw New InvalidOperationException("Die SQL-Anweisung wird nicht unterstützt: " & _CommandText)
            Sortierung = Treffer.Groups(2).Value
            Return Treffer.Groups(1).Value
        End Function

    End Class

    Public Class OleDbDataAdapter

        Private _SelectCommand As OleDbCommand
        Friend CommandBuilder As OleDbCommandBuilder

        Public Property SelectCommand() As OleDbCommand
            Get
                Return _SelectCommand
            End Get
            Set(ByVal Value As OleDbCommand)
                _SelectCommand = Value
            End Set
        End Property

        ''' <summary>Lädt die Zeilen der Abfrage in die Tabelle Ziel des DataSets (Spalten nach Namen) und gibt ihre Anzahl zurück.</summary>
        Public Function Fill(ByVal DataSet As DataSet, ByVal Ziel As String) As Integer
            Dim Sortierung As String = ""
            Dim Quelle As DataTable = _SelectCommand.Connection.Datei.Tabelle(_SelectCommand.Abfrage(Sortierung))
            ' The target table must already exist in the DataSet; a missing one ends in an
            ' exception here, unlike OleDbDataAdapter.Fill, which creates the table and its
            ' columns.
            Dim Tabelle As DataTable = DataSet.Tables(Ziel)
            Dim Zeilen() As DataRow = Quelle.Select("", Sortierung)
            Tabelle.BeginLoadData()
            For Each Zeile As DataRow In Zeilen
                Dim Werte(Tabelle.Columns.Count - 1) As Object
                For Each Spalte As DataColumn In Tabelle.Columns
                    If Quelle.Columns.Contains(Spalte.ColumnName) Then Werte(Spalte.Ordinal) = Zeile(Spalte.ColumnName)
                Next
                Tabelle.LoadDataRow(Werte, True)
            Next
            Tabelle.EndLoadData()
            Return Zeilen.Length
        End Function

        ''' <summary>
        ''' Schreibt neue, geänderte und gelöschte Zeilen über den Primärschlüssel der Tabelle in die
        ''' Datei, wie es die Befehle des OleDbCommandBuilder tun. Fehlt eine zu ändernde oder zu
        ''' löschende Zeile, folgt eine DBConcurrencyException.
        ''' </summary>
        Public Function Update(ByVal DataTable As DataTable) As Integer
            If CommandBuilder Is Nothing Then Throw New InvalidOperationException("Update erfordert einen OleDbCommandBuilder.")
            Dim Datei As JetDatei = _SelectCommand.Connection.Datei
            Dim Tabelle As DataTable = Datei.Tabelle(_SelectCommand.Abfrage(""))
            Dim Anzahl As Integer = 0
            For Each Zeile As DataRow In DataTable.Rows
                Dim Ziel As DataRow = Nothing
                If Zeile.RowState = DataRowState.Modified Or Zeile.RowState = DataRowState.Deleted Then
                    Dim Schlüssel(Tabelle.PrimaryKey.Length - 1) As Object
                    For i As Integer = 0 To Schlüssel.Length - 1
                        Schlüssel(i) = Zeile(Tabelle.PrimaryKey(i).ColumnName, DataRowVersion.Original)
                    Next
                    ' Rows are matched by primary key alone, while the OleDbCommandBuilder
                    ' commands also compare the original values of the other columns.
                    Ziel = Tabelle.Rows.Find(Schlüssel)
                    If Ziel Is Nothing Then
                        Throw New DBConcurrencyException("Parallelitätsverletzung: Die zu ändernde oder zu löschende Zeile ist nicht mehr vorhanden.", Nothing, New DataRow() {Zeile})
                    End If
                End If
                Select Case Zeile.RowState
                    Case DataRowState.Added
                        Ziel = Tabelle.NewRow
                        Übernehmen(Zeile, Ziel)
                        Tabelle.Rows.Add(Ziel)
                    Case DataRowState.Modified
                        Übernehmen(Zeile, Ziel)
                    Case DataRowState.Deleted
                        Ziel.Delete()
                    Case Else
                        Continue For
                End Select
                Datei.Geändert = True
                Anzahl += 1
            Next
            ' The rows of the passed table keep their RowState, unlike DbDataAdapter.Update, which
            ' accepts the changes of each updated row.
            Return Anzahl
        End Function

        ''' <summary>Überträgt die Werte gleichnamiger Spalten, ohne AutoIncrement-Spalten.</summary>
        Private Shared Sub Übernehmen(ByVal Quelle As DataRow, ByVal Ziel As DataRow)
            For Each Spalte As DataColumn In Ziel.Table.Columns
                If Not Spalte.AutoIncrement And Quelle.Table.Columns.Contains(Spalte.ColumnName) Then
                    Ziel(Spalte) = Quelle(Spalte.ColumnName)
                End If
            Next
        End Sub

    End Class

    Public Class OleDbCommandBuilder

        ''' <summary>Verbindet sich mit dem Adapter, dessen Update dann die Befehle aus der Abfrage ableitet.</summary>
        Public Sub New(ByVal Adapter As OleDbDataAdapter)
            Adapter.CommandBuilder = Me
        End Sub

    End Class

End Namespace
