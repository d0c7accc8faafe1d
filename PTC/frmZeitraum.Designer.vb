<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZeitraum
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZeitraum))
        Me.TitelPanel = New System.Windows.Forms.Panel()
        Me.lblTitel = New System.Windows.Forms.Label()
        Me.TopPanel = New System.Windows.Forms.Panel()
        Me.lblSchritte = New System.Windows.Forms.Label()
        Me.MyContentPanel1 = New System.Windows.Forms.Panel()
        Me.lblTage = New System.Windows.Forms.Label()
        Me.txtTage = New System.Windows.Forms.TextBox()
        Me.lblArbeitstage = New System.Windows.Forms.Label()
        Me.txtArbeitstage = New System.Windows.Forms.TextBox()
        Me.lblBearbeitungszeitraum = New System.Windows.Forms.Label()
        Me.EndDate = New System.Windows.Forms.DateTimePicker()
        Me.StartDate = New System.Windows.Forms.DateTimePicker()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.MyErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.StandardToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnAbbruch = New System.Windows.Forms.Button()
        Me.btnLöschen = New System.Windows.Forms.Button()
        Me.btnStandardwerte = New System.Windows.Forms.Button()
        Me.btnFehltage = New System.Windows.Forms.Button()
        Me.btnUrlaub = New System.Windows.Forms.Button()
        Me.btnFreizeitausgleich = New System.Windows.Forms.Button()
        Me.btnSymbol = New System.Windows.Forms.Button()
        Me.TitelPanel.SuspendLayout()
        Me.TopPanel.SuspendLayout()
        Me.MyContentPanel1.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        CType(Me.MyErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TitelPanel
        '
        Me.TitelPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.TitelPanel.Controls.Add(Me.lblTitel)
        Me.TitelPanel.Controls.Add(Me.btnSymbol)
        Me.TitelPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitelPanel.Location = New System.Drawing.Point(0, 0)
        Me.TitelPanel.Name = "TitelPanel"
        Me.TitelPanel.Size = New System.Drawing.Size(705, 55)
        Me.TitelPanel.TabIndex = 2
        '
        'lblTitel
        '
        Me.lblTitel.AutoSize = True
        Me.lblTitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitel.ForeColor = System.Drawing.Color.White
        Me.lblTitel.Location = New System.Drawing.Point(59, 13)
        Me.lblTitel.Name = "lblTitel"
        Me.lblTitel.Size = New System.Drawing.Size(198, 24)
        Me.lblTitel.TabIndex = 1
        Me.lblTitel.Text = "Zeitraum bearbeiten"
        '
        'TopPanel
        '
        Me.TopPanel.BackColor = System.Drawing.Color.White
        Me.TopPanel.Controls.Add(Me.lblSchritte)
        Me.TopPanel.Location = New System.Drawing.Point(0, 55)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(705, 54)
        Me.TopPanel.TabIndex = 4
        '
        'lblSchritte
        '
        Me.lblSchritte.AutoSize = True
        Me.lblSchritte.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSchritte.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblSchritte.Location = New System.Drawing.Point(12, 16)
        Me.lblSchritte.Name = "lblSchritte"
        Me.lblSchritte.Size = New System.Drawing.Size(251, 20)
        Me.lblSchritte.TabIndex = 0
        Me.lblSchritte.Text = "Aktion und Zeitraum festlegen"
        '
        'MyContentPanel1
        '
        Me.MyContentPanel1.BackColor = System.Drawing.Color.White
        Me.MyContentPanel1.Controls.Add(Me.lblTage)
        Me.MyContentPanel1.Controls.Add(Me.txtTage)
        Me.MyContentPanel1.Controls.Add(Me.lblArbeitstage)
        Me.MyContentPanel1.Controls.Add(Me.txtArbeitstage)
        Me.MyContentPanel1.Controls.Add(Me.lblBearbeitungszeitraum)
        Me.MyContentPanel1.Controls.Add(Me.EndDate)
        Me.MyContentPanel1.Controls.Add(Me.StartDate)
        Me.MyContentPanel1.Controls.Add(Me.btnLöschen)
        Me.MyContentPanel1.Controls.Add(Me.btnStandardwerte)
        Me.MyContentPanel1.Controls.Add(Me.btnFehltage)
        Me.MyContentPanel1.Controls.Add(Me.btnUrlaub)
        Me.MyContentPanel1.Controls.Add(Me.btnFreizeitausgleich)
        Me.MyContentPanel1.Location = New System.Drawing.Point(0, 112)
        Me.MyContentPanel1.Name = "MyContentPanel1"
        Me.MyContentPanel1.Size = New System.Drawing.Size(705, 300)
        Me.MyContentPanel1.TabIndex = 5
        '
        'lblTage
        '
        Me.lblTage.AutoSize = True
        Me.lblTage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTage.Location = New System.Drawing.Point(486, 252)
        Me.lblTage.Name = "lblTage"
        Me.lblTage.Size = New System.Drawing.Size(45, 20)
        Me.lblTage.TabIndex = 29
        Me.lblTage.Text = "Tage"
        '
        'txtTage
        '
        Me.txtTage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTage.Location = New System.Drawing.Point(446, 249)
        Me.txtTage.Name = "txtTage"
        Me.txtTage.ReadOnly = True
        Me.txtTage.Size = New System.Drawing.Size(34, 26)
        Me.txtTage.TabIndex = 28
        Me.txtTage.Text = "1"
        Me.txtTage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblArbeitstage
        '
        Me.lblArbeitstage.AutoSize = True
        Me.lblArbeitstage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArbeitstage.Location = New System.Drawing.Point(577, 252)
        Me.lblArbeitstage.Name = "lblArbeitstage"
        Me.lblArbeitstage.Size = New System.Drawing.Size(91, 20)
        Me.lblArbeitstage.TabIndex = 26
        Me.lblArbeitstage.Text = "Arbeitstage"
        '
        'txtArbeitstage
        '
        Me.txtArbeitstage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArbeitstage.Location = New System.Drawing.Point(537, 249)
        Me.txtArbeitstage.Name = "txtArbeitstage"
        Me.txtArbeitstage.ReadOnly = True
        Me.txtArbeitstage.Size = New System.Drawing.Size(34, 26)
        Me.txtArbeitstage.TabIndex = 25
        Me.txtArbeitstage.Text = "1"
        Me.txtArbeitstage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBearbeitungszeitraum
        '
        Me.lblBearbeitungszeitraum.AutoSize = True
        Me.lblBearbeitungszeitraum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBearbeitungszeitraum.Location = New System.Drawing.Point(12, 252)
        Me.lblBearbeitungszeitraum.Name = "lblBearbeitungszeitraum"
        Me.lblBearbeitungszeitraum.Size = New System.Drawing.Size(169, 20)
        Me.lblBearbeitungszeitraum.TabIndex = 24
        Me.lblBearbeitungszeitraum.Text = "Bearbeitungszeitraum:"
        '
        'EndDate
        '
        Me.EndDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDate.Location = New System.Drawing.Point(304, 249)
        Me.EndDate.Name = "EndDate"
        Me.EndDate.Size = New System.Drawing.Size(111, 26)
        Me.EndDate.TabIndex = 23
        '
        'StartDate
        '
        Me.StartDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDate.Location = New System.Drawing.Point(187, 249)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(111, 26)
        Me.StartDate.TabIndex = 22
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.White
        Me.ButtonPanel.Controls.Add(Me.btnAbbruch)
        Me.ButtonPanel.Controls.Add(Me.btnStart)
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 415)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(705, 62)
        Me.ButtonPanel.TabIndex = 17
        '
        'MyErrorProvider
        '
        Me.MyErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.MyErrorProvider.ContainerControl = Me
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
        'btnLöschen
        '
        Me.btnLöschen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLöschen.FlatAppearance.BorderSize = 0
        Me.btnLöschen.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnLöschen.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnLöschen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnLöschen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLöschen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLöschen.Image = My.Resources.Resources.eraser1
        Me.btnLöschen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLöschen.Location = New System.Drawing.Point(365, 82)
        Me.btnLöschen.Name = "btnLöschen"
        Me.btnLöschen.Size = New System.Drawing.Size(325, 57)
        Me.btnLöschen.TabIndex = 21
        Me.btnLöschen.Tag = "Löschen"
        Me.btnLöschen.Text = "Eingaben für den Zeitraum löschen"
        Me.btnLöschen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLöschen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLöschen.UseVisualStyleBackColor = True
        '
        'btnStandardwerte
        '
        Me.btnStandardwerte.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStandardwerte.FlatAppearance.BorderSize = 0
        Me.btnStandardwerte.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnStandardwerte.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnStandardwerte.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnStandardwerte.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStandardwerte.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStandardwerte.Image = My.Resources.Resources.pencil21
        Me.btnStandardwerte.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStandardwerte.Location = New System.Drawing.Point(365, 19)
        Me.btnStandardwerte.Name = "btnStandardwerte"
        Me.btnStandardwerte.Size = New System.Drawing.Size(325, 57)
        Me.btnStandardwerte.TabIndex = 19
        Me.btnStandardwerte.Tag = "Standardwerte"
        Me.btnStandardwerte.Text = "Standardwerte für den Zeitraum"
        Me.btnStandardwerte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStandardwerte.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnStandardwerte.UseVisualStyleBackColor = True
        '
        'btnFehltage
        '
        Me.btnFehltage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFehltage.FlatAppearance.BorderSize = 0
        Me.btnFehltage.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnFehltage.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnFehltage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnFehltage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFehltage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFehltage.Image = My.Resources.Resources.bottle_of_pills
        Me.btnFehltage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFehltage.Location = New System.Drawing.Point(16, 145)
        Me.btnFehltage.Name = "btnFehltage"
        Me.btnFehltage.Size = New System.Drawing.Size(325, 57)
        Me.btnFehltage.TabIndex = 18
        Me.btnFehltage.Tag = "Fehltage"
        Me.btnFehltage.Text = "Fehltage hinterlegen"
        Me.btnFehltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFehltage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFehltage.UseVisualStyleBackColor = True
        '
        'btnUrlaub
        '
        Me.btnUrlaub.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUrlaub.FlatAppearance.BorderSize = 0
        Me.btnUrlaub.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnUrlaub.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnUrlaub.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnUrlaub.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUrlaub.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUrlaub.Image = My.Resources.Resources.palm
        Me.btnUrlaub.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUrlaub.Location = New System.Drawing.Point(16, 82)
        Me.btnUrlaub.Name = "btnUrlaub"
        Me.btnUrlaub.Size = New System.Drawing.Size(325, 57)
        Me.btnUrlaub.TabIndex = 17
        Me.btnUrlaub.Tag = "Urlaub"
        Me.btnUrlaub.Text = "Urlaub hinterlegen"
        Me.btnUrlaub.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUrlaub.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnUrlaub.UseVisualStyleBackColor = True
        '
        'btnFreizeitausgleich
        '
        Me.btnFreizeitausgleich.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFreizeitausgleich.FlatAppearance.BorderSize = 0
        Me.btnFreizeitausgleich.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnFreizeitausgleich.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnFreizeitausgleich.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnFreizeitausgleich.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFreizeitausgleich.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFreizeitausgleich.Image = My.Resources.Resources.trafficlight_red
        Me.btnFreizeitausgleich.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFreizeitausgleich.Location = New System.Drawing.Point(16, 19)
        Me.btnFreizeitausgleich.Name = "btnFreizeitausgleich"
        Me.btnFreizeitausgleich.Size = New System.Drawing.Size(325, 57)
        Me.btnFreizeitausgleich.TabIndex = 16
        Me.btnFreizeitausgleich.Tag = "Freizeitausgleich"
        Me.btnFreizeitausgleich.Text = "Freizeitausgleich hinterlegen"
        Me.btnFreizeitausgleich.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFreizeitausgleich.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFreizeitausgleich.UseVisualStyleBackColor = True
        '
        'btnSymbol
        '
        Me.btnSymbol.FlatAppearance.BorderSize = 0
        Me.btnSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSymbol.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.Image = My.Resources.Resources.astrologer
        Me.btnSymbol.Location = New System.Drawing.Point(3, 2)
        Me.btnSymbol.Name = "btnSymbol"
        Me.btnSymbol.Size = New System.Drawing.Size(50, 50)
        Me.btnSymbol.TabIndex = 0
        Me.btnSymbol.TabStop = False
        Me.btnSymbol.UseVisualStyleBackColor = True
        '
        'frmZeitraum
        '
        Me.AcceptButton = Me.btnStart
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.CancelButton = Me.btnAbbruch
        Me.ClientSize = New System.Drawing.Size(705, 473)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.MyContentPanel1)
        Me.Controls.Add(Me.TopPanel)
        Me.Controls.Add(Me.TitelPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(711, 505)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(711, 505)
        Me.Name = "frmZeitraum"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PTC Assistent"
        Me.TitelPanel.ResumeLayout(False)
        Me.TitelPanel.PerformLayout()
        Me.TopPanel.ResumeLayout(False)
        Me.TopPanel.PerformLayout()
        Me.MyContentPanel1.ResumeLayout(False)
        Me.MyContentPanel1.PerformLayout()
        Me.ButtonPanel.ResumeLayout(False)
        CType(Me.MyErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TitelPanel As System.Windows.Forms.Panel
    Friend WithEvents lblTitel As System.Windows.Forms.Label
    Friend WithEvents btnSymbol As System.Windows.Forms.Button
    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents lblSchritte As System.Windows.Forms.Label
    Friend WithEvents MyContentPanel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents btnAbbruch As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents btnStandardwerte As System.Windows.Forms.Button
    Friend WithEvents btnFehltage As System.Windows.Forms.Button
    Friend WithEvents btnUrlaub As System.Windows.Forms.Button
    Friend WithEvents btnFreizeitausgleich As System.Windows.Forms.Button
    Friend WithEvents btnLöschen As System.Windows.Forms.Button
    Friend WithEvents EndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents StartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtArbeitstage As System.Windows.Forms.TextBox
    Friend WithEvents lblBearbeitungszeitraum As System.Windows.Forms.Label
    Friend WithEvents lblArbeitstage As System.Windows.Forms.Label
    Friend WithEvents txtTage As System.Windows.Forms.TextBox
    Friend WithEvents lblTage As System.Windows.Forms.Label
    Friend WithEvents MyErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents StandardToolTip As System.Windows.Forms.ToolTip
End Class
