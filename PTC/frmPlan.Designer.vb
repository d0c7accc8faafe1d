<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlan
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlan))
        Me.TitelPanel = New System.Windows.Forms.Panel
        Me.lblTitel = New System.Windows.Forms.Label
        Me.btnSymbol = New System.Windows.Forms.Button
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.lblWeiterbildung = New System.Windows.Forms.Label
        Me.btnLegWeiterbildung = New System.Windows.Forms.Button
        Me.lblFehlzeiten = New System.Windows.Forms.Label
        Me.btnLegFehlzeiten = New System.Windows.Forms.Button
        Me.lblFreizeitausgleich = New System.Windows.Forms.Label
        Me.btnLegFreizeitausgleich = New System.Windows.Forms.Button
        Me.lblUrlaub = New System.Windows.Forms.Label
        Me.btnLegUrlaub = New System.Windows.Forms.Button
        Me.lblFeiertag = New System.Windows.Forms.Label
        Me.btnLegFeiertag = New System.Windows.Forms.Button
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.btnEnde = New System.Windows.Forms.Button
        Me.StandardToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TagToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TitelPanel.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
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
        Me.TitelPanel.Size = New System.Drawing.Size(1005, 55)
        Me.TitelPanel.TabIndex = 4
        '
        'lblTitel
        '
        Me.lblTitel.AutoSize = True
        Me.lblTitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitel.ForeColor = System.Drawing.Color.White
        Me.lblTitel.Location = New System.Drawing.Point(59, 13)
        Me.lblTitel.Name = "lblTitel"
        Me.lblTitel.Size = New System.Drawing.Size(158, 24)
        Me.lblTitel.TabIndex = 1
        Me.lblTitel.Text = "Jahresübersicht"
        '
        'btnSymbol
        '
        Me.btnSymbol.FlatAppearance.BorderSize = 0
        Me.btnSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSymbol.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.Image = My.Resources.Resources.calendar1
        Me.btnSymbol.Location = New System.Drawing.Point(3, 2)
        Me.btnSymbol.Name = "btnSymbol"
        Me.btnSymbol.Size = New System.Drawing.Size(50, 50)
        Me.btnSymbol.TabIndex = 0
        Me.btnSymbol.TabStop = False
        Me.btnSymbol.UseVisualStyleBackColor = True
        '
        'ContentPanel
        '
        Me.ContentPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ContentPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ContentPanel.Controls.Add(Me.lblWeiterbildung)
        Me.ContentPanel.Controls.Add(Me.btnLegWeiterbildung)
        Me.ContentPanel.Controls.Add(Me.lblFehlzeiten)
        Me.ContentPanel.Controls.Add(Me.btnLegFehlzeiten)
        Me.ContentPanel.Controls.Add(Me.lblFreizeitausgleich)
        Me.ContentPanel.Controls.Add(Me.btnLegFreizeitausgleich)
        Me.ContentPanel.Controls.Add(Me.lblUrlaub)
        Me.ContentPanel.Controls.Add(Me.btnLegUrlaub)
        Me.ContentPanel.Controls.Add(Me.lblFeiertag)
        Me.ContentPanel.Controls.Add(Me.btnLegFeiertag)
        Me.ContentPanel.Location = New System.Drawing.Point(0, 56)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(1005, 462)
        Me.ContentPanel.TabIndex = 6
        '
        'lblWeiterbildung
        '
        Me.lblWeiterbildung.AutoSize = True
        Me.lblWeiterbildung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeiterbildung.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lblWeiterbildung.Location = New System.Drawing.Point(642, 420)
        Me.lblWeiterbildung.Name = "lblWeiterbildung"
        Me.lblWeiterbildung.Size = New System.Drawing.Size(119, 20)
        Me.lblWeiterbildung.TabIndex = 24
        Me.lblWeiterbildung.Text = "Weiterbildung"
        Me.lblWeiterbildung.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLegWeiterbildung
        '
        Me.btnLegWeiterbildung.BackColor = System.Drawing.Color.LightBlue
        Me.btnLegWeiterbildung.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLegWeiterbildung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLegWeiterbildung.Location = New System.Drawing.Point(609, 415)
        Me.btnLegWeiterbildung.Name = "btnLegWeiterbildung"
        Me.btnLegWeiterbildung.Size = New System.Drawing.Size(30, 30)
        Me.btnLegWeiterbildung.TabIndex = 23
        Me.btnLegWeiterbildung.TabStop = False
        Me.btnLegWeiterbildung.Text = "W"
        Me.btnLegWeiterbildung.UseVisualStyleBackColor = False
        '
        'lblFehlzeiten
        '
        Me.lblFehlzeiten.AutoSize = True
        Me.lblFehlzeiten.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFehlzeiten.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lblFehlzeiten.Location = New System.Drawing.Point(498, 420)
        Me.lblFehlzeiten.Name = "lblFehlzeiten"
        Me.lblFehlzeiten.Size = New System.Drawing.Size(93, 20)
        Me.lblFehlzeiten.TabIndex = 22
        Me.lblFehlzeiten.Text = "Fehlzeiten"
        Me.lblFehlzeiten.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLegFehlzeiten
        '
        Me.btnLegFehlzeiten.BackColor = System.Drawing.Color.Red
        Me.btnLegFehlzeiten.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLegFehlzeiten.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLegFehlzeiten.Location = New System.Drawing.Point(465, 415)
        Me.btnLegFehlzeiten.Name = "btnLegFehlzeiten"
        Me.btnLegFehlzeiten.Size = New System.Drawing.Size(30, 30)
        Me.btnLegFehlzeiten.TabIndex = 21
        Me.btnLegFehlzeiten.TabStop = False
        Me.btnLegFehlzeiten.Text = "K"
        Me.btnLegFehlzeiten.UseVisualStyleBackColor = False
        '
        'lblFreizeitausgleich
        '
        Me.lblFreizeitausgleich.AutoSize = True
        Me.lblFreizeitausgleich.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreizeitausgleich.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lblFreizeitausgleich.Location = New System.Drawing.Point(299, 420)
        Me.lblFreizeitausgleich.Name = "lblFreizeitausgleich"
        Me.lblFreizeitausgleich.Size = New System.Drawing.Size(145, 20)
        Me.lblFreizeitausgleich.TabIndex = 20
        Me.lblFreizeitausgleich.Text = "Freizeitausgleich"
        Me.lblFreizeitausgleich.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLegFreizeitausgleich
        '
        Me.btnLegFreizeitausgleich.BackColor = System.Drawing.Color.LawnGreen
        Me.btnLegFreizeitausgleich.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLegFreizeitausgleich.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLegFreizeitausgleich.Location = New System.Drawing.Point(266, 415)
        Me.btnLegFreizeitausgleich.Name = "btnLegFreizeitausgleich"
        Me.btnLegFreizeitausgleich.Size = New System.Drawing.Size(30, 30)
        Me.btnLegFreizeitausgleich.TabIndex = 19
        Me.btnLegFreizeitausgleich.TabStop = False
        Me.btnLegFreizeitausgleich.Text = "Ü"
        Me.btnLegFreizeitausgleich.UseVisualStyleBackColor = False
        '
        'lblUrlaub
        '
        Me.lblUrlaub.AutoSize = True
        Me.lblUrlaub.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUrlaub.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lblUrlaub.Location = New System.Drawing.Point(186, 420)
        Me.lblUrlaub.Name = "lblUrlaub"
        Me.lblUrlaub.Size = New System.Drawing.Size(62, 20)
        Me.lblUrlaub.TabIndex = 18
        Me.lblUrlaub.Text = "Urlaub"
        Me.lblUrlaub.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLegUrlaub
        '
        Me.btnLegUrlaub.BackColor = System.Drawing.Color.LimeGreen
        Me.btnLegUrlaub.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLegUrlaub.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLegUrlaub.Location = New System.Drawing.Point(152, 415)
        Me.btnLegUrlaub.Name = "btnLegUrlaub"
        Me.btnLegUrlaub.Size = New System.Drawing.Size(30, 30)
        Me.btnLegUrlaub.TabIndex = 17
        Me.btnLegUrlaub.TabStop = False
        Me.btnLegUrlaub.Text = "U"
        Me.btnLegUrlaub.UseVisualStyleBackColor = False
        '
        'lblFeiertag
        '
        Me.lblFeiertag.AutoSize = True
        Me.lblFeiertag.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeiertag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lblFeiertag.Location = New System.Drawing.Point(56, 420)
        Me.lblFeiertag.Name = "lblFeiertag"
        Me.lblFeiertag.Size = New System.Drawing.Size(76, 20)
        Me.lblFeiertag.TabIndex = 16
        Me.lblFeiertag.Text = "Feiertag"
        Me.lblFeiertag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLegFeiertag
        '
        Me.btnLegFeiertag.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnLegFeiertag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLegFeiertag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLegFeiertag.Location = New System.Drawing.Point(23, 415)
        Me.btnLegFeiertag.Name = "btnLegFeiertag"
        Me.btnLegFeiertag.Size = New System.Drawing.Size(30, 30)
        Me.btnLegFeiertag.TabIndex = 0
        Me.btnLegFeiertag.TabStop = False
        Me.btnLegFeiertag.Text = "F"
        Me.btnLegFeiertag.UseVisualStyleBackColor = False
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPanel.BackColor = System.Drawing.Color.White
        Me.ButtonPanel.Controls.Add(Me.btnRefresh)
        Me.ButtonPanel.Controls.Add(Me.btnEnde)
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 520)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(1005, 62)
        Me.ButtonPanel.TabIndex = 19
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRefresh.FlatAppearance.BorderSize = 0
        Me.btnRefresh.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnRefresh.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnRefresh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.ForeColor = System.Drawing.Color.White
        Me.btnRefresh.Image = My.Resources.Resources.refresh
        Me.btnRefresh.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRefresh.Location = New System.Drawing.Point(12, 4)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(55, 50)
        Me.btnRefresh.TabIndex = 17
        Me.StandardToolTip.SetToolTip(Me.btnRefresh, "Alle Daten erneut prüfen")
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'btnEnde
        '
        Me.btnEnde.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnde.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEnde.FlatAppearance.BorderSize = 0
        Me.btnEnde.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnEnde.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnEnde.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnEnde.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEnde.ForeColor = System.Drawing.Color.White
        Me.btnEnde.Image = My.Resources.Resources.check
        Me.btnEnde.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnde.Location = New System.Drawing.Point(931, 3)
        Me.btnEnde.Name = "btnEnde"
        Me.btnEnde.Size = New System.Drawing.Size(59, 50)
        Me.btnEnde.TabIndex = 15
        Me.btnEnde.TabStop = False
        Me.StandardToolTip.SetToolTip(Me.btnEnde, "Jahresübersicht verlassen")
        Me.btnEnde.UseVisualStyleBackColor = True
        '
        'frmPlan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1005, 579)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.TitelPanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPlan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PTC Jahresübersicht"
        Me.TitelPanel.ResumeLayout(False)
        Me.TitelPanel.PerformLayout()
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        Me.ButtonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TitelPanel As System.Windows.Forms.Panel
    Friend WithEvents lblTitel As System.Windows.Forms.Label
    Friend WithEvents btnSymbol As System.Windows.Forms.Button
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents btnEnde As System.Windows.Forms.Button
    Friend WithEvents StandardToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents btnLegFeiertag As System.Windows.Forms.Button
    Friend WithEvents lblFeiertag As System.Windows.Forms.Label
    Friend WithEvents lblUrlaub As System.Windows.Forms.Label
    Friend WithEvents btnLegUrlaub As System.Windows.Forms.Button
    Friend WithEvents lblFreizeitausgleich As System.Windows.Forms.Label
    Friend WithEvents btnLegFreizeitausgleich As System.Windows.Forms.Button
    Friend WithEvents btnLegFehlzeiten As System.Windows.Forms.Button
    Friend WithEvents lblFehlzeiten As System.Windows.Forms.Label
    Friend WithEvents lblWeiterbildung As System.Windows.Forms.Label
    Friend WithEvents btnLegWeiterbildung As System.Windows.Forms.Button
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents TagToolTip As System.Windows.Forms.ToolTip
End Class
