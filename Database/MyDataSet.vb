' Holds a fixed set of seven in-memory tables (Daten, Stammdaten, Standardwerte, Protokoll,
' Optionen, Reportdaten and Fehlerprotokoll) as one DataSet, and exposes each through a typed
' field and property. InitClass builds the schema when the set is created. InitVars rebinds the
' cached fields by table name whenever tables may have been swapped: after deserialization,
' cloning, XML reading or the removal of a table. The XML and binary paths wrap plain tables in
' the typed table classes and then merge, so that the typed fields end up pointing at live tables.
' The nested DatenDataTable follows the same pattern one level down: it caches its DataColumn
' objects, and its InitVars must run after the columns exist.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MyDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class MyDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached references to the tables held in MyBase.Tables, so the typed properties avoid a
    ''' lookup by name. Any code that replaces tables must call InitVars afterwards, or these fields
    ''' keep pointing at detached tables.
    ''' </summary>
    Private tableDaten As DatenDataTable
    
    Private tableStammdaten As StammdatenDataTable
    
    Private tableStandardwerte As StandardwerteDataTable
    
    Private tableProtokoll As ProtokollDataTable
    
    Private tableOptionen As OptionenDataTable
    
    Private tableReportdaten As ReportdatenDataTable
    
    Private tableFehlerprotokoll As FehlerprotokollDataTable
    
    ''' <summary>
    ''' Returned by the overridden SchemaSerializationMode property. IncludeSchema makes the
    ''' deserialization paths rebuild the schema from the embedded XML schema rather than trusting
    ''' the fixed schema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' InitClass runs between BeginInit and EndInit, so the tables are added as one
        ' initialization batch before the handlers below are attached.
        Me.BeginInit
        Me.InitClass
        ' The same handler watches both collections. SchemaChanged only reacts to removals, which
        ' is when a cached table field could go stale.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false asks the base not to construct the schema itself, because this constructor
        ' decides below how the schema is rebuilt.
        MyBase.New(info, context, false)
        ' On the binary path the typed tables are restored by their own serialization
        ' constructors, which call their own InitVars. InitVars(false) therefore only rebinds the
        ' table fields here and skips the per-table column rebinding.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema arrives as an XML schema string under the key "XmlSchema". Every non-binary
        ' path below parses it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' In IncludeSchema mode the schema is first loaded into a plain DataSet. Each table found
        ' there by its expected name is replaced by a typed table carrying the same table-level
        ' settings. A name missing from the schema is skipped, and its field stays Nothing after
        ' InitVars.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Daten")) Is Nothing) Then
                MyBase.Tables.Add(New DatenDataTable(ds.Tables("Daten")))
            End If
            If (Not (ds.Tables("Stammdaten")) Is Nothing) Then
                MyBase.Tables.Add(New StammdatenDataTable(ds.Tables("Stammdaten")))
            End If
            If (Not (ds.Tables("Standardwerte")) Is Nothing) Then
                MyBase.Tables.Add(New StandardwerteDataTable(ds.Tables("Standardwerte")))
            End If
            If (Not (ds.Tables("Protokoll")) Is Nothing) Then
                MyBase.Tables.Add(New ProtokollDataTable(ds.Tables("Protokoll")))
            End If
            If (Not (ds.Tables("Optionen")) Is Nothing) Then
                MyBase.Tables.Add(New OptionenDataTable(ds.Tables("Optionen")))
            End If
            If (Not (ds.Tables("Reportdaten")) Is Nothing) Then
                MyBase.Tables.Add(New ReportdatenDataTable(ds.Tables("Reportdaten")))
            End If
            If (Not (ds.Tables("Fehlerprotokoll")) Is Nothing) Then
                MyBase.Tables.Add(New FehlerprotokollDataTable(ds.Tables("Fehlerprotokoll")))
            End If
            ' The set-level settings are copied from the parsed schema before merging, so the
            ' merge runs under the incoming EnforceConstraints and CaseSensitive values.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed tables added above have no columns yet; MissingSchemaAction.Add makes the
            ' merge create them from ds. Only after that can InitVars bind the column fields of
            ' each table.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' In the other mode the schema is read straight into this set, and none of the typed
            ' wrapping above takes place.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' The row data is loaded only now, after the schema exists, so that the rows have columns
        ' to fill.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Daten() As DatenDataTable
        Get
            Return Me.tableDaten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stammdaten() As StammdatenDataTable
        Get
            Return Me.tableStammdaten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Standardwerte() As StandardwerteDataTable
        Get
            Return Me.tableStandardwerte
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Protokoll() As ProtokollDataTable
        Get
            Return Me.tableProtokoll
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Optionen() As OptionenDataTable
        Get
            Return Me.tableOptionen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Reportdaten() As ReportdatenDataTable
        Get
            Return Me.tableReportdaten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fehlerprotokoll() As FehlerprotokollDataTable
        Get
            Return Me.tableFehlerprotokoll
        End Get
    End Property
    
    ''' <summary>
    ''' Read by the deserialization and XML read paths through DetermineSchemaSerializationMode, and
    ''' carried over to clones.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone copies the schema into a new MyDataSet. InitVars then points the clone's
        ' cached table fields, and each table's column fields, at the tables it now holds.
        Dim cln As MyDataSet = CType(MyBase.Clone,MyDataSet)
        cln.InitVars
        ' Copied explicitly because the mode lives in a private field that the base clone has no
        ' knowledge of.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Mirrors the IncludeSchema path of the deserialization constructor. The difference is
        ' that ds.ReadXml loads both the schema and the rows from the reader, so the Merge below
        ' brings the data in as well.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties this set first; otherwise the typed tables added next would collide by
            ' name with the tables that InitClass created.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Daten")) Is Nothing) Then
                MyBase.Tables.Add(New DatenDataTable(ds.Tables("Daten")))
            End If
            If (Not (ds.Tables("Stammdaten")) Is Nothing) Then
                MyBase.Tables.Add(New StammdatenDataTable(ds.Tables("Stammdaten")))
            End If
            If (Not (ds.Tables("Standardwerte")) Is Nothing) Then
                MyBase.Tables.Add(New StandardwerteDataTable(ds.Tables("Standardwerte")))
            End If
            If (Not (ds.Tables("Protokoll")) Is Nothing) Then
                MyBase.Tables.Add(New ProtokollDataTable(ds.Tables("Protokoll")))
            End If
            If (Not (ds.Tables("Optionen")) Is Nothing) Then
                MyBase.Tables.Add(New OptionenDataTable(ds.Tables("Optionen")))
            End If
            If (Not (ds.Tables("Reportdaten")) Is Nothing) Then
                MyBase.Tables.Add(New ReportdatenDataTable(ds.Tables("Reportdaten")))
            End If
            If (Not (ds.Tables("Fehlerprotokoll")) Is Nothing) Then
                MyBase.Tables.Add(New FehlerprotokollDataTable(ds.Tables("Fehlerprotokoll")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' The reader is consumed straight into the existing schema. InitVars then rebinds the
            ' fields in case reading altered the table collection.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes the schema to memory and rewinds to position 0 before parsing it back, because
        ' XmlSchema.Read starts at the stream's current position and would otherwise see nothing.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A missing name yields Nothing from the collection, so the field becomes Nothing rather
        ' than the call throwing. The CType cast fails if a table with this name exists but is not
        ' of the typed class.
        Me.tableDaten = CType(MyBase.Tables("Daten"),DatenDataTable)
        ' When initTable is False, only the table references are refreshed, for tables whose
        ' columns are already bound.
        If (initTable = true) Then
            If (Not (Me.tableDaten) Is Nothing) Then
                Me.tableDaten.InitVars
            End If
        End If
        Me.tableStammdaten = CType(MyBase.Tables("Stammdaten"),StammdatenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStammdaten) Is Nothing) Then
                Me.tableStammdaten.InitVars
            End If
        End If
        Me.tableStandardwerte = CType(MyBase.Tables("Standardwerte"),StandardwerteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStandardwerte) Is Nothing) Then
                Me.tableStandardwerte.InitVars
            End If
        End If
        Me.tableProtokoll = CType(MyBase.Tables("Protokoll"),ProtokollDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProtokoll) Is Nothing) Then
                Me.tableProtokoll.InitVars
            End If
        End If
        Me.tableOptionen = CType(MyBase.Tables("Optionen"),OptionenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOptionen) Is Nothing) Then
                Me.tableOptionen.InitVars
            End If
        End If
        Me.tableReportdaten = CType(MyBase.Tables("Reportdaten"),ReportdatenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReportdaten) Is Nothing) Then
                Me.tableReportdaten.InitVars
            End If
        End If
        Me.tableFehlerprotokoll = CType(MyBase.Tables("Fehlerprotokoll"),FehlerprotokollDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFehlerprotokoll) Is Nothing) Then
                Me.tableFehlerprotokoll.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' Sets the identity used in the XML form: the data set name and the namespace written into
        ' schemas and documents.
        Me.DataSetName = "MyDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MyDataSet.xsd"
        ' Constraints are enforced from the start, so the ID uniqueness in Daten applies to every
        ' row added.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The tables are created and added in a fixed order, so Tables(0) is Daten and Tables(6)
        ' is Fehlerprotokoll for a freshly built set.
        Me.tableDaten = New DatenDataTable()
        MyBase.Tables.Add(Me.tableDaten)
        Me.tableStammdaten = New StammdatenDataTable()
        MyBase.Tables.Add(Me.tableStammdaten)
        Me.tableStandardwerte = New StandardwerteDataTable()
        MyBase.Tables.Add(Me.tableStandardwerte)
        Me.tableProtokoll = New ProtokollDataTable()
        MyBase.Tables.Add(Me.tableProtokoll)
        Me.tableOptionen = New OptionenDataTable()
        MyBase.Tables.Add(Me.tableOptionen)
        Me.tableReportdaten = New ReportdatenDataTable()
        MyBase.Tables.Add(Me.tableReportdaten)
        Me.tableFehlerprotokoll = New FehlerprotokollDataTable()
        MyBase.Tables.Add(Me.tableFehlerprotokoll)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDaten() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStammdaten() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStandardwerte() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProtokoll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOptionen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReportdaten() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFehlerprotokoll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Additions need no action, because every path that adds tables calls InitVars itself. A
        ' removal would leave a field pointing at a detached table, so InitVars clears it to
        ' Nothing.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Builds a throwaway instance only to read its namespace and schema. The returned complex
        ' type is a sequence holding one xs:any restricted to that namespace.
        Dim ds As MyDataSet = New MyDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The schema set may already hold a schema for this namespace, for example when the method
        ' runs more than once for one set. The byte comparison below avoids adding a duplicate.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds this set's schema bytes once. s2 is cleared with SetLength(0) and
                ' refilled for each candidate, so it never holds leftovers from an earlier one.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Only candidates of the same length are walked. For two 3-byte streams that
                    ' agree, the loop reads three pairs, leaves s1.Position at 3, and the type is
                    ' returned without changing xs.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop body is empty; all the work happens in the condition, where
                        ' each ReadByte call advances both streams by one byte.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The streams are closed in Finally so that they are released even on an early
                ' return or an exception during Write.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no match is found, or when xs has no schema for the target namespace at
        ' all.
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DatenDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached DataColumn references bound by InitClass on creation and by InitVars after any
        ''' schema rebuild; the Column properties below return them.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnWochentag As Global.System.Data.DataColumn
        
        Private columnBeginn As Global.System.Data.DataColumn
        
        Private columnEnde As Global.System.Data.DataColumn
        
        Private columnKorrektur As Global.System.Data.DataColumn
        
        Private columnFunktion As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        Private columnPause As Global.System.Data.DataColumn
        
        Private columnFaktor As Global.System.Data.DataColumn
        
        Private columnDifferenz As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass, and MyDataSet.InitVars depends on it: that method
            ' finds this table by the name "Daten".
            Me.TableName = "Daten"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the owning set's, so that by default
            ' the table goes on inheriting from whatever set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, that is, by culture name rather than by
            ' object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores the columns from the serialized data; InitVars then binds the
            ' cached fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WochentagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWochentag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BeginnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeginn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KorrekturColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorrektur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FunktionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunktion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PauseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPause
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaktorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaktor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DifferenzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDifferenz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same as Rows.Count, exposed on the typed table; an empty table yields 0.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DatenRow
            Get
                ' Rows(index) throws for an index outside 0 to Count - 1. The cast succeeds
                ' because NewRowFromBuilder makes every row a DatenRow.
                Return CType(Me.Rows(index),DatenRow)
            End Get
        End Property
        
        Public Event DatenRowChanging As DatenRowChangeEventHandler
        
        Public Event DatenRowChanged As DatenRowChangeEventHandler
        
        Public Event DatenRowDeleting As DatenRowChangeEventHandler
        
        Public Event DatenRowDeleted As DatenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDatenRow(ByVal row As DatenRow)
            ' Rows.Add throws if the row already belongs to a table, or if its ID breaks the
            ' primary-key constraint.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDatenRow(ByVal Datum As Date, ByVal Wochentag As String, ByVal Beginn As String, ByVal Ende As String, ByVal Korrektur As Double, ByVal Funktion As String, ByVal Bemerkung As String, ByVal Pause As Double, ByVal Faktor As Double, ByVal Differenz As Double) As DatenRow
            Dim rowDatenRow As DatenRow = CType(Me.NewRow,DatenRow)
            ' The order must match the column order in InitClass: ID first, then Datum through
            ' Differenz, 11 slots in all. Nothing in the ID slot leaves the auto-increment value
            ' in place, so with the default seed 0 and step 1 the first row gets ID 0 and the next
            ' gets 1.
            Dim columnValuesArray() As Object = New Object() {Nothing, Datum, Wochentag, Beginn, Ende, Korrektur, Funktion, Bemerkung, Pause, Faktor, Differenz}
            rowDatenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatenRow)
            Return rowDatenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Short) As DatenRow
            ' Rows.Find searches the primary key, which is the ID column set up as primary key in
            ' InitClass. It returns Nothing when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {ID}),DatenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the underlying rows as plain objects; callers cast each item to DatenRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone builds its copy through CreateInstance, so the cast to DatenDataTable
            ' holds. InitVars then binds the clone's own column objects rather than this table's.
            Dim cln As DatenDataTable = CType(MyBase.Clone,DatenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class uses this to create copies of the right type during Clone and Copy.
            Return New DatenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Each lookup returns Nothing for a missing column name, so a schema without, for
            ' example, "Pause" leaves columnPause as Nothing instead of failing here.
            Me.columnID = MyBase.Columns("ID")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnWochentag = MyBase.Columns("Wochentag")
            Me.columnBeginn = MyBase.Columns("Beginn")
            Me.columnEnde = MyBase.Columns("Ende")
            Me.columnKorrektur = MyBase.Columns("Korrektur")
            Me.columnFunktion = MyBase.Columns("Funktion")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnPause = MyBase.Columns("Pause")
            Me.columnFaktor = MyBase.Columns("Faktor")
            Me.columnDifferenz = MyBase.Columns("Differenz")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnWochentag = New Global.System.Data.DataColumn("Wochentag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWochentag)
            Me.columnBeginn = New Global.System.Data.DataColumn("Beginn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeginn)
            Me.columnEnde = New Global.System.Data.DataColumn("Ende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnde)
            Me.columnKorrektur = New Global.System.Data.DataColumn("Korrektur", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorrektur)
            Me.columnFunktion = New Global.System.Data.DataColumn("Funktion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunktion)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnPause = New Global.System.Data.DataColumn("Pause", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPause)
            Me.columnFaktor = New Global.System.Data.DataColumn("Faktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaktor)
            Me.columnDifferenz = New Global.System.Data.DataColumn("Differenz", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDifferenz)
            ' The final True makes this unique constraint the primary key on ID, which FindByID
            ' relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' AutoIncrement fills ID when a row is added without one. AllowDBNull false means an
            ' ID is always required, and Unique restates the constraint above on the column
            ' itself.
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDatenRow() As DatenRow
            ' NewRow goes through NewRowFromBuilder, so the cast to DatenRow always holds. The new
            ' row is detached until AddDatenRow or Rows.Add is called.
            Return CType(Me.NewRow,DatenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override makes every row this table creates a DatenRow, which is what the casts
            ' in Item, FindByID and NewDatenRow depend on.
            Return New DatenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base the element type to use when it builds typed row arrays, for example
            ' from Select.
            Return GetType(DatenRow)
        End Function
        
    End Class
    
End Class
