' Stand-in for ADOX (Microsoft ADO Extensions for DDL and Security) over the Jet engine: a catalog
' creates a Jet document file and appends tables with their columns, types, AutoIncrement,
' nullability and primary key to it (see JetDatei.vb).

Namespace ADOX

    ''' <summary>Die Datentypen, die Jet.vb verwendet.</summary>
    Public Enum DataTypeEnum
        adInteger = 3
        adDouble = 5
        adDate = 7
        adVarWChar = 202
        adLongVarWChar = 203
    End Enum

    Public Class Catalog

        Private _ActiveConnection As ADODB.Connection
        Private _Tables As Tables

        Public Sub New()
            _Tables = New Tables(Me)
        End Sub

        Public Property ActiveConnection() As ADODB.Connection
            Get
                Return _ActiveConnection
            End Get
            Set(ByVal Value As ADODB.Connection)
                _ActiveConnection = Value
            End Set
        End Property

        Public ReadOnly Property Tables() As Tables
            Get
                Return _Tables
            End Get
        End Property

        ''' <summary>Legt die Datei mit dem Kennwort der Verbindungszeichenfolge an.</summary>
        Public Function Create(ByVal ConnectString As String) As Object
            JetDatei.Anlegen(ConnectString)
            ' Returns Nothing and leaves ActiveConnection unset, unlike ADOX, whose Create returns
            ' an open connection to the new file and makes it the active connection.
            Return Nothing
        End Function

    End Class

    Public Class Tables

        Private _Catalog As Catalog

        Friend Sub New(ByVal Catalog As Catalog)
            _Catalog = Catalog
        End Sub

        ''' <summary>Legt die Tabelle in der Datei der aktiven Verbindung an.</summary>
        Public Sub Append(ByVal Item As Table)
            Dim Datei As JetDatei = _Catalog.ActiveConnection.Datei
            If Datei Is Nothing Then Throw New InvalidOperationException("Die Verbindung ist nicht geöffnet.")
            Dim Tabelle As New DataTable(Item.Name)
            For Each Spalte As Column In Item.Columns
                Dim Neu As DataColumn = Tabelle.Columns.Add(Spalte.Name, Typ(Spalte.Type))
                Neu.AllowDBNull = CBool(Spalte.Properties("Nullable").Value)
                If CBool(Spalte.Properties("AutoIncrement").Value) Then
                    Neu.AutoIncrement = True
                    Neu.AutoIncrementSeed = 1
                End If
                If Spalte.Type = DataTypeEnum.adVarWChar And Spalte.DefinedSize > 0 Then Neu.MaxLength = Spalte.DefinedSize
                If Spalte.Type = DataTypeEnum.adDate Then Neu.DateTimeMode = DataSetDateTime.Unspecified
            Next
            ' Only primary-key indexes are applied; any other appended index is dropped here,
            ' unlike ADOX, which creates every appended index in the file.
            For Each Schlüssel As Index In Item.Indexes
                If Schlüssel.PrimaryKey Then
                    Dim Spalten As New List(Of DataColumn)
                    For Each Spalte As Column In Schlüssel.Columns
                        Spalten.Add(Tabelle.Columns(Spalte.Name))
                    Next
                    Tabelle.PrimaryKey = Spalten.ToArray
                End If
            Next
            Datei.Daten.Tables.Add(Tabelle)
            Datei.Geändert = True
        End Sub

        Private Shared Function Typ(ByVal Art As DataTypeEnum) As Type
            Select Case Art
                Case DataTypeEnum.adInteger
                    Return GetType(Integer)
                Case DataTypeEnum.adDouble
                    Return GetType(Double)
                Case DataTypeEnum.adDate
                    Return GetType(Date)
                Case Else
                    Return GetType(String)
            End Select
        End Function

    End Class

    Public Class Table

        Private _Name As String
        Private _Columns As New Columns
        Private _Indexes As New Indexes

        Public Property Name() As String
            Get
                Return _Name
            End Get
            Set(ByVal Value As String)
                _Name = Value
            End Set
        End Property

        Public ReadOnly Property Columns() As Columns
            Get
                Return _Columns
            End Get
        End Property

        Public ReadOnly Property Indexes() As Indexes
            Get
                Return _Indexes
            End Get
        End Property

    End Class

    Public Class Columns
        Inherits List(Of Column)

        Default Public Overloads ReadOnly Property Item(ByVal Name As String) As Column
            Get
                ' A name that is not in the list gives Nothing here, unlike ADOX, which raises an
                ' error for an unknown item.
                Return Find(Function(Spalte) Spalte.Name = Name)
            End Get
        End Property

        ''' <summary>Hängt eine fertige Spalte (dann gelten deren Typ und Größe) oder eine neue Spalte dieses Namens an.</summary>
        Public Overloads Sub Append(ByVal Item As Object, Optional ByVal Type As DataTypeEnum = DataTypeEnum.adVarWChar, Optional ByVal DefinedSize As Integer = 0)
            If TypeOf Item Is Column Then
                Add(Item)
            Else
                Dim Spalte As New Column
                Spalte.Name = Item
                Spalte.Type = Type
                Spalte.DefinedSize = DefinedSize
                Add(Spalte)
            End If
        End Sub

    End Class

    Public Class Column

        Private _Name As String
        Private _Type As DataTypeEnum = DataTypeEnum.adVarWChar
        Private _DefinedSize As Integer
        Private _ParentCatalog As Catalog
        Private _Properties As New Properties

        Public Property Name() As String
            Get
                Return _Name
            End Get
            Set(ByVal Value As String)
                _Name = Value
            End Set
        End Property

        Public Property Type() As DataTypeEnum
            Get
                Return _Type
            End Get
            Set(ByVal Value As DataTypeEnum)
                _Type = Value
            End Set
        End Property

        Public Property DefinedSize() As Integer
            Get
                Return _DefinedSize
            End Get
            Set(ByVal Value As Integer)
                _DefinedSize = Value
            End Set
        End Property

        Public Property ParentCatalog() As Catalog
            Get
                Return _ParentCatalog
            End Get
            Set(ByVal Value As Catalog)
                _ParentCatalog = Value
            End Set
        End Property

        ''' <summary>Die Eigenschaften "AutoIncrement" und "Nullable".</summary>
        Public ReadOnly Property Properties() As Properties
            Get
                Return _Properties
            End Get
        End Property

    End Class

    Public Class Properties
        Inherits Dictionary(Of String, [Property])

        Default Public Overloads ReadOnly Property Item(ByVal Name As String) As [Property]
            Get
                ' An unknown name is added as an empty property on first access, so AutoIncrement
                ' and Nullable can be set without ParentCatalog; ADOX raises an error for an
                ' unknown property and needs ParentCatalog set before provider properties are
                ' used.
                If Not ContainsKey(Name) Then Add(Name, New [Property])
                Return MyBase.Item(Name)
            End Get
        End Property

    End Class

    Public Class [Property]

        Private _Value As Object

        Public Property Value() As Object
            Get
                Return _Value
            End Get
            Set(ByVal Value As Object)
                _Value = Value
            End Set
        End Property

    End Class

    Public Class Index

        Private _Name As String
        Private _PrimaryKey As Boolean
        Private _Columns As New Columns

        Public Property Name() As String
            Get
                Return _Name
            End Get
            Set(ByVal Value As String)
                _Name = Value
            End Set
        End Property

        Public Property PrimaryKey() As Boolean
            Get
                Return _PrimaryKey
            End Get
            Set(ByVal Value As Boolean)
                _PrimaryKey = Value
            End Set
        End Property

        Public ReadOnly Property Columns() As Columns
            Get
                Return _Columns
            End Get
        End Property

    End Class

    Public Class Indexes
        Inherits List(Of Index)

        Public Sub Append(ByVal Item As Index)
            Add(Item)
        End Sub

    End Class

End Namespace
