<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStammdaten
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStammdaten))
        Me.TitelPanel = New System.Windows.Forms.Panel
        Me.lblTitel = New System.Windows.Forms.Label
        Me.btnSymbol = New System.Windows.Forms.Button
        Me.TopPanel = New System.Windows.Forms.Panel
        Me.lblJahr = New System.Windows.Forms.Label
        Me.lblPersonalnummer = New System.Windows.Forms.Label
        Me.lblPerson = New System.Windows.Forms.Label
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.btnEnde = New System.Windows.Forms.Button
        Me.MyContentPanel1 = New System.Windows.Forms.Panel
        Me.gbxStandardwerte = New System.Windows.Forms.GroupBox
        Me.MyLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblSonntagSoll = New System.Windows.Forms.Label
        Me.lblSonntagPause = New System.Windows.Forms.Label
        Me.lblSonntagEnde = New System.Windows.Forms.Label
        Me.lblSonntagBeginn = New System.Windows.Forms.Label
        Me.lblSamstagSoll = New System.Windows.Forms.Label
        Me.lblSamstagPause = New System.Windows.Forms.Label
        Me.lblSamstagEnde = New System.Windows.Forms.Label
        Me.lblSamstagBeginn = New System.Windows.Forms.Label
        Me.lblFreitagSoll = New System.Windows.Forms.Label
        Me.lblFreitagPause = New System.Windows.Forms.Label
        Me.lblFreitagEnde = New System.Windows.Forms.Label
        Me.lblFreitagBeginn = New System.Windows.Forms.Label
        Me.lblDonnerstagSoll = New System.Windows.Forms.Label
        Me.lblDonnerstagPause = New System.Windows.Forms.Label
        Me.lblDonnerstagEnde = New System.Windows.Forms.Label
        Me.lblDonnerstagBeginn = New System.Windows.Forms.Label
        Me.lblMittwochSoll = New System.Windows.Forms.Label
        Me.lblMittwochPause = New System.Windows.Forms.Label
        Me.lblMittwochEnde = New System.Windows.Forms.Label
        Me.lblMittwochBeginn = New System.Windows.Forms.Label
        Me.lblDienstagSoll = New System.Windows.Forms.Label
        Me.lblDienstagPause = New System.Windows.Forms.Label
        Me.lblDienstagEnde = New System.Windows.Forms.Label
        Me.lblDienstagBeginn = New System.Windows.Forms.Label
        Me.lblMontagSoll = New System.Windows.Forms.Label
        Me.lblMontagPause = New System.Windows.Forms.Label
        Me.lblMontagEnde = New System.Windows.Forms.Label
        Me.lblWochentag = New System.Windows.Forms.Label
        Me.lblBeginn = New System.Windows.Forms.Label
        Me.lblEnde = New System.Windows.Forms.Label
        Me.lblMontag = New System.Windows.Forms.Label
        Me.lblDienstag = New System.Windows.Forms.Label
        Me.lblMittwoch = New System.Windows.Forms.Label
        Me.lblDonnerstag = New System.Windows.Forms.Label
        Me.lblFreitag = New System.Windows.Forms.Label
        Me.lblSamstag = New System.Windows.Forms.Label
        Me.lblSonntag = New System.Windows.Forms.Label
        Me.lblPause = New System.Windows.Forms.Label
        Me.lblSoll = New System.Windows.Forms.Label
        Me.lblMontagBeginn = New System.Windows.Forms.Label
        Me.gbxStammdaten = New System.Windows.Forms.GroupBox
        Me.lblEinheitÜberstunden = New System.Windows.Forms.Label
        Me.lblEinheitUrlaubstage = New System.Windows.Forms.Label
        Me.lblEinheitResturlaub = New System.Windows.Forms.Label
        Me.lblFeiertagsfaktor = New System.Windows.Forms.Label
        Me.lblSonntagsfaktor = New System.Windows.Forms.Label
        Me.lblSamstagsfaktor = New System.Windows.Forms.Label
        Me.lblÜberstunden = New System.Windows.Forms.Label
        Me.txtFeiertagsfaktor = New System.Windows.Forms.TextBox
        Me.txtSonntagsfaktor = New System.Windows.Forms.TextBox
        Me.txtSamstagsfaktor = New System.Windows.Forms.TextBox
        Me.txtÜberstunden = New System.Windows.Forms.TextBox
        Me.lblUrlaubstage = New System.Windows.Forms.Label
        Me.lblResturlaub = New System.Windows.Forms.Label
        Me.txtUrlaubstage = New System.Windows.Forms.TextBox
        Me.txtResturlaub = New System.Windows.Forms.TextBox
        Me.gbxFirmenangaben = New System.Windows.Forms.GroupBox
        Me.lblAbteilung = New System.Windows.Forms.Label
        Me.lblFirma = New System.Windows.Forms.Label
        Me.txtAbteilung = New System.Windows.Forms.TextBox
        Me.txtFirma = New System.Windows.Forms.TextBox
        Me.StandardToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TitelPanel.SuspendLayout()
        Me.TopPanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.MyContentPanel1.SuspendLayout()
        Me.gbxStandardwerte.SuspendLayout()
        Me.MyLayoutPanel1.SuspendLayout()
        Me.gbxStammdaten.SuspendLayout()
        Me.gbxFirmenangaben.SuspendLayout()
        Me.SuspendLayout()
        '
        'TitelPanel
        '
        Me.TitelPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TitelPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.TitelPanel.Controls.Add(Me.lblTitel)
        Me.TitelPanel.Controls.Add(Me.btnSymbol)
        Me.TitelPanel.Location = New System.Drawing.Point(0, 0)
        Me.TitelPanel.Name = "TitelPanel"
        Me.TitelPanel.Size = New System.Drawing.Size(694, 55)
        Me.TitelPanel.TabIndex = 2
        '
        'lblTitel
        '
        Me.lblTitel.AutoSize = True
        Me.lblTitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitel.ForeColor = System.Drawing.Color.White
        Me.lblTitel.Location = New System.Drawing.Point(59, 13)
        Me.lblTitel.Name = "lblTitel"
        Me.lblTitel.Size = New System.Drawing.Size(212, 24)
        Me.lblTitel.TabIndex = 1
        Me.lblTitel.Text = "Stammdaten ansehen"
        '
        'btnSymbol
        '
        Me.btnSymbol.FlatAppearance.BorderSize = 0
        Me.btnSymbol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSymbol.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSymbol.Image = My.Resources.Resources.date_time_preferences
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
        Me.TopPanel.Controls.Add(Me.lblJahr)
        Me.TopPanel.Controls.Add(Me.lblPersonalnummer)
        Me.TopPanel.Controls.Add(Me.lblPerson)
        Me.TopPanel.Location = New System.Drawing.Point(0, 54)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(706, 54)
        Me.TopPanel.TabIndex = 4
        '
        'lblJahr
        '
        Me.lblJahr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblJahr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJahr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblJahr.Location = New System.Drawing.Point(571, 16)
        Me.lblJahr.Name = "lblJahr"
        Me.lblJahr.Size = New System.Drawing.Size(120, 20)
        Me.lblJahr.TabIndex = 2
        Me.lblJahr.Text = "Jahr: "
        Me.lblJahr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPersonalnummer
        '
        Me.lblPersonalnummer.AutoSize = True
        Me.lblPersonalnummer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPersonalnummer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblPersonalnummer.Location = New System.Drawing.Point(282, 16)
        Me.lblPersonalnummer.Name = "lblPersonalnummer"
        Me.lblPersonalnummer.Size = New System.Drawing.Size(153, 20)
        Me.lblPersonalnummer.TabIndex = 1
        Me.lblPersonalnummer.Text = "Personalnummer: "
        '
        'lblPerson
        '
        Me.lblPerson.AutoSize = True
        Me.lblPerson.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerson.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblPerson.Location = New System.Drawing.Point(12, 16)
        Me.lblPerson.Name = "lblPerson"
        Me.lblPerson.Size = New System.Drawing.Size(75, 20)
        Me.lblPerson.TabIndex = 0
        Me.lblPerson.Text = "Person: "
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPanel.BackColor = System.Drawing.Color.White
        Me.ButtonPanel.Controls.Add(Me.btnEnde)
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 416)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(706, 62)
        Me.ButtonPanel.TabIndex = 17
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
        'MyContentPanel1
        '
        Me.MyContentPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyContentPanel1.BackColor = System.Drawing.Color.White
        Me.MyContentPanel1.Controls.Add(Me.gbxStandardwerte)
        Me.MyContentPanel1.Controls.Add(Me.gbxStammdaten)
        Me.MyContentPanel1.Controls.Add(Me.gbxFirmenangaben)
        Me.MyContentPanel1.Location = New System.Drawing.Point(0, 111)
        Me.MyContentPanel1.Name = "MyContentPanel1"
        Me.MyContentPanel1.Size = New System.Drawing.Size(706, 302)
        Me.MyContentPanel1.TabIndex = 18
        '
        'gbxStandardwerte
        '
        Me.gbxStandardwerte.Controls.Add(Me.MyLayoutPanel1)
        Me.gbxStandardwerte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxStandardwerte.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.gbxStandardwerte.Location = New System.Drawing.Point(315, 89)
        Me.gbxStandardwerte.Name = "gbxStandardwerte"
        Me.gbxStandardwerte.Size = New System.Drawing.Size(375, 203)
        Me.gbxStandardwerte.TabIndex = 2
        Me.gbxStandardwerte.TabStop = False
        Me.gbxStandardwerte.Text = "Standardwerte"
        '
        'MyLayoutPanel1
        '
        Me.MyLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.MyLayoutPanel1.ColumnCount = 5
        Me.MyLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 105.0!))
        Me.MyLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.MyLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.MyLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.MyLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.MyLayoutPanel1.Controls.Add(Me.lblSonntagSoll, 4, 7)
        Me.MyLayoutPanel1.Controls.Add(Me.lblSonntagPause, 3, 7)
        Me.MyLayoutPanel1.Controls.Add(Me.lblSonntagEnde, 2, 7)
        Me.MyLayoutPanel1.Controls.Add(Me.lblSonntagBeginn, 1, 7)
        Me.MyLayoutPanel1.Controls.Add(Me.lblSamstagSoll, 4, 6)
        Me.MyLayoutPanel1.Controls.Add(Me.lblSamstagPause, 3, 6)
        Me.MyLayoutPanel1.Controls.Add(Me.lblSamstagEnde, 2, 6)
        Me.MyLayoutPanel1.Controls.Add(Me.lblSamstagBeginn, 1, 6)
        Me.MyLayoutPanel1.Controls.Add(Me.lblFreitagSoll, 4, 5)
        Me.MyLayoutPanel1.Controls.Add(Me.lblFreitagPause, 3, 5)
        Me.MyLayoutPanel1.Controls.Add(Me.lblFreitagEnde, 2, 5)
        Me.MyLayoutPanel1.Controls.Add(Me.lblFreitagBeginn, 1, 5)
        Me.MyLayoutPanel1.Controls.Add(Me.lblDonnerstagSoll, 4, 4)
        Me.MyLayoutPanel1.Controls.Add(Me.lblDonnerstagPause, 3, 4)
        Me.MyLayoutPanel1.Controls.Add(Me.lblDonnerstagEnde, 2, 4)
        Me.MyLayoutPanel1.Controls.Add(Me.lblDonnerstagBeginn, 1, 4)
        Me.MyLayoutPanel1.Controls.Add(Me.lblMittwochSoll, 4, 3)
        Me.MyLayoutPanel1.Controls.Add(Me.lblMittwochPause, 3, 3)
        Me.MyLayoutPanel1.Controls.Add(Me.lblMittwochEnde, 2, 3)
        Me.MyLayoutPanel1.Controls.Add(Me.lblMittwochBeginn, 1, 3)
        Me.MyLayoutPanel1.Controls.Add(Me.lblDienstagSoll, 4, 2)
        Me.MyLayoutPanel1.Controls.Add(Me.lblDienstagPause, 3, 2)
        Me.MyLayoutPanel1.Controls.Add(Me.lblDienstagEnde, 2, 2)
        Me.MyLayoutPanel1.Controls.Add(Me.lblDienstagBeginn, 1, 2)
        Me.MyLayoutPanel1.Controls.Add(Me.lblMontagSoll, 4, 1)
        Me.MyLayoutPanel1.Controls.Add(Me.lblMontagPause, 3, 1)
        Me.MyLayoutPanel1.Controls.Add(Me.lblMontagEnde, 2, 1)
        Me.MyLayoutPanel1.Controls.Add(Me.lblWochentag, 0, 0)
        Me.MyLayoutPanel1.Controls.Add(Me.lblBeginn, 1, 0)
        Me.MyLayoutPanel1.Controls.Add(Me.lblEnde, 2, 0)
        Me.MyLayoutPanel1.Controls.Add(Me.lblMontag, 0, 1)
        Me.MyLayoutPanel1.Controls.Add(Me.lblDienstag, 0, 2)
        Me.MyLayoutPanel1.Controls.Add(Me.lblMittwoch, 0, 3)
        Me.MyLayoutPanel1.Controls.Add(Me.lblDonnerstag, 0, 4)
        Me.MyLayoutPanel1.Controls.Add(Me.lblFreitag, 0, 5)
        Me.MyLayoutPanel1.Controls.Add(Me.lblSamstag, 0, 6)
        Me.MyLayoutPanel1.Controls.Add(Me.lblSonntag, 0, 7)
        Me.MyLayoutPanel1.Controls.Add(Me.lblPause, 3, 0)
        Me.MyLayoutPanel1.Controls.Add(Me.lblSoll, 4, 0)
        Me.MyLayoutPanel1.Controls.Add(Me.lblMontagBeginn, 1, 1)
        Me.MyLayoutPanel1.Location = New System.Drawing.Point(4, 21)
        Me.MyLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.MyLayoutPanel1.Name = "MyLayoutPanel1"
        Me.MyLayoutPanel1.RowCount = 8
        Me.MyLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MyLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MyLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MyLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MyLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MyLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MyLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MyLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MyLayoutPanel1.Size = New System.Drawing.Size(366, 172)
        Me.MyLayoutPanel1.TabIndex = 1
        '
        'lblSonntagSoll
        '
        Me.lblSonntagSoll.AutoSize = True
        Me.lblSonntagSoll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSonntagSoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSonntagSoll.ForeColor = System.Drawing.Color.Black
        Me.lblSonntagSoll.Location = New System.Drawing.Point(299, 148)
        Me.lblSonntagSoll.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSonntagSoll.Name = "lblSonntagSoll"
        Me.lblSonntagSoll.Size = New System.Drawing.Size(67, 23)
        Me.lblSonntagSoll.TabIndex = 39
        Me.lblSonntagSoll.Text = "Label27"
        Me.lblSonntagSoll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSonntagPause
        '
        Me.lblSonntagPause.AutoSize = True
        Me.lblSonntagPause.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSonntagPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSonntagPause.ForeColor = System.Drawing.Color.Black
        Me.lblSonntagPause.Location = New System.Drawing.Point(235, 148)
        Me.lblSonntagPause.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSonntagPause.Name = "lblSonntagPause"
        Me.lblSonntagPause.Size = New System.Drawing.Size(63, 23)
        Me.lblSonntagPause.TabIndex = 38
        Me.lblSonntagPause.Text = "Label26"
        Me.lblSonntagPause.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSonntagEnde
        '
        Me.lblSonntagEnde.AutoSize = True
        Me.lblSonntagEnde.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSonntagEnde.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSonntagEnde.ForeColor = System.Drawing.Color.Black
        Me.lblSonntagEnde.Location = New System.Drawing.Point(171, 148)
        Me.lblSonntagEnde.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSonntagEnde.Name = "lblSonntagEnde"
        Me.lblSonntagEnde.Size = New System.Drawing.Size(63, 23)
        Me.lblSonntagEnde.TabIndex = 37
        Me.lblSonntagEnde.Text = "Label25"
        Me.lblSonntagEnde.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSonntagBeginn
        '
        Me.lblSonntagBeginn.AutoSize = True
        Me.lblSonntagBeginn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSonntagBeginn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSonntagBeginn.ForeColor = System.Drawing.Color.Black
        Me.lblSonntagBeginn.Location = New System.Drawing.Point(107, 148)
        Me.lblSonntagBeginn.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSonntagBeginn.Name = "lblSonntagBeginn"
        Me.lblSonntagBeginn.Size = New System.Drawing.Size(63, 23)
        Me.lblSonntagBeginn.TabIndex = 36
        Me.lblSonntagBeginn.Text = "Label24"
        Me.lblSonntagBeginn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSamstagSoll
        '
        Me.lblSamstagSoll.AutoSize = True
        Me.lblSamstagSoll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSamstagSoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSamstagSoll.ForeColor = System.Drawing.Color.Black
        Me.lblSamstagSoll.Location = New System.Drawing.Point(299, 127)
        Me.lblSamstagSoll.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSamstagSoll.Name = "lblSamstagSoll"
        Me.lblSamstagSoll.Size = New System.Drawing.Size(67, 20)
        Me.lblSamstagSoll.TabIndex = 35
        Me.lblSamstagSoll.Text = "Label23"
        Me.lblSamstagSoll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSamstagPause
        '
        Me.lblSamstagPause.AutoSize = True
        Me.lblSamstagPause.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSamstagPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSamstagPause.ForeColor = System.Drawing.Color.Black
        Me.lblSamstagPause.Location = New System.Drawing.Point(235, 127)
        Me.lblSamstagPause.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSamstagPause.Name = "lblSamstagPause"
        Me.lblSamstagPause.Size = New System.Drawing.Size(63, 20)
        Me.lblSamstagPause.TabIndex = 34
        Me.lblSamstagPause.Text = "Label22"
        Me.lblSamstagPause.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSamstagEnde
        '
        Me.lblSamstagEnde.AutoSize = True
        Me.lblSamstagEnde.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSamstagEnde.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSamstagEnde.ForeColor = System.Drawing.Color.Black
        Me.lblSamstagEnde.Location = New System.Drawing.Point(171, 127)
        Me.lblSamstagEnde.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSamstagEnde.Name = "lblSamstagEnde"
        Me.lblSamstagEnde.Size = New System.Drawing.Size(63, 20)
        Me.lblSamstagEnde.TabIndex = 33
        Me.lblSamstagEnde.Text = "Label21"
        Me.lblSamstagEnde.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSamstagBeginn
        '
        Me.lblSamstagBeginn.AutoSize = True
        Me.lblSamstagBeginn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSamstagBeginn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSamstagBeginn.ForeColor = System.Drawing.Color.Black
        Me.lblSamstagBeginn.Location = New System.Drawing.Point(107, 127)
        Me.lblSamstagBeginn.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSamstagBeginn.Name = "lblSamstagBeginn"
        Me.lblSamstagBeginn.Size = New System.Drawing.Size(63, 20)
        Me.lblSamstagBeginn.TabIndex = 32
        Me.lblSamstagBeginn.Text = "Label20"
        Me.lblSamstagBeginn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFreitagSoll
        '
        Me.lblFreitagSoll.AutoSize = True
        Me.lblFreitagSoll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFreitagSoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreitagSoll.ForeColor = System.Drawing.Color.Black
        Me.lblFreitagSoll.Location = New System.Drawing.Point(299, 106)
        Me.lblFreitagSoll.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFreitagSoll.Name = "lblFreitagSoll"
        Me.lblFreitagSoll.Size = New System.Drawing.Size(67, 20)
        Me.lblFreitagSoll.TabIndex = 31
        Me.lblFreitagSoll.Text = "Label19"
        Me.lblFreitagSoll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFreitagPause
        '
        Me.lblFreitagPause.AutoSize = True
        Me.lblFreitagPause.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFreitagPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreitagPause.ForeColor = System.Drawing.Color.Black
        Me.lblFreitagPause.Location = New System.Drawing.Point(235, 106)
        Me.lblFreitagPause.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFreitagPause.Name = "lblFreitagPause"
        Me.lblFreitagPause.Size = New System.Drawing.Size(63, 20)
        Me.lblFreitagPause.TabIndex = 30
        Me.lblFreitagPause.Text = "Label18"
        Me.lblFreitagPause.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFreitagEnde
        '
        Me.lblFreitagEnde.AutoSize = True
        Me.lblFreitagEnde.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFreitagEnde.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreitagEnde.ForeColor = System.Drawing.Color.Black
        Me.lblFreitagEnde.Location = New System.Drawing.Point(171, 106)
        Me.lblFreitagEnde.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFreitagEnde.Name = "lblFreitagEnde"
        Me.lblFreitagEnde.Size = New System.Drawing.Size(63, 20)
        Me.lblFreitagEnde.TabIndex = 29
        Me.lblFreitagEnde.Text = "Label17"
        Me.lblFreitagEnde.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFreitagBeginn
        '
        Me.lblFreitagBeginn.AutoSize = True
        Me.lblFreitagBeginn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFreitagBeginn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreitagBeginn.ForeColor = System.Drawing.Color.Black
        Me.lblFreitagBeginn.Location = New System.Drawing.Point(107, 106)
        Me.lblFreitagBeginn.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFreitagBeginn.Name = "lblFreitagBeginn"
        Me.lblFreitagBeginn.Size = New System.Drawing.Size(63, 20)
        Me.lblFreitagBeginn.TabIndex = 28
        Me.lblFreitagBeginn.Text = "Label16"
        Me.lblFreitagBeginn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDonnerstagSoll
        '
        Me.lblDonnerstagSoll.AutoSize = True
        Me.lblDonnerstagSoll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDonnerstagSoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDonnerstagSoll.ForeColor = System.Drawing.Color.Black
        Me.lblDonnerstagSoll.Location = New System.Drawing.Point(299, 85)
        Me.lblDonnerstagSoll.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDonnerstagSoll.Name = "lblDonnerstagSoll"
        Me.lblDonnerstagSoll.Size = New System.Drawing.Size(67, 20)
        Me.lblDonnerstagSoll.TabIndex = 27
        Me.lblDonnerstagSoll.Text = "Label15"
        Me.lblDonnerstagSoll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDonnerstagPause
        '
        Me.lblDonnerstagPause.AutoSize = True
        Me.lblDonnerstagPause.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDonnerstagPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDonnerstagPause.ForeColor = System.Drawing.Color.Black
        Me.lblDonnerstagPause.Location = New System.Drawing.Point(235, 85)
        Me.lblDonnerstagPause.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDonnerstagPause.Name = "lblDonnerstagPause"
        Me.lblDonnerstagPause.Size = New System.Drawing.Size(63, 20)
        Me.lblDonnerstagPause.TabIndex = 26
        Me.lblDonnerstagPause.Text = "Label14"
        Me.lblDonnerstagPause.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDonnerstagEnde
        '
        Me.lblDonnerstagEnde.AutoSize = True
        Me.lblDonnerstagEnde.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDonnerstagEnde.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDonnerstagEnde.ForeColor = System.Drawing.Color.Black
        Me.lblDonnerstagEnde.Location = New System.Drawing.Point(171, 85)
        Me.lblDonnerstagEnde.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDonnerstagEnde.Name = "lblDonnerstagEnde"
        Me.lblDonnerstagEnde.Size = New System.Drawing.Size(63, 20)
        Me.lblDonnerstagEnde.TabIndex = 25
        Me.lblDonnerstagEnde.Text = "Label13"
        Me.lblDonnerstagEnde.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDonnerstagBeginn
        '
        Me.lblDonnerstagBeginn.AutoSize = True
        Me.lblDonnerstagBeginn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDonnerstagBeginn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDonnerstagBeginn.ForeColor = System.Drawing.Color.Black
        Me.lblDonnerstagBeginn.Location = New System.Drawing.Point(107, 85)
        Me.lblDonnerstagBeginn.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDonnerstagBeginn.Name = "lblDonnerstagBeginn"
        Me.lblDonnerstagBeginn.Size = New System.Drawing.Size(63, 20)
        Me.lblDonnerstagBeginn.TabIndex = 24
        Me.lblDonnerstagBeginn.Text = "Label12"
        Me.lblDonnerstagBeginn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMittwochSoll
        '
        Me.lblMittwochSoll.AutoSize = True
        Me.lblMittwochSoll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMittwochSoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMittwochSoll.ForeColor = System.Drawing.Color.Black
        Me.lblMittwochSoll.Location = New System.Drawing.Point(299, 64)
        Me.lblMittwochSoll.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMittwochSoll.Name = "lblMittwochSoll"
        Me.lblMittwochSoll.Size = New System.Drawing.Size(67, 20)
        Me.lblMittwochSoll.TabIndex = 23
        Me.lblMittwochSoll.Text = "Label11"
        Me.lblMittwochSoll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMittwochPause
        '
        Me.lblMittwochPause.AutoSize = True
        Me.lblMittwochPause.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMittwochPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMittwochPause.ForeColor = System.Drawing.Color.Black
        Me.lblMittwochPause.Location = New System.Drawing.Point(235, 64)
        Me.lblMittwochPause.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMittwochPause.Name = "lblMittwochPause"
        Me.lblMittwochPause.Size = New System.Drawing.Size(63, 20)
        Me.lblMittwochPause.TabIndex = 22
        Me.lblMittwochPause.Text = "Label10"
        Me.lblMittwochPause.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMittwochEnde
        '
        Me.lblMittwochEnde.AutoSize = True
        Me.lblMittwochEnde.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMittwochEnde.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMittwochEnde.ForeColor = System.Drawing.Color.Black
        Me.lblMittwochEnde.Location = New System.Drawing.Point(171, 64)
        Me.lblMittwochEnde.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMittwochEnde.Name = "lblMittwochEnde"
        Me.lblMittwochEnde.Size = New System.Drawing.Size(63, 20)
        Me.lblMittwochEnde.TabIndex = 21
        Me.lblMittwochEnde.Text = "Label9"
        Me.lblMittwochEnde.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMittwochBeginn
        '
        Me.lblMittwochBeginn.AutoSize = True
        Me.lblMittwochBeginn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMittwochBeginn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMittwochBeginn.ForeColor = System.Drawing.Color.Black
        Me.lblMittwochBeginn.Location = New System.Drawing.Point(107, 64)
        Me.lblMittwochBeginn.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMittwochBeginn.Name = "lblMittwochBeginn"
        Me.lblMittwochBeginn.Size = New System.Drawing.Size(63, 20)
        Me.lblMittwochBeginn.TabIndex = 20
        Me.lblMittwochBeginn.Text = "Label8"
        Me.lblMittwochBeginn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDienstagSoll
        '
        Me.lblDienstagSoll.AutoSize = True
        Me.lblDienstagSoll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDienstagSoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDienstagSoll.ForeColor = System.Drawing.Color.Black
        Me.lblDienstagSoll.Location = New System.Drawing.Point(299, 43)
        Me.lblDienstagSoll.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDienstagSoll.Name = "lblDienstagSoll"
        Me.lblDienstagSoll.Size = New System.Drawing.Size(67, 20)
        Me.lblDienstagSoll.TabIndex = 19
        Me.lblDienstagSoll.Text = "Label7"
        Me.lblDienstagSoll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDienstagPause
        '
        Me.lblDienstagPause.AutoSize = True
        Me.lblDienstagPause.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDienstagPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDienstagPause.ForeColor = System.Drawing.Color.Black
        Me.lblDienstagPause.Location = New System.Drawing.Point(235, 43)
        Me.lblDienstagPause.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDienstagPause.Name = "lblDienstagPause"
        Me.lblDienstagPause.Size = New System.Drawing.Size(63, 20)
        Me.lblDienstagPause.TabIndex = 18
        Me.lblDienstagPause.Text = "Label6"
        Me.lblDienstagPause.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDienstagEnde
        '
        Me.lblDienstagEnde.AutoSize = True
        Me.lblDienstagEnde.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDienstagEnde.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDienstagEnde.ForeColor = System.Drawing.Color.Black
        Me.lblDienstagEnde.Location = New System.Drawing.Point(171, 43)
        Me.lblDienstagEnde.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDienstagEnde.Name = "lblDienstagEnde"
        Me.lblDienstagEnde.Size = New System.Drawing.Size(63, 20)
        Me.lblDienstagEnde.TabIndex = 17
        Me.lblDienstagEnde.Text = "Label5"
        Me.lblDienstagEnde.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDienstagBeginn
        '
        Me.lblDienstagBeginn.AutoSize = True
        Me.lblDienstagBeginn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDienstagBeginn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDienstagBeginn.ForeColor = System.Drawing.Color.Black
        Me.lblDienstagBeginn.Location = New System.Drawing.Point(107, 43)
        Me.lblDienstagBeginn.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDienstagBeginn.Name = "lblDienstagBeginn"
        Me.lblDienstagBeginn.Size = New System.Drawing.Size(63, 20)
        Me.lblDienstagBeginn.TabIndex = 16
        Me.lblDienstagBeginn.Text = "Label4"
        Me.lblDienstagBeginn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMontagSoll
        '
        Me.lblMontagSoll.AutoSize = True
        Me.lblMontagSoll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMontagSoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontagSoll.ForeColor = System.Drawing.Color.Black
        Me.lblMontagSoll.Location = New System.Drawing.Point(299, 22)
        Me.lblMontagSoll.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMontagSoll.Name = "lblMontagSoll"
        Me.lblMontagSoll.Size = New System.Drawing.Size(67, 20)
        Me.lblMontagSoll.TabIndex = 15
        Me.lblMontagSoll.Text = "Label3"
        Me.lblMontagSoll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMontagPause
        '
        Me.lblMontagPause.AutoSize = True
        Me.lblMontagPause.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMontagPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontagPause.ForeColor = System.Drawing.Color.Black
        Me.lblMontagPause.Location = New System.Drawing.Point(235, 22)
        Me.lblMontagPause.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMontagPause.Name = "lblMontagPause"
        Me.lblMontagPause.Size = New System.Drawing.Size(63, 20)
        Me.lblMontagPause.TabIndex = 14
        Me.lblMontagPause.Text = "Label2"
        Me.lblMontagPause.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMontagEnde
        '
        Me.lblMontagEnde.AutoSize = True
        Me.lblMontagEnde.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMontagEnde.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontagEnde.ForeColor = System.Drawing.Color.Black
        Me.lblMontagEnde.Location = New System.Drawing.Point(171, 22)
        Me.lblMontagEnde.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMontagEnde.Name = "lblMontagEnde"
        Me.lblMontagEnde.Size = New System.Drawing.Size(63, 20)
        Me.lblMontagEnde.TabIndex = 13
        Me.lblMontagEnde.Text = "Label1"
        Me.lblMontagEnde.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWochentag
        '
        Me.lblWochentag.AutoSize = True
        Me.lblWochentag.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblWochentag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWochentag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWochentag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblWochentag.Location = New System.Drawing.Point(1, 1)
        Me.lblWochentag.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWochentag.Name = "lblWochentag"
        Me.lblWochentag.Size = New System.Drawing.Size(105, 20)
        Me.lblWochentag.TabIndex = 0
        Me.lblWochentag.Text = "Wochentag"
        Me.lblWochentag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBeginn
        '
        Me.lblBeginn.AutoSize = True
        Me.lblBeginn.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblBeginn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBeginn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeginn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblBeginn.Location = New System.Drawing.Point(107, 1)
        Me.lblBeginn.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBeginn.Name = "lblBeginn"
        Me.lblBeginn.Size = New System.Drawing.Size(63, 20)
        Me.lblBeginn.TabIndex = 8
        Me.lblBeginn.Text = "Beginn"
        Me.lblBeginn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEnde
        '
        Me.lblEnde.AutoSize = True
        Me.lblEnde.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblEnde.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEnde.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnde.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblEnde.Location = New System.Drawing.Point(171, 1)
        Me.lblEnde.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEnde.Name = "lblEnde"
        Me.lblEnde.Size = New System.Drawing.Size(63, 20)
        Me.lblEnde.TabIndex = 9
        Me.lblEnde.Text = "Ende"
        Me.lblEnde.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMontag
        '
        Me.lblMontag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMontag.AutoSize = True
        Me.lblMontag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontag.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMontag.Location = New System.Drawing.Point(4, 22)
        Me.lblMontag.Name = "lblMontag"
        Me.lblMontag.Size = New System.Drawing.Size(99, 20)
        Me.lblMontag.TabIndex = 2
        Me.lblMontag.Text = "Montag"
        Me.lblMontag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDienstag
        '
        Me.lblDienstag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDienstag.AutoSize = True
        Me.lblDienstag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDienstag.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDienstag.Location = New System.Drawing.Point(4, 43)
        Me.lblDienstag.Name = "lblDienstag"
        Me.lblDienstag.Size = New System.Drawing.Size(99, 20)
        Me.lblDienstag.TabIndex = 1
        Me.lblDienstag.Text = "Dienstag"
        Me.lblDienstag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMittwoch
        '
        Me.lblMittwoch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMittwoch.AutoSize = True
        Me.lblMittwoch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMittwoch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMittwoch.Location = New System.Drawing.Point(4, 64)
        Me.lblMittwoch.Name = "lblMittwoch"
        Me.lblMittwoch.Size = New System.Drawing.Size(99, 20)
        Me.lblMittwoch.TabIndex = 3
        Me.lblMittwoch.Text = "Mittwoch"
        Me.lblMittwoch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDonnerstag
        '
        Me.lblDonnerstag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDonnerstag.AutoSize = True
        Me.lblDonnerstag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDonnerstag.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDonnerstag.Location = New System.Drawing.Point(4, 85)
        Me.lblDonnerstag.Name = "lblDonnerstag"
        Me.lblDonnerstag.Size = New System.Drawing.Size(99, 20)
        Me.lblDonnerstag.TabIndex = 4
        Me.lblDonnerstag.Text = "Donnerstag"
        Me.lblDonnerstag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFreitag
        '
        Me.lblFreitag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFreitag.AutoSize = True
        Me.lblFreitag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreitag.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFreitag.Location = New System.Drawing.Point(4, 106)
        Me.lblFreitag.Name = "lblFreitag"
        Me.lblFreitag.Size = New System.Drawing.Size(99, 20)
        Me.lblFreitag.TabIndex = 5
        Me.lblFreitag.Text = "Freitag"
        Me.lblFreitag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSamstag
        '
        Me.lblSamstag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSamstag.AutoSize = True
        Me.lblSamstag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSamstag.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSamstag.Location = New System.Drawing.Point(4, 127)
        Me.lblSamstag.Name = "lblSamstag"
        Me.lblSamstag.Size = New System.Drawing.Size(99, 20)
        Me.lblSamstag.TabIndex = 6
        Me.lblSamstag.Text = "Samstag"
        Me.lblSamstag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSonntag
        '
        Me.lblSonntag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSonntag.AutoSize = True
        Me.lblSonntag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSonntag.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSonntag.Location = New System.Drawing.Point(4, 148)
        Me.lblSonntag.Name = "lblSonntag"
        Me.lblSonntag.Size = New System.Drawing.Size(99, 23)
        Me.lblSonntag.TabIndex = 7
        Me.lblSonntag.Text = "Sonntag"
        Me.lblSonntag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPause
        '
        Me.lblPause.AutoSize = True
        Me.lblPause.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblPause.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPause.Location = New System.Drawing.Point(235, 1)
        Me.lblPause.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPause.Name = "lblPause"
        Me.lblPause.Size = New System.Drawing.Size(63, 20)
        Me.lblPause.TabIndex = 10
        Me.lblPause.Text = "Pause"
        Me.lblPause.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSoll
        '
        Me.lblSoll.AutoSize = True
        Me.lblSoll.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblSoll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoll.Location = New System.Drawing.Point(299, 1)
        Me.lblSoll.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSoll.Name = "lblSoll"
        Me.lblSoll.Size = New System.Drawing.Size(67, 20)
        Me.lblSoll.TabIndex = 11
        Me.lblSoll.Text = "Soll"
        Me.lblSoll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMontagBeginn
        '
        Me.lblMontagBeginn.AutoSize = True
        Me.lblMontagBeginn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMontagBeginn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontagBeginn.ForeColor = System.Drawing.Color.Black
        Me.lblMontagBeginn.Location = New System.Drawing.Point(107, 22)
        Me.lblMontagBeginn.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMontagBeginn.Name = "lblMontagBeginn"
        Me.lblMontagBeginn.Size = New System.Drawing.Size(63, 20)
        Me.lblMontagBeginn.TabIndex = 12
        Me.lblMontagBeginn.Text = "Label1"
        Me.lblMontagBeginn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbxStammdaten
        '
        Me.gbxStammdaten.Controls.Add(Me.lblEinheitÜberstunden)
        Me.gbxStammdaten.Controls.Add(Me.lblEinheitUrlaubstage)
        Me.gbxStammdaten.Controls.Add(Me.lblEinheitResturlaub)
        Me.gbxStammdaten.Controls.Add(Me.lblFeiertagsfaktor)
        Me.gbxStammdaten.Controls.Add(Me.lblSonntagsfaktor)
        Me.gbxStammdaten.Controls.Add(Me.lblSamstagsfaktor)
        Me.gbxStammdaten.Controls.Add(Me.lblÜberstunden)
        Me.gbxStammdaten.Controls.Add(Me.txtFeiertagsfaktor)
        Me.gbxStammdaten.Controls.Add(Me.txtSonntagsfaktor)
        Me.gbxStammdaten.Controls.Add(Me.txtSamstagsfaktor)
        Me.gbxStammdaten.Controls.Add(Me.txtÜberstunden)
        Me.gbxStammdaten.Controls.Add(Me.lblUrlaubstage)
        Me.gbxStammdaten.Controls.Add(Me.lblResturlaub)
        Me.gbxStammdaten.Controls.Add(Me.txtUrlaubstage)
        Me.gbxStammdaten.Controls.Add(Me.txtResturlaub)
        Me.gbxStammdaten.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxStammdaten.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.gbxStammdaten.Location = New System.Drawing.Point(16, 89)
        Me.gbxStammdaten.Name = "gbxStammdaten"
        Me.gbxStammdaten.Size = New System.Drawing.Size(293, 203)
        Me.gbxStammdaten.TabIndex = 1
        Me.gbxStammdaten.TabStop = False
        Me.gbxStammdaten.Text = "Stammdaten"
        '
        'lblEinheitÜberstunden
        '
        Me.lblEinheitÜberstunden.AutoSize = True
        Me.lblEinheitÜberstunden.ForeColor = System.Drawing.Color.Black
        Me.lblEinheitÜberstunden.Location = New System.Drawing.Point(235, 80)
        Me.lblEinheitÜberstunden.Name = "lblEinheitÜberstunden"
        Me.lblEinheitÜberstunden.Size = New System.Drawing.Size(57, 16)
        Me.lblEinheitÜberstunden.TabIndex = 14
        Me.lblEinheitÜberstunden.Text = "Stunden"
        '
        'lblEinheitUrlaubstage
        '
        Me.lblEinheitUrlaubstage.AutoSize = True
        Me.lblEinheitUrlaubstage.ForeColor = System.Drawing.Color.Black
        Me.lblEinheitUrlaubstage.Location = New System.Drawing.Point(235, 52)
        Me.lblEinheitUrlaubstage.Name = "lblEinheitUrlaubstage"
        Me.lblEinheitUrlaubstage.Size = New System.Drawing.Size(41, 16)
        Me.lblEinheitUrlaubstage.TabIndex = 13
        Me.lblEinheitUrlaubstage.Text = "Tage"
        '
        'lblEinheitResturlaub
        '
        Me.lblEinheitResturlaub.AutoSize = True
        Me.lblEinheitResturlaub.ForeColor = System.Drawing.Color.Black
        Me.lblEinheitResturlaub.Location = New System.Drawing.Point(235, 24)
        Me.lblEinheitResturlaub.Name = "lblEinheitResturlaub"
        Me.lblEinheitResturlaub.Size = New System.Drawing.Size(41, 16)
        Me.lblEinheitResturlaub.TabIndex = 12
        Me.lblEinheitResturlaub.Text = "Tage"
        '
        'lblFeiertagsfaktor
        '
        Me.lblFeiertagsfaktor.AutoSize = True
        Me.lblFeiertagsfaktor.ForeColor = System.Drawing.Color.Black
        Me.lblFeiertagsfaktor.Location = New System.Drawing.Point(6, 164)
        Me.lblFeiertagsfaktor.Name = "lblFeiertagsfaktor"
        Me.lblFeiertagsfaktor.Size = New System.Drawing.Size(101, 16)
        Me.lblFeiertagsfaktor.TabIndex = 11
        Me.lblFeiertagsfaktor.Text = "Feiertagsfaktor:"
        '
        'lblSonntagsfaktor
        '
        Me.lblSonntagsfaktor.AutoSize = True
        Me.lblSonntagsfaktor.ForeColor = System.Drawing.Color.Black
        Me.lblSonntagsfaktor.Location = New System.Drawing.Point(6, 136)
        Me.lblSonntagsfaktor.Name = "lblSonntagsfaktor"
        Me.lblSonntagsfaktor.Size = New System.Drawing.Size(101, 16)
        Me.lblSonntagsfaktor.TabIndex = 10
        Me.lblSonntagsfaktor.Text = "Sonntagsfaktor:"
        '
        'lblSamstagsfaktor
        '
        Me.lblSamstagsfaktor.AutoSize = True
        Me.lblSamstagsfaktor.ForeColor = System.Drawing.Color.Black
        Me.lblSamstagsfaktor.Location = New System.Drawing.Point(6, 108)
        Me.lblSamstagsfaktor.Name = "lblSamstagsfaktor"
        Me.lblSamstagsfaktor.Size = New System.Drawing.Size(105, 16)
        Me.lblSamstagsfaktor.TabIndex = 9
        Me.lblSamstagsfaktor.Text = "Samstagsfaktor:"
        '
        'lblÜberstunden
        '
        Me.lblÜberstunden.AutoSize = True
        Me.lblÜberstunden.ForeColor = System.Drawing.Color.Black
        Me.lblÜberstunden.Location = New System.Drawing.Point(6, 80)
        Me.lblÜberstunden.Name = "lblÜberstunden"
        Me.lblÜberstunden.Size = New System.Drawing.Size(159, 16)
        Me.lblÜberstunden.TabIndex = 8
        Me.lblÜberstunden.Text = "Überstunden aus Vorjahr:"
        '
        'txtFeiertagsfaktor
        '
        Me.txtFeiertagsfaktor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFeiertagsfaktor.Location = New System.Drawing.Point(185, 161)
        Me.txtFeiertagsfaktor.Name = "txtFeiertagsfaktor"
        Me.txtFeiertagsfaktor.ReadOnly = True
        Me.txtFeiertagsfaktor.Size = New System.Drawing.Size(44, 22)
        Me.txtFeiertagsfaktor.TabIndex = 7
        Me.txtFeiertagsfaktor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSonntagsfaktor
        '
        Me.txtSonntagsfaktor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSonntagsfaktor.Location = New System.Drawing.Point(185, 133)
        Me.txtSonntagsfaktor.Name = "txtSonntagsfaktor"
        Me.txtSonntagsfaktor.ReadOnly = True
        Me.txtSonntagsfaktor.Size = New System.Drawing.Size(44, 22)
        Me.txtSonntagsfaktor.TabIndex = 6
        Me.txtSonntagsfaktor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSamstagsfaktor
        '
        Me.txtSamstagsfaktor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSamstagsfaktor.Location = New System.Drawing.Point(185, 105)
        Me.txtSamstagsfaktor.Name = "txtSamstagsfaktor"
        Me.txtSamstagsfaktor.ReadOnly = True
        Me.txtSamstagsfaktor.Size = New System.Drawing.Size(44, 22)
        Me.txtSamstagsfaktor.TabIndex = 5
        Me.txtSamstagsfaktor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtÜberstunden
        '
        Me.txtÜberstunden.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtÜberstunden.Location = New System.Drawing.Point(185, 77)
        Me.txtÜberstunden.Name = "txtÜberstunden"
        Me.txtÜberstunden.ReadOnly = True
        Me.txtÜberstunden.Size = New System.Drawing.Size(44, 22)
        Me.txtÜberstunden.TabIndex = 4
        Me.txtÜberstunden.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblUrlaubstage
        '
        Me.lblUrlaubstage.AutoSize = True
        Me.lblUrlaubstage.ForeColor = System.Drawing.Color.Black
        Me.lblUrlaubstage.Location = New System.Drawing.Point(6, 52)
        Me.lblUrlaubstage.Name = "lblUrlaubstage"
        Me.lblUrlaubstage.Size = New System.Drawing.Size(175, 16)
        Me.lblUrlaubstage.TabIndex = 3
        Me.lblUrlaubstage.Text = "Urlaubstage in diesem Jahr:"
        '
        'lblResturlaub
        '
        Me.lblResturlaub.AutoSize = True
        Me.lblResturlaub.ForeColor = System.Drawing.Color.Black
        Me.lblResturlaub.Location = New System.Drawing.Point(6, 24)
        Me.lblResturlaub.Name = "lblResturlaub"
        Me.lblResturlaub.Size = New System.Drawing.Size(147, 16)
        Me.lblResturlaub.TabIndex = 2
        Me.lblResturlaub.Text = "Resturlaub aus Vorjahr:"
        '
        'txtUrlaubstage
        '
        Me.txtUrlaubstage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUrlaubstage.Location = New System.Drawing.Point(185, 49)
        Me.txtUrlaubstage.Name = "txtUrlaubstage"
        Me.txtUrlaubstage.ReadOnly = True
        Me.txtUrlaubstage.Size = New System.Drawing.Size(44, 22)
        Me.txtUrlaubstage.TabIndex = 1
        Me.txtUrlaubstage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtResturlaub
        '
        Me.txtResturlaub.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtResturlaub.Location = New System.Drawing.Point(185, 21)
        Me.txtResturlaub.Name = "txtResturlaub"
        Me.txtResturlaub.ReadOnly = True
        Me.txtResturlaub.Size = New System.Drawing.Size(44, 22)
        Me.txtResturlaub.TabIndex = 0
        Me.txtResturlaub.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbxFirmenangaben
        '
        Me.gbxFirmenangaben.Controls.Add(Me.lblAbteilung)
        Me.gbxFirmenangaben.Controls.Add(Me.lblFirma)
        Me.gbxFirmenangaben.Controls.Add(Me.txtAbteilung)
        Me.gbxFirmenangaben.Controls.Add(Me.txtFirma)
        Me.gbxFirmenangaben.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxFirmenangaben.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.gbxFirmenangaben.Location = New System.Drawing.Point(16, 3)
        Me.gbxFirmenangaben.Name = "gbxFirmenangaben"
        Me.gbxFirmenangaben.Size = New System.Drawing.Size(674, 80)
        Me.gbxFirmenangaben.TabIndex = 0
        Me.gbxFirmenangaben.TabStop = False
        Me.gbxFirmenangaben.Text = "Firmenangaben"
        '
        'lblAbteilung
        '
        Me.lblAbteilung.AutoSize = True
        Me.lblAbteilung.ForeColor = System.Drawing.Color.Black
        Me.lblAbteilung.Location = New System.Drawing.Point(6, 52)
        Me.lblAbteilung.Name = "lblAbteilung"
        Me.lblAbteilung.Size = New System.Drawing.Size(67, 16)
        Me.lblAbteilung.TabIndex = 3
        Me.lblAbteilung.Text = "Abteilung:"
        '
        'lblFirma
        '
        Me.lblFirma.AutoSize = True
        Me.lblFirma.ForeColor = System.Drawing.Color.Black
        Me.lblFirma.Location = New System.Drawing.Point(6, 24)
        Me.lblFirma.Name = "lblFirma"
        Me.lblFirma.Size = New System.Drawing.Size(45, 16)
        Me.lblFirma.TabIndex = 2
        Me.lblFirma.Text = "Firma:"
        '
        'txtAbteilung
        '
        Me.txtAbteilung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAbteilung.Location = New System.Drawing.Point(79, 49)
        Me.txtAbteilung.Name = "txtAbteilung"
        Me.txtAbteilung.ReadOnly = True
        Me.txtAbteilung.Size = New System.Drawing.Size(589, 22)
        Me.txtAbteilung.TabIndex = 1
        '
        'txtFirma
        '
        Me.txtFirma.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFirma.Location = New System.Drawing.Point(79, 21)
        Me.txtFirma.Name = "txtFirma"
        Me.txtFirma.ReadOnly = True
        Me.txtFirma.Size = New System.Drawing.Size(589, 22)
        Me.txtFirma.TabIndex = 0
        '
        'frmStammdaten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(704, 478)
        Me.Controls.Add(Me.MyContentPanel1)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.TopPanel)
        Me.Controls.Add(Me.TitelPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStammdaten"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PTC - Stammdaten"
        Me.TitelPanel.ResumeLayout(False)
        Me.TitelPanel.PerformLayout()
        Me.TopPanel.ResumeLayout(False)
        Me.TopPanel.PerformLayout()
        Me.ButtonPanel.ResumeLayout(False)
        Me.MyContentPanel1.ResumeLayout(False)
        Me.gbxStandardwerte.ResumeLayout(False)
        Me.MyLayoutPanel1.ResumeLayout(False)
        Me.MyLayoutPanel1.PerformLayout()
        Me.gbxStammdaten.ResumeLayout(False)
        Me.gbxStammdaten.PerformLayout()
        Me.gbxFirmenangaben.ResumeLayout(False)
        Me.gbxFirmenangaben.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TitelPanel As System.Windows.Forms.Panel
    Friend WithEvents lblTitel As System.Windows.Forms.Label
    Friend WithEvents btnSymbol As System.Windows.Forms.Button
    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents lblPerson As System.Windows.Forms.Label
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents btnEnde As System.Windows.Forms.Button
    Friend WithEvents MyContentPanel1 As System.Windows.Forms.Panel
    Friend WithEvents lblPersonalnummer As System.Windows.Forms.Label
    Friend WithEvents gbxFirmenangaben As System.Windows.Forms.GroupBox
    Friend WithEvents txtAbteilung As System.Windows.Forms.TextBox
    Friend WithEvents txtFirma As System.Windows.Forms.TextBox
    Friend WithEvents lblAbteilung As System.Windows.Forms.Label
    Friend WithEvents lblFirma As System.Windows.Forms.Label
    Friend WithEvents gbxStandardwerte As System.Windows.Forms.GroupBox
    Friend WithEvents gbxStammdaten As System.Windows.Forms.GroupBox
    Friend WithEvents lblUrlaubstage As System.Windows.Forms.Label
    Friend WithEvents lblResturlaub As System.Windows.Forms.Label
    Friend WithEvents txtUrlaubstage As System.Windows.Forms.TextBox
    Friend WithEvents txtResturlaub As System.Windows.Forms.TextBox
    Friend WithEvents lblFeiertagsfaktor As System.Windows.Forms.Label
    Friend WithEvents lblSonntagsfaktor As System.Windows.Forms.Label
    Friend WithEvents lblSamstagsfaktor As System.Windows.Forms.Label
    Friend WithEvents lblÜberstunden As System.Windows.Forms.Label
    Friend WithEvents txtFeiertagsfaktor As System.Windows.Forms.TextBox
    Friend WithEvents txtSonntagsfaktor As System.Windows.Forms.TextBox
    Friend WithEvents txtSamstagsfaktor As System.Windows.Forms.TextBox
    Friend WithEvents txtÜberstunden As System.Windows.Forms.TextBox
    Friend WithEvents lblEinheitÜberstunden As System.Windows.Forms.Label
    Friend WithEvents lblEinheitUrlaubstage As System.Windows.Forms.Label
    Friend WithEvents lblEinheitResturlaub As System.Windows.Forms.Label
    Friend WithEvents lblJahr As System.Windows.Forms.Label
    Friend WithEvents MyLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblWochentag As System.Windows.Forms.Label
    Friend WithEvents lblBeginn As System.Windows.Forms.Label
    Friend WithEvents lblEnde As System.Windows.Forms.Label
    Friend WithEvents lblMontag As System.Windows.Forms.Label
    Friend WithEvents lblDienstag As System.Windows.Forms.Label
    Friend WithEvents lblMittwoch As System.Windows.Forms.Label
    Friend WithEvents lblDonnerstag As System.Windows.Forms.Label
    Friend WithEvents lblFreitag As System.Windows.Forms.Label
    Friend WithEvents lblSamstag As System.Windows.Forms.Label
    Friend WithEvents lblSonntag As System.Windows.Forms.Label
    Friend WithEvents lblPause As System.Windows.Forms.Label
    Friend WithEvents lblSoll As System.Windows.Forms.Label
    Friend WithEvents lblSonntagSoll As System.Windows.Forms.Label
    Friend WithEvents lblSonntagPause As System.Windows.Forms.Label
    Friend WithEvents lblSonntagEnde As System.Windows.Forms.Label
    Friend WithEvents lblSonntagBeginn As System.Windows.Forms.Label
    Friend WithEvents lblSamstagSoll As System.Windows.Forms.Label
    Friend WithEvents lblSamstagPause As System.Windows.Forms.Label
    Friend WithEvents lblSamstagEnde As System.Windows.Forms.Label
    Friend WithEvents lblSamstagBeginn As System.Windows.Forms.Label
    Friend WithEvents lblFreitagSoll As System.Windows.Forms.Label
    Friend WithEvents lblFreitagPause As System.Windows.Forms.Label
    Friend WithEvents lblFreitagEnde As System.Windows.Forms.Label
    Friend WithEvents lblFreitagBeginn As System.Windows.Forms.Label
    Friend WithEvents lblDonnerstagSoll As System.Windows.Forms.Label
    Friend WithEvents lblDonnerstagPause As System.Windows.Forms.Label
    Friend WithEvents lblDonnerstagEnde As System.Windows.Forms.Label
    Friend WithEvents lblDonnerstagBeginn As System.Windows.Forms.Label
    Friend WithEvents lblMittwochSoll As System.Windows.Forms.Label
    Friend WithEvents lblMittwochPause As System.Windows.Forms.Label
    Friend WithEvents lblMittwochEnde As System.Windows.Forms.Label
    Friend WithEvents lblMittwochBeginn As System.Windows.Forms.Label
    Friend WithEvents lblDienstagSoll As System.Windows.Forms.Label
    Friend WithEvents lblDienstagPause As System.Windows.Forms.Label
    Friend WithEvents lblDienstagEnde As System.Windows.Forms.Label
    Friend WithEvents lblDienstagBeginn As System.Windows.Forms.Label
    Friend WithEvents lblMontagSoll As System.Windows.Forms.Label
    Friend WithEvents lblMontagPause As System.Windows.Forms.Label
    Friend WithEvents lblMontagEnde As System.Windows.Forms.Label
    Friend WithEvents lblMontagBeginn As System.Windows.Forms.Label
    Friend WithEvents StandardToolTip As System.Windows.Forms.ToolTip
End Class
