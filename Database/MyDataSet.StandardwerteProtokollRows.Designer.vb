Option Strict Off
Option Explicit On

Partial Public Class MyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StandardwerteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sollarbeitszeit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStandardwerte.SollarbeitszeitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sollarbeitszeit in Tabelle Standardwerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandardwerte.SollarbeitszeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pause() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStandardwerte.PauseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pause in Tabelle Standardwerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandardwerte.PauseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Beginn() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandardwerte.BeginnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Beginn in Tabelle Standardwerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandardwerte.BeginnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ende() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandardwerte.EndeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ende in Tabelle Standardwerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandardwerte.EndeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Faktor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStandardwerte.FaktorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Faktor in Tabelle Standardwerte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandardwerte.FaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWochentagNull() As Boolean
            Return Me.IsNull(Me.tableStandardwerte.WochentagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWochentagNull()
            Me(Me.tableStandardwerte.WochentagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSollarbeitszeitNull() As Boolean
            Return Me.IsNull(Me.tableStandardwerte.SollarbeitszeitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSollarbeitszeitNull()
            Me(Me.tableStandardwerte.SollarbeitszeitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPauseNull() As Boolean
            Return Me.IsNull(Me.tableStandardwerte.PauseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPauseNull()
            Me(Me.tableStandardwerte.PauseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBeginnNull() As Boolean
            Return Me.IsNull(Me.tableStandardwerte.BeginnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBeginnNull()
            Me(Me.tableStandardwerte.BeginnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndeNull() As Boolean
            Return Me.IsNull(Me.tableStandardwerte.EndeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndeNull()
            Me(Me.tableStandardwerte.EndeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaktorNull() As Boolean
            Return Me.IsNull(Me.tableStandardwerte.FaktorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaktorNull()
            Me(Me.tableStandardwerte.FaktorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProtokollRow
        Inherits Global.System.Data.DataRow
        
        Private tableProtokoll As ProtokollDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProtokoll = CType(Me.Table,ProtokollDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Short
            Get
                Return CType(Me(Me.tableProtokoll.IDColumn),Short)
            End Get
            Set
                Me(Me.tableProtokoll.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Geändert() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.GeändertColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Geändert in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.GeändertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Datum in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wochentag() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.WochentagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wochentag in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.WochentagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltBeginn() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.AltBeginnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AltBeginn in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.AltBeginnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NeuBeginn() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.NeuBeginnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NeuBeginn in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.NeuBeginnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltEnde() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.AltEndeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AltEnde in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.AltEndeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NeuEnde() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.NeuEndeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NeuEnde in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.NeuEndeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltKorrektur() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.AltKorrekturColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AltKorrektur in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.AltKorrekturColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NeuKorrektur() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.NeuKorrekturColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NeuKorrektur in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.NeuKorrekturColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltFunktion() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.AltFunktionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AltFunktion in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.AltFunktionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NeuFunktion() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.NeuFunktionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NeuFunktion in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.NeuFunktionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltBemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.AltBemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AltBemerkung in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.AltBemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NeuBemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.NeuBemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NeuBemerkung in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.NeuBemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltPause() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.AltPauseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AltPause in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.AltPauseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NeuPause() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.NeuPauseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NeuPause in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.NeuPauseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltFaktor() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.AltFaktorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AltFaktor in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.AltFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NeuFaktor() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtokoll.NeuFaktorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NeuFaktor in Tabelle Protokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtokoll.NeuFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGeändertNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.GeändertColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGeändertNull()
            Me(Me.tableProtokoll.GeändertColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.DatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumNull()
            Me(Me.tableProtokoll.DatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWochentagNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.WochentagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWochentagNull()
            Me(Me.tableProtokoll.WochentagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltBeginnNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.AltBeginnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltBeginnNull()
            Me(Me.tableProtokoll.AltBeginnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNeuBeginnNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.NeuBeginnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNeuBeginnNull()
            Me(Me.tableProtokoll.NeuBeginnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltEndeNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.AltEndeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltEndeNull()
            Me(Me.tableProtokoll.AltEndeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNeuEndeNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.NeuEndeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNeuEndeNull()
            Me(Me.tableProtokoll.NeuEndeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltKorrekturNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.AltKorrekturColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltKorrekturNull()
            Me(Me.tableProtokoll.AltKorrekturColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNeuKorrekturNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.NeuKorrekturColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNeuKorrekturNull()
            Me(Me.tableProtokoll.NeuKorrekturColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltFunktionNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.AltFunktionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltFunktionNull()
            Me(Me.tableProtokoll.AltFunktionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNeuFunktionNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.NeuFunktionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNeuFunktionNull()
            Me(Me.tableProtokoll.NeuFunktionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltBemerkungNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.AltBemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltBemerkungNull()
            Me(Me.tableProtokoll.AltBemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNeuBemerkungNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.NeuBemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNeuBemerkungNull()
            Me(Me.tableProtokoll.NeuBemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltPauseNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.AltPauseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltPauseNull()
            Me(Me.tableProtokoll.AltPauseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNeuPauseNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.NeuPauseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNeuPauseNull()
            Me(Me.tableProtokoll.NeuPauseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltFaktorNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.AltFaktorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltFaktorNull()
            Me(Me.tableProtokoll.AltFaktorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNeuFaktorNull() As Boolean
            Return Me.IsNull(Me.tableProtokoll.NeuFaktorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNeuFaktorNull()
            Me(Me.tableProtokoll.NeuFaktorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OptionenRow
        Inherits Global.System.Data.DataRow
        
        Private tableOptionen As OptionenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOptionen = CType(Me.Table,OptionenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Standarddokument() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptionen.StandarddokumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Standarddokument in Tabelle Optionen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptionen.StandarddokumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Startaktion() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptionen.StartaktionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Startaktion in Tabelle Optionen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptionen.StartaktionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arbeitsverzeichnis() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptionen.ArbeitsverzeichnisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Arbeitsverzeichnis in Tabelle Optionen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptionen.ArbeitsverzeichnisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Exportverzeichnis() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptionen.ExportverzeichnisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Exportverzeichnis in Tabelle Optionen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptionen.ExportverzeichnisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Autopause() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptionen.AutopauseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Autopause in Tabelle Optionen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptionen.AutopauseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Saldohinweis() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOptionen.SaldohinweisColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Saldohinweis in Tabelle Optionen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptionen.SaldohinweisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Saldowarnung() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOptionen.SaldowarnungColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Saldowarnung in Tabelle Optionen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptionen.SaldowarnungColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
