Partial Public Class MyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OptionenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vollbild() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptionen.VollbildColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Vollbild in Tabelle Optionen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptionen.VollbildColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ToolTip() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptionen.ToolTipColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ToolTip in Tabelle Optionen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptionen.ToolTipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxSollIstDiff() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOptionen.MaxSollIstDiffColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MaxSollIstDiff in Tabelle Optionen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptionen.MaxSollIstDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FeiertagArbeitszeit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptionen.FeiertagArbeitszeitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FeiertagArbeitszeit in Tabelle Optionen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptionen.FeiertagArbeitszeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStandarddokumentNull() As Boolean
            Return Me.IsNull(Me.tableOptionen.StandarddokumentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStandarddokumentNull()
            Me(Me.tableOptionen.StandarddokumentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartaktionNull() As Boolean
            Return Me.IsNull(Me.tableOptionen.StartaktionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartaktionNull()
            Me(Me.tableOptionen.StartaktionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArbeitsverzeichnisNull() As Boolean
            Return Me.IsNull(Me.tableOptionen.ArbeitsverzeichnisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArbeitsverzeichnisNull()
            Me(Me.tableOptionen.ArbeitsverzeichnisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExportverzeichnisNull() As Boolean
            Return Me.IsNull(Me.tableOptionen.ExportverzeichnisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExportverzeichnisNull()
            Me(Me.tableOptionen.ExportverzeichnisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutopauseNull() As Boolean
            Return Me.IsNull(Me.tableOptionen.AutopauseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutopauseNull()
            Me(Me.tableOptionen.AutopauseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaldohinweisNull() As Boolean
            Return Me.IsNull(Me.tableOptionen.SaldohinweisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaldohinweisNull()
            Me(Me.tableOptionen.SaldohinweisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaldowarnungNull() As Boolean
            Return Me.IsNull(Me.tableOptionen.SaldowarnungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaldowarnungNull()
            Me(Me.tableOptionen.SaldowarnungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVollbildNull() As Boolean
            Return Me.IsNull(Me.tableOptionen.VollbildColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVollbildNull()
            Me(Me.tableOptionen.VollbildColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToolTipNull() As Boolean
            Return Me.IsNull(Me.tableOptionen.ToolTipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToolTipNull()
            Me(Me.tableOptionen.ToolTipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxSollIstDiffNull() As Boolean
            Return Me.IsNull(Me.tableOptionen.MaxSollIstDiffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxSollIstDiffNull()
            Me(Me.tableOptionen.MaxSollIstDiffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeiertagArbeitszeitNull() As Boolean
            Return Me.IsNull(Me.tableOptionen.FeiertagArbeitszeitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeiertagArbeitszeitNull()
            Me(Me.tableOptionen.FeiertagArbeitszeitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ReportdatenRow
        Inherits Global.System.Data.DataRow
        
        Private tableReportdaten As ReportdatenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReportdaten = CType(Me.Table,ReportdatenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Short
            Get
                Return CType(Me(Me.tableReportdaten.IDColumn),Short)
            End Get
            Set
                Me(Me.tableReportdaten.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportdaten.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Datum in Tabelle Reportdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportdaten.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wochentag() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportdaten.WochentagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wochentag in Tabelle Reportdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportdaten.WochentagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Beginn() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportdaten.BeginnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Beginn in Tabelle Reportdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportdaten.BeginnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ende() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportdaten.EndeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ende in Tabelle Reportdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportdaten.EndeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Korrektur() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportdaten.KorrekturColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Korrektur in Tabelle Reportdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportdaten.KorrekturColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Funktion() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportdaten.FunktionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Funktion in Tabelle Reportdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportdaten.FunktionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportdaten.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bemerkung in Tabelle Reportdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportdaten.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pause() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportdaten.PauseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pause in Tabelle Reportdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportdaten.PauseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Faktor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportdaten.FaktorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Faktor in Tabelle Reportdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportdaten.FaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Differenz() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportdaten.DifferenzColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Differenz in Tabelle Reportdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportdaten.DifferenzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soll() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportdaten.SollColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Soll in Tabelle Reportdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportdaten.SollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ist() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportdaten.IstColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ist in Tabelle Reportdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportdaten.IstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fehltage() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportdaten.FehltageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fehltage in Tabelle Reportdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportdaten.FehltageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Resturlaub() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportdaten.ResturlaubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Resturlaub in Tabelle Reportdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportdaten.ResturlaubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Saldo() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportdaten.SaldoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Saldo in Tabelle Reportdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportdaten.SaldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumNull() As Boolean
            Return Me.IsNull(Me.tableReportdaten.DatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumNull()
            Me(Me.tableReportdaten.DatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWochentagNull() As Boolean
            Return Me.IsNull(Me.tableReportdaten.WochentagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWochentagNull()
            Me(Me.tableReportdaten.WochentagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBeginnNull() As Boolean
            Return Me.IsNull(Me.tableReportdaten.BeginnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBeginnNull()
            Me(Me.tableReportdaten.BeginnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndeNull() As Boolean
            Return Me.IsNull(Me.tableReportdaten.EndeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndeNull()
            Me(Me.tableReportdaten.EndeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKorrekturNull() As Boolean
            Return Me.IsNull(Me.tableReportdaten.KorrekturColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKorrekturNull()
            Me(Me.tableReportdaten.KorrekturColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFunktionNull() As Boolean
            Return Me.IsNull(Me.tableReportdaten.FunktionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFunktionNull()
            Me(Me.tableReportdaten.FunktionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBemerkungNull() As Boolean
            Return Me.IsNull(Me.tableReportdaten.BemerkungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBemerkungNull()
            Me(Me.tableReportdaten.BemerkungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPauseNull() As Boolean
            Return Me.IsNull(Me.tableReportdaten.PauseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPauseNull()
            Me(Me.tableReportdaten.PauseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaktorNull() As Boolean
            Return Me.IsNull(Me.tableReportdaten.FaktorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaktorNull()
            Me(Me.tableReportdaten.FaktorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDifferenzNull() As Boolean
            Return Me.IsNull(Me.tableReportdaten.DifferenzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDifferenzNull()
            Me(Me.tableReportdaten.DifferenzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSollNull() As Boolean
            Return Me.IsNull(Me.tableReportdaten.SollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSollNull()
            Me(Me.tableReportdaten.SollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIstNull() As Boolean
            Return Me.IsNull(Me.tableReportdaten.IstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIstNull()
            Me(Me.tableReportdaten.IstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFehltageNull() As Boolean
            Return Me.IsNull(Me.tableReportdaten.FehltageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFehltageNull()
            Me(Me.tableReportdaten.FehltageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResturlaubNull() As Boolean
            Return Me.IsNull(Me.tableReportdaten.ResturlaubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResturlaubNull()
            Me(Me.tableReportdaten.ResturlaubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaldoNull() As Boolean
            Return Me.IsNull(Me.tableReportdaten.SaldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaldoNull()
            Me(Me.tableReportdaten.SaldoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FehlerprotokollRow
        Inherits Global.System.Data.DataRow
        
        Private tableFehlerprotokoll As FehlerprotokollDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFehlerprotokoll = CType(Me.Table,FehlerprotokollDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Short
            Get
                Return CType(Me(Me.tableFehlerprotokoll.IDColumn),Short)
            End Get
            Set
                Me(Me.tableFehlerprotokoll.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFehlerprotokoll.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Datum in Tabelle Fehlerprotokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFehlerprotokoll.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wochentag() As String
            Get
                Try 
                    Return CType(Me(Me.tableFehlerprotokoll.WochentagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wochentag in Tabelle Fehlerprotokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFehlerprotokoll.WochentagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fehlerart() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFehlerprotokoll.FehlerartColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fehlerart in Tabelle Fehlerprotokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFehlerprotokoll.FehlerartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fehlerbeschreibung() As String
            Get
                Try 
                    Return CType(Me(Me.tableFehlerprotokoll.FehlerbeschreibungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fehlerbeschreibung in Tabelle Fehlerprotokoll ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFehlerprotokoll.FehlerbeschreibungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumNull() As Boolean
            Return Me.IsNull(Me.tableFehlerprotokoll.DatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumNull()
            Me(Me.tableFehlerprotokoll.DatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWochentagNull() As Boolean
            Return Me.IsNull(Me.tableFehlerprotokoll.WochentagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWochentagNull()
            Me(Me.tableFehlerprotokoll.WochentagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFehlerartNull() As Boolean
            Return Me.IsNull(Me.tableFehlerprotokoll.FehlerartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFehlerartNull()
            Me(Me.tableFehlerprotokoll.FehlerartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFehlerbeschreibungNull() As Boolean
            Return Me.IsNull(Me.tableFehlerprotokoll.FehlerbeschreibungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFehlerbeschreibungNull()
            Me(Me.tableFehlerprotokoll.FehlerbeschreibungColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DatenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DatenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DatenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DatenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
