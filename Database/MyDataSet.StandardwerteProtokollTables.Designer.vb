Option Strict Off
Option Explicit On

Partial Public Class MyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StandardwerteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event StandardwerteRowChanging As StandardwerteRowChangeEventHandler
        
        Public Event StandardwerteRowChanged As StandardwerteRowChangeEventHandler
        
        Public Event StandardwerteRowDeleting As StandardwerteRowChangeEventHandler
        
        Public Event StandardwerteRowDeleted As StandardwerteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddStandardwerteRow(ByVal row As StandardwerteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddStandardwerteRow(ByVal Wochentag As String, ByVal Sollarbeitszeit As Double, ByVal Pause As Double, ByVal Beginn As String, ByVal Ende As String, ByVal Faktor As Double) As StandardwerteRow
            Dim rowStandardwerteRow As StandardwerteRow = CType(Me.NewRow,StandardwerteRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Wochentag, Sollarbeitszeit, Pause, Beginn, Ende, Faktor}
            rowStandardwerteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStandardwerteRow)
            Return rowStandardwerteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Short) As StandardwerteRow
            Return CType(Me.Rows.Find(New Object() {ID}),StandardwerteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StandardwerteDataTable = CType(MyBase.Clone,StandardwerteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StandardwerteDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnWochentag = MyBase.Columns("Wochentag")
            Me.columnSollarbeitszeit = MyBase.Columns("Sollarbeitszeit")
            Me.columnPause = MyBase.Columns("Pause")
            Me.columnBeginn = MyBase.Columns("Beginn")
            Me.columnEnde = MyBase.Columns("Ende")
            Me.columnFaktor = MyBase.Columns("Faktor")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnWochentag = New Global.System.Data.DataColumn("Wochentag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWochentag)
            Me.columnSollarbeitszeit = New Global.System.Data.DataColumn("Sollarbeitszeit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSollarbeitszeit)
            Me.columnPause = New Global.System.Data.DataColumn("Pause", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPause)
            Me.columnBeginn = New Global.System.Data.DataColumn("Beginn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeginn)
            Me.columnEnde = New Global.System.Data.DataColumn("Ende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnde)
            Me.columnFaktor = New Global.System.Data.DataColumn("Faktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaktor)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewStandardwerteRow() As StandardwerteRow
            Return CType(Me.NewRow,StandardwerteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StandardwerteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StandardwerteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.StandardwerteRowChangedEvent) Is Nothing) Then
                RaiseEvent StandardwerteRowChanged(Me, New StandardwerteRowChangeEvent(CType(e.Row,StandardwerteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.StandardwerteRowChangingEvent) Is Nothing) Then
                RaiseEvent StandardwerteRowChanging(Me, New StandardwerteRowChangeEvent(CType(e.Row,StandardwerteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.StandardwerteRowDeletedEvent) Is Nothing) Then
                RaiseEvent StandardwerteRowDeleted(Me, New StandardwerteRowChangeEvent(CType(e.Row,StandardwerteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.StandardwerteRowDeletingEvent) Is Nothing) Then
                RaiseEvent StandardwerteRowDeleting(Me, New StandardwerteRowChangeEvent(CType(e.Row,StandardwerteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveStandardwerteRow(ByVal row As StandardwerteRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As MyDataSet = New MyDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "StandardwerteDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ProtokollDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnGeändert As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnWochentag As Global.System.Data.DataColumn
        
        Private columnAltBeginn As Global.System.Data.DataColumn
        
        Private columnNeuBeginn As Global.System.Data.DataColumn
        
        Private columnAltEnde As Global.System.Data.DataColumn
        
        Private columnNeuEnde As Global.System.Data.DataColumn
        
        Private columnAltKorrektur As Global.System.Data.DataColumn
        
        Private columnNeuKorrektur As Global.System.Data.DataColumn
        
        Private columnAltFunktion As Global.System.Data.DataColumn
        
        Private columnNeuFunktion As Global.System.Data.DataColumn
        
        Private columnAltBemerkung As Global.System.Data.DataColumn
        
        Private columnNeuBemerkung As Global.System.Data.DataColumn
        
        Private columnAltPause As Global.System.Data.DataColumn
        
        Private columnNeuPause As Global.System.Data.DataColumn
        
        Private columnAltFaktor As Global.System.Data.DataColumn
        
        Private columnNeuFaktor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Protokoll"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
        Public ReadOnly Property GeändertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeändert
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
        Public ReadOnly Property AltBeginnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltBeginn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NeuBeginnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeuBeginn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltEndeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltEnde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NeuEndeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeuEnde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltKorrekturColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltKorrektur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NeuKorrekturColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeuKorrektur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltFunktionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltFunktion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NeuFunktionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeuFunktion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltBemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltBemerkung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NeuBemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeuBemerkung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltPauseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltPause
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NeuPauseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeuPause
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltFaktorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltFaktor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NeuFaktorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeuFaktor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProtokollRow
            Get
                Return CType(Me.Rows(index),ProtokollRow)
            End Get
        End Property
        
        Public Event ProtokollRowChanging As ProtokollRowChangeEventHandler
        
        Public Event ProtokollRowChanged As ProtokollRowChangeEventHandler
        
        Public Event ProtokollRowDeleting As ProtokollRowChangeEventHandler
        
        Public Event ProtokollRowDeleted As ProtokollRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProtokollRow(ByVal row As ProtokollRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProtokollRow(ByVal Geändert As Date, ByVal Datum As Date, ByVal Wochentag As String, ByVal AltBeginn As String, ByVal NeuBeginn As String, ByVal AltEnde As String, ByVal NeuEnde As String, ByVal AltKorrektur As String, ByVal NeuKorrektur As String, ByVal AltFunktion As String, ByVal NeuFunktion As String, ByVal AltBemerkung As String, ByVal NeuBemerkung As String, ByVal AltPause As String, ByVal NeuPause As String, ByVal AltFaktor As String, ByVal NeuFaktor As String) As ProtokollRow
            Dim rowProtokollRow As ProtokollRow = CType(Me.NewRow,ProtokollRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Geändert, Datum, Wochentag, AltBeginn, NeuBeginn, AltEnde, NeuEnde, AltKorrektur, NeuKorrektur, AltFunktion, NeuFunktion, AltBemerkung, NeuBemerkung, AltPause, NeuPause, AltFaktor, NeuFaktor}
            rowProtokollRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProtokollRow)
            Return rowProtokollRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Short) As ProtokollRow
            Return CType(Me.Rows.Find(New Object() {ID}),ProtokollRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProtokollDataTable = CType(MyBase.Clone,ProtokollDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProtokollDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnGeändert = MyBase.Columns("Geändert")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnWochentag = MyBase.Columns("Wochentag")
            Me.columnAltBeginn = MyBase.Columns("AltBeginn")
            Me.columnNeuBeginn = MyBase.Columns("NeuBeginn")
            Me.columnAltEnde = MyBase.Columns("AltEnde")
            Me.columnNeuEnde = MyBase.Columns("NeuEnde")
            Me.columnAltKorrektur = MyBase.Columns("AltKorrektur")
            Me.columnNeuKorrektur = MyBase.Columns("NeuKorrektur")
            Me.columnAltFunktion = MyBase.Columns("AltFunktion")
            Me.columnNeuFunktion = MyBase.Columns("NeuFunktion")
            Me.columnAltBemerkung = MyBase.Columns("AltBemerkung")
            Me.columnNeuBemerkung = MyBase.Columns("NeuBemerkung")
            Me.columnAltPause = MyBase.Columns("AltPause")
            Me.columnNeuPause = MyBase.Columns("NeuPause")
            Me.columnAltFaktor = MyBase.Columns("AltFaktor")
            Me.columnNeuFaktor = MyBase.Columns("NeuFaktor")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnGeändert = New Global.System.Data.DataColumn("Geändert", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeändert)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnWochentag = New Global.System.Data.DataColumn("Wochentag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWochentag)
            Me.columnAltBeginn = New Global.System.Data.DataColumn("AltBeginn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltBeginn)
            Me.columnNeuBeginn = New Global.System.Data.DataColumn("NeuBeginn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeuBeginn)
            Me.columnAltEnde = New Global.System.Data.DataColumn("AltEnde", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltEnde)
            Me.columnNeuEnde = New Global.System.Data.DataColumn("NeuEnde", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeuEnde)
            Me.columnAltKorrektur = New Global.System.Data.DataColumn("AltKorrektur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltKorrektur)
            Me.columnNeuKorrektur = New Global.System.Data.DataColumn("NeuKorrektur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeuKorrektur)
            Me.columnAltFunktion = New Global.System.Data.DataColumn("AltFunktion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltFunktion)
            Me.columnNeuFunktion = New Global.System.Data.DataColumn("NeuFunktion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeuFunktion)
            Me.columnAltBemerkung = New Global.System.Data.DataColumn("AltBemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltBemerkung)
            Me.columnNeuBemerkung = New Global.System.Data.DataColumn("NeuBemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeuBemerkung)
            Me.columnAltPause = New Global.System.Data.DataColumn("AltPause", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltPause)
            Me.columnNeuPause = New Global.System.Data.DataColumn("NeuPause", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeuPause)
            Me.columnAltFaktor = New Global.System.Data.DataColumn("AltFaktor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltFaktor)
            Me.columnNeuFaktor = New Global.System.Data.DataColumn("NeuFaktor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeuFaktor)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProtokollRow() As ProtokollRow
            Return CType(Me.NewRow,ProtokollRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProtokollRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProtokollRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProtokollRowChangedEvent) Is Nothing) Then
                RaiseEvent ProtokollRowChanged(Me, New ProtokollRowChangeEvent(CType(e.Row,ProtokollRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
