<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProtokoll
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
      Me.components = New System.ComponentModel.Container
      Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
      Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
      Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProtokoll))
      Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
      Me.MyKalender = New System.Windows.Forms.MonthCalendar
      Me.ÜbersichtPanel = New System.Windows.Forms.Panel
      Me.ListenPanel = New System.Windows.Forms.Panel
      Me.DGVProtokoll = New System.Windows.Forms.DataGridView
      Me.Buttonpanel = New System.Windows.Forms.Panel
      Me.txtDokument = New System.Windows.Forms.Label
      Me.lblDokument = New System.Windows.Forms.Label
      Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog
      Me.StandardToolTip = New System.Windows.Forms.ToolTip(Me.components)
      Me.btnSchliessen = New System.Windows.Forms.Button
      Me.btnExport = New System.Windows.Forms.Button
      Me.btnDrucken = New System.Windows.Forms.Button
      Me.SplitContainer1.Panel1.SuspendLayout()
      Me.SplitContainer1.Panel2.SuspendLayout()
      Me.SplitContainer1.SuspendLayout()
      Me.ÜbersichtPanel.SuspendLayout()
      Me.ListenPanel.SuspendLayout()
      CType(Me.DGVProtokoll, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.Buttonpanel.SuspendLayout()
      Me.SuspendLayout()
      '
      'SplitContainer1
      '
      Me.SplitContainer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
      Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
      Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
      Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
      Me.SplitContainer1.Name = "SplitContainer1"
      '
      'SplitContainer1.Panel1
      '
      Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.White
      Me.SplitContainer1.Panel1.Controls.Add(Me.MyKalender)
      '
      'SplitContainer1.Panel2
      '
      Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.White
      Me.SplitContainer1.Panel2.Controls.Add(Me.ÜbersichtPanel)
      Me.SplitContainer1.Size = New System.Drawing.Size(719, 504)
      Me.SplitContainer1.SplitterDistance = 204
      Me.SplitContainer1.TabIndex = 3
      '
      'MyKalender
      '
      Me.MyKalender.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
      Me.MyKalender.Cursor = System.Windows.Forms.Cursors.Hand
      Me.MyKalender.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.MyKalender.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
      Me.MyKalender.Location = New System.Drawing.Point(9, 9)
      Me.MyKalender.MaxSelectionCount = 1
      Me.MyKalender.Name = "MyKalender"
      Me.MyKalender.TabIndex = 0
      Me.MyKalender.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
      Me.MyKalender.TitleForeColor = System.Drawing.Color.White
      '
      'ÜbersichtPanel
      '
      Me.ÜbersichtPanel.BackColor = System.Drawing.Color.White
      Me.ÜbersichtPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
      Me.ÜbersichtPanel.Controls.Add(Me.ListenPanel)
      Me.ÜbersichtPanel.Controls.Add(Me.btnSchliessen)
      Me.ÜbersichtPanel.Controls.Add(Me.btnExport)
      Me.ÜbersichtPanel.Controls.Add(Me.btnDrucken)
      Me.ÜbersichtPanel.Dock = System.Windows.Forms.DockStyle.Fill
      Me.ÜbersichtPanel.Location = New System.Drawing.Point(0, 0)
      Me.ÜbersichtPanel.Name = "ÜbersichtPanel"
      Me.ÜbersichtPanel.Size = New System.Drawing.Size(511, 504)
      Me.ÜbersichtPanel.TabIndex = 16
      '
      'ListenPanel
      '
      Me.ListenPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.ListenPanel.AutoScroll = True
      Me.ListenPanel.Controls.Add(Me.DGVProtokoll)
      Me.ListenPanel.Location = New System.Drawing.Point(0, 203)
      Me.ListenPanel.Name = "ListenPanel"
      Me.ListenPanel.Size = New System.Drawing.Size(511, 270)
      Me.ListenPanel.TabIndex = 23
      '
      'DGVProtokoll
      '
      Me.DGVProtokoll.AllowUserToAddRows = False
      Me.DGVProtokoll.AllowUserToDeleteRows = False
      Me.DGVProtokoll.AllowUserToResizeColumns = False
      Me.DGVProtokoll.AllowUserToResizeRows = False
      DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
      DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
      DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
      DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
      Me.DGVProtokoll.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
      Me.DGVProtokoll.BackgroundColor = System.Drawing.SystemColors.ControlDark
      Me.DGVProtokoll.BorderStyle = System.Windows.Forms.BorderStyle.None
      Me.DGVProtokoll.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
      DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
      DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
      DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
      DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(67, Byte), Integer))
      DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
      DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
      Me.DGVProtokoll.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
      Me.DGVProtokoll.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
      Me.DGVProtokoll.Cursor = System.Windows.Forms.Cursors.Arrow
      DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
      DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
      DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
      DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
      DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
      DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
      Me.DGVProtokoll.DefaultCellStyle = DataGridViewCellStyle3
      Me.DGVProtokoll.Dock = System.Windows.Forms.DockStyle.Fill
      Me.DGVProtokoll.EnableHeadersVisualStyles = False
      Me.DGVProtokoll.Location = New System.Drawing.Point(0, 0)
      Me.DGVProtokoll.MultiSelect = False
      Me.DGVProtokoll.Name = "DGVProtokoll"
      Me.DGVProtokoll.ReadOnly = True
      Me.DGVProtokoll.RowHeadersVisible = False
      Me.DGVProtokoll.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
      Me.DGVProtokoll.Size = New System.Drawing.Size(511, 270)
      Me.DGVProtokoll.TabIndex = 3
      '
      'Buttonpanel
      '
      Me.Buttonpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
      Me.Buttonpanel.Controls.Add(Me.txtDokument)
      Me.Buttonpanel.Controls.Add(Me.lblDokument)
      Me.Buttonpanel.Dock = System.Windows.Forms.DockStyle.Bottom
      Me.Buttonpanel.Location = New System.Drawing.Point(0, 473)
      Me.Buttonpanel.Name = "Buttonpanel"
      Me.Buttonpanel.Size = New System.Drawing.Size(719, 31)
      Me.Buttonpanel.TabIndex = 4
      '
      'txtDokument
      '
      Me.txtDokument.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
      Me.txtDokument.AutoSize = True
      Me.txtDokument.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
      Me.txtDokument.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.txtDokument.ForeColor = System.Drawing.Color.White
      Me.txtDokument.Location = New System.Drawing.Point(72, 8)
      Me.txtDokument.Name = "txtDokument"
      Me.txtDokument.Size = New System.Drawing.Size(150, 16)
      Me.txtDokument.TabIndex = 15
      Me.txtDokument.Text = "kein Dokument geladen"
      Me.txtDokument.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'lblDokument
      '
      Me.lblDokument.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
      Me.lblDokument.AutoSize = True
      Me.lblDokument.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
      Me.lblDokument.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblDokument.ForeColor = System.Drawing.Color.White
      Me.lblDokument.Location = New System.Drawing.Point(5, 8)
      Me.lblDokument.Name = "lblDokument"
      Me.lblDokument.Size = New System.Drawing.Size(72, 16)
      Me.lblDokument.TabIndex = 4
      Me.lblDokument.Text = "Dokument:"
      Me.lblDokument.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'btnSchliessen
      '
      Me.btnSchliessen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnSchliessen.Cursor = System.Windows.Forms.Cursors.Default
      Me.btnSchliessen.FlatAppearance.BorderColor = System.Drawing.Color.White
      Me.btnSchliessen.FlatAppearance.BorderSize = 0
      Me.btnSchliessen.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
      Me.btnSchliessen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(200, Byte), Integer))
      Me.btnSchliessen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btnSchliessen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btnSchliessen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
      Me.btnSchliessen.Image = My.Resources.Resources._error
      Me.btnSchliessen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.btnSchliessen.Location = New System.Drawing.Point(15, 133)
      Me.btnSchliessen.Name = "btnSchliessen"
      Me.btnSchliessen.Size = New System.Drawing.Size(484, 56)
      Me.btnSchliessen.TabIndex = 21
      Me.btnSchliessen.Text = "Protokollansicht verlassen"
      Me.btnSchliessen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.btnSchliessen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
      Me.btnSchliessen.UseVisualStyleBackColor = True
      '
      'btnExport
      '
      Me.btnExport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnExport.Cursor = System.Windows.Forms.Cursors.Default
      Me.btnExport.FlatAppearance.BorderColor = System.Drawing.Color.White
      Me.btnExport.FlatAppearance.BorderSize = 0
      Me.btnExport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
      Me.btnExport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(200, Byte), Integer))
      Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btnExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btnExport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
      Me.btnExport.Image = My.Resources.Resources.export2
      Me.btnExport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.btnExport.Location = New System.Drawing.Point(15, 71)
      Me.btnExport.Name = "btnExport"
      Me.btnExport.Size = New System.Drawing.Size(484, 56)
      Me.btnExport.TabIndex = 20
      Me.btnExport.Text = "Protokoll als XML exportieren"
      Me.btnExport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.btnExport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
      Me.btnExport.UseVisualStyleBackColor = True
      '
      'btnDrucken
      '
      Me.btnDrucken.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnDrucken.Cursor = System.Windows.Forms.Cursors.Default
      Me.btnDrucken.FlatAppearance.BorderColor = System.Drawing.Color.White
      Me.btnDrucken.FlatAppearance.BorderSize = 0
      Me.btnDrucken.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
      Me.btnDrucken.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(200, Byte), Integer))
      Me.btnDrucken.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btnDrucken.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btnDrucken.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
      Me.btnDrucken.Image = My.Resources.Resources.printer2
      Me.btnDrucken.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.btnDrucken.Location = New System.Drawing.Point(15, 9)
      Me.btnDrucken.Name = "btnDrucken"
      Me.btnDrucken.Size = New System.Drawing.Size(484, 56)
      Me.btnDrucken.TabIndex = 19
      Me.btnDrucken.Text = "Protokoll drucken"
      Me.btnDrucken.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.btnDrucken.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
      Me.btnDrucken.UseVisualStyleBackColor = True
      '
      'frmProtokoll
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.BackColor = System.Drawing.Color.White
      Me.ClientSize = New System.Drawing.Size(719, 504)
      Me.Controls.Add(Me.Buttonpanel)
      Me.Controls.Add(Me.SplitContainer1)
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.Name = "frmProtokoll"
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
      Me.Text = "Änderungsprotokoll"
      Me.SplitContainer1.Panel1.ResumeLayout(False)
      Me.SplitContainer1.Panel2.ResumeLayout(False)
      Me.SplitContainer1.ResumeLayout(False)
      Me.ÜbersichtPanel.ResumeLayout(False)
      Me.ListenPanel.ResumeLayout(False)
      CType(Me.DGVProtokoll, System.ComponentModel.ISupportInitialize).EndInit()
      Me.Buttonpanel.ResumeLayout(False)
      Me.Buttonpanel.PerformLayout()
      Me.ResumeLayout(False)

   End Sub
   Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
   Friend WithEvents MyKalender As System.Windows.Forms.MonthCalendar
   Friend WithEvents ÜbersichtPanel As System.Windows.Forms.Panel
   Friend WithEvents ListenPanel As System.Windows.Forms.Panel
   Friend WithEvents btnSchliessen As System.Windows.Forms.Button
   Friend WithEvents btnExport As System.Windows.Forms.Button
   Friend WithEvents btnDrucken As System.Windows.Forms.Button
   Friend WithEvents Buttonpanel As System.Windows.Forms.Panel
   Friend WithEvents txtDokument As System.Windows.Forms.Label
   Friend WithEvents lblDokument As System.Windows.Forms.Label
   Friend WithEvents DGVProtokoll As System.Windows.Forms.DataGridView
   Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
   Friend WithEvents StandardToolTip As System.Windows.Forms.ToolTip

End Class
