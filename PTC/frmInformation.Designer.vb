<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInformation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInformation))
        Me.TitelPanel = New System.Windows.Forms.Panel
        Me.lblTitel = New System.Windows.Forms.Label
        Me.btnSymbol = New System.Windows.Forms.Button
        Me.TopPanel = New System.Windows.Forms.Panel
        Me.lblNummer = New System.Windows.Forms.Label
        Me.lblSeriennummer = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblVersionangabe = New System.Windows.Forms.Label
        Me.lblTyp = New System.Windows.Forms.Label
        Me.lblLizenztyp = New System.Windows.Forms.Label
        Me.lblAblaufdatum = New System.Windows.Forms.Label
        Me.lblGültigBis = New System.Windows.Forms.Label
        Me.lblLizenzinhaber = New System.Windows.Forms.Label
        Me.lblLizenzinformtionen = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblZusatzbezeichnung = New System.Windows.Forms.Label
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.lnkEvbevia = New System.Windows.Forms.LinkLabel
        Me.lblHinweis = New System.Windows.Forms.Label
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.btnEnde = New System.Windows.Forms.Button
        Me.StandardToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TitelPanel.SuspendLayout()
        Me.TopPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TitelPanel
        '
        Me.TitelPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TitelPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.TitelPanel.Controls.Add(Me.lblTitel)
        Me.TitelPanel.Controls.Add(Me.btnSymbol)
        Me.TitelPanel.Location = New System.Drawing.Point(4, 2)
        Me.TitelPanel.Name = "TitelPanel"
        Me.TitelPanel.Size = New System.Drawing.Size(694, 55)
        Me.TitelPanel.TabIndex = 3
        '
        'lblTitel
        '
        Me.lblTitel.AutoSize = True
        Me.lblTitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Regular Or System.Drawing.FontStyle.Bold), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitel.ForeColor = System.Drawing.Color.White
        Me.lblTitel.Location = New System.Drawing.Point(59, 13)
        Me.lblTitel.Name = "lblTitel"
        Me.lblTitel.Size = New System.Drawing.Size(249, 24)
        Me.lblTitel.TabIndex = 1
        Me.lblTitel.Text = "Allgemeine Informationen"
        '
        'btnSymbol
        '
        Me.btnSymbol.FlatAppearance.BorderSize = 0
        Me.btnSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSymbol.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.Image = My.Resources.Resources.about
        Me.btnSymbol.Location = New System.Drawing.Point(3, 2)
        Me.btnSymbol.Name = "btnSymbol"
        Me.btnSymbol.Size = New System.Drawing.Size(50, 50)
        Me.btnSymbol.TabIndex = 0
        Me.btnSymbol.TabStop = False
        Me.btnSymbol.UseVisualStyleBackColor = True
        '
        'TopPanel
        '
        Me.TopPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TopPanel.BackColor = System.Drawing.Color.White
        Me.TopPanel.Controls.Add(Me.lblNummer)
        Me.TopPanel.Controls.Add(Me.lblSeriennummer)
        Me.TopPanel.Location = New System.Drawing.Point(-2, 57)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(706, 54)
        Me.TopPanel.TabIndex = 5
        '
        'lblNummer
        '
        Me.lblNummer.AutoSize = True
        Me.lblNummer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Regular Or System.Drawing.FontStyle.Bold), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNummer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblNummer.Location = New System.Drawing.Point(199, 16)
        Me.lblNummer.Name = "lblNummer"
        Me.lblNummer.Size = New System.Drawing.Size(135, 20)
        Me.lblNummer.TabIndex = 1
        Me.lblNummer.Text = "Seriennummer: "
        '
        'lblSeriennummer
        '
        Me.lblSeriennummer.AutoSize = True
        Me.lblSeriennummer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Regular Or System.Drawing.FontStyle.Bold), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeriennummer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblSeriennummer.Location = New System.Drawing.Point(12, 16)
        Me.lblSeriennummer.Name = "lblSeriennummer"
        Me.lblSeriennummer.Size = New System.Drawing.Size(135, 20)
        Me.lblSeriennummer.TabIndex = 0
        Me.lblSeriennummer.Text = "Seriennummer: "
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.lblVersion)
        Me.Panel1.Controls.Add(Me.lblVersionangabe)
        Me.Panel1.Controls.Add(Me.lblTyp)
        Me.Panel1.Controls.Add(Me.lblLizenztyp)
        Me.Panel1.Controls.Add(Me.lblAblaufdatum)
        Me.Panel1.Controls.Add(Me.lblGültigBis)
        Me.Panel1.Controls.Add(Me.lblLizenzinhaber)
        Me.Panel1.Controls.Add(Me.lblLizenzinformtionen)
        Me.Panel1.Location = New System.Drawing.Point(-2, 114)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(706, 163)
        Me.Panel1.TabIndex = 6
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.Black
        Me.lblVersion.Location = New System.Drawing.Point(542, 11)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(107, 20)
        Me.lblVersion.TabIndex = 8
        Me.lblVersion.Text = "keine Angabe"
        '
        'lblVersionangabe
        '
        Me.lblVersionangabe.AutoSize = True
        Me.lblVersionangabe.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Regular Or System.Drawing.FontStyle.Bold), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersionangabe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblVersionangabe.Location = New System.Drawing.Point(460, 11)
        Me.lblVersionangabe.Name = "lblVersionangabe"
        Me.lblVersionangabe.Size = New System.Drawing.Size(80, 20)
        Me.lblVersionangabe.TabIndex = 7
        Me.lblVersionangabe.Text = "Version: "
        '
        'lblTyp
        '
        Me.lblTyp.AutoSize = True
        Me.lblTyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Regular Or System.Drawing.FontStyle.Bold), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTyp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTyp.Location = New System.Drawing.Point(199, 11)
        Me.lblTyp.Name = "lblTyp"
        Me.lblTyp.Size = New System.Drawing.Size(145, 20)
        Me.lblTyp.TabIndex = 6
        Me.lblTyp.Text = "Personal Edition "
        '
        'lblLizenztyp
        '
        Me.lblLizenztyp.AutoSize = True
        Me.lblLizenztyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Regular Or System.Drawing.FontStyle.Bold), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLizenztyp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblLizenztyp.Location = New System.Drawing.Point(12, 11)
        Me.lblLizenztyp.Name = "lblLizenztyp"
        Me.lblLizenztyp.Size = New System.Drawing.Size(95, 20)
        Me.lblLizenztyp.TabIndex = 5
        Me.lblLizenztyp.Text = "Lizenztyp: "
        '
        'lblAblaufdatum
        '
        Me.lblAblaufdatum.AutoSize = True
        Me.lblAblaufdatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAblaufdatum.ForeColor = System.Drawing.Color.Black
        Me.lblAblaufdatum.Location = New System.Drawing.Point(199, 128)
        Me.lblAblaufdatum.Name = "lblAblaufdatum"
        Me.lblAblaufdatum.Size = New System.Drawing.Size(107, 20)
        Me.lblAblaufdatum.TabIndex = 4
        Me.lblAblaufdatum.Text = "keine Angabe"
        '
        'lblGültigBis
        '
        Me.lblGültigBis.AutoSize = True
        Me.lblGültigBis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Regular Or System.Drawing.FontStyle.Bold), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGültigBis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblGültigBis.Location = New System.Drawing.Point(14, 128)
        Me.lblGültigBis.Name = "lblGültigBis"
        Me.lblGültigBis.Size = New System.Drawing.Size(90, 20)
        Me.lblGültigBis.TabIndex = 3
        Me.lblGültigBis.Text = "Gültig bis:"
        '
        'lblLizenzinhaber
        '
        Me.lblLizenzinhaber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLizenzinhaber.ForeColor = System.Drawing.Color.Black
        Me.lblLizenzinhaber.Location = New System.Drawing.Point(199, 42)
        Me.lblLizenzinhaber.Name = "lblLizenzinhaber"
        Me.lblLizenzinhaber.Size = New System.Drawing.Size(493, 86)
        Me.lblLizenzinhaber.TabIndex = 2
        Me.lblLizenzinhaber.Text = "keine Angabe"
        '
        'lblLizenzinformtionen
        '
        Me.lblLizenzinformtionen.AutoSize = True
        Me.lblLizenzinformtionen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Regular Or System.Drawing.FontStyle.Bold), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLizenzinformtionen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblLizenzinformtionen.Location = New System.Drawing.Point(12, 42)
        Me.lblLizenzinformtionen.Name = "lblLizenzinformtionen"
        Me.lblLizenzinformtionen.Size = New System.Drawing.Size(181, 20)
        Me.lblLizenzinformtionen.TabIndex = 1
        Me.lblLizenzinformtionen.Text = "Lizenzinformationen: "
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.lblZusatzbezeichnung)
        Me.Panel2.Controls.Add(Me.picLogo)
        Me.Panel2.Controls.Add(Me.lnkEvbevia)
        Me.Panel2.Controls.Add(Me.lblHinweis)
        Me.Panel2.Location = New System.Drawing.Point(-2, 280)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(706, 131)
        Me.Panel2.TabIndex = 7
        '
        'lblZusatzbezeichnung
        '
        Me.lblZusatzbezeichnung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZusatzbezeichnung.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblZusatzbezeichnung.Location = New System.Drawing.Point(16, 86)
        Me.lblZusatzbezeichnung.Name = "lblZusatzbezeichnung"
        Me.lblZusatzbezeichnung.Size = New System.Drawing.Size(675, 20)
        Me.lblZusatzbezeichnung.TabIndex = 5
        Me.lblZusatzbezeichnung.Text = "IT-Organisationsberatung & Webdesign"
        Me.lblZusatzbezeichnung.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblZusatzbezeichnung.UseMnemonic = False
        '
        'picLogo
        '
        Me.picLogo.Image = My.Resources.Resources.evbeVia
        Me.picLogo.InitialImage = Nothing
        Me.picLogo.Location = New System.Drawing.Point(16, 33)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(165, 64)
        Me.picLogo.TabIndex = 4
        Me.picLogo.TabStop = False
        '
        'lnkEvbevia
        '
        Me.lnkEvbevia.AutoSize = True
        Me.lnkEvbevia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkEvbevia.Location = New System.Drawing.Point(429, 66)
        Me.lnkEvbevia.Name = "lnkEvbevia"
        Me.lnkEvbevia.Size = New System.Drawing.Size(133, 20)
        Me.lnkEvbevia.TabIndex = 3
        Me.lnkEvbevia.TabStop = True
        Me.lnkEvbevia.Text = "www.evbevia.example"
        '
        'lblHinweis
        '
        Me.lblHinweis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Regular Or System.Drawing.FontStyle.Bold), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinweis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblHinweis.Location = New System.Drawing.Point(296, 41)
        Me.lblHinweis.Name = "lblHinweis"
        Me.lblHinweis.Size = New System.Drawing.Size(395, 20)
        Me.lblHinweis.TabIndex = 2
        Me.lblHinweis.Text = "Weitere Informationen finden Sie unter:"
        Me.lblHinweis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCopyright
        '
        Me.lblCopyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyright.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCopyright.Location = New System.Drawing.Point(6, 32)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(546, 20)
        Me.lblCopyright.TabIndex = 1
        Me.lblCopyright.Text = "keine Angabe "
        Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPanel.BackColor = System.Drawing.Color.White
        Me.ButtonPanel.Controls.Add(Me.btnEnde)
        Me.ButtonPanel.Controls.Add(Me.lblCopyright)
        Me.ButtonPanel.Location = New System.Drawing.Point(-2, 414)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(706, 62)
        Me.ButtonPanel.TabIndex = 18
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
        Me.btnEnde.Location = New System.Drawing.Point(635, 3)
        Me.btnEnde.Name = "btnEnde"
        Me.btnEnde.Size = New System.Drawing.Size(56, 50)
        Me.btnEnde.TabIndex = 15
        Me.btnEnde.TabStop = False
        Me.btnEnde.UseVisualStyleBackColor = True
        '
        'frmInformation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(702, 475)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TopPanel)
        Me.Controls.Add(Me.TitelPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInformation"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PTC Informationen"
        Me.TitelPanel.ResumeLayout(False)
        Me.TitelPanel.PerformLayout()
        Me.TopPanel.ResumeLayout(False)
        Me.TopPanel.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TitelPanel As System.Windows.Forms.Panel
    Friend WithEvents lblTitel As System.Windows.Forms.Label
    Friend WithEvents btnSymbol As System.Windows.Forms.Button
    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents lblSeriennummer As System.Windows.Forms.Label
    Friend WithEvents lblNummer As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblLizenzinhaber As System.Windows.Forms.Label
    Friend WithEvents lblLizenzinformtionen As System.Windows.Forms.Label
    Friend WithEvents lblAblaufdatum As System.Windows.Forms.Label
    Friend WithEvents lblGültigBis As System.Windows.Forms.Label
    Friend WithEvents lblVersionangabe As System.Windows.Forms.Label
    Friend WithEvents lblTyp As System.Windows.Forms.Label
    Friend WithEvents lblLizenztyp As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents lnkEvbevia As System.Windows.Forms.LinkLabel
    Friend WithEvents lblHinweis As System.Windows.Forms.Label
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents btnEnde As System.Windows.Forms.Button
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lblZusatzbezeichnung As System.Windows.Forms.Label
    Friend WithEvents StandardToolTip As System.Windows.Forms.ToolTip
End Class
