<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReport
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReport))
        Me.ReportdatenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportdatenDataTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StammdatenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyReportViewer = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ProtokollBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.ReportdatenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportdatenDataTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StammdatenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProtokollBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportdatenBindingSource
        '
        Me.ReportdatenBindingSource.DataMember = "Reportdaten"
        Me.ReportdatenBindingSource.DataSource = GetType(Database.MyDataSet)
        '
        'DatenBindingSource
        '
        Me.DatenBindingSource.DataMember = "Daten"
        Me.DatenBindingSource.DataSource = GetType(Database.MyDataSet)
        '
        'ReportdatenDataTableBindingSource
        '
        Me.ReportdatenDataTableBindingSource.DataSource = GetType(Database.MyDataSet.ReportdatenDataTable)
        '
        'StammdatenBindingSource
        '
        Me.StammdatenBindingSource.DataMember = "Stammdaten"
        Me.StammdatenBindingSource.DataSource = GetType(Database.MyDataSet)
        '
        'MyReportViewer
        '
        Me.MyReportViewer.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "MyDataSet_Reportdaten"
        ReportDataSource4.Value = Me.ReportdatenBindingSource
        ReportDataSource5.Name = "MyDataSet_Daten"
        ReportDataSource5.Value = Me.DatenBindingSource
        ReportDataSource6.Name = "Database_ReportdatenDataTable"
        ReportDataSource6.Value = Me.ReportdatenDataTableBindingSource
        ReportDataSource7.Name = "MyDataSet_Stammdaten"
        ReportDataSource7.Value = Me.StammdatenBindingSource
        Me.MyReportViewer.LocalReport.DataSources.Add(ReportDataSource4)
        Me.MyReportViewer.LocalReport.DataSources.Add(ReportDataSource5)
        Me.MyReportViewer.LocalReport.DataSources.Add(ReportDataSource6)
        Me.MyReportViewer.LocalReport.DataSources.Add(ReportDataSource7)
        Me.MyReportViewer.LocalReport.ReportEmbeddedResource = "PTC.Jahresbericht.rdlc"
        Me.MyReportViewer.Location = New System.Drawing.Point(0, 0)
        Me.MyReportViewer.Name = "MyReportViewer"
        Me.MyReportViewer.Size = New System.Drawing.Size(939, 598)
        Me.MyReportViewer.TabIndex = 1
        Me.MyReportViewer.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'ProtokollBindingSource
        '
        Me.ProtokollBindingSource.DataMember = "Protokoll"
        Me.ProtokollBindingSource.DataSource = GetType(Database.MyDataSet)
        '
        'frmReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(939, 598)
        Me.Controls.Add(Me.MyReportViewer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PTC Bericht"
        CType(Me.ReportdatenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportdatenDataTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StammdatenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProtokollBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportdatenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MyReportViewer As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DatenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportdatenDataTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StammdatenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProtokollBindingSource As System.Windows.Forms.BindingSource
End Class
