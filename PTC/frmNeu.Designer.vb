Partial Class frmNeu
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNeu))
        Me.TitelPanel = New System.Windows.Forms.Panel
        Me.lblTitel = New System.Windows.Forms.Label
        Me.btnSymbol = New System.Windows.Forms.Button
        Me.TopPanel = New System.Windows.Forms.Panel
        Me.lblSchritte = New System.Windows.Forms.Label
        Me.MyContentPanel1 = New System.Windows.Forms.Panel
        Me.cbxAutostart = New System.Windows.Forms.CheckBox
        Me.txtSpeicherort = New System.Windows.Forms.TextBox
        Me.lblDatenbank = New System.Windows.Forms.Label
        Me.txtDatenbank = New System.Windows.Forms.TextBox
        Me.lblSpeicherort = New System.Windows.Forms.Label
        Me.btnSpeicherort = New System.Windows.Forms.Button
        Me.lblKennwort = New System.Windows.Forms.Label
        Me.txtKennwort = New System.Windows.Forms.TextBox
        Me.lblWiederholung = New System.Windows.Forms.Label
        Me.txtWiederholung = New System.Windows.Forms.TextBox
        Me.MyContentPanel2 = New System.Windows.Forms.Panel
        Me.lblStammdatenimport = New System.Windows.Forms.Label
        Me.txtStammdatenimport = New System.Windows.Forms.TextBox
        Me.btnStammdaten = New System.Windows.Forms.Button
        Me.lblStandardwerteimport = New System.Windows.Forms.Label
        Me.txtStandardwerteimport = New System.Windows.Forms.TextBox
        Me.btnStandard = New System.Windows.Forms.Button
        Me.MyContentPanel3 = New System.Windows.Forms.Panel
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
        Me.MyContentPanel4 = New System.Windows.Forms.Panel
        Me.MyLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblWochentag1 = New System.Windows.Forms.Label
        Me.lblSollarbeitszeit = New System.Windows.Forms.Label
        Me.lblPause = New System.Windows.Forms.Label
        Me.lblMontag1 = New System.Windows.Forms.Label
        Me.txtMontagSoll = New System.Windows.Forms.TextBox
        Me.txtMontagPause = New System.Windows.Forms.TextBox
        Me.lblDienstag1 = New System.Windows.Forms.Label
        Me.txtDienstagSoll = New System.Windows.Forms.TextBox
        Me.txtDienstagPause = New System.Windows.Forms.TextBox
        Me.lblMittwoch1 = New System.Windows.Forms.Label
        Me.txtMittwochSoll = New System.Windows.Forms.TextBox
        Me.txtMittwochPause = New System.Windows.Forms.TextBox
        Me.lblDonnerstag1 = New System.Windows.Forms.Label
        Me.txtDonnerstagSoll = New System.Windows.Forms.TextBox
        Me.txtDonnerstagPause = New System.Windows.Forms.TextBox
        Me.lblFreitag1 = New System.Windows.Forms.Label
        Me.txtFreitagSoll = New System.Windows.Forms.TextBox
        Me.txtFreitagPause = New System.Windows.Forms.TextBox
        Me.lblSamstag1 = New System.Windows.Forms.Label
        Me.txtSamstagSoll = New System.Windows.Forms.TextBox
        Me.txtSamstagPause = New System.Windows.Forms.TextBox
        Me.lblSonntag1 = New System.Windows.Forms.Label
        Me.txtSonntagSoll = New System.Windows.Forms.TextBox
        Me.txtSonntagPause = New System.Windows.Forms.TextBox
        Me.MyContentPanel5 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.lblWochentag2 = New System.Windows.Forms.Label
        Me.lblBeginn = New System.Windows.Forms.Label
        Me.lblEnde = New System.Windows.Forms.Label
        Me.lblMontag2 = New System.Windows.Forms.Label
        Me.txtMontagBeginn = New System.Windows.Forms.TextBox
        Me.txtMontagEnde = New System.Windows.Forms.TextBox
        Me.lblDienstag2 = New System.Windows.Forms.Label
        Me.txtDienstagBeginn = New System.Windows.Forms.TextBox
        Me.txtDienstagEnde = New System.Windows.Forms.TextBox
        Me.lblMittwoch2 = New System.Windows.Forms.Label
        Me.txtMittwochBeginn = New System.Windows.Forms.TextBox
        Me.txtMittwochEnde = New System.Windows.Forms.TextBox
        Me.lblDonnerstag2 = New System.Windows.Forms.Label
        Me.txtDonnerstagBeginn = New System.Windows.Forms.TextBox
        Me.txtDonnerstagEnde = New System.Windows.Forms.TextBox
        Me.lblFreitag2 = New System.Windows.Forms.Label
        Me.txtFreitagBeginn = New System.Windows.Forms.TextBox
        Me.txtFreitagEnde = New System.Windows.Forms.TextBox
        Me.lblSamstag2 = New System.Windows.Forms.Label
        Me.txtSamstagBeginn = New System.Windows.Forms.TextBox
        Me.txtSamstagEnde = New System.Windows.Forms.TextBox
        Me.lblSonntag2 = New System.Windows.Forms.Label
        Me.txtSonntagBeginn = New System.Windows.Forms.TextBox
        Me.txtSonntagEnde = New System.Windows.Forms.TextBox
        Me.MyContentPanel6 = New System.Windows.Forms.Panel
        Me.txtFaktorFeiertag = New System.Windows.Forms.TextBox
        Me.lblFaktorFeitertag = New System.Windows.Forms.Label
        Me.txtFaktorSonntag = New System.Windows.Forms.TextBox
        Me.txtFaktorSamstag = New System.Windows.Forms.TextBox
        Me.lnlFaktorSonntag = New System.Windows.Forms.Label
        Me.lblFaktorSamstag = New System.Windows.Forms.Label
        Me.lblJahr = New System.Windows.Forms.Label
        Me.txtJahr = New System.Windows.Forms.TextBox
        Me.lblUrlaubstage = New System.Windows.Forms.Label
        Me.txtUrlaubstage = New System.Windows.Forms.TextBox
        Me.lblResturlaub = New System.Windows.Forms.Label
        Me.txtResturlaub = New System.Windows.Forms.TextBox
        Me.lblÜberstunden = New System.Windows.Forms.Label
        Me.txtÜberstunden = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.btnStandardwerteÜbernehmen = New System.Windows.Forms.Button
        Me.btnStammdatenÜbernehmen = New System.Windows.Forms.Button
        Me.btnDatensätzeErstellen = New System.Windows.Forms.Button
        Me.MyContentPanel7 = New System.Windows.Forms.Panel
        Me.txtBericht = New System.Windows.Forms.TextBox
        Me.lblBericht = New System.Windows.Forms.Label
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.btnAbbruch = New System.Windows.Forms.Button
        Me.btnZurück = New System.Windows.Forms.Button
        Me.btnWeiter = New System.Windows.Forms.Button
        Me.btnStart = New System.Windows.Forms.Button
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.MyErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.StandardToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TitelPanel.SuspendLayout()
        Me.TopPanel.SuspendLayout()
        Me.MyContentPanel1.SuspendLayout()
        Me.MyContentPanel2.SuspendLayout()
        Me.MyContentPanel3.SuspendLayout()
        Me.MyContentPanel4.SuspendLayout()
        Me.MyLayoutPanel1.SuspendLayout()
        Me.MyContentPanel5.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.MyContentPanel6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.MyContentPanel7.SuspendLayout()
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
        Me.TitelPanel.TabIndex = 1
        '
        'lblTitel
        '
        Me.lblTitel.AutoSize = True
        Me.lblTitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitel.ForeColor = System.Drawing.Color.White
        Me.lblTitel.Location = New System.Drawing.Point(59, 13)
        Me.lblTitel.Name = "lblTitel"
        Me.lblTitel.Size = New System.Drawing.Size(257, 24)
        Me.lblTitel.TabIndex = 1
        Me.lblTitel.Text = "Neues Dokument erstellen"
        Me.StandardToolTip.SetToolTip(Me.lblTitel, "PTC Assistent zum Erstellen eines neuen Dokumentes")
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
        Me.StandardToolTip.SetToolTip(Me.btnSymbol, "PTC Assistent")
        Me.btnSymbol.UseVisualStyleBackColor = True
        '
        'TopPanel
        '
        Me.TopPanel.BackColor = System.Drawing.Color.White
        Me.TopPanel.Controls.Add(Me.lblSchritte)
        Me.TopPanel.Location = New System.Drawing.Point(0, 55)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(705, 54)
        Me.TopPanel.TabIndex = 3
        '
        'lblSchritte
        '
        Me.lblSchritte.AutoSize = True
        Me.lblSchritte.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSchritte.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblSchritte.Location = New System.Drawing.Point(12, 16)
        Me.lblSchritte.Name = "lblSchritte"
        Me.lblSchritte.Size = New System.Drawing.Size(364, 20)
        Me.lblSchritte.TabIndex = 0
        Me.lblSchritte.Text = "Schritt 1 von 7 - Dokumentendaten erfassen"
        Me.StandardToolTip.SetToolTip(Me.lblSchritte, "Aktueller Arbeitsschritt")
        '
        'MyContentPanel1
        '
        Me.MyContentPanel1.BackColor = System.Drawing.Color.White
        Me.MyContentPanel1.Controls.Add(Me.cbxAutostart)
        Me.MyContentPanel1.Controls.Add(Me.txtSpeicherort)
        Me.MyContentPanel1.Controls.Add(Me.lblDatenbank)
        Me.MyContentPanel1.Controls.Add(Me.txtDatenbank)
        Me.MyContentPanel1.Controls.Add(Me.lblSpeicherort)
        Me.MyContentPanel1.Controls.Add(Me.btnSpeicherort)
        Me.MyContentPanel1.Controls.Add(Me.lblKennwort)
        Me.MyContentPanel1.Controls.Add(Me.txtKennwort)
        Me.MyContentPanel1.Controls.Add(Me.lblWiederholung)
        Me.MyContentPanel1.Controls.Add(Me.txtWiederholung)
        Me.MyContentPanel1.Location = New System.Drawing.Point(0, 112)
        Me.MyContentPanel1.Name = "MyContentPanel1"
        Me.MyContentPanel1.Size = New System.Drawing.Size(705, 300)
        Me.MyContentPanel1.TabIndex = 4
        '
        'cbxAutostart
        '
        Me.cbxAutostart.AutoSize = True
        Me.cbxAutostart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxAutostart.Location = New System.Drawing.Point(180, 135)
        Me.cbxAutostart.Name = "cbxAutostart"
        Me.cbxAutostart.Size = New System.Drawing.Size(364, 20)
        Me.cbxAutostart.TabIndex = 10
        Me.cbxAutostart.Text = "Dokument beim Programmstart immer automatisch laden"
        Me.StandardToolTip.SetToolTip(Me.cbxAutostart, "Gibt an, ob dieses Dokument automatisch bei Programmstart geladen werden soll")
        Me.cbxAutostart.UseVisualStyleBackColor = True
        '
        'txtSpeicherort
        '
        Me.txtSpeicherort.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpeicherort.Location = New System.Drawing.Point(180, 51)
        Me.txtSpeicherort.Name = "txtSpeicherort"
        Me.txtSpeicherort.ReadOnly = True
        Me.txtSpeicherort.Size = New System.Drawing.Size(496, 22)
        Me.txtSpeicherort.TabIndex = 1
        Me.StandardToolTip.SetToolTip(Me.txtSpeicherort, "Zeigt den Speicherort für das neue Dokument an")
        '
        'lblDatenbank
        '
        Me.lblDatenbank.AutoSize = True
        Me.lblDatenbank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatenbank.Location = New System.Drawing.Point(14, 26)
        Me.lblDatenbank.Name = "lblDatenbank"
        Me.lblDatenbank.Size = New System.Drawing.Size(72, 16)
        Me.lblDatenbank.TabIndex = 2
        Me.lblDatenbank.Text = "Dokument:"
        '
        'txtDatenbank
        '
        Me.txtDatenbank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatenbank.Location = New System.Drawing.Point(180, 23)
        Me.txtDatenbank.Name = "txtDatenbank"
        Me.txtDatenbank.Size = New System.Drawing.Size(496, 22)
        Me.txtDatenbank.TabIndex = 0
        Me.txtDatenbank.Tag = "Dokument"
        Me.StandardToolTip.SetToolTip(Me.txtDatenbank, "Geben Sie hier den Dokumententitel ein")
        '
        'lblSpeicherort
        '
        Me.lblSpeicherort.AutoSize = True
        Me.lblSpeicherort.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeicherort.Location = New System.Drawing.Point(14, 54)
        Me.lblSpeicherort.Name = "lblSpeicherort"
        Me.lblSpeicherort.Size = New System.Drawing.Size(80, 16)
        Me.lblSpeicherort.TabIndex = 3
        Me.lblSpeicherort.Text = "Speicherort:"
        '
        'btnSpeicherort
        '
        Me.btnSpeicherort.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSpeicherort.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSpeicherort.FlatAppearance.BorderSize = 0
        Me.btnSpeicherort.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnSpeicherort.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnSpeicherort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpeicherort.ForeColor = System.Drawing.Color.White
        Me.btnSpeicherort.Image = My.Resources.Resources.folder
        Me.btnSpeicherort.Location = New System.Drawing.Point(674, 51)
        Me.btnSpeicherort.Name = "btnSpeicherort"
        Me.btnSpeicherort.Size = New System.Drawing.Size(31, 23)
        Me.btnSpeicherort.TabIndex = 8
        Me.btnSpeicherort.TabStop = False
        Me.btnSpeicherort.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnSpeicherort, "Wählen Sie hier den Speicherort für das neue Dokument aus")
        Me.btnSpeicherort.UseVisualStyleBackColor = True
        '
        'lblKennwort
        '
        Me.lblKennwort.AutoSize = True
        Me.lblKennwort.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKennwort.Location = New System.Drawing.Point(14, 82)
        Me.lblKennwort.Name = "lblKennwort"
        Me.lblKennwort.Size = New System.Drawing.Size(65, 16)
        Me.lblKennwort.TabIndex = 4
        Me.lblKennwort.Text = "Kennwort:"
        '
        'txtKennwort
        '
        Me.txtKennwort.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKennwort.Location = New System.Drawing.Point(180, 79)
        Me.txtKennwort.Name = "txtKennwort"
        Me.txtKennwort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtKennwort.Size = New System.Drawing.Size(496, 22)
        Me.txtKennwort.TabIndex = 6
        Me.txtKennwort.Tag = "Kennwort"
        Me.StandardToolTip.SetToolTip(Me.txtKennwort, "Vergeben Sie hier das Dokumentenkennwort")
        '
        'lblWiederholung
        '
        Me.lblWiederholung.AutoSize = True
        Me.lblWiederholung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWiederholung.Location = New System.Drawing.Point(14, 110)
        Me.lblWiederholung.Name = "lblWiederholung"
        Me.lblWiederholung.Size = New System.Drawing.Size(160, 16)
        Me.lblWiederholung.TabIndex = 5
        Me.lblWiederholung.Text = "Kennwort (Wiederholung):"
        '
        'txtWiederholung
        '
        Me.txtWiederholung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWiederholung.Location = New System.Drawing.Point(180, 107)
        Me.txtWiederholung.Name = "txtWiederholung"
        Me.txtWiederholung.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtWiederholung.Size = New System.Drawing.Size(496, 22)
        Me.txtWiederholung.TabIndex = 7
        Me.txtWiederholung.Tag = "Kennwort"
        Me.StandardToolTip.SetToolTip(Me.txtWiederholung, "Geben Sie das Kennwort nochmals ein")
        '
        'MyContentPanel2
        '
        Me.MyContentPanel2.BackColor = System.Drawing.Color.White
        Me.MyContentPanel2.Controls.Add(Me.lblStammdatenimport)
        Me.MyContentPanel2.Controls.Add(Me.txtStammdatenimport)
        Me.MyContentPanel2.Controls.Add(Me.btnStammdaten)
        Me.MyContentPanel2.Controls.Add(Me.lblStandardwerteimport)
        Me.MyContentPanel2.Controls.Add(Me.txtStandardwerteimport)
        Me.MyContentPanel2.Controls.Add(Me.btnStandard)
        Me.MyContentPanel2.Location = New System.Drawing.Point(0, 112)
        Me.MyContentPanel2.Name = "MyContentPanel2"
        Me.MyContentPanel2.Size = New System.Drawing.Size(705, 300)
        Me.MyContentPanel2.TabIndex = 5
        Me.StandardToolTip.SetToolTip(Me.MyContentPanel2, "Hier können Sie Stammdaten und Standardwerte aus anderen Dokumenten für das neue " & _
                "Dokument übernehmen")
        Me.MyContentPanel2.Visible = False
        '
        'lblStammdatenimport
        '
        Me.lblStammdatenimport.AutoSize = True
        Me.lblStammdatenimport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStammdatenimport.Location = New System.Drawing.Point(14, 26)
        Me.lblStammdatenimport.Name = "lblStammdatenimport"
        Me.lblStammdatenimport.Size = New System.Drawing.Size(124, 16)
        Me.lblStammdatenimport.TabIndex = 2
        Me.lblStammdatenimport.Text = "Stammdatenimport:"
        '
        'txtStammdatenimport
        '
        Me.txtStammdatenimport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStammdatenimport.Location = New System.Drawing.Point(180, 23)
        Me.txtStammdatenimport.Name = "txtStammdatenimport"
        Me.txtStammdatenimport.ReadOnly = True
        Me.txtStammdatenimport.Size = New System.Drawing.Size(496, 22)
        Me.txtStammdatenimport.TabIndex = 6
        Me.StandardToolTip.SetToolTip(Me.txtStammdatenimport, "Entält ggf. den Pfad zu einer Stammdatendatei, die in das neue Dokument importiert" & _
                " werden soll")
        '
        'btnStammdaten
        '
        Me.btnStammdaten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStammdaten.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnStammdaten.FlatAppearance.BorderSize = 0
        Me.btnStammdaten.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnStammdaten.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnStammdaten.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStammdaten.ForeColor = System.Drawing.Color.White
        Me.btnStammdaten.Image = My.Resources.Resources.folder
        Me.btnStammdaten.Location = New System.Drawing.Point(674, 22)
        Me.btnStammdaten.Name = "btnStammdaten"
        Me.btnStammdaten.Size = New System.Drawing.Size(30, 23)
        Me.btnStammdaten.TabIndex = 9
        Me.btnStammdaten.TabStop = False
        Me.btnStammdaten.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnStammdaten, "Wählen Sie hier die gewünschte Datei für den Import in das neue Dokument aus")
        Me.btnStammdaten.UseVisualStyleBackColor = True
        '
        'lblStandardwerteimport
        '
        Me.lblStandardwerteimport.AutoSize = True
        Me.lblStandardwerteimport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStandardwerteimport.Location = New System.Drawing.Point(14, 54)
        Me.lblStandardwerteimport.Name = "lblStandardwerteimport"
        Me.lblStandardwerteimport.Size = New System.Drawing.Size(135, 16)
        Me.lblStandardwerteimport.TabIndex = 3
        Me.lblStandardwerteimport.Text = "Standardwerteimport:"
        '
        'txtStandardwerteimport
        '
        Me.txtStandardwerteimport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStandardwerteimport.Location = New System.Drawing.Point(180, 51)
        Me.txtStandardwerteimport.Name = "txtStandardwerteimport"
        Me.txtStandardwerteimport.ReadOnly = True
        Me.txtStandardwerteimport.Size = New System.Drawing.Size(496, 22)
        Me.txtStandardwerteimport.TabIndex = 7
        Me.StandardToolTip.SetToolTip(Me.txtStandardwerteimport, "Entält ggf. den Pfad zu einer Standardwertedatei, die in das neue Dokument import" & _
                "iert werden soll")
        '
        'btnStandard
        '
        Me.btnStandard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStandard.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnStandard.FlatAppearance.BorderSize = 0
        Me.btnStandard.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnStandard.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnStandard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStandard.ForeColor = System.Drawing.Color.White
        Me.btnStandard.Image = My.Resources.Resources.folder
        Me.btnStandard.Location = New System.Drawing.Point(674, 51)
        Me.btnStandard.Name = "btnStandard"
        Me.btnStandard.Size = New System.Drawing.Size(31, 23)
        Me.btnStandard.TabIndex = 8
        Me.btnStandard.TabStop = False
        Me.btnStandard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnStandard, "Wählen Sie hier die gewünschte Datei für den Import in das neue Dokument aus")
        Me.btnStandard.UseVisualStyleBackColor = True
        '
        'MyContentPanel3
        '
        Me.MyContentPanel3.BackColor = System.Drawing.Color.White
        Me.MyContentPanel3.Controls.Add(Me.lblNachname)
        Me.MyContentPanel3.Controls.Add(Me.txtNachname)
        Me.MyContentPanel3.Controls.Add(Me.lblVorname)
        Me.MyContentPanel3.Controls.Add(Me.txtVorname)
        Me.MyContentPanel3.Controls.Add(Me.lblPersonalnummer)
        Me.MyContentPanel3.Controls.Add(Me.txtPersonalnummer)
        Me.MyContentPanel3.Controls.Add(Me.lblFirma)
        Me.MyContentPanel3.Controls.Add(Me.txtFirma)
        Me.MyContentPanel3.Controls.Add(Me.lblAbteilung)
        Me.MyContentPanel3.Controls.Add(Me.txtAbteilung)
        Me.MyContentPanel3.Location = New System.Drawing.Point(0, 112)
        Me.MyContentPanel3.Name = "MyContentPanel3"
        Me.MyContentPanel3.Size = New System.Drawing.Size(705, 300)
        Me.MyContentPanel3.TabIndex = 6
        Me.StandardToolTip.SetToolTip(Me.MyContentPanel3, "Erfassen Sie hier die Angaben zur Person")
        Me.MyContentPanel3.Visible = False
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
        Me.StandardToolTip.SetToolTip(Me.txtAbteilung, "Hier können Sie die Abteilung erfassen, in der dieser Mitarbeiter tätig ist")
        '
        'MyContentPanel4
        '
        Me.MyContentPanel4.BackColor = System.Drawing.Color.White
        Me.MyContentPanel4.Controls.Add(Me.MyLayoutPanel1)
        Me.MyContentPanel4.Location = New System.Drawing.Point(0, 112)
        Me.MyContentPanel4.Name = "MyContentPanel4"
        Me.MyContentPanel4.Size = New System.Drawing.Size(705, 300)
        Me.MyContentPanel4.TabIndex = 7
        Me.StandardToolTip.SetToolTip(Me.MyContentPanel4, "Legen Sie hier die jeweilige Sollarbeitzeit und Pause für jeden Wochentag fest")
        Me.MyContentPanel4.Visible = False
        '
        'MyLayoutPanel1
        '
        Me.MyLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.MyLayoutPanel1.ColumnCount = 3
        Me.MyLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 380.0!))
        Me.MyLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.MyLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 159.0!))
        Me.MyLayoutPanel1.Controls.Add(Me.lblWochentag1, 0, 0)
        Me.MyLayoutPanel1.Controls.Add(Me.lblSollarbeitszeit, 1, 0)
        Me.MyLayoutPanel1.Controls.Add(Me.lblPause, 2, 0)
        Me.MyLayoutPanel1.Controls.Add(Me.lblMontag1, 0, 1)
        Me.MyLayoutPanel1.Controls.Add(Me.txtMontagSoll, 1, 1)
        Me.MyLayoutPanel1.Controls.Add(Me.txtMontagPause, 2, 1)
        Me.MyLayoutPanel1.Controls.Add(Me.lblDienstag1, 0, 2)
        Me.MyLayoutPanel1.Controls.Add(Me.txtDienstagSoll, 1, 2)
        Me.MyLayoutPanel1.Controls.Add(Me.txtDienstagPause, 2, 2)
        Me.MyLayoutPanel1.Controls.Add(Me.lblMittwoch1, 0, 3)
        Me.MyLayoutPanel1.Controls.Add(Me.txtMittwochSoll, 1, 3)
        Me.MyLayoutPanel1.Controls.Add(Me.txtMittwochPause, 2, 3)
        Me.MyLayoutPanel1.Controls.Add(Me.lblDonnerstag1, 0, 4)
        Me.MyLayoutPanel1.Controls.Add(Me.txtDonnerstagSoll, 1, 4)
        Me.MyLayoutPanel1.Controls.Add(Me.txtDonnerstagPause, 2, 4)
        Me.MyLayoutPanel1.Controls.Add(Me.lblFreitag1, 0, 5)
        Me.MyLayoutPanel1.Controls.Add(Me.txtFreitagSoll, 1, 5)
        Me.MyLayoutPanel1.Controls.Add(Me.txtFreitagPause, 2, 5)
        Me.MyLayoutPanel1.Controls.Add(Me.lblSamstag1, 0, 6)
        Me.MyLayoutPanel1.Controls.Add(Me.txtSamstagSoll, 1, 6)
        Me.MyLayoutPanel1.Controls.Add(Me.txtSamstagPause, 2, 6)
        Me.MyLayoutPanel1.Controls.Add(Me.lblSonntag1, 0, 7)
        Me.MyLayoutPanel1.Controls.Add(Me.txtSonntagSoll, 1, 7)
        Me.MyLayoutPanel1.Controls.Add(Me.txtSonntagPause, 2, 7)
        Me.MyLayoutPanel1.Location = New System.Drawing.Point(11, 23)
        Me.MyLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.MyLayoutPanel1.Name = "MyLayoutPanel1"
        Me.MyLayoutPanel1.RowCount = 8
        Me.MyLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyLayoutPanel1.Size = New System.Drawing.Size(685, 250)
        Me.MyLayoutPanel1.TabIndex = 0
        '
        'lblWochentag1
        '
        Me.lblWochentag1.AutoSize = True
        Me.lblWochentag1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblWochentag1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWochentag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWochentag1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblWochentag1.Location = New System.Drawing.Point(1, 1)
        Me.lblWochentag1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWochentag1.Name = "lblWochentag1"
        Me.lblWochentag1.Size = New System.Drawing.Size(380, 30)
        Me.lblWochentag1.TabIndex = 0
        Me.lblWochentag1.Text = "Wochentag"
        Me.lblWochentag1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSollarbeitszeit
        '
        Me.lblSollarbeitszeit.AutoSize = True
        Me.lblSollarbeitszeit.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblSollarbeitszeit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSollarbeitszeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSollarbeitszeit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblSollarbeitszeit.Location = New System.Drawing.Point(382, 1)
        Me.lblSollarbeitszeit.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSollarbeitszeit.Name = "lblSollarbeitszeit"
        Me.lblSollarbeitszeit.Size = New System.Drawing.Size(150, 30)
        Me.lblSollarbeitszeit.TabIndex = 8
        Me.lblSollarbeitszeit.Text = "Sollarbeitszeit"
        Me.lblSollarbeitszeit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPause
        '
        Me.lblPause.AutoSize = True
        Me.lblPause.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblPause.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPause.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblPause.Location = New System.Drawing.Point(533, 1)
        Me.lblPause.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPause.Name = "lblPause"
        Me.lblPause.Size = New System.Drawing.Size(159, 30)
        Me.lblPause.TabIndex = 9
        Me.lblPause.Text = "Pause"
        Me.lblPause.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMontag1
        '
        Me.lblMontag1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMontag1.AutoSize = True
        Me.lblMontag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontag1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMontag1.Location = New System.Drawing.Point(4, 32)
        Me.lblMontag1.Name = "lblMontag1"
        Me.lblMontag1.Size = New System.Drawing.Size(374, 30)
        Me.lblMontag1.TabIndex = 2
        Me.lblMontag1.Text = "Montag"
        Me.lblMontag1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMontagSoll
        '
        Me.txtMontagSoll.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMontagSoll.Location = New System.Drawing.Point(385, 37)
        Me.txtMontagSoll.Name = "txtMontagSoll"
        Me.txtMontagSoll.Size = New System.Drawing.Size(144, 20)
        Me.txtMontagSoll.TabIndex = 10
        Me.StandardToolTip.SetToolTip(Me.txtMontagSoll, "Erfassen Sie hier die Sollarbeitszeit in Stunden für diesen Wochentag")
        '
        'txtMontagPause
        '
        Me.txtMontagPause.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMontagPause.Location = New System.Drawing.Point(536, 37)
        Me.txtMontagPause.Name = "txtMontagPause"
        Me.txtMontagPause.Size = New System.Drawing.Size(153, 20)
        Me.txtMontagPause.TabIndex = 17
        Me.StandardToolTip.SetToolTip(Me.txtMontagPause, "Erfassen Sie hier die Pause in Stunden für diesen Wochentag")
        '
        'lblDienstag1
        '
        Me.lblDienstag1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDienstag1.AutoSize = True
        Me.lblDienstag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDienstag1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDienstag1.Location = New System.Drawing.Point(4, 63)
        Me.lblDienstag1.Name = "lblDienstag1"
        Me.lblDienstag1.Size = New System.Drawing.Size(374, 30)
        Me.lblDienstag1.TabIndex = 1
        Me.lblDienstag1.Text = "Dienstag"
        Me.lblDienstag1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDienstagSoll
        '
        Me.txtDienstagSoll.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDienstagSoll.Location = New System.Drawing.Point(385, 68)
        Me.txtDienstagSoll.Name = "txtDienstagSoll"
        Me.txtDienstagSoll.Size = New System.Drawing.Size(144, 20)
        Me.txtDienstagSoll.TabIndex = 11
        Me.StandardToolTip.SetToolTip(Me.txtDienstagSoll, "Erfassen Sie hier die Sollarbeitszeit in Stunden für diesen Wochentag")
        '
        'txtDienstagPause
        '
        Me.txtDienstagPause.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDienstagPause.Location = New System.Drawing.Point(536, 68)
        Me.txtDienstagPause.Name = "txtDienstagPause"
        Me.txtDienstagPause.Size = New System.Drawing.Size(153, 20)
        Me.txtDienstagPause.TabIndex = 18
        Me.StandardToolTip.SetToolTip(Me.txtDienstagPause, "Erfassen Sie hier die Pause in Stunden für diesen Wochentag")
        '
        'lblMittwoch1
        '
        Me.lblMittwoch1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMittwoch1.AutoSize = True
        Me.lblMittwoch1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMittwoch1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMittwoch1.Location = New System.Drawing.Point(4, 94)
        Me.lblMittwoch1.Name = "lblMittwoch1"
        Me.lblMittwoch1.Size = New System.Drawing.Size(374, 30)
        Me.lblMittwoch1.TabIndex = 3
        Me.lblMittwoch1.Text = "Mittwoch"
        Me.lblMittwoch1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMittwochSoll
        '
        Me.txtMittwochSoll.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMittwochSoll.Location = New System.Drawing.Point(385, 99)
        Me.txtMittwochSoll.Name = "txtMittwochSoll"
        Me.txtMittwochSoll.Size = New System.Drawing.Size(144, 20)
        Me.txtMittwochSoll.TabIndex = 12
        Me.StandardToolTip.SetToolTip(Me.txtMittwochSoll, "Erfassen Sie hier die Sollarbeitszeit in Stunden für diesen Wochentag")
        '
        'txtMittwochPause
        '
        Me.txtMittwochPause.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMittwochPause.Location = New System.Drawing.Point(536, 99)
        Me.txtMittwochPause.Name = "txtMittwochPause"
        Me.txtMittwochPause.Size = New System.Drawing.Size(153, 20)
        Me.txtMittwochPause.TabIndex = 19
        Me.StandardToolTip.SetToolTip(Me.txtMittwochPause, "Erfassen Sie hier die Pause in Stunden für diesen Wochentag")
        '
        'lblDonnerstag1
        '
        Me.lblDonnerstag1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDonnerstag1.AutoSize = True
        Me.lblDonnerstag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDonnerstag1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDonnerstag1.Location = New System.Drawing.Point(4, 125)
        Me.lblDonnerstag1.Name = "lblDonnerstag1"
        Me.lblDonnerstag1.Size = New System.Drawing.Size(374, 30)
        Me.lblDonnerstag1.TabIndex = 4
        Me.lblDonnerstag1.Text = "Donnerstag"
        Me.lblDonnerstag1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDonnerstagSoll
        '
        Me.txtDonnerstagSoll.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDonnerstagSoll.Location = New System.Drawing.Point(385, 130)
        Me.txtDonnerstagSoll.Name = "txtDonnerstagSoll"
        Me.txtDonnerstagSoll.Size = New System.Drawing.Size(144, 20)
        Me.txtDonnerstagSoll.TabIndex = 13
        Me.StandardToolTip.SetToolTip(Me.txtDonnerstagSoll, "Erfassen Sie hier die Sollarbeitszeit in Stunden für diesen Wochentag")
        '
        'txtDonnerstagPause
        '
        Me.txtDonnerstagPause.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDonnerstagPause.Location = New System.Drawing.Point(536, 130)
        Me.txtDonnerstagPause.Name = "txtDonnerstagPause"
        Me.txtDonnerstagPause.Size = New System.Drawing.Size(153, 20)
        Me.txtDonnerstagPause.TabIndex = 20
        Me.StandardToolTip.SetToolTip(Me.txtDonnerstagPause, "Erfassen Sie hier die Pause in Stunden für diesen Wochentag")
        '
        'lblFreitag1
        '
        Me.lblFreitag1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFreitag1.AutoSize = True
        Me.lblFreitag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreitag1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFreitag1.Location = New System.Drawing.Point(4, 156)
        Me.lblFreitag1.Name = "lblFreitag1"
        Me.lblFreitag1.Size = New System.Drawing.Size(374, 30)
        Me.lblFreitag1.TabIndex = 5
        Me.lblFreitag1.Text = "Freitag"
        Me.lblFreitag1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFreitagSoll
        '
        Me.txtFreitagSoll.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFreitagSoll.Location = New System.Drawing.Point(385, 161)
        Me.txtFreitagSoll.Name = "txtFreitagSoll"
        Me.txtFreitagSoll.Size = New System.Drawing.Size(144, 20)
        Me.txtFreitagSoll.TabIndex = 14
        Me.StandardToolTip.SetToolTip(Me.txtFreitagSoll, "Erfassen Sie hier die Sollarbeitszeit in Stunden für diesen Wochentag")
        '
        'txtFreitagPause
        '
        Me.txtFreitagPause.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFreitagPause.Location = New System.Drawing.Point(536, 161)
        Me.txtFreitagPause.Name = "txtFreitagPause"
        Me.txtFreitagPause.Size = New System.Drawing.Size(153, 20)
        Me.txtFreitagPause.TabIndex = 21
        Me.StandardToolTip.SetToolTip(Me.txtFreitagPause, "Erfassen Sie hier die Pause in Stunden für diesen Wochentag")
        '
        'lblSamstag1
        '
        Me.lblSamstag1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSamstag1.AutoSize = True
        Me.lblSamstag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSamstag1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSamstag1.Location = New System.Drawing.Point(4, 187)
        Me.lblSamstag1.Name = "lblSamstag1"
        Me.lblSamstag1.Size = New System.Drawing.Size(374, 30)
        Me.lblSamstag1.TabIndex = 6
        Me.lblSamstag1.Text = "Samstag"
        Me.lblSamstag1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSamstagSoll
        '
        Me.txtSamstagSoll.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSamstagSoll.Location = New System.Drawing.Point(385, 192)
        Me.txtSamstagSoll.Name = "txtSamstagSoll"
        Me.txtSamstagSoll.Size = New System.Drawing.Size(144, 20)
        Me.txtSamstagSoll.TabIndex = 15
        Me.StandardToolTip.SetToolTip(Me.txtSamstagSoll, "Erfassen Sie hier die Sollarbeitszeit in Stunden für diesen Wochentag")
        '
        'txtSamstagPause
        '
        Me.txtSamstagPause.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSamstagPause.Location = New System.Drawing.Point(536, 192)
        Me.txtSamstagPause.Name = "txtSamstagPause"
        Me.txtSamstagPause.Size = New System.Drawing.Size(153, 20)
        Me.txtSamstagPause.TabIndex = 22
        Me.StandardToolTip.SetToolTip(Me.txtSamstagPause, "Erfassen Sie hier die Pause in Stunden für diesen Wochentag")
        '
        'lblSonntag1
        '
        Me.lblSonntag1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSonntag1.AutoSize = True
        Me.lblSonntag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSonntag1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSonntag1.Location = New System.Drawing.Point(4, 218)
        Me.lblSonntag1.Name = "lblSonntag1"
        Me.lblSonntag1.Size = New System.Drawing.Size(374, 31)
        Me.lblSonntag1.TabIndex = 7
        Me.lblSonntag1.Text = "Sonntag"
        Me.lblSonntag1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSonntagSoll
        '
        Me.txtSonntagSoll.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSonntagSoll.Location = New System.Drawing.Point(385, 223)
        Me.txtSonntagSoll.Name = "txtSonntagSoll"
        Me.txtSonntagSoll.Size = New System.Drawing.Size(144, 20)
        Me.txtSonntagSoll.TabIndex = 16
        Me.StandardToolTip.SetToolTip(Me.txtSonntagSoll, "Erfassen Sie hier die Sollarbeitszeit in Stunden für diesen Wochentag")
        '
        'txtSonntagPause
        '
        Me.txtSonntagPause.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSonntagPause.Location = New System.Drawing.Point(536, 223)
        Me.txtSonntagPause.Name = "txtSonntagPause"
        Me.txtSonntagPause.Size = New System.Drawing.Size(153, 20)
        Me.txtSonntagPause.TabIndex = 23
        Me.StandardToolTip.SetToolTip(Me.txtSonntagPause, "Erfassen Sie hier die Pause in Stunden für diesen Wochentag")
        '
        'MyContentPanel5
        '
        Me.MyContentPanel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyContentPanel5.BackColor = System.Drawing.Color.White
        Me.MyContentPanel5.Controls.Add(Me.TableLayoutPanel2)
        Me.MyContentPanel5.Location = New System.Drawing.Point(0, 112)
        Me.MyContentPanel5.Name = "MyContentPanel5"
        Me.MyContentPanel5.Size = New System.Drawing.Size(705, 300)
        Me.MyContentPanel5.TabIndex = 8
        Me.StandardToolTip.SetToolTip(Me.MyContentPanel5, "Erfassen Sie hier die Uhrzeiten für Arbeitsbeginn und -ende für den jeweiligen Wo" & _
                "chentag fest")
        Me.MyContentPanel5.Visible = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 380.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 159.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblWochentag2, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblBeginn, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblEnde, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMontag2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMontagBeginn, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMontagEnde, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblDienstag2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.txtDienstagBeginn, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.txtDienstagEnde, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMittwoch2, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMittwochBeginn, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMittwochEnde, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblDonnerstag2, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.txtDonnerstagBeginn, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.txtDonnerstagEnde, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblFreitag2, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.txtFreitagBeginn, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.txtFreitagEnde, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSamstag2, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.txtSamstagBeginn, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.txtSamstagEnde, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSonntag2, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.txtSonntagBeginn, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.txtSonntagEnde, 2, 7)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(11, 23)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 8
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(685, 250)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'lblWochentag2
        '
        Me.lblWochentag2.AutoSize = True
        Me.lblWochentag2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblWochentag2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWochentag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWochentag2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblWochentag2.Location = New System.Drawing.Point(1, 1)
        Me.lblWochentag2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWochentag2.Name = "lblWochentag2"
        Me.lblWochentag2.Size = New System.Drawing.Size(380, 30)
        Me.lblWochentag2.TabIndex = 0
        Me.lblWochentag2.Text = "Wochentag"
        Me.lblWochentag2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBeginn
        '
        Me.lblBeginn.AutoSize = True
        Me.lblBeginn.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblBeginn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBeginn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeginn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblBeginn.Location = New System.Drawing.Point(382, 1)
        Me.lblBeginn.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBeginn.Name = "lblBeginn"
        Me.lblBeginn.Size = New System.Drawing.Size(150, 30)
        Me.lblBeginn.TabIndex = 8
        Me.lblBeginn.Text = "Beginn"
        Me.lblBeginn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEnde
        '
        Me.lblEnde.AutoSize = True
        Me.lblEnde.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblEnde.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEnde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnde.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblEnde.Location = New System.Drawing.Point(533, 1)
        Me.lblEnde.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEnde.Name = "lblEnde"
        Me.lblEnde.Size = New System.Drawing.Size(159, 30)
        Me.lblEnde.TabIndex = 9
        Me.lblEnde.Text = "Ende"
        Me.lblEnde.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMontag2
        '
        Me.lblMontag2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMontag2.AutoSize = True
        Me.lblMontag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontag2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMontag2.Location = New System.Drawing.Point(4, 32)
        Me.lblMontag2.Name = "lblMontag2"
        Me.lblMontag2.Size = New System.Drawing.Size(374, 30)
        Me.lblMontag2.TabIndex = 2
        Me.lblMontag2.Text = "Montag"
        Me.lblMontag2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMontagBeginn
        '
        Me.txtMontagBeginn.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMontagBeginn.Location = New System.Drawing.Point(385, 37)
        Me.txtMontagBeginn.Name = "txtMontagBeginn"
        Me.txtMontagBeginn.Size = New System.Drawing.Size(144, 20)
        Me.txtMontagBeginn.TabIndex = 10
        Me.txtMontagBeginn.Tag = "Arbeitsbeginn Montag"
        Me.StandardToolTip.SetToolTip(Me.txtMontagBeginn, "Geben Sie hier die Uhrzeit für den Arbeitsbeginn dieses Wochentages an")
        '
        'txtMontagEnde
        '
        Me.txtMontagEnde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMontagEnde.Location = New System.Drawing.Point(536, 37)
        Me.txtMontagEnde.Name = "txtMontagEnde"
        Me.txtMontagEnde.Size = New System.Drawing.Size(153, 20)
        Me.txtMontagEnde.TabIndex = 17
        Me.txtMontagEnde.Tag = "Arbeitsende Montag"
        Me.StandardToolTip.SetToolTip(Me.txtMontagEnde, "Geben Sie hier die Uhrzeit für den Arbeitsende dieses Wochentages an")
        '
        'lblDienstag2
        '
        Me.lblDienstag2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDienstag2.AutoSize = True
        Me.lblDienstag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDienstag2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDienstag2.Location = New System.Drawing.Point(4, 63)
        Me.lblDienstag2.Name = "lblDienstag2"
        Me.lblDienstag2.Size = New System.Drawing.Size(374, 30)
        Me.lblDienstag2.TabIndex = 1
        Me.lblDienstag2.Text = "Dienstag"
        Me.lblDienstag2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDienstagBeginn
        '
        Me.txtDienstagBeginn.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDienstagBeginn.Location = New System.Drawing.Point(385, 68)
        Me.txtDienstagBeginn.Name = "txtDienstagBeginn"
        Me.txtDienstagBeginn.Size = New System.Drawing.Size(144, 20)
        Me.txtDienstagBeginn.TabIndex = 11
        Me.txtDienstagBeginn.Tag = "Arbeitsbeginn Dienstag"
        Me.StandardToolTip.SetToolTip(Me.txtDienstagBeginn, "Geben Sie hier die Uhrzeit für den Arbeitsbeginn dieses Wochentages an")
        '
        'txtDienstagEnde
        '
        Me.txtDienstagEnde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDienstagEnde.Location = New System.Drawing.Point(536, 68)
        Me.txtDienstagEnde.Name = "txtDienstagEnde"
        Me.txtDienstagEnde.Size = New System.Drawing.Size(153, 20)
        Me.txtDienstagEnde.TabIndex = 18
        Me.txtDienstagEnde.Tag = "Arbeitsende Dienstag"
        Me.StandardToolTip.SetToolTip(Me.txtDienstagEnde, "Geben Sie hier die Uhrzeit für den Arbeitsende dieses Wochentages an")
        '
        'lblMittwoch2
        '
        Me.lblMittwoch2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMittwoch2.AutoSize = True
        Me.lblMittwoch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMittwoch2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMittwoch2.Location = New System.Drawing.Point(4, 94)
        Me.lblMittwoch2.Name = "lblMittwoch2"
        Me.lblMittwoch2.Size = New System.Drawing.Size(374, 30)
        Me.lblMittwoch2.TabIndex = 3
        Me.lblMittwoch2.Text = "Mittwoch"
        Me.lblMittwoch2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMittwochBeginn
        '
        Me.txtMittwochBeginn.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMittwochBeginn.Location = New System.Drawing.Point(385, 99)
        Me.txtMittwochBeginn.Name = "txtMittwochBeginn"
        Me.txtMittwochBeginn.Size = New System.Drawing.Size(144, 20)
        Me.txtMittwochBeginn.TabIndex = 12
        Me.txtMittwochBeginn.Tag = "Arbeitsbeginn Mittwoch"
        Me.StandardToolTip.SetToolTip(Me.txtMittwochBeginn, "Geben Sie hier die Uhrzeit für den Arbeitsbeginn dieses Wochentages an")
        '
        'txtMittwochEnde
        '
        Me.txtMittwochEnde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMittwochEnde.Location = New System.Drawing.Point(536, 99)
        Me.txtMittwochEnde.Name = "txtMittwochEnde"
        Me.txtMittwochEnde.Size = New System.Drawing.Size(153, 20)
        Me.txtMittwochEnde.TabIndex = 19
        Me.txtMittwochEnde.Tag = "Arbeitsende Mittwoch"
        Me.StandardToolTip.SetToolTip(Me.txtMittwochEnde, "Geben Sie hier die Uhrzeit für den Arbeitsende dieses Wochentages an")
        '
        'lblDonnerstag2
        '
        Me.lblDonnerstag2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDonnerstag2.AutoSize = True
        Me.lblDonnerstag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDonnerstag2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDonnerstag2.Location = New System.Drawing.Point(4, 125)
        Me.lblDonnerstag2.Name = "lblDonnerstag2"
        Me.lblDonnerstag2.Size = New System.Drawing.Size(374, 30)
        Me.lblDonnerstag2.TabIndex = 4
        Me.lblDonnerstag2.Text = "Donnerstag"
        Me.lblDonnerstag2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDonnerstagBeginn
        '
        Me.txtDonnerstagBeginn.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDonnerstagBeginn.Location = New System.Drawing.Point(385, 130)
        Me.txtDonnerstagBeginn.Name = "txtDonnerstagBeginn"
        Me.txtDonnerstagBeginn.Size = New System.Drawing.Size(144, 20)
        Me.txtDonnerstagBeginn.TabIndex = 13
        Me.txtDonnerstagBeginn.Tag = "Arbeitsbeginn Donnerstag"
        Me.StandardToolTip.SetToolTip(Me.txtDonnerstagBeginn, "Geben Sie hier die Uhrzeit für den Arbeitsbeginn dieses Wochentages an")
        '
        'txtDonnerstagEnde
        '
        Me.txtDonnerstagEnde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDonnerstagEnde.Location = New System.Drawing.Point(536, 130)
        Me.txtDonnerstagEnde.Name = "txtDonnerstagEnde"
        Me.txtDonnerstagEnde.Size = New System.Drawing.Size(153, 20)
        Me.txtDonnerstagEnde.TabIndex = 20
        Me.txtDonnerstagEnde.Tag = "Arbeitsende Donnerstag"
        Me.StandardToolTip.SetToolTip(Me.txtDonnerstagEnde, "Geben Sie hier die Uhrzeit für den Arbeitsende dieses Wochentages an")
        '
        'lblFreitag2
        '
        Me.lblFreitag2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFreitag2.AutoSize = True
        Me.lblFreitag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreitag2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFreitag2.Location = New System.Drawing.Point(4, 156)
        Me.lblFreitag2.Name = "lblFreitag2"
        Me.lblFreitag2.Size = New System.Drawing.Size(374, 30)
        Me.lblFreitag2.TabIndex = 5
        Me.lblFreitag2.Text = "Freitag"
        Me.lblFreitag2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFreitagBeginn
        '
        Me.txtFreitagBeginn.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFreitagBeginn.Location = New System.Drawing.Point(385, 161)
        Me.txtFreitagBeginn.Name = "txtFreitagBeginn"
        Me.txtFreitagBeginn.Size = New System.Drawing.Size(144, 20)
        Me.txtFreitagBeginn.TabIndex = 14
        Me.txtFreitagBeginn.Tag = "Arbeitsbeginn Freitag"
        Me.StandardToolTip.SetToolTip(Me.txtFreitagBeginn, "Geben Sie hier die Uhrzeit für den Arbeitsbeginn dieses Wochentages an")
        '
        'txtFreitagEnde
        '
        Me.txtFreitagEnde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFreitagEnde.Location = New System.Drawing.Point(536, 161)
        Me.txtFreitagEnde.Name = "txtFreitagEnde"
        Me.txtFreitagEnde.Size = New System.Drawing.Size(153, 20)
        Me.txtFreitagEnde.TabIndex = 21
        Me.txtFreitagEnde.Tag = "Arbeitsende Freitag"
        Me.StandardToolTip.SetToolTip(Me.txtFreitagEnde, "Geben Sie hier die Uhrzeit für den Arbeitsende dieses Wochentages an")
        '
        'lblSamstag2
        '
        Me.lblSamstag2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSamstag2.AutoSize = True
        Me.lblSamstag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSamstag2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSamstag2.Location = New System.Drawing.Point(4, 187)
        Me.lblSamstag2.Name = "lblSamstag2"
        Me.lblSamstag2.Size = New System.Drawing.Size(374, 30)
        Me.lblSamstag2.TabIndex = 6
        Me.lblSamstag2.Text = "Samstag"
        Me.lblSamstag2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSamstagBeginn
        '
        Me.txtSamstagBeginn.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSamstagBeginn.Location = New System.Drawing.Point(385, 192)
        Me.txtSamstagBeginn.Name = "txtSamstagBeginn"
        Me.txtSamstagBeginn.Size = New System.Drawing.Size(144, 20)
        Me.txtSamstagBeginn.TabIndex = 15
        Me.txtSamstagBeginn.Tag = "Arbeitsbeginn Samstag"
        Me.StandardToolTip.SetToolTip(Me.txtSamstagBeginn, "Geben Sie hier die Uhrzeit für den Arbeitsbeginn dieses Wochentages an")
        '
        'txtSamstagEnde
        '
        Me.txtSamstagEnde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSamstagEnde.Location = New System.Drawing.Point(536, 192)
        Me.txtSamstagEnde.Name = "txtSamstagEnde"
        Me.txtSamstagEnde.Size = New System.Drawing.Size(153, 20)
        Me.txtSamstagEnde.TabIndex = 22
        Me.txtSamstagEnde.Tag = "Arbeitsende Samstag"
        Me.StandardToolTip.SetToolTip(Me.txtSamstagEnde, "Geben Sie hier die Uhrzeit für den Arbeitsende dieses Wochentages an")
        '
        'lblSonntag2
        '
        Me.lblSonntag2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSonntag2.AutoSize = True
        Me.lblSonntag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSonntag2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSonntag2.Location = New System.Drawing.Point(4, 218)
        Me.lblSonntag2.Name = "lblSonntag2"
        Me.lblSonntag2.Size = New System.Drawing.Size(374, 31)
        Me.lblSonntag2.TabIndex = 7
        Me.lblSonntag2.Text = "Sonntag"
        Me.lblSonntag2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSonntagBeginn
        '
        Me.txtSonntagBeginn.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSonntagBeginn.Location = New System.Drawing.Point(385, 223)
        Me.txtSonntagBeginn.Name = "txtSonntagBeginn"
        Me.txtSonntagBeginn.Size = New System.Drawing.Size(144, 20)
        Me.txtSonntagBeginn.TabIndex = 16
        Me.txtSonntagBeginn.Tag = "Arbeitsbeginn Sonntag"
        Me.StandardToolTip.SetToolTip(Me.txtSonntagBeginn, "Geben Sie hier die Uhrzeit für den Arbeitsbeginn dieses Wochentages an")
        '
        'txtSonntagEnde
        '
        Me.txtSonntagEnde.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSonntagEnde.Location = New System.Drawing.Point(536, 223)
        Me.txtSonntagEnde.Name = "txtSonntagEnde"
        Me.txtSonntagEnde.Size = New System.Drawing.Size(153, 20)
        Me.txtSonntagEnde.TabIndex = 23
        Me.txtSonntagEnde.Tag = "Arbeitsende Sonntag"
        Me.StandardToolTip.SetToolTip(Me.txtSonntagEnde, "Geben Sie hier die Uhrzeit für den Arbeitsende dieses Wochentages an")
        '
        'MyContentPanel6
        '
        Me.MyContentPanel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyContentPanel6.BackColor = System.Drawing.Color.White
        Me.MyContentPanel6.Controls.Add(Me.txtFaktorFeiertag)
        Me.MyContentPanel6.Controls.Add(Me.lblFaktorFeitertag)
        Me.MyContentPanel6.Controls.Add(Me.txtFaktorSonntag)
        Me.MyContentPanel6.Controls.Add(Me.txtFaktorSamstag)
        Me.MyContentPanel6.Controls.Add(Me.lnlFaktorSonntag)
        Me.MyContentPanel6.Controls.Add(Me.lblFaktorSamstag)
        Me.MyContentPanel6.Controls.Add(Me.lblJahr)
        Me.MyContentPanel6.Controls.Add(Me.txtJahr)
        Me.MyContentPanel6.Controls.Add(Me.lblUrlaubstage)
        Me.MyContentPanel6.Controls.Add(Me.txtUrlaubstage)
        Me.MyContentPanel6.Controls.Add(Me.lblResturlaub)
        Me.MyContentPanel6.Controls.Add(Me.txtResturlaub)
        Me.MyContentPanel6.Controls.Add(Me.lblÜberstunden)
        Me.MyContentPanel6.Controls.Add(Me.txtÜberstunden)
        Me.MyContentPanel6.Location = New System.Drawing.Point(0, 112)
        Me.MyContentPanel6.Name = "MyContentPanel6"
        Me.MyContentPanel6.Size = New System.Drawing.Size(705, 300)
        Me.MyContentPanel6.TabIndex = 9
        Me.MyContentPanel6.Visible = False
        '
        'txtFaktorFeiertag
        '
        Me.txtFaktorFeiertag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFaktorFeiertag.Location = New System.Drawing.Point(180, 191)
        Me.txtFaktorFeiertag.Name = "txtFaktorFeiertag"
        Me.txtFaktorFeiertag.Size = New System.Drawing.Size(496, 22)
        Me.txtFaktorFeiertag.TabIndex = 13
        Me.StandardToolTip.SetToolTip(Me.txtFaktorFeiertag, "Geben Sie hier den Faktor an, mit dem die Istarbeitszeit an diesem Tag bewertet w" & _
                "erden soll")
        '
        'lblFaktorFeitertag
        '
        Me.lblFaktorFeitertag.AutoSize = True
        Me.lblFaktorFeitertag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaktorFeitertag.Location = New System.Drawing.Point(15, 194)
        Me.lblFaktorFeitertag.Name = "lblFaktorFeitertag"
        Me.lblFaktorFeitertag.Size = New System.Drawing.Size(102, 16)
        Me.lblFaktorFeitertag.TabIndex = 12
        Me.lblFaktorFeitertag.Text = "Faktor Feiertag:"
        '
        'txtFaktorSonntag
        '
        Me.txtFaktorSonntag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFaktorSonntag.Location = New System.Drawing.Point(180, 163)
        Me.txtFaktorSonntag.Name = "txtFaktorSonntag"
        Me.txtFaktorSonntag.Size = New System.Drawing.Size(496, 22)
        Me.txtFaktorSonntag.TabIndex = 11
        Me.StandardToolTip.SetToolTip(Me.txtFaktorSonntag, "Geben Sie hier den Faktor an, mit dem die Istarbeitszeit an diesem Tag bewertet w" & _
                "erden soll")
        '
        'txtFaktorSamstag
        '
        Me.txtFaktorSamstag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFaktorSamstag.Location = New System.Drawing.Point(180, 135)
        Me.txtFaktorSamstag.Name = "txtFaktorSamstag"
        Me.txtFaktorSamstag.Size = New System.Drawing.Size(496, 22)
        Me.txtFaktorSamstag.TabIndex = 10
        Me.StandardToolTip.SetToolTip(Me.txtFaktorSamstag, "Geben Sie hier den Faktor an, mit dem die Istarbeitszeit an diesem Tag bewertet w" & _
                "erden soll")
        '
        'lnlFaktorSonntag
        '
        Me.lnlFaktorSonntag.AutoSize = True
        Me.lnlFaktorSonntag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnlFaktorSonntag.Location = New System.Drawing.Point(14, 166)
        Me.lnlFaktorSonntag.Name = "lnlFaktorSonntag"
        Me.lnlFaktorSonntag.Size = New System.Drawing.Size(102, 16)
        Me.lnlFaktorSonntag.TabIndex = 9
        Me.lnlFaktorSonntag.Text = "Faktor Sonntag:"
        '
        'lblFaktorSamstag
        '
        Me.lblFaktorSamstag.AutoSize = True
        Me.lblFaktorSamstag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaktorSamstag.Location = New System.Drawing.Point(15, 138)
        Me.lblFaktorSamstag.Name = "lblFaktorSamstag"
        Me.lblFaktorSamstag.Size = New System.Drawing.Size(106, 16)
        Me.lblFaktorSamstag.TabIndex = 8
        Me.lblFaktorSamstag.Text = "Faktor Samstag:"
        '
        'lblJahr
        '
        Me.lblJahr.AutoSize = True
        Me.lblJahr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJahr.Location = New System.Drawing.Point(14, 26)
        Me.lblJahr.Name = "lblJahr"
        Me.lblJahr.Size = New System.Drawing.Size(37, 16)
        Me.lblJahr.TabIndex = 2
        Me.lblJahr.Text = "Jahr:"
        '
        'txtJahr
        '
        Me.txtJahr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahr.Location = New System.Drawing.Point(180, 23)
        Me.txtJahr.Name = "txtJahr"
        Me.txtJahr.Size = New System.Drawing.Size(496, 22)
        Me.txtJahr.TabIndex = 0
        Me.StandardToolTip.SetToolTip(Me.txtJahr, "Geben Sie hier das entsprechende Jahr für dieses Dokument an")
        '
        'lblUrlaubstage
        '
        Me.lblUrlaubstage.AutoSize = True
        Me.lblUrlaubstage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUrlaubstage.Location = New System.Drawing.Point(14, 54)
        Me.lblUrlaubstage.Name = "lblUrlaubstage"
        Me.lblUrlaubstage.Size = New System.Drawing.Size(85, 16)
        Me.lblUrlaubstage.TabIndex = 3
        Me.lblUrlaubstage.Text = "Urlaubstage:"
        '
        'txtUrlaubstage
        '
        Me.txtUrlaubstage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUrlaubstage.Location = New System.Drawing.Point(180, 51)
        Me.txtUrlaubstage.Name = "txtUrlaubstage"
        Me.txtUrlaubstage.Size = New System.Drawing.Size(496, 22)
        Me.txtUrlaubstage.TabIndex = 1
        Me.StandardToolTip.SetToolTip(Me.txtUrlaubstage, "Hier erfassen Sie den Urlaubsanspruch in Tagen für dieses Jahr")
        '
        'lblResturlaub
        '
        Me.lblResturlaub.AutoSize = True
        Me.lblResturlaub.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResturlaub.Location = New System.Drawing.Point(14, 82)
        Me.lblResturlaub.Name = "lblResturlaub"
        Me.lblResturlaub.Size = New System.Drawing.Size(130, 16)
        Me.lblResturlaub.TabIndex = 4
        Me.lblResturlaub.Text = "Resturlaub (Vorjahr):"
        '
        'txtResturlaub
        '
        Me.txtResturlaub.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResturlaub.Location = New System.Drawing.Point(180, 79)
        Me.txtResturlaub.Name = "txtResturlaub"
        Me.txtResturlaub.Size = New System.Drawing.Size(496, 22)
        Me.txtResturlaub.TabIndex = 6
        Me.StandardToolTip.SetToolTip(Me.txtResturlaub, "Geben Sie den Resturlaub aus dem Vorjahr in Tagen hier an")
        '
        'lblÜberstunden
        '
        Me.lblÜberstunden.AutoSize = True
        Me.lblÜberstunden.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblÜberstunden.Location = New System.Drawing.Point(14, 110)
        Me.lblÜberstunden.Name = "lblÜberstunden"
        Me.lblÜberstunden.Size = New System.Drawing.Size(142, 16)
        Me.lblÜberstunden.TabIndex = 5
        Me.lblÜberstunden.Text = "Überstunden (Vorjahr):"
        '
        'txtÜberstunden
        '
        Me.txtÜberstunden.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtÜberstunden.Location = New System.Drawing.Point(180, 107)
        Me.txtÜberstunden.Name = "txtÜberstunden"
        Me.txtÜberstunden.Size = New System.Drawing.Size(496, 22)
        Me.txtÜberstunden.TabIndex = 7
        Me.StandardToolTip.SetToolTip(Me.txtÜberstunden, "Hier können Sie die ggf. vorhandenen Überstunden aus dem Vorjahr angeben")
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(782, 300)
        Me.Panel1.TabIndex = 8
        Me.Panel1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(180, 191)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(496, 22)
        Me.TextBox1.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 194)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 16)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Faktor Feiertag:"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(180, 163)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(496, 22)
        Me.TextBox2.TabIndex = 11
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(180, 135)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(496, 22)
        Me.TextBox3.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 166)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Faktor Sonntag:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Faktor Samstag:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Jahr:"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(180, 23)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(496, 22)
        Me.TextBox4.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Urlaubstage:"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(180, 51)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(496, 22)
        Me.TextBox5.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 16)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Resturlaub (Vorjahr):"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(180, 79)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(496, 22)
        Me.TextBox6.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(14, 110)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(142, 16)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Überstunden (Vorjahr):"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(180, 107)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(496, 22)
        Me.TextBox7.TabIndex = 7
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.776596!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 91.2234!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnStandardwerteÜbernehmen, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnStammdatenÜbernehmen, 0, 3)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btnStandardwerteÜbernehmen
        '
        Me.btnStandardwerteÜbernehmen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStandardwerteÜbernehmen.FlatAppearance.BorderSize = 0
        Me.btnStandardwerteÜbernehmen.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnStandardwerteÜbernehmen.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnStandardwerteÜbernehmen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnStandardwerteÜbernehmen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStandardwerteÜbernehmen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStandardwerteÜbernehmen.ImageIndex = 0
        Me.btnStandardwerteÜbernehmen.Location = New System.Drawing.Point(3, 83)
        Me.btnStandardwerteÜbernehmen.Name = "btnStandardwerteÜbernehmen"
        Me.btnStandardwerteÜbernehmen.Size = New System.Drawing.Size(11, 14)
        Me.btnStandardwerteÜbernehmen.TabIndex = 11
        Me.btnStandardwerteÜbernehmen.UseVisualStyleBackColor = True
        '
        'btnStammdatenÜbernehmen
        '
        Me.btnStammdatenÜbernehmen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStammdatenÜbernehmen.FlatAppearance.BorderSize = 0
        Me.btnStammdatenÜbernehmen.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnStammdatenÜbernehmen.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnStammdatenÜbernehmen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnStammdatenÜbernehmen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStammdatenÜbernehmen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStammdatenÜbernehmen.ImageIndex = 0
        Me.btnStammdatenÜbernehmen.Location = New System.Drawing.Point(3, 63)
        Me.btnStammdatenÜbernehmen.Name = "btnStammdatenÜbernehmen"
        Me.btnStammdatenÜbernehmen.Size = New System.Drawing.Size(11, 14)
        Me.btnStammdatenÜbernehmen.TabIndex = 10
        Me.btnStammdatenÜbernehmen.UseVisualStyleBackColor = True
        '
        'btnDatensätzeErstellen
        '
        Me.btnDatensätzeErstellen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDatensätzeErstellen.FlatAppearance.BorderSize = 0
        Me.btnDatensätzeErstellen.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnDatensätzeErstellen.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnDatensätzeErstellen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnDatensätzeErstellen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDatensätzeErstellen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDatensätzeErstellen.ImageIndex = 0
        Me.btnDatensätzeErstellen.Location = New System.Drawing.Point(3, 109)
        Me.btnDatensätzeErstellen.Name = "btnDatensätzeErstellen"
        Me.btnDatensätzeErstellen.Size = New System.Drawing.Size(60, 47)
        Me.btnDatensätzeErstellen.TabIndex = 9
        Me.btnDatensätzeErstellen.UseVisualStyleBackColor = True
        '
        'MyContentPanel7
        '
        Me.MyContentPanel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyContentPanel7.BackColor = System.Drawing.Color.White
        Me.MyContentPanel7.Controls.Add(Me.txtBericht)
        Me.MyContentPanel7.Controls.Add(Me.lblBericht)
        Me.MyContentPanel7.Location = New System.Drawing.Point(0, 112)
        Me.MyContentPanel7.Name = "MyContentPanel7"
        Me.MyContentPanel7.Size = New System.Drawing.Size(705, 300)
        Me.MyContentPanel7.TabIndex = 10
        Me.MyContentPanel7.Visible = False
        '
        'txtBericht
        '
        Me.txtBericht.BackColor = System.Drawing.Color.White
        Me.txtBericht.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBericht.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBericht.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtBericht.Location = New System.Drawing.Point(33, 36)
        Me.txtBericht.Multiline = True
        Me.txtBericht.Name = "txtBericht"
        Me.txtBericht.ReadOnly = True
        Me.txtBericht.Size = New System.Drawing.Size(643, 247)
        Me.txtBericht.TabIndex = 1
        '
        'lblBericht
        '
        Me.lblBericht.AutoSize = True
        Me.lblBericht.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBericht.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.lblBericht.Location = New System.Drawing.Point(29, 13)
        Me.lblBericht.Name = "lblBericht"
        Me.lblBericht.Size = New System.Drawing.Size(159, 20)
        Me.lblBericht.TabIndex = 0
        Me.lblBericht.Text = "Erstellungsbericht:"
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.White
        Me.ButtonPanel.Controls.Add(Me.btnAbbruch)
        Me.ButtonPanel.Controls.Add(Me.btnZurück)
        Me.ButtonPanel.Controls.Add(Me.btnWeiter)
        Me.ButtonPanel.Controls.Add(Me.btnStart)
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 415)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(705, 62)
        Me.ButtonPanel.TabIndex = 16
        '
        'btnAbbruch
        '
        Me.btnAbbruch.Cursor = System.Windows.Forms.Cursors.Hand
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
        Me.btnAbbruch.TabStop = False
        Me.StandardToolTip.SetToolTip(Me.btnAbbruch, "Bricht die Erstellung eines neuen Dokumentes ab")
        Me.btnAbbruch.UseVisualStyleBackColor = True
        '
        'btnZurück
        '
        Me.btnZurück.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnZurück.FlatAppearance.BorderSize = 0
        Me.btnZurück.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnZurück.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnZurück.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnZurück.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnZurück.ForeColor = System.Drawing.Color.White
        Me.btnZurück.Image = My.Resources.Resources.arrow_left_blue
        Me.btnZurück.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZurück.Location = New System.Drawing.Point(89, 3)
        Me.btnZurück.Name = "btnZurück"
        Me.btnZurück.Size = New System.Drawing.Size(55, 50)
        Me.btnZurück.TabIndex = 13
        Me.btnZurück.TabStop = False
        Me.StandardToolTip.SetToolTip(Me.btnZurück, "Geht einen Arbeitsschritt zurück")
        Me.btnZurück.UseVisualStyleBackColor = True
        '
        'btnWeiter
        '
        Me.btnWeiter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWeiter.FlatAppearance.BorderSize = 0
        Me.btnWeiter.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnWeiter.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnWeiter.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnWeiter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWeiter.ForeColor = System.Drawing.Color.White
        Me.btnWeiter.Image = My.Resources.Resources.arrow_right_blue
        Me.btnWeiter.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnWeiter.Location = New System.Drawing.Point(166, 3)
        Me.btnWeiter.Name = "btnWeiter"
        Me.btnWeiter.Size = New System.Drawing.Size(55, 50)
        Me.btnWeiter.TabIndex = 14
        Me.btnWeiter.TabStop = False
        Me.StandardToolTip.SetToolTip(Me.btnWeiter, "Gehr zum nächsten Arbeitsschritt")
        Me.btnWeiter.UseVisualStyleBackColor = True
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
        Me.btnStart.TabStop = False
        Me.StandardToolTip.SetToolTip(Me.btnStart, "Startet die Erstellung des neuen Dokuments")
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog1"
        '
        'MyErrorProvider
        '
        Me.MyErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.MyErrorProvider.ContainerControl = Me
        '
        'frmNeu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(705, 477)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.MyContentPanel3)
        Me.Controls.Add(Me.MyContentPanel2)
        Me.Controls.Add(Me.MyContentPanel6)
        Me.Controls.Add(Me.MyContentPanel5)
        Me.Controls.Add(Me.MyContentPanel4)
        Me.Controls.Add(Me.MyContentPanel1)
        Me.Controls.Add(Me.MyContentPanel7)
        Me.Controls.Add(Me.TopPanel)
        Me.Controls.Add(Me.TitelPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(711, 505)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(711, 505)
        Me.Name = "frmNeu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PTC Assistent"
        Me.TitelPanel.ResumeLayout(False)
        Me.TitelPanel.PerformLayout()
        Me.TopPanel.ResumeLayout(False)
        Me.TopPanel.PerformLayout()
        Me.MyContentPanel1.ResumeLayout(False)
        Me.MyContentPanel1.PerformLayout()
        Me.MyContentPanel2.ResumeLayout(False)
        Me.MyContentPanel2.PerformLayout()
        Me.MyContentPanel3.ResumeLayout(False)
        Me.MyContentPanel3.PerformLayout()
        Me.MyContentPanel4.ResumeLayout(False)
        Me.MyLayoutPanel1.ResumeLayout(False)
        Me.MyLayoutPanel1.PerformLayout()
        Me.MyContentPanel5.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.MyContentPanel6.ResumeLayout(False)
        Me.MyContentPanel6.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.MyContentPanel7.ResumeLayout(False)
        Me.MyContentPanel7.PerformLayout()
        Me.ButtonPanel.ResumeLayout(False)
        CType(Me.MyErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
