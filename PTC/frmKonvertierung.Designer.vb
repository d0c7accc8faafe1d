<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKonvertierung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKonvertierung))
        Me.TitelPanel = New System.Windows.Forms.Panel
        Me.lblTitel = New System.Windows.Forms.Label
        Me.btnSymbol = New System.Windows.Forms.Button
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.btnAbbruch = New System.Windows.Forms.Button
        Me.btnEnde = New System.Windows.Forms.Button
        Me.MyContentPanel = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtHinweis = New System.Windows.Forms.TextBox
        Me.lblNachname = New System.Windows.Forms.Label
        Me.txtNachname = New System.Windows.Forms.TextBox
        Me.lblVorname = New System.Windows.Forms.Label
        Me.txtVorname = New System.Windows.Forms.TextBox
        Me.lblPersonalnummer = New System.Windows.Forms.Label
        Me.txtPersonalnummer = New System.Windows.Forms.TextBox
        Me.lblFirma = New System.Windows.Forms.Label
        Me.txtFirma = New System.Windows.Forms.TextBox
        Me.lblAbteilung = New System.Windows.Forms.Label
        Me.txtAbteilung = New System.Windows.Forms.TextBox
        Me.MyErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.StandardToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TitelPanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.MyContentPanel.SuspendLayout()
        CType(Me.MyErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TitelPanel.TabIndex = 4
        '
        'lblTitel
        '
        Me.lblTitel.AutoSize = True
        Me.lblTitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitel.ForeColor = System.Drawing.Color.White
        Me.lblTitel.Location = New System.Drawing.Point(59, 13)
        Me.lblTitel.Name = "lblTitel"
        Me.lblTitel.Size = New System.Drawing.Size(248, 24)
        Me.lblTitel.TabIndex = 1
        Me.lblTitel.Text = "Personendaten anpassen"
        '
        'btnSymbol
        '
        Me.btnSymbol.FlatAppearance.BorderSize = 0
        Me.btnSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSymbol.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.Image = My.Resources.Resources.id_card_edit
        Me.btnSymbol.Location = New System.Drawing.Point(3, 2)
        Me.btnSymbol.Name = "btnSymbol"
        Me.btnSymbol.Size = New System.Drawing.Size(50, 50)
        Me.btnSymbol.TabIndex = 0
        Me.btnSymbol.TabStop = False
        Me.btnSymbol.UseVisualStyleBackColor = True
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPanel.BackColor = System.Drawing.Color.White
        Me.ButtonPanel.Controls.Add(Me.btnAbbruch)
        Me.ButtonPanel.Controls.Add(Me.btnEnde)
        Me.ButtonPanel.Location = New System.Drawing.Point(-2, 414)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(706, 62)
        Me.ButtonPanel.TabIndex = 19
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
        Me.btnAbbruch.TabIndex = 16
        Me.btnAbbruch.TabStop = False
        Me.btnAbbruch.UseVisualStyleBackColor = True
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
        'MyContentPanel
        '
        Me.MyContentPanel.BackColor = System.Drawing.Color.White
        Me.MyContentPanel.Controls.Add(Me.Label1)
        Me.MyContentPanel.Controls.Add(Me.txtHinweis)
        Me.MyContentPanel.Controls.Add(Me.lblNachname)
        Me.MyContentPanel.Controls.Add(Me.txtNachname)
        Me.MyContentPanel.Controls.Add(Me.lblVorname)
        Me.MyContentPanel.Controls.Add(Me.txtVorname)
        Me.MyContentPanel.Controls.Add(Me.lblPersonalnummer)
        Me.MyContentPanel.Controls.Add(Me.txtPersonalnummer)
        Me.MyContentPanel.Controls.Add(Me.lblFirma)
        Me.MyContentPanel.Controls.Add(Me.txtFirma)
        Me.MyContentPanel.Controls.Add(Me.lblAbteilung)
        Me.MyContentPanel.Controls.Add(Me.txtAbteilung)
        Me.MyContentPanel.Location = New System.Drawing.Point(-1, 55)
        Me.MyContentPanel.Name = "MyContentPanel"
        Me.MyContentPanel.Size = New System.Drawing.Size(705, 356)
        Me.MyContentPanel.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(13, 203)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 20)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "HINWEIS:"
        '
        'txtHinweis
        '
        Me.txtHinweis.BackColor = System.Drawing.Color.White
        Me.txtHinweis.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHinweis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHinweis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtHinweis.Location = New System.Drawing.Point(15, 226)
        Me.txtHinweis.Multiline = True
        Me.txtHinweis.Name = "txtHinweis"
        Me.txtHinweis.ReadOnly = True
        Me.txtHinweis.Size = New System.Drawing.Size(661, 74)
        Me.txtHinweis.TabIndex = 12
        Me.txtHinweis.TabStop = False
        Me.txtHinweis.Text = "Je nach der Art Ihrer Lizenz können Sie nun einmalig die Personendaten aus dem De" & _
            "modokument anpassen. Diese können zu einem späteren Zeitpunkt in dem Dokument ni" & _
            "cht mehr verändert werden."
        '
        'lblNachname
        '
        Me.lblNachname.AutoSize = True
        Me.lblNachname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNachname.Location = New System.Drawing.Point(14, 26)
        Me.lblNachname.Name = "lblNachname"
        Me.lblNachname.Size = New System.Drawing.Size(48, 16)
        Me.lblNachname.TabIndex = 2
        Me.lblNachname.Text = "Name:"
        '
        'txtNachname
        '
        Me.txtNachname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNachname.Location = New System.Drawing.Point(180, 23)
        Me.txtNachname.Name = "txtNachname"
        Me.txtNachname.Size = New System.Drawing.Size(496, 22)
        Me.txtNachname.TabIndex = 0
        Me.txtNachname.Tag = "Nachname"
        Me.StandardToolTip.SetToolTip(Me.txtNachname, "Dieses Feld enthält den Nachnamen des Mitarbeiters")
        '
        'lblVorname
        '
        Me.lblVorname.AutoSize = True
        Me.lblVorname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVorname.Location = New System.Drawing.Point(14, 54)
        Me.lblVorname.Name = "lblVorname"
        Me.lblVorname.Size = New System.Drawing.Size(66, 16)
        Me.lblVorname.TabIndex = 3
        Me.lblVorname.Text = "Vorname:"
        '
        'txtVorname
        '
        Me.txtVorname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVorname.Location = New System.Drawing.Point(180, 51)
        Me.txtVorname.Name = "txtVorname"
        Me.txtVorname.Size = New System.Drawing.Size(496, 22)
        Me.txtVorname.TabIndex = 1
        Me.txtVorname.Tag = "Vorname"
        Me.StandardToolTip.SetToolTip(Me.txtVorname, "Dieses Feld enthält den Vornamen des Mitarbeiters")
        '
        'lblPersonalnummer
        '
        Me.lblPersonalnummer.AutoSize = True
        Me.lblPersonalnummer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPersonalnummer.Location = New System.Drawing.Point(14, 82)
        Me.lblPersonalnummer.Name = "lblPersonalnummer"
        Me.lblPersonalnummer.Size = New System.Drawing.Size(113, 16)
        Me.lblPersonalnummer.TabIndex = 4
        Me.lblPersonalnummer.Text = "Personalnummer:"
        '
        'txtPersonalnummer
        '
        Me.txtPersonalnummer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPersonalnummer.Location = New System.Drawing.Point(180, 79)
        Me.txtPersonalnummer.Name = "txtPersonalnummer"
        Me.txtPersonalnummer.Size = New System.Drawing.Size(496, 22)
        Me.txtPersonalnummer.TabIndex = 6
        Me.StandardToolTip.SetToolTip(Me.txtPersonalnummer, "Geben Sie ggf. die Personalnummer des Mitarbeiters ein")
        '
        'lblFirma
        '
        Me.lblFirma.AutoSize = True
        Me.lblFirma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirma.Location = New System.Drawing.Point(14, 110)
        Me.lblFirma.Name = "lblFirma"
        Me.lblFirma.Size = New System.Drawing.Size(45, 16)
        Me.lblFirma.TabIndex = 5
        Me.lblFirma.Text = "Firma:"
        '
        'txtFirma
        '
        Me.txtFirma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirma.Location = New System.Drawing.Point(180, 107)
        Me.txtFirma.Name = "txtFirma"
        Me.txtFirma.Size = New System.Drawing.Size(496, 22)
        Me.txtFirma.TabIndex = 7
        Me.txtFirma.Tag = "Firma"
        Me.StandardToolTip.SetToolTip(Me.txtFirma, "Dieses Feld enthält die Firma")
        '
        'lblAbteilung
        '
        Me.lblAbteilung.AutoSize = True
        Me.lblAbteilung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbteilung.Location = New System.Drawing.Point(14, 138)
        Me.lblAbteilung.Name = "lblAbteilung"
        Me.lblAbteilung.Size = New System.Drawing.Size(67, 16)
        Me.lblAbteilung.TabIndex = 9
        Me.lblAbteilung.Text = "Abteilung:"
        '
        'txtAbteilung
        '
        Me.txtAbteilung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbteilung.Location = New System.Drawing.Point(180, 135)
        Me.txtAbteilung.Name = "txtAbteilung"
        Me.txtAbteilung.Size = New System.Drawing.Size(496, 22)
        Me.txtAbteilung.TabIndex = 10
        Me.StandardToolTip.SetToolTip(Me.txtAbteilung, "Dieses Feld enthält die Firma")
        '
        'MyErrorProvider
        '
        Me.MyErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.MyErrorProvider.ContainerControl = Me
        '
        'frmKonvertierung
        '
        Me.AcceptButton = Me.btnEnde
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.CancelButton = Me.btnAbbruch
        Me.ClientSize = New System.Drawing.Size(702, 475)
        Me.Controls.Add(Me.MyContentPanel)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.TitelPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmKonvertierung"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Personendaten anpassen"
        Me.TitelPanel.ResumeLayout(False)
        Me.TitelPanel.PerformLayout()
        Me.ButtonPanel.ResumeLayout(False)
        Me.MyContentPanel.ResumeLayout(False)
        Me.MyContentPanel.PerformLayout()
        CType(Me.MyErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TitelPanel As System.Windows.Forms.Panel
    Friend WithEvents lblTitel As System.Windows.Forms.Label
    Friend WithEvents btnSymbol As System.Windows.Forms.Button
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents btnEnde As System.Windows.Forms.Button
    Friend WithEvents MyContentPanel As System.Windows.Forms.Panel
    Friend WithEvents lblNachname As System.Windows.Forms.Label
    Friend WithEvents txtNachname As System.Windows.Forms.TextBox
    Friend WithEvents lblVorname As System.Windows.Forms.Label
    Friend WithEvents txtVorname As System.Windows.Forms.TextBox
    Friend WithEvents lblPersonalnummer As System.Windows.Forms.Label
    Friend WithEvents txtPersonalnummer As System.Windows.Forms.TextBox
    Friend WithEvents lblFirma As System.Windows.Forms.Label
    Friend WithEvents txtFirma As System.Windows.Forms.TextBox
    Friend WithEvents lblAbteilung As System.Windows.Forms.Label
    Friend WithEvents txtAbteilung As System.Windows.Forms.TextBox
    Friend WithEvents btnAbbruch As System.Windows.Forms.Button
    Friend WithEvents txtHinweis As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MyErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents StandardToolTip As System.Windows.Forms.ToolTip

End Class
