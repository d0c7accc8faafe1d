<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLizenz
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLizenz))
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.btnAbbruch = New System.Windows.Forms.Button()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.TopPanel = New System.Windows.Forms.Panel()
        Me.lblHinweis = New System.Windows.Forms.Label()
        Me.TitelPanel = New System.Windows.Forms.Panel()
        Me.lblTitel = New System.Windows.Forms.Label()
        Me.btnSymbol = New System.Windows.Forms.Button()
        Me.MyContentPanel1 = New System.Windows.Forms.Panel()
        Me.btnKonvertieren = New System.Windows.Forms.Button()
        Me.btnLizenzLöschen = New System.Windows.Forms.Button()
        Me.btnLizenzImport = New System.Windows.Forms.Button()
        Me.btnDemolizenz = New System.Windows.Forms.Button()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ButtonPanel.SuspendLayout()
        Me.TopPanel.SuspendLayout()
        Me.TitelPanel.SuspendLayout()
        Me.MyContentPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.White
        Me.ButtonPanel.Controls.Add(Me.btnAbbruch)
        Me.ButtonPanel.Controls.Add(Me.btnStart)
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 415)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(705, 62)
        Me.ButtonPanel.TabIndex = 18
        '
        'btnAbbruch
        '
        Me.btnAbbruch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAbbruch.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAbbruch.FlatAppearance.BorderSize = 0
        Me.btnAbbruch.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnAbbruch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAbbruch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAbbruch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAbbruch.ForeColor = System.Drawing.Color.White
        Me.btnAbbruch.Image = My.Resources.Resources.delete
        Me.btnAbbruch.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAbbruch.Location = New System.Drawing.Point(16, 3)
        Me.btnAbbruch.Name = "btnAbbruch"
        Me.btnAbbruch.Size = New System.Drawing.Size(55, 50)
        Me.btnAbbruch.TabIndex = 12
        Me.btnAbbruch.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStart.FlatAppearance.BorderSize = 0
        Me.btnStart.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnStart.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnStart.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStart.ForeColor = System.Drawing.Color.White
        Me.btnStart.Image = My.Resources.Resources.check
        Me.btnStart.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStart.Location = New System.Drawing.Point(635, 3)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(55, 50)
        Me.btnStart.TabIndex = 15
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'TopPanel
        '
        Me.TopPanel.BackColor = System.Drawing.Color.White
        Me.TopPanel.Controls.Add(Me.lblHinweis)
        Me.TopPanel.Location = New System.Drawing.Point(0, 55)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(705, 55)
        Me.TopPanel.TabIndex = 19
        '
        'lblHinweis
        '
        Me.lblHinweis.AutoSize = True
        Me.lblHinweis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinweis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblHinweis.Location = New System.Drawing.Point(12, 16)
        Me.lblHinweis.Name = "lblHinweis"
        Me.lblHinweis.Size = New System.Drawing.Size(101, 20)
        Me.lblHinweis.TabIndex = 0
        Me.lblHinweis.Text = "Hinweistext"
        '
        'TitelPanel
        '
        Me.TitelPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.TitelPanel.Controls.Add(Me.lblTitel)
        Me.TitelPanel.Controls.Add(Me.btnSymbol)
        Me.TitelPanel.Location = New System.Drawing.Point(0, 0)
        Me.TitelPanel.Name = "TitelPanel"
        Me.TitelPanel.Size = New System.Drawing.Size(705, 55)
        Me.TitelPanel.TabIndex = 20
        '
        'lblTitel
        '
        Me.lblTitel.AutoSize = True
        Me.lblTitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitel.ForeColor = System.Drawing.Color.White
        Me.lblTitel.Location = New System.Drawing.Point(59, 13)
        Me.lblTitel.Name = "lblTitel"
        Me.lblTitel.Size = New System.Drawing.Size(171, 24)
        Me.lblTitel.TabIndex = 1
        Me.lblTitel.Text = "Lizenzverwaltung"
        '
        'btnSymbol
        '
        Me.btnSymbol.FlatAppearance.BorderSize = 0
        Me.btnSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSymbol.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.Image = My.Resources.Resources.scroll2
        Me.btnSymbol.Location = New System.Drawing.Point(3, 2)
        Me.btnSymbol.Name = "btnSymbol"
        Me.btnSymbol.Size = New System.Drawing.Size(50, 50)
        Me.btnSymbol.TabIndex = 0
        Me.btnSymbol.TabStop = False
        Me.btnSymbol.UseVisualStyleBackColor = True
        '
        'MyContentPanel1
        '
        Me.MyContentPanel1.BackColor = System.Drawing.Color.White
        Me.MyContentPanel1.Controls.Add(Me.btnKonvertieren)
        Me.MyContentPanel1.Controls.Add(Me.btnLizenzLöschen)
        Me.MyContentPanel1.Controls.Add(Me.btnLizenzImport)
        Me.MyContentPanel1.Controls.Add(Me.btnDemolizenz)
        Me.MyContentPanel1.Location = New System.Drawing.Point(0, 112)
        Me.MyContentPanel1.Name = "MyContentPanel1"
        Me.MyContentPanel1.Size = New System.Drawing.Size(705, 300)
        Me.MyContentPanel1.TabIndex = 21
        '
        'btnKonvertieren
        '
        Me.btnKonvertieren.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnKonvertieren.Enabled = False
        Me.btnKonvertieren.FlatAppearance.BorderSize = 0
        Me.btnKonvertieren.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnKonvertieren.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnKonvertieren.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnKonvertieren.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKonvertieren.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKonvertieren.Image = My.Resources.Resources.documents_gear
        Me.btnKonvertieren.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKonvertieren.Location = New System.Drawing.Point(16, 206)
        Me.btnKonvertieren.Name = "btnKonvertieren"
        Me.btnKonvertieren.Size = New System.Drawing.Size(675, 57)
        Me.btnKonvertieren.TabIndex = 20
        Me.btnKonvertieren.Tag = ""
        Me.btnKonvertieren.Text = "Demodokument konvertieren"
        Me.btnKonvertieren.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKonvertieren.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnKonvertieren.UseVisualStyleBackColor = True
        '
        'btnLizenzLöschen
        '
        Me.btnLizenzLöschen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLizenzLöschen.Enabled = False
        Me.btnLizenzLöschen.FlatAppearance.BorderSize = 0
        Me.btnLizenzLöschen.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnLizenzLöschen.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnLizenzLöschen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnLizenzLöschen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLizenzLöschen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLizenzLöschen.Image = My.Resources.Resources.scroll2_delete
        Me.btnLizenzLöschen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLizenzLöschen.Location = New System.Drawing.Point(16, 143)
        Me.btnLizenzLöschen.Name = "btnLizenzLöschen"
        Me.btnLizenzLöschen.Size = New System.Drawing.Size(675, 57)
        Me.btnLizenzLöschen.TabIndex = 19
        Me.btnLizenzLöschen.Tag = ""
        Me.btnLizenzLöschen.Text = "Lizenzdatei löschen"
        Me.btnLizenzLöschen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLizenzLöschen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLizenzLöschen.UseVisualStyleBackColor = True
        '
        'btnLizenzImport
        '
        Me.btnLizenzImport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLizenzImport.FlatAppearance.BorderSize = 0
        Me.btnLizenzImport.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnLizenzImport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnLizenzImport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnLizenzImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLizenzImport.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLizenzImport.Image = My.Resources.Resources.scroll2_add
        Me.btnLizenzImport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLizenzImport.Location = New System.Drawing.Point(16, 80)
        Me.btnLizenzImport.Name = "btnLizenzImport"
        Me.btnLizenzImport.Size = New System.Drawing.Size(675, 57)
        Me.btnLizenzImport.TabIndex = 18
        Me.btnLizenzImport.Tag = ""
        Me.btnLizenzImport.Text = "Lizenzdatei importieren"
        Me.btnLizenzImport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLizenzImport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLizenzImport.UseVisualStyleBackColor = True
        '
        'btnDemolizenz
        '
        Me.btnDemolizenz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDemolizenz.FlatAppearance.BorderSize = 0
        Me.btnDemolizenz.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnDemolizenz.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnDemolizenz.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnDemolizenz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDemolizenz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDemolizenz.Image = My.Resources.Resources.scroll2_edit
        Me.btnDemolizenz.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDemolizenz.Location = New System.Drawing.Point(16, 17)
        Me.btnDemolizenz.Name = "btnDemolizenz"
        Me.btnDemolizenz.Size = New System.Drawing.Size(675, 57)
        Me.btnDemolizenz.TabIndex = 17
        Me.btnDemolizenz.Tag = ""
        Me.btnDemolizenz.Text = "Demolizenz erstellen"
        Me.btnDemolizenz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDemolizenz.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDemolizenz.UseVisualStyleBackColor = True
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog"
        Me.OpenFileDialog.Filter = "Lizenzdatei (lizenz.key)|lizenz.key"
        Me.OpenFileDialog.Title = "Lizenzdatei importieren"
        '
        'frmLizenz
        '
        Me.AcceptButton = Me.btnStart
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.CancelButton = Me.btnAbbruch
        Me.ClientSize = New System.Drawing.Size(695, 467)
        Me.Controls.Add(Me.MyContentPanel1)
        Me.Controls.Add(Me.TitelPanel)
        Me.Controls.Add(Me.TopPanel)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(711, 505)
        Me.MinimumSize = New System.Drawing.Size(711, 505)
        Me.Name = "frmLizenz"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PTC Lizenzverwaltung"
        Me.ButtonPanel.ResumeLayout(False)
        Me.TopPanel.ResumeLayout(False)
        Me.TopPanel.PerformLayout()
        Me.TitelPanel.ResumeLayout(False)
        Me.TitelPanel.PerformLayout()
        Me.MyContentPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents btnAbbruch As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents lblHinweis As System.Windows.Forms.Label
    Friend WithEvents TitelPanel As System.Windows.Forms.Panel
    Friend WithEvents lblTitel As System.Windows.Forms.Label
    Friend WithEvents btnSymbol As System.Windows.Forms.Button
    Friend WithEvents MyContentPanel1 As System.Windows.Forms.Panel
    Friend WithEvents btnLizenzImport As System.Windows.Forms.Button
    Friend WithEvents btnDemolizenz As System.Windows.Forms.Button
    Friend WithEvents btnLizenzLöschen As System.Windows.Forms.Button
    Friend WithEvents btnKonvertieren As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
End Class
