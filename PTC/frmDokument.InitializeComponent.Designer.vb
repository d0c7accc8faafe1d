Partial Class frmDokument
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.StandardToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.QuickInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.MyImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.ListenContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.StandardwerteFürDiesenTagErfassenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AktuelleZeitAlsArbeitsbeginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AktuelleZeitAlsArbeitsendeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlleEingabenFürDiesenTagLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Titelpanel = New System.Windows.Forms.Panel
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.lblDokument = New System.Windows.Forms.Label
        Me.txtDokument = New System.Windows.Forms.Label
        Me.btnJahr = New System.Windows.Forms.Button
        Me.lblJahr = New System.Windows.Forms.Label
        Me.txtJahr = New System.Windows.Forms.Label
        Me.btnPerson = New System.Windows.Forms.Button
        Me.lblPerson = New System.Windows.Forms.Label
        Me.txtPerson = New System.Windows.Forms.Label
        Me.lblLizenztyp = New System.Windows.Forms.Label
        Me.lblGültigBis = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Buttonpanel = New System.Windows.Forms.Panel
        Me.btnDatei = New System.Windows.Forms.Button
        Me.btnÜbersicht = New System.Windows.Forms.Button
        Me.btnBearbeiten = New System.Windows.Forms.Button
        Me.btnOptionen = New System.Windows.Forms.Button
        Me.btnExtras = New System.Windows.Forms.Button
        Me.btnEnde = New System.Windows.Forms.Button
        Me.DateiPanel = New System.Windows.Forms.Panel
        Me.ÜbersichtPanel = New System.Windows.Forms.Panel
        Me.BearbeitenPanel = New System.Windows.Forms.Panel
        Me.OptionenPanel = New System.Windows.Forms.Panel
        Me.ExtrasPanel = New System.Windows.Forms.Panel
        Me.EndePanel = New System.Windows.Forms.Panel
        Me.btnNeu = New System.Windows.Forms.Button
        Me.btnÖffnen = New System.Windows.Forms.Button
        Me.btnSpeichern = New System.Windows.Forms.Button
        Me.btnSchliessen = New System.Windows.Forms.Button
        Me.btnDatenXML = New System.Windows.Forms.Button
        Me.btnStammdatenXML = New System.Windows.Forms.Button
        Me.btnStandardwerteXML = New System.Windows.Forms.Button
        Me.btnÜberstunden = New System.Windows.Forms.Button
        Me.btnUrlaub = New System.Windows.Forms.Button
        Me.btnFehltage = New System.Windows.Forms.Button
        Me.ListenPanel = New System.Windows.Forms.Panel
        Me.ÜbersichtsTab = New System.Windows.Forms.TabControl
        Me.Januar = New System.Windows.Forms.TabPage
        Me.DGVJanuar = New System.Windows.Forms.DataGridView
        Me.Februar = New System.Windows.Forms.TabPage
        Me.DGVFebruar = New System.Windows.Forms.DataGridView
        Me.März = New System.Windows.Forms.TabPage
        Me.DGVMärz = New System.Windows.Forms.DataGridView
        Me.April = New System.Windows.Forms.TabPage
        Me.DGVApril = New System.Windows.Forms.DataGridView
        Me.Mai = New System.Windows.Forms.TabPage
        Me.DGVMai = New System.Windows.Forms.DataGridView
        Me.Juni = New System.Windows.Forms.TabPage
        Me.DGVJuni = New System.Windows.Forms.DataGridView
        Me.Juli = New System.Windows.Forms.TabPage
        Me.DGVJuli = New System.Windows.Forms.DataGridView
        Me.August = New System.Windows.Forms.TabPage
        Me.DGVAugust = New System.Windows.Forms.DataGridView
        Me.September = New System.Windows.Forms.TabPage
        Me.DGVSeptember = New System.Windows.Forms.DataGridView
        Me.Oktober = New System.Windows.Forms.TabPage
        Me.DGVOktober = New System.Windows.Forms.DataGridView
        Me.November = New System.Windows.Forms.TabPage
        Me.DGVNovember = New System.Windows.Forms.DataGridView
        Me.Dezember = New System.Windows.Forms.TabPage
        Me.DGVDezember = New System.Windows.Forms.DataGridView
        Me.ProCalendar = New proControls.proCalendar
        Me.btnVortag = New System.Windows.Forms.Button
        Me.btnHeute = New System.Windows.Forms.Button
        Me.btnNächsterTag = New System.Windows.Forms.Button
        Me.lblTagesdatum = New System.Windows.Forms.Label
        Me.lblBeginn = New System.Windows.Forms.Label
        Me.txtBeginn = New System.Windows.Forms.TextBox
        Me.lblEnde = New System.Windows.Forms.Label
        Me.txtEnde = New System.Windows.Forms.TextBox
        Me.lblPause = New System.Windows.Forms.Label
        Me.txtPause = New System.Windows.Forms.TextBox
        Me.lblKorrektur = New System.Windows.Forms.Label
        Me.txtKorrektur = New System.Windows.Forms.TextBox
        Me.lblFunktion = New System.Windows.Forms.Label
        Me.cbxFunktion = New System.Windows.Forms.ComboBox
        Me.lblFaktor = New System.Windows.Forms.Label
        Me.txtFaktor = New System.Windows.Forms.TextBox
        Me.lblBemerkung = New System.Windows.Forms.Label
        Me.txtBemerkung = New System.Windows.Forms.TextBox
        Me.lblSoll = New System.Windows.Forms.Label
        Me.txtSoll = New System.Windows.Forms.TextBox
        Me.lblIst = New System.Windows.Forms.Label
        Me.txtIst = New System.Windows.Forms.TextBox
        Me.lblDifferenz = New System.Windows.Forms.Label
        Me.txtDifferenz = New System.Windows.Forms.TextBox
        Me.btnArbeitsbeginn = New System.Windows.Forms.Button
        Me.btnArbeitsende = New System.Windows.Forms.Button
        Me.btnStandard = New System.Windows.Forms.Button
        Me.btnLöschen = New System.Windows.Forms.Button
        Me.tabOptionen = New System.Windows.Forms.TabControl
        Me.Startoptionen = New System.Windows.Forms.TabPage
        Me.Verzeichnisse = New System.Windows.Forms.TabPage
        Me.Einstellungen = New System.Windows.Forms.TabPage
        Me.lblStartaktion = New System.Windows.Forms.Label
        Me.cbxStartaktion = New System.Windows.Forms.ComboBox
        Me.lblStanddokument = New System.Windows.Forms.Label
        Me.txtStandarddokument = New System.Windows.Forms.TextBox
        Me.btnStandarddokument = New System.Windows.Forms.Button
        Me.btnStandarddokumentLöschen = New System.Windows.Forms.Button
        Me.lblVollbild = New System.Windows.Forms.Label
        Me.bolVollbild = New System.Windows.Forms.CheckBox
        Me.lblArbeitsverzeichnis = New System.Windows.Forms.Label
        Me.txtArbeitsverzeichnis = New System.Windows.Forms.TextBox
        Me.btnArbeitsverzeichnis = New System.Windows.Forms.Button
        Me.btnArbeitsverzeichnisLöschen = New System.Windows.Forms.Button
        Me.lblExportverzeichnis = New System.Windows.Forms.Label
        Me.txtExportverzeichnis = New System.Windows.Forms.TextBox
        Me.btnExportverzeichnis = New System.Windows.Forms.Button
        Me.btnExportverzeichnisLöschen = New System.Windows.Forms.Button
        Me.lblAutopause = New System.Windows.Forms.Label
        Me.bolAutopause = New System.Windows.Forms.CheckBox
        Me.lblSaldohinweis = New System.Windows.Forms.Label
        Me.txtSaldohinweis = New System.Windows.Forms.TextBox
        Me.lblSaldowarnung = New System.Windows.Forms.Label
        Me.txtSaldowarnung = New System.Windows.Forms.TextBox
        Me.lblMaxSollIstDiff = New System.Windows.Forms.Label
        Me.txtMaxSollIstDiff = New System.Windows.Forms.TextBox
        Me.lblToolTip = New System.Windows.Forms.Label
        Me.bolToolTip = New System.Windows.Forms.CheckBox
        Me.lblFeiertagGleichArbeitstag = New System.Windows.Forms.Label
        Me.bolFeiertagGleichArbeitstag = New System.Windows.Forms.CheckBox
        Me.btnOptionenSpeichern = New System.Windows.Forms.Button
        Me.btnOptionenLaden = New System.Windows.Forms.Button
        Me.btnStandardoptionen = New System.Windows.Forms.Button
        Me.btnZeitraum = New System.Windows.Forms.Button
        Me.btnJahresübersicht = New System.Windows.Forms.Button
        Me.btnÄnderungsprotokoll = New System.Windows.Forms.Button
        Me.btnDatenPrüfen = New System.Windows.Forms.Button
        Me.btnReportJahr = New System.Windows.Forms.Button
        Me.btnReportMonat = New System.Windows.Forms.Button
        Me.btnStammdaten = New System.Windows.Forms.Button
        Me.btnLizenzverwaltung = New System.Windows.Forms.Button
        Me.btnInfo = New System.Windows.Forms.Button
        Me.btnBeenden = New System.Windows.Forms.Button
        Me.Titelpanel.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Buttonpanel.SuspendLayout()
        Me.DateiPanel.SuspendLayout()
        Me.ÜbersichtPanel.SuspendLayout()
        Me.BearbeitenPanel.SuspendLayout()
        Me.OptionenPanel.SuspendLayout()
        Me.ExtrasPanel.SuspendLayout()
        Me.EndePanel.SuspendLayout()
        Me.ListenPanel.SuspendLayout()
        Me.ÜbersichtsTab.SuspendLayout()
        Me.Januar.SuspendLayout()
        Me.Februar.SuspendLayout()
        Me.März.SuspendLayout()
        Me.April.SuspendLayout()
        Me.Mai.SuspendLayout()
        Me.Juni.SuspendLayout()
        Me.Juli.SuspendLayout()
        Me.August.SuspendLayout()
        Me.September.SuspendLayout()
        Me.Oktober.SuspendLayout()
        Me.November.SuspendLayout()
        Me.Dezember.SuspendLayout()
        Me.tabOptionen.SuspendLayout()
        Me.Startoptionen.SuspendLayout()
        Me.Verzeichnisse.SuspendLayout()
        Me.Einstellungen.SuspendLayout()
        Me.ListenContext.SuspendLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVJanuar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVFebruar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVMärz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVApril, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVMai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVJuni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVJuli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVAugust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVSeptember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVOktober, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVNovember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVDezember, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorProvider
        '
        Me.ErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider.ContainerControl = Me
        '
        'MyImageList
        '
        Me.MyImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.MyImageList.ImageSize = New System.Drawing.Size(16, 16)
        Me.MyImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'ListenContext
        '
        Me.ListenContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StandardwerteFürDiesenTagErfassenToolStripMenuItem, Me.AktuelleZeitAlsArbeitsbeginToolStripMenuItem, Me.AktuelleZeitAlsArbeitsendeToolStripMenuItem, Me.AlleEingabenFürDiesenTagLöschenToolStripMenuItem})
        Me.ListenContext.Name = "ListenContext"
        Me.ListenContext.Size = New System.Drawing.Size(300, 92)
        '
        'StandardwerteFürDiesenTagErfassenToolStripMenuItem
        '
        Me.StandardwerteFürDiesenTagErfassenToolStripMenuItem.Image = My.Resources.Resources.pencil2
        Me.StandardwerteFürDiesenTagErfassenToolStripMenuItem.Name = "StandardwerteFürDiesenTagErfassenToolStripMenuItem"
        Me.StandardwerteFürDiesenTagErfassenToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.StandardwerteFürDiesenTagErfassenToolStripMenuItem.Text = "Standardwerte für diesen Tag erfassen"
        '
        'AktuelleZeitAlsArbeitsbeginToolStripMenuItem
        '
        Me.AktuelleZeitAlsArbeitsbeginToolStripMenuItem.Image = My.Resources.Resources.stopwatch_run
        Me.AktuelleZeitAlsArbeitsbeginToolStripMenuItem.Name = "AktuelleZeitAlsArbeitsbeginToolStripMenuItem"
        Me.AktuelleZeitAlsArbeitsbeginToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.AktuelleZeitAlsArbeitsbeginToolStripMenuItem.Text = "Aktuelle Zeit als Arbeitsbeginn"
        '
        'AktuelleZeitAlsArbeitsendeToolStripMenuItem
        '
        Me.AktuelleZeitAlsArbeitsendeToolStripMenuItem.Image = My.Resources.Resources.stopwatch_stop
        Me.AktuelleZeitAlsArbeitsendeToolStripMenuItem.Name = "AktuelleZeitAlsArbeitsendeToolStripMenuItem"
        Me.AktuelleZeitAlsArbeitsendeToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.AktuelleZeitAlsArbeitsendeToolStripMenuItem.Text = "Aktuelle Zeit als Arbeitsende"
        '
        'AlleEingabenFürDiesenTagLöschenToolStripMenuItem
        '
        Me.AlleEingabenFürDiesenTagLöschenToolStripMenuItem.Image = My.Resources.Resources.eraser
        Me.AlleEingabenFürDiesenTagLöschenToolStripMenuItem.Name = "AlleEingabenFürDiesenTagLöschenToolStripMenuItem"
        Me.AlleEingabenFürDiesenTagLöschenToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.AlleEingabenFürDiesenTagLöschenToolStripMenuItem.Text = "Alle Eingaben für diesen Tag löschen"
        '
        'Titelpanel
        '
        Me.Titelpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Titelpanel.Controls.Add(Me.picLogo)
        Me.Titelpanel.Controls.Add(Me.lblDokument)
        Me.Titelpanel.Controls.Add(Me.txtDokument)
        Me.Titelpanel.Controls.Add(Me.btnJahr)
        Me.Titelpanel.Controls.Add(Me.lblJahr)
        Me.Titelpanel.Controls.Add(Me.txtJahr)
        Me.Titelpanel.Controls.Add(Me.btnPerson)
        Me.Titelpanel.Controls.Add(Me.lblPerson)
        Me.Titelpanel.Controls.Add(Me.txtPerson)
        Me.Titelpanel.Controls.Add(Me.lblLizenztyp)
        Me.Titelpanel.Controls.Add(Me.lblGültigBis)
        Me.Titelpanel.Controls.Add(Me.lblVersion)
        Me.Titelpanel.Controls.Add(Me.lblCopyright)
        Me.Titelpanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Titelpanel.Location = New System.Drawing.Point(0, 0)
        Me.Titelpanel.Name = "Titelpanel"
        Me.Titelpanel.Size = New System.Drawing.Size(1000, 80)
        Me.Titelpanel.TabIndex = 0
        '
        'picLogo
        '
        Me.picLogo.Image = My.Resources.Resources.logo
        Me.picLogo.Location = New System.Drawing.Point(3, 3)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(74, 74)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLogo.TabIndex = 0
        Me.picLogo.TabStop = False
        '
        'lblDokument
        '
        Me.lblDokument.ForeColor = System.Drawing.Color.White
        Me.lblDokument.Location = New System.Drawing.Point(110, 8)
        Me.lblDokument.Name = "lblDokument"
        Me.lblDokument.Size = New System.Drawing.Size(80, 18)
        Me.lblDokument.TabIndex = 1
        Me.lblDokument.Text = "Dokument:"
        '
        'txtDokument
        '
        Me.txtDokument.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDokument.ForeColor = System.Drawing.Color.White
        Me.txtDokument.Location = New System.Drawing.Point(195, 8)
        Me.txtDokument.Name = "txtDokument"
        Me.txtDokument.Size = New System.Drawing.Size(480, 18)
        Me.txtDokument.TabIndex = 2
        Me.txtDokument.Text = "-"
        '
        'btnJahr
        '
        Me.btnJahr.FlatAppearance.BorderSize = 0
        Me.btnJahr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnJahr.Image = My.Resources.Resources.calendar1
        Me.btnJahr.Location = New System.Drawing.Point(83, 30)
        Me.btnJahr.Name = "btnJahr"
        Me.btnJahr.Size = New System.Drawing.Size(22, 22)
        Me.btnJahr.TabIndex = 3
        Me.btnJahr.TabStop = False
        Me.StandardToolTip.SetToolTip(Me.btnJahr, "Jahr des Dokumentes")
        Me.btnJahr.UseVisualStyleBackColor = True
        '
        'lblJahr
        '
        Me.lblJahr.ForeColor = System.Drawing.Color.White
        Me.lblJahr.Location = New System.Drawing.Point(110, 32)
        Me.lblJahr.Name = "lblJahr"
        Me.lblJahr.Size = New System.Drawing.Size(80, 18)
        Me.lblJahr.TabIndex = 4
        Me.lblJahr.Text = "Jahr:"
        '
        'txtJahr
        '
        Me.txtJahr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJahr.ForeColor = System.Drawing.Color.White
        Me.txtJahr.Location = New System.Drawing.Point(195, 32)
        Me.txtJahr.Name = "txtJahr"
        Me.txtJahr.Size = New System.Drawing.Size(200, 18)
        Me.txtJahr.TabIndex = 5
        Me.txtJahr.Text = "-"
        '
        'btnPerson
        '
        Me.btnPerson.FlatAppearance.BorderSize = 0
        Me.btnPerson.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPerson.Image = My.Resources.Resources.user3
        Me.btnPerson.Location = New System.Drawing.Point(83, 54)
        Me.btnPerson.Name = "btnPerson"
        Me.btnPerson.Size = New System.Drawing.Size(22, 22)
        Me.btnPerson.TabIndex = 6
        Me.btnPerson.TabStop = False
        Me.StandardToolTip.SetToolTip(Me.btnPerson, "Person des Dokumentes")
        Me.btnPerson.UseVisualStyleBackColor = True
        '
        'lblPerson
        '
        Me.lblPerson.ForeColor = System.Drawing.Color.White
        Me.lblPerson.Location = New System.Drawing.Point(110, 56)
        Me.lblPerson.Name = "lblPerson"
        Me.lblPerson.Size = New System.Drawing.Size(80, 18)
        Me.lblPerson.TabIndex = 7
        Me.lblPerson.Text = "Person:"
        '
        'txtPerson
        '
        Me.txtPerson.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPerson.ForeColor = System.Drawing.Color.White
        Me.txtPerson.Location = New System.Drawing.Point(195, 56)
        Me.txtPerson.Name = "txtPerson"
        Me.txtPerson.Size = New System.Drawing.Size(400, 18)
        Me.txtPerson.TabIndex = 8
        Me.txtPerson.Text = "-"
        '
        'lblLizenztyp
        '
        Me.lblLizenztyp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLizenztyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLizenztyp.ForeColor = System.Drawing.Color.White
        Me.lblLizenztyp.Location = New System.Drawing.Point(690, 4)
        Me.lblLizenztyp.Name = "lblLizenztyp"
        Me.lblLizenztyp.Size = New System.Drawing.Size(300, 18)
        Me.lblLizenztyp.TabIndex = 9
        Me.lblLizenztyp.Text = "Lizenz"
        Me.lblLizenztyp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblGültigBis
        '
        Me.lblGültigBis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGültigBis.ForeColor = System.Drawing.Color.White
        Me.lblGültigBis.Location = New System.Drawing.Point(690, 23)
        Me.lblGültigBis.Name = "lblGültigBis"
        Me.lblGültigBis.Size = New System.Drawing.Size(300, 18)
        Me.lblGültigBis.TabIndex = 10
        Me.lblGültigBis.Text = "Gültig bis:"
        Me.lblGültigBis.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVersion
        '
        Me.lblVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVersion.ForeColor = System.Drawing.Color.White
        Me.lblVersion.Location = New System.Drawing.Point(690, 41)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(300, 18)
        Me.lblVersion.TabIndex = 11
        Me.lblVersion.Text = "Version:"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCopyright
        '
        Me.lblCopyright.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCopyright.ForeColor = System.Drawing.Color.White
        Me.lblCopyright.Location = New System.Drawing.Point(690, 59)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(300, 18)
        Me.lblCopyright.TabIndex = 12
        Me.lblCopyright.Text = "Copyright"
        Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 80)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Size = New System.Drawing.Size(1000, 560)
        Me.SplitContainer1.SplitterDistance = 160
        Me.SplitContainer1.TabIndex = 1
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Buttonpanel)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DateiPanel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ÜbersichtPanel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BearbeitenPanel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.OptionenPanel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ExtrasPanel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.EndePanel)
        '
        'Buttonpanel
        '
        Me.Buttonpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Buttonpanel.Controls.Add(Me.btnDatei)
        Me.Buttonpanel.Controls.Add(Me.btnÜbersicht)
        Me.Buttonpanel.Controls.Add(Me.btnBearbeiten)
        Me.Buttonpanel.Controls.Add(Me.btnOptionen)
        Me.Buttonpanel.Controls.Add(Me.btnExtras)
        Me.Buttonpanel.Controls.Add(Me.btnEnde)
        Me.Buttonpanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Buttonpanel.Location = New System.Drawing.Point(0, 0)
        Me.Buttonpanel.Name = "Buttonpanel"
        Me.Buttonpanel.Size = New System.Drawing.Size(160, 560)
        Me.Buttonpanel.TabIndex = 0
        '
        'btnDatei
        '
        Me.btnDatei.BackgroundImage = My.Resources.Resources.btnnormal
        Me.btnDatei.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDatei.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDatei.FlatAppearance.BorderSize = 0
        Me.btnDatei.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDatei.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDatei.ForeColor = System.Drawing.Color.White
        Me.btnDatei.Location = New System.Drawing.Point(5, 10)
        Me.btnDatei.Name = "btnDatei"
        Me.btnDatei.Size = New System.Drawing.Size(150, 42)
        Me.btnDatei.TabIndex = 0
        Me.btnDatei.Tag = ""
        Me.btnDatei.Text = "Datei"
        Me.btnDatei.UseVisualStyleBackColor = True
        '
        'btnÜbersicht
        '
        Me.btnÜbersicht.BackgroundImage = My.Resources.Resources.btnnormal
        Me.btnÜbersicht.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnÜbersicht.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnÜbersicht.FlatAppearance.BorderSize = 0
        Me.btnÜbersicht.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnÜbersicht.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnÜbersicht.ForeColor = System.Drawing.Color.White
        Me.btnÜbersicht.Location = New System.Drawing.Point(5, 58)
        Me.btnÜbersicht.Name = "btnÜbersicht"
        Me.btnÜbersicht.Size = New System.Drawing.Size(150, 42)
        Me.btnÜbersicht.TabIndex = 1
        Me.btnÜbersicht.Tag = ""
        Me.btnÜbersicht.Text = "Übersicht"
        Me.btnÜbersicht.UseVisualStyleBackColor = True
        '
        'btnBearbeiten
        '
        Me.btnBearbeiten.BackgroundImage = My.Resources.Resources.btnnormal
        Me.btnBearbeiten.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBearbeiten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBearbeiten.FlatAppearance.BorderSize = 0
        Me.btnBearbeiten.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBearbeiten.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBearbeiten.ForeColor = System.Drawing.Color.White
        Me.btnBearbeiten.Location = New System.Drawing.Point(5, 106)
        Me.btnBearbeiten.Name = "btnBearbeiten"
        Me.btnBearbeiten.Size = New System.Drawing.Size(150, 42)
        Me.btnBearbeiten.TabIndex = 2
        Me.btnBearbeiten.Tag = ""
        Me.btnBearbeiten.Text = "Bearbeiten"
        Me.btnBearbeiten.UseVisualStyleBackColor = True
        '
        'btnOptionen
        '
        Me.btnOptionen.BackgroundImage = My.Resources.Resources.btnnormal
        Me.btnOptionen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOptionen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOptionen.FlatAppearance.BorderSize = 0
        Me.btnOptionen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOptionen.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOptionen.ForeColor = System.Drawing.Color.White
        Me.btnOptionen.Location = New System.Drawing.Point(5, 154)
        Me.btnOptionen.Name = "btnOptionen"
        Me.btnOptionen.Size = New System.Drawing.Size(150, 42)
        Me.btnOptionen.TabIndex = 3
        Me.btnOptionen.Tag = ""
        Me.btnOptionen.Text = "Optionen"
        Me.btnOptionen.UseVisualStyleBackColor = True
        '
        'btnExtras
        '
        Me.btnExtras.BackgroundImage = My.Resources.Resources.btnnormal
        Me.btnExtras.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExtras.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExtras.FlatAppearance.BorderSize = 0
        Me.btnExtras.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExtras.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExtras.ForeColor = System.Drawing.Color.White
        Me.btnExtras.Location = New System.Drawing.Point(5, 202)
        Me.btnExtras.Name = "btnExtras"
        Me.btnExtras.Size = New System.Drawing.Size(150, 42)
        Me.btnExtras.TabIndex = 4
        Me.btnExtras.Tag = ""
        Me.btnExtras.Text = "Extras"
        Me.btnExtras.UseVisualStyleBackColor = True
        '
        'btnEnde
        '
        Me.btnEnde.BackgroundImage = My.Resources.Resources.btnnormal
        Me.btnEnde.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEnde.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEnde.FlatAppearance.BorderSize = 0
        Me.btnEnde.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEnde.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnde.ForeColor = System.Drawing.Color.White
        Me.btnEnde.Location = New System.Drawing.Point(5, 250)
        Me.btnEnde.Name = "btnEnde"
        Me.btnEnde.Size = New System.Drawing.Size(150, 42)
        Me.btnEnde.TabIndex = 5
        Me.btnEnde.Tag = ""
        Me.btnEnde.Text = "Ende"
        Me.btnEnde.UseVisualStyleBackColor = True
        '
        'DateiPanel
        '
        Me.DateiPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DateiPanel.Controls.Add(Me.btnNeu)
        Me.DateiPanel.Controls.Add(Me.btnÖffnen)
        Me.DateiPanel.Controls.Add(Me.btnSpeichern)
        Me.DateiPanel.Controls.Add(Me.btnSchliessen)
        Me.DateiPanel.Controls.Add(Me.btnDatenXML)
        Me.DateiPanel.Controls.Add(Me.btnStammdatenXML)
        Me.DateiPanel.Controls.Add(Me.btnStandardwerteXML)
        Me.DateiPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DateiPanel.Location = New System.Drawing.Point(0, 0)
        Me.DateiPanel.Name = "DateiPanel"
        Me.DateiPanel.Size = New System.Drawing.Size(836, 560)
        Me.DateiPanel.TabIndex = 0
        Me.DateiPanel.Visible = False
        '
        'ÜbersichtPanel
        '
        Me.ÜbersichtPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ÜbersichtPanel.Controls.Add(Me.btnÜberstunden)
        Me.ÜbersichtPanel.Controls.Add(Me.btnUrlaub)
        Me.ÜbersichtPanel.Controls.Add(Me.btnFehltage)
        Me.ÜbersichtPanel.Controls.Add(Me.ListenPanel)
        Me.ÜbersichtPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ÜbersichtPanel.Location = New System.Drawing.Point(0, 0)
        Me.ÜbersichtPanel.Name = "ÜbersichtPanel"
        Me.ÜbersichtPanel.Size = New System.Drawing.Size(836, 560)
        Me.ÜbersichtPanel.TabIndex = 1
        Me.ÜbersichtPanel.Visible = False
        '
        'BearbeitenPanel
        '
        Me.BearbeitenPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BearbeitenPanel.Controls.Add(Me.ProCalendar)
        Me.BearbeitenPanel.Controls.Add(Me.btnVortag)
        Me.BearbeitenPanel.Controls.Add(Me.btnHeute)
        Me.BearbeitenPanel.Controls.Add(Me.btnNächsterTag)
        Me.BearbeitenPanel.Controls.Add(Me.lblTagesdatum)
        Me.BearbeitenPanel.Controls.Add(Me.lblBeginn)
        Me.BearbeitenPanel.Controls.Add(Me.txtBeginn)
        Me.BearbeitenPanel.Controls.Add(Me.lblEnde)
        Me.BearbeitenPanel.Controls.Add(Me.txtEnde)
        Me.BearbeitenPanel.Controls.Add(Me.lblPause)
        Me.BearbeitenPanel.Controls.Add(Me.txtPause)
        Me.BearbeitenPanel.Controls.Add(Me.lblKorrektur)
        Me.BearbeitenPanel.Controls.Add(Me.txtKorrektur)
        Me.BearbeitenPanel.Controls.Add(Me.lblFunktion)
        Me.BearbeitenPanel.Controls.Add(Me.cbxFunktion)
        Me.BearbeitenPanel.Controls.Add(Me.lblFaktor)
        Me.BearbeitenPanel.Controls.Add(Me.txtFaktor)
        Me.BearbeitenPanel.Controls.Add(Me.lblBemerkung)
        Me.BearbeitenPanel.Controls.Add(Me.txtBemerkung)
        Me.BearbeitenPanel.Controls.Add(Me.lblSoll)
        Me.BearbeitenPanel.Controls.Add(Me.txtSoll)
        Me.BearbeitenPanel.Controls.Add(Me.lblIst)
        Me.BearbeitenPanel.Controls.Add(Me.txtIst)
        Me.BearbeitenPanel.Controls.Add(Me.lblDifferenz)
        Me.BearbeitenPanel.Controls.Add(Me.txtDifferenz)
        Me.BearbeitenPanel.Controls.Add(Me.btnArbeitsbeginn)
        Me.BearbeitenPanel.Controls.Add(Me.btnArbeitsende)
        Me.BearbeitenPanel.Controls.Add(Me.btnStandard)
        Me.BearbeitenPanel.Controls.Add(Me.btnLöschen)
        Me.BearbeitenPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BearbeitenPanel.Location = New System.Drawing.Point(0, 0)
        Me.BearbeitenPanel.Name = "BearbeitenPanel"
        Me.BearbeitenPanel.Size = New System.Drawing.Size(836, 560)
        Me.BearbeitenPanel.TabIndex = 2
        Me.BearbeitenPanel.Visible = False
        '
        'OptionenPanel
        '
        Me.OptionenPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptionenPanel.Controls.Add(Me.tabOptionen)
        Me.OptionenPanel.Controls.Add(Me.btnOptionenSpeichern)
        Me.OptionenPanel.Controls.Add(Me.btnOptionenLaden)
        Me.OptionenPanel.Controls.Add(Me.btnStandardoptionen)
        Me.OptionenPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OptionenPanel.Location = New System.Drawing.Point(0, 0)
        Me.OptionenPanel.Name = "OptionenPanel"
        Me.OptionenPanel.Size = New System.Drawing.Size(836, 560)
        Me.OptionenPanel.TabIndex = 3
        Me.OptionenPanel.Visible = False
        '
        'ExtrasPanel
        '
        Me.ExtrasPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExtrasPanel.Controls.Add(Me.btnZeitraum)
        Me.ExtrasPanel.Controls.Add(Me.btnJahresübersicht)
        Me.ExtrasPanel.Controls.Add(Me.btnÄnderungsprotokoll)
        Me.ExtrasPanel.Controls.Add(Me.btnDatenPrüfen)
        Me.ExtrasPanel.Controls.Add(Me.btnReportJahr)
        Me.ExtrasPanel.Controls.Add(Me.btnReportMonat)
        Me.ExtrasPanel.Controls.Add(Me.btnStammdaten)
        Me.ExtrasPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtrasPanel.Location = New System.Drawing.Point(0, 0)
        Me.ExtrasPanel.Name = "ExtrasPanel"
        Me.ExtrasPanel.Size = New System.Drawing.Size(836, 560)
        Me.ExtrasPanel.TabIndex = 4
        Me.ExtrasPanel.Visible = False
        '
        'EndePanel
        '
        Me.EndePanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndePanel.Controls.Add(Me.btnLizenzverwaltung)
        Me.EndePanel.Controls.Add(Me.btnInfo)
        Me.EndePanel.Controls.Add(Me.btnBeenden)
        Me.EndePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EndePanel.Location = New System.Drawing.Point(0, 0)
        Me.EndePanel.Name = "EndePanel"
        Me.EndePanel.Size = New System.Drawing.Size(836, 560)
        Me.EndePanel.TabIndex = 5
        Me.EndePanel.Visible = False
        '
        'btnNeu
        '
        Me.btnNeu.Image = My.Resources.Resources.document_new
        Me.btnNeu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNeu.Location = New System.Drawing.Point(20, 20)
        Me.btnNeu.Name = "btnNeu"
        Me.btnNeu.Size = New System.Drawing.Size(260, 45)
        Me.btnNeu.TabIndex = 0
        Me.btnNeu.Text = "Neues Dokument"
        Me.btnNeu.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnNeu, "Ein neues Dokument erstellen")
        Me.btnNeu.UseVisualStyleBackColor = True
        '
        'btnÖffnen
        '
        Me.btnÖffnen.Image = My.Resources.Resources.folder1
        Me.btnÖffnen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnÖffnen.Location = New System.Drawing.Point(20, 75)
        Me.btnÖffnen.Name = "btnÖffnen"
        Me.btnÖffnen.Size = New System.Drawing.Size(260, 45)
        Me.btnÖffnen.TabIndex = 1
        Me.btnÖffnen.Text = "Dokument öffnen"
        Me.btnÖffnen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnÖffnen, "Ein vorhandenes Dokument öffnen")
        Me.btnÖffnen.UseVisualStyleBackColor = True
        '
        'btnSpeichern
        '
        Me.btnSpeichern.Image = My.Resources.Resources.disk_blue
        Me.btnSpeichern.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSpeichern.Location = New System.Drawing.Point(20, 130)
        Me.btnSpeichern.Name = "btnSpeichern"
        Me.btnSpeichern.Size = New System.Drawing.Size(260, 45)
        Me.btnSpeichern.TabIndex = 2
        Me.btnSpeichern.Text = "Dokument speichern"
        Me.btnSpeichern.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnSpeichern, "Das geöffnete Dokument speichern")
        Me.btnSpeichern.UseVisualStyleBackColor = True
        '
        'btnSchliessen
        '
        Me.btnSchliessen.Image = My.Resources.Resources.document_error
        Me.btnSchliessen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSchliessen.Location = New System.Drawing.Point(20, 185)
        Me.btnSchliessen.Name = "btnSchliessen"
        Me.btnSchliessen.Size = New System.Drawing.Size(260, 45)
        Me.btnSchliessen.TabIndex = 3
        Me.btnSchliessen.Text = "Dokument schließen"
        Me.btnSchliessen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnSchliessen, "Das geöffnete Dokument schließen")
        Me.btnSchliessen.UseVisualStyleBackColor = True
        '
        'btnDatenXML
        '
        Me.btnDatenXML.Image = My.Resources.Resources.export1
        Me.btnDatenXML.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDatenXML.Location = New System.Drawing.Point(300, 20)
        Me.btnDatenXML.Name = "btnDatenXML"
        Me.btnDatenXML.Size = New System.Drawing.Size(260, 45)
        Me.btnDatenXML.TabIndex = 4
        Me.btnDatenXML.Text = "Daten als XML exportieren"
        Me.btnDatenXML.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnDatenXML, "Die Daten in das Exportverzeichnis exportieren")
        Me.btnDatenXML.UseVisualStyleBackColor = True
        '
        'btnStammdatenXML
        '
        Me.btnStammdatenXML.Image = My.Resources.Resources.export1
        Me.btnStammdatenXML.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStammdatenXML.Location = New System.Drawing.Point(300, 75)
        Me.btnStammdatenXML.Name = "btnStammdatenXML"
        Me.btnStammdatenXML.Size = New System.Drawing.Size(260, 45)
        Me.btnStammdatenXML.TabIndex = 5
        Me.btnStammdatenXML.Text = "Stammdaten als XML exportieren"
        Me.btnStammdatenXML.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnStammdatenXML, "Die Stammdaten in das Exportverzeichnis exportieren")
        Me.btnStammdatenXML.UseVisualStyleBackColor = True
        '
        'btnStandardwerteXML
        '
        Me.btnStandardwerteXML.Image = My.Resources.Resources.export1
        Me.btnStandardwerteXML.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStandardwerteXML.Location = New System.Drawing.Point(300, 130)
        Me.btnStandardwerteXML.Name = "btnStandardwerteXML"
        Me.btnStandardwerteXML.Size = New System.Drawing.Size(260, 45)
        Me.btnStandardwerteXML.TabIndex = 6
        Me.btnStandardwerteXML.Text = "Standardwerte als XML exportieren"
        Me.btnStandardwerteXML.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnStandardwerteXML, "Die Standardwerte in das Exportverzeichnis exportieren")
        Me.btnStandardwerteXML.UseVisualStyleBackColor = True
        '
        'btnÜberstunden
        '
        Me.btnÜberstunden.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnÜberstunden.FlatAppearance.BorderSize = 0
        Me.btnÜberstunden.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnÜberstunden.Image = My.Resources.Resources.trafficlight_green
        Me.btnÜberstunden.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnÜberstunden.Location = New System.Drawing.Point(10, 5)
        Me.btnÜberstunden.Name = "btnÜberstunden"
        Me.btnÜberstunden.Size = New System.Drawing.Size(815, 30)
        Me.btnÜberstunden.TabIndex = 0
        Me.btnÜberstunden.Text = "Überstundensaldo:"
        Me.btnÜberstunden.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnÜberstunden.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnÜberstunden, "Überstundensaldo des Dokumentes")
        Me.btnÜberstunden.UseVisualStyleBackColor = True
        '
        'btnUrlaub
        '
        Me.btnUrlaub.FlatAppearance.BorderSize = 0
        Me.btnUrlaub.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUrlaub.Image = My.Resources.Resources.palm
        Me.btnUrlaub.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUrlaub.Location = New System.Drawing.Point(10, 38)
        Me.btnUrlaub.Name = "btnUrlaub"
        Me.btnUrlaub.Size = New System.Drawing.Size(540, 30)
        Me.btnUrlaub.TabIndex = 1
        Me.btnUrlaub.Text = "Urlaub:"
        Me.btnUrlaub.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUrlaub.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnUrlaub, "Urlaub des Dokumentes")
        Me.btnUrlaub.UseVisualStyleBackColor = True
        '
        'btnFehltage
        '
        Me.btnFehltage.FlatAppearance.BorderSize = 0
        Me.btnFehltage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFehltage.Image = My.Resources.Resources.bottle_of_pills
        Me.btnFehltage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFehltage.Location = New System.Drawing.Point(560, 38)
        Me.btnFehltage.Name = "btnFehltage"
        Me.btnFehltage.Size = New System.Drawing.Size(265, 30)
        Me.btnFehltage.TabIndex = 2
        Me.btnFehltage.Text = "Fehltage:"
        Me.btnFehltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFehltage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnFehltage, "Fehltage des Dokumentes")
        Me.btnFehltage.UseVisualStyleBackColor = True
        '
        'ListenPanel
        '
        Me.ListenPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListenPanel.Controls.Add(Me.ÜbersichtsTab)
        Me.ListenPanel.Location = New System.Drawing.Point(0, 75)
        Me.ListenPanel.Name = "ListenPanel"
        Me.ListenPanel.Size = New System.Drawing.Size(836, 485)
        Me.ListenPanel.TabIndex = 3
        '
        'ÜbersichtsTab
        '
        Me.ÜbersichtsTab.Controls.Add(Me.Januar)
        Me.ÜbersichtsTab.Controls.Add(Me.Februar)
        Me.ÜbersichtsTab.Controls.Add(Me.März)
        Me.ÜbersichtsTab.Controls.Add(Me.April)
        Me.ÜbersichtsTab.Controls.Add(Me.Mai)
        Me.ÜbersichtsTab.Controls.Add(Me.Juni)
        Me.ÜbersichtsTab.Controls.Add(Me.Juli)
        Me.ÜbersichtsTab.Controls.Add(Me.August)
        Me.ÜbersichtsTab.Controls.Add(Me.September)
        Me.ÜbersichtsTab.Controls.Add(Me.Oktober)
        Me.ÜbersichtsTab.Controls.Add(Me.November)
        Me.ÜbersichtsTab.Controls.Add(Me.Dezember)
        Me.ÜbersichtsTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ÜbersichtsTab.Location = New System.Drawing.Point(0, 0)
        Me.ÜbersichtsTab.Name = "ÜbersichtsTab"
        Me.ÜbersichtsTab.SelectedIndex = 0
        Me.ÜbersichtsTab.Size = New System.Drawing.Size(836, 485)
        Me.ÜbersichtsTab.TabIndex = 0
        '
        'Januar
        '
        Me.Januar.Controls.Add(Me.DGVJanuar)
        Me.Januar.Location = New System.Drawing.Point(4, 22)
        Me.Januar.Name = "Januar"
        Me.Januar.Padding = New System.Windows.Forms.Padding(3)
        Me.Januar.Size = New System.Drawing.Size(828, 459)
        Me.Januar.TabIndex = 0
        Me.Januar.Text = "Januar"
        Me.Januar.UseVisualStyleBackColor = True
        '
        'DGVJanuar
        '
        Me.DGVJanuar.AllowUserToAddRows = False
        Me.DGVJanuar.AllowUserToDeleteRows = False
        Me.DGVJanuar.BackgroundColor = System.Drawing.Color.White
        Me.DGVJanuar.ContextMenuStrip = Me.ListenContext
        Me.DGVJanuar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVJanuar.Location = New System.Drawing.Point(3, 3)
        Me.DGVJanuar.Name = "DGVJanuar"
        Me.DGVJanuar.ReadOnly = True
        Me.DGVJanuar.RowHeadersVisible = False
        Me.DGVJanuar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVJanuar.Size = New System.Drawing.Size(822, 453)
        Me.DGVJanuar.TabIndex = 0
        '
        'Februar
        '
        Me.Februar.Controls.Add(Me.DGVFebruar)
        Me.Februar.Location = New System.Drawing.Point(4, 22)
        Me.Februar.Name = "Februar"
        Me.Februar.Padding = New System.Windows.Forms.Padding(3)
        Me.Februar.Size = New System.Drawing.Size(828, 459)
        Me.Februar.TabIndex = 1
        Me.Februar.Text = "Februar"
        Me.Februar.UseVisualStyleBackColor = True
        '
        'DGVFebruar
        '
        Me.DGVFebruar.AllowUserToAddRows = False
        Me.DGVFebruar.AllowUserToDeleteRows = False
        Me.DGVFebruar.BackgroundColor = System.Drawing.Color.White
        Me.DGVFebruar.ContextMenuStrip = Me.ListenContext
        Me.DGVFebruar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVFebruar.Location = New System.Drawing.Point(3, 3)
        Me.DGVFebruar.Name = "DGVFebruar"
        Me.DGVFebruar.ReadOnly = True
        Me.DGVFebruar.RowHeadersVisible = False
        Me.DGVFebruar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVFebruar.Size = New System.Drawing.Size(822, 453)
        Me.DGVFebruar.TabIndex = 0
        '
        'März
        '
        Me.März.Controls.Add(Me.DGVMärz)
        Me.März.Location = New System.Drawing.Point(4, 22)
        Me.März.Name = "März"
        Me.März.Padding = New System.Windows.Forms.Padding(3)
        Me.März.Size = New System.Drawing.Size(828, 459)
        Me.März.TabIndex = 2
        Me.März.Text = "März"
        Me.März.UseVisualStyleBackColor = True
        '
        'DGVMärz
        '
        Me.DGVMärz.AllowUserToAddRows = False
        Me.DGVMärz.AllowUserToDeleteRows = False
        Me.DGVMärz.BackgroundColor = System.Drawing.Color.White
        Me.DGVMärz.ContextMenuStrip = Me.ListenContext
        Me.DGVMärz.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVMärz.Location = New System.Drawing.Point(3, 3)
        Me.DGVMärz.Name = "DGVMärz"
        Me.DGVMärz.ReadOnly = True
        Me.DGVMärz.RowHeadersVisible = False
        Me.DGVMärz.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVMärz.Size = New System.Drawing.Size(822, 453)
        Me.DGVMärz.TabIndex = 0
        '
        'April
        '
        Me.April.Controls.Add(Me.DGVApril)
        Me.April.Location = New System.Drawing.Point(4, 22)
        Me.April.Name = "April"
        Me.April.Padding = New System.Windows.Forms.Padding(3)
        Me.April.Size = New System.Drawing.Size(828, 459)
        Me.April.TabIndex = 3
        Me.April.Text = "April"
        Me.April.UseVisualStyleBackColor = True
        '
        'DGVApril
        '
        Me.DGVApril.AllowUserToAddRows = False
        Me.DGVApril.AllowUserToDeleteRows = False
        Me.DGVApril.BackgroundColor = System.Drawing.Color.White
        Me.DGVApril.ContextMenuStrip = Me.ListenContext
        Me.DGVApril.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVApril.Location = New System.Drawing.Point(3, 3)
        Me.DGVApril.Name = "DGVApril"
        Me.DGVApril.ReadOnly = True
        Me.DGVApril.RowHeadersVisible = False
        Me.DGVApril.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVApril.Size = New System.Drawing.Size(822, 453)
        Me.DGVApril.TabIndex = 0
        '
        'Mai
        '
        Me.Mai.Controls.Add(Me.DGVMai)
        Me.Mai.Location = New System.Drawing.Point(4, 22)
        Me.Mai.Name = "Mai"
        Me.Mai.Padding = New System.Windows.Forms.Padding(3)
        Me.Mai.Size = New System.Drawing.Size(828, 459)
        Me.Mai.TabIndex = 4
        Me.Mai.Text = "Mai"
        Me.Mai.UseVisualStyleBackColor = True
        '
        'DGVMai
        '
        Me.DGVMai.AllowUserToAddRows = False
        Me.DGVMai.AllowUserToDeleteRows = False
        Me.DGVMai.BackgroundColor = System.Drawing.Color.White
        Me.DGVMai.ContextMenuStrip = Me.ListenContext
        Me.DGVMai.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVMai.Location = New System.Drawing.Point(3, 3)
        Me.DGVMai.Name = "DGVMai"
        Me.DGVMai.ReadOnly = True
        Me.DGVMai.RowHeadersVisible = False
        Me.DGVMai.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVMai.Size = New System.Drawing.Size(822, 453)
        Me.DGVMai.TabIndex = 0
        '
        'Juni
        '
        Me.Juni.Controls.Add(Me.DGVJuni)
        Me.Juni.Location = New System.Drawing.Point(4, 22)
        Me.Juni.Name = "Juni"
        Me.Juni.Padding = New System.Windows.Forms.Padding(3)
        Me.Juni.Size = New System.Drawing.Size(828, 459)
        Me.Juni.TabIndex = 5
        Me.Juni.Text = "Juni"
        Me.Juni.UseVisualStyleBackColor = True
        '
        'DGVJuni
        '
        Me.DGVJuni.AllowUserToAddRows = False
        Me.DGVJuni.AllowUserToDeleteRows = False
        Me.DGVJuni.BackgroundColor = System.Drawing.Color.White
        Me.DGVJuni.ContextMenuStrip = Me.ListenContext
        Me.DGVJuni.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVJuni.Location = New System.Drawing.Point(3, 3)
        Me.DGVJuni.Name = "DGVJuni"
        Me.DGVJuni.ReadOnly = True
        Me.DGVJuni.RowHeadersVisible = False
        Me.DGVJuni.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVJuni.Size = New System.Drawing.Size(822, 453)
        Me.DGVJuni.TabIndex = 0
        '
        'Juli
        '
        Me.Juli.Controls.Add(Me.DGVJuli)
        Me.Juli.Location = New System.Drawing.Point(4, 22)
        Me.Juli.Name = "Juli"
        Me.Juli.Padding = New System.Windows.Forms.Padding(3)
        Me.Juli.Size = New System.Drawing.Size(828, 459)
        Me.Juli.TabIndex = 6
        Me.Juli.Text = "Juli"
        Me.Juli.UseVisualStyleBackColor = True
        '
        'DGVJuli
        '
        Me.DGVJuli.AllowUserToAddRows = False
        Me.DGVJuli.AllowUserToDeleteRows = False
        Me.DGVJuli.BackgroundColor = System.Drawing.Color.White
        Me.DGVJuli.ContextMenuStrip = Me.ListenContext
        Me.DGVJuli.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVJuli.Location = New System.Drawing.Point(3, 3)
        Me.DGVJuli.Name = "DGVJuli"
        Me.DGVJuli.ReadOnly = True
        Me.DGVJuli.RowHeadersVisible = False
        Me.DGVJuli.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVJuli.Size = New System.Drawing.Size(822, 453)
        Me.DGVJuli.TabIndex = 0
        '
        'August
        '
        Me.August.Controls.Add(Me.DGVAugust)
        Me.August.Location = New System.Drawing.Point(4, 22)
        Me.August.Name = "August"
        Me.August.Padding = New System.Windows.Forms.Padding(3)
        Me.August.Size = New System.Drawing.Size(828, 459)
        Me.August.TabIndex = 7
        Me.August.Text = "August"
        Me.August.UseVisualStyleBackColor = True
        '
        'DGVAugust
        '
        Me.DGVAugust.AllowUserToAddRows = False
        Me.DGVAugust.AllowUserToDeleteRows = False
        Me.DGVAugust.BackgroundColor = System.Drawing.Color.White
        Me.DGVAugust.ContextMenuStrip = Me.ListenContext
        Me.DGVAugust.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVAugust.Location = New System.Drawing.Point(3, 3)
        Me.DGVAugust.Name = "DGVAugust"
        Me.DGVAugust.ReadOnly = True
        Me.DGVAugust.RowHeadersVisible = False
        Me.DGVAugust.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVAugust.Size = New System.Drawing.Size(822, 453)
        Me.DGVAugust.TabIndex = 0
        '
        'September
        '
        Me.September.Controls.Add(Me.DGVSeptember)
        Me.September.Location = New System.Drawing.Point(4, 22)
        Me.September.Name = "September"
        Me.September.Padding = New System.Windows.Forms.Padding(3)
        Me.September.Size = New System.Drawing.Size(828, 459)
        Me.September.TabIndex = 8
        Me.September.Text = "September"
        Me.September.UseVisualStyleBackColor = True
        '
        'DGVSeptember
        '
        Me.DGVSeptember.AllowUserToAddRows = False
        Me.DGVSeptember.AllowUserToDeleteRows = False
        Me.DGVSeptember.BackgroundColor = System.Drawing.Color.White
        Me.DGVSeptember.ContextMenuStrip = Me.ListenContext
        Me.DGVSeptember.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVSeptember.Location = New System.Drawing.Point(3, 3)
        Me.DGVSeptember.Name = "DGVSeptember"
        Me.DGVSeptember.ReadOnly = True
        Me.DGVSeptember.RowHeadersVisible = False
        Me.DGVSeptember.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVSeptember.Size = New System.Drawing.Size(822, 453)
        Me.DGVSeptember.TabIndex = 0
        '
        'Oktober
        '
        Me.Oktober.Controls.Add(Me.DGVOktober)
        Me.Oktober.Location = New System.Drawing.Point(4, 22)
        Me.Oktober.Name = "Oktober"
        Me.Oktober.Padding = New System.Windows.Forms.Padding(3)
        Me.Oktober.Size = New System.Drawing.Size(828, 459)
        Me.Oktober.TabIndex = 9
        Me.Oktober.Text = "Oktober"
        Me.Oktober.UseVisualStyleBackColor = True
        '
        'DGVOktober
        '
        Me.DGVOktober.AllowUserToAddRows = False
        Me.DGVOktober.AllowUserToDeleteRows = False
        Me.DGVOktober.BackgroundColor = System.Drawing.Color.White
        Me.DGVOktober.ContextMenuStrip = Me.ListenContext
        Me.DGVOktober.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVOktober.Location = New System.Drawing.Point(3, 3)
        Me.DGVOktober.Name = "DGVOktober"
        Me.DGVOktober.ReadOnly = True
        Me.DGVOktober.RowHeadersVisible = False
        Me.DGVOktober.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVOktober.Size = New System.Drawing.Size(822, 453)
        Me.DGVOktober.TabIndex = 0
        '
        'November
        '
        Me.November.Controls.Add(Me.DGVNovember)
        Me.November.Location = New System.Drawing.Point(4, 22)
        Me.November.Name = "November"
        Me.November.Padding = New System.Windows.Forms.Padding(3)
        Me.November.Size = New System.Drawing.Size(828, 459)
        Me.November.TabIndex = 10
        Me.November.Text = "November"
        Me.November.UseVisualStyleBackColor = True
        '
        'DGVNovember
        '
        Me.DGVNovember.AllowUserToAddRows = False
        Me.DGVNovember.AllowUserToDeleteRows = False
        Me.DGVNovember.BackgroundColor = System.Drawing.Color.White
        Me.DGVNovember.ContextMenuStrip = Me.ListenContext
        Me.DGVNovember.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVNovember.Location = New System.Drawing.Point(3, 3)
        Me.DGVNovember.Name = "DGVNovember"
        Me.DGVNovember.ReadOnly = True
        Me.DGVNovember.RowHeadersVisible = False
        Me.DGVNovember.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVNovember.Size = New System.Drawing.Size(822, 453)
        Me.DGVNovember.TabIndex = 0
        '
        'Dezember
        '
        Me.Dezember.Controls.Add(Me.DGVDezember)
        Me.Dezember.Location = New System.Drawing.Point(4, 22)
        Me.Dezember.Name = "Dezember"
        Me.Dezember.Padding = New System.Windows.Forms.Padding(3)
        Me.Dezember.Size = New System.Drawing.Size(828, 459)
        Me.Dezember.TabIndex = 11
        Me.Dezember.Text = "Dezember"
        Me.Dezember.UseVisualStyleBackColor = True
        '
        'DGVDezember
        '
        Me.DGVDezember.AllowUserToAddRows = False
        Me.DGVDezember.AllowUserToDeleteRows = False
        Me.DGVDezember.BackgroundColor = System.Drawing.Color.White
        Me.DGVDezember.ContextMenuStrip = Me.ListenContext
        Me.DGVDezember.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVDezember.Location = New System.Drawing.Point(3, 3)
        Me.DGVDezember.Name = "DGVDezember"
        Me.DGVDezember.ReadOnly = True
        Me.DGVDezember.RowHeadersVisible = False
        Me.DGVDezember.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVDezember.Size = New System.Drawing.Size(822, 453)
        Me.DGVDezember.TabIndex = 0
        '
        'ProCalendar
        '
        Me.ProCalendar.Location = New System.Drawing.Point(15, 15)
        Me.ProCalendar.Name = "ProCalendar"
        Me.ProCalendar.Size = New System.Drawing.Size(186, 187)
        Me.ProCalendar.TabIndex = 0
        '
        'btnVortag
        '
        Me.btnVortag.Location = New System.Drawing.Point(15, 210)
        Me.btnVortag.Name = "btnVortag"
        Me.btnVortag.Size = New System.Drawing.Size(60, 30)
        Me.btnVortag.TabIndex = 1
        Me.btnVortag.Text = "<<"
        Me.StandardToolTip.SetToolTip(Me.btnVortag, "Vortag")
        Me.btnVortag.UseVisualStyleBackColor = True
        '
        'btnHeute
        '
        Me.btnHeute.Location = New System.Drawing.Point(78, 210)
        Me.btnHeute.Name = "btnHeute"
        Me.btnHeute.Size = New System.Drawing.Size(60, 30)
        Me.btnHeute.TabIndex = 2
        Me.btnHeute.Text = "Heute"
        Me.StandardToolTip.SetToolTip(Me.btnHeute, "Heute")
        Me.btnHeute.UseVisualStyleBackColor = True
        '
        'btnNächsterTag
        '
        Me.btnNächsterTag.Location = New System.Drawing.Point(141, 210)
        Me.btnNächsterTag.Name = "btnNächsterTag"
        Me.btnNächsterTag.Size = New System.Drawing.Size(60, 30)
        Me.btnNächsterTag.TabIndex = 3
        Me.btnNächsterTag.Text = ">>"
        Me.StandardToolTip.SetToolTip(Me.btnNächsterTag, "Nächster Tag")
        Me.btnNächsterTag.UseVisualStyleBackColor = True
        '
        'lblTagesdatum
        '
        Me.lblTagesdatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTagesdatum.Location = New System.Drawing.Point(230, 15)
        Me.lblTagesdatum.Name = "lblTagesdatum"
        Me.lblTagesdatum.Size = New System.Drawing.Size(500, 24)
        Me.lblTagesdatum.TabIndex = 4
        Me.lblTagesdatum.Text = "-"
        '
        'lblBeginn
        '
        Me.lblBeginn.Location = New System.Drawing.Point(230, 52)
        Me.lblBeginn.Name = "lblBeginn"
        Me.lblBeginn.Size = New System.Drawing.Size(90, 20)
        Me.lblBeginn.TabIndex = 5
        Me.lblBeginn.Text = "Beginn:"
        '
        'txtBeginn
        '
        Me.txtBeginn.Location = New System.Drawing.Point(325, 50)
        Me.txtBeginn.Name = "txtBeginn"
        Me.txtBeginn.Size = New System.Drawing.Size(120, 20)
        Me.txtBeginn.TabIndex = 6
        Me.txtBeginn.Tag = "Beginn"
        Me.QuickInfo.SetToolTip(Me.txtBeginn, "Arbeitsbeginn als Uhrzeit, z.B. 08:00")
        '
        'lblEnde
        '
        Me.lblEnde.Location = New System.Drawing.Point(230, 80)
        Me.lblEnde.Name = "lblEnde"
        Me.lblEnde.Size = New System.Drawing.Size(90, 20)
        Me.lblEnde.TabIndex = 7
        Me.lblEnde.Text = "Ende:"
        '
        'txtEnde
        '
        Me.txtEnde.Location = New System.Drawing.Point(325, 78)
        Me.txtEnde.Name = "txtEnde"
        Me.txtEnde.Size = New System.Drawing.Size(120, 20)
        Me.txtEnde.TabIndex = 8
        Me.txtEnde.Tag = "Ende"
        Me.QuickInfo.SetToolTip(Me.txtEnde, "Arbeitsende als Uhrzeit, z.B. 16:30")
        '
        'lblPause
        '
        Me.lblPause.Location = New System.Drawing.Point(230, 108)
        Me.lblPause.Name = "lblPause"
        Me.lblPause.Size = New System.Drawing.Size(90, 20)
        Me.lblPause.TabIndex = 9
        Me.lblPause.Text = "Pause:"
        '
        'txtPause
        '
        Me.txtPause.Location = New System.Drawing.Point(325, 106)
        Me.txtPause.Name = "txtPause"
        Me.txtPause.Size = New System.Drawing.Size(120, 20)
        Me.txtPause.TabIndex = 10
        Me.txtPause.Tag = "Pause"
        Me.QuickInfo.SetToolTip(Me.txtPause, "Pause in Stunden, z.B. 0,5")
        '
        'lblKorrektur
        '
        Me.lblKorrektur.Location = New System.Drawing.Point(230, 136)
        Me.lblKorrektur.Name = "lblKorrektur"
        Me.lblKorrektur.Size = New System.Drawing.Size(90, 20)
        Me.lblKorrektur.TabIndex = 11
        Me.lblKorrektur.Text = "Korrektur:"
        '
        'txtKorrektur
        '
        Me.txtKorrektur.Location = New System.Drawing.Point(325, 134)
        Me.txtKorrektur.Name = "txtKorrektur"
        Me.txtKorrektur.Size = New System.Drawing.Size(120, 20)
        Me.txtKorrektur.TabIndex = 12
        Me.txtKorrektur.Tag = "Korrektur"
        Me.QuickInfo.SetToolTip(Me.txtKorrektur, "Korrektur in Stunden, z.B. -1,5")
        '
        'lblFunktion
        '
        Me.lblFunktion.Location = New System.Drawing.Point(230, 164)
        Me.lblFunktion.Name = "lblFunktion"
        Me.lblFunktion.Size = New System.Drawing.Size(90, 20)
        Me.lblFunktion.TabIndex = 13
        Me.lblFunktion.Text = "Funktion:"
        '
        'cbxFunktion
        '
        Me.cbxFunktion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxFunktion.FormattingEnabled = True
        Me.cbxFunktion.Items.AddRange(New Object() {"-", "Feiertag", "Freizeitausgleich", "Krankheit", "Urlaub", "Weiterbildung"})
        Me.cbxFunktion.Location = New System.Drawing.Point(325, 162)
        Me.cbxFunktion.Name = "cbxFunktion"
        Me.cbxFunktion.Size = New System.Drawing.Size(120, 21)
        Me.cbxFunktion.TabIndex = 14
        Me.cbxFunktion.Tag = "Funktion"
        '
        'lblFaktor
        '
        Me.lblFaktor.Location = New System.Drawing.Point(230, 192)
        Me.lblFaktor.Name = "lblFaktor"
        Me.lblFaktor.Size = New System.Drawing.Size(90, 20)
        Me.lblFaktor.TabIndex = 15
        Me.lblFaktor.Text = "Faktor:"
        '
        'txtFaktor
        '
        Me.txtFaktor.Location = New System.Drawing.Point(325, 190)
        Me.txtFaktor.Name = "txtFaktor"
        Me.txtFaktor.ReadOnly = True
        Me.txtFaktor.Size = New System.Drawing.Size(120, 20)
        Me.txtFaktor.TabIndex = 16
        Me.txtFaktor.Tag = "Faktor"
        '
        'lblBemerkung
        '
        Me.lblBemerkung.Location = New System.Drawing.Point(230, 220)
        Me.lblBemerkung.Name = "lblBemerkung"
        Me.lblBemerkung.Size = New System.Drawing.Size(90, 20)
        Me.lblBemerkung.TabIndex = 17
        Me.lblBemerkung.Text = "Bemerkung:"
        '
        'txtBemerkung
        '
        Me.txtBemerkung.Location = New System.Drawing.Point(325, 218)
        Me.txtBemerkung.Multiline = True
        Me.txtBemerkung.Name = "txtBemerkung"
        Me.txtBemerkung.Size = New System.Drawing.Size(480, 50)
        Me.txtBemerkung.TabIndex = 18
        Me.txtBemerkung.Tag = "Bemerkung"
        '
        'lblSoll
        '
        Me.lblSoll.Location = New System.Drawing.Point(500, 52)
        Me.lblSoll.Name = "lblSoll"
        Me.lblSoll.Size = New System.Drawing.Size(90, 20)
        Me.lblSoll.TabIndex = 19
        Me.lblSoll.Text = "Soll:"
        '
        'txtSoll
        '
        Me.txtSoll.Location = New System.Drawing.Point(595, 50)
        Me.txtSoll.Name = "txtSoll"
        Me.txtSoll.ReadOnly = True
        Me.txtSoll.Size = New System.Drawing.Size(120, 20)
        Me.txtSoll.TabIndex = 20
        Me.txtSoll.Tag = "Soll"
        '
        'lblIst
        '
        Me.lblIst.Location = New System.Drawing.Point(500, 80)
        Me.lblIst.Name = "lblIst"
        Me.lblIst.Size = New System.Drawing.Size(90, 20)
        Me.lblIst.TabIndex = 21
        Me.lblIst.Text = "Ist:"
        '
        'txtIst
        '
        Me.txtIst.Location = New System.Drawing.Point(595, 78)
        Me.txtIst.Name = "txtIst"
        Me.txtIst.ReadOnly = True
        Me.txtIst.Size = New System.Drawing.Size(120, 20)
        Me.txtIst.TabIndex = 22
        Me.txtIst.Tag = "Ist"
        '
        'lblDifferenz
        '
        Me.lblDifferenz.Location = New System.Drawing.Point(500, 108)
        Me.lblDifferenz.Name = "lblDifferenz"
        Me.lblDifferenz.Size = New System.Drawing.Size(90, 20)
        Me.lblDifferenz.TabIndex = 23
        Me.lblDifferenz.Text = "Differenz:"
        '
        'txtDifferenz
        '
        Me.txtDifferenz.Location = New System.Drawing.Point(595, 106)
        Me.txtDifferenz.Name = "txtDifferenz"
        Me.txtDifferenz.ReadOnly = True
        Me.txtDifferenz.Size = New System.Drawing.Size(120, 20)
        Me.txtDifferenz.TabIndex = 24
        Me.txtDifferenz.Tag = "Differenz"
        '
        'btnArbeitsbeginn
        '
        Me.btnArbeitsbeginn.Image = My.Resources.Resources.stopwatch_run
        Me.btnArbeitsbeginn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnArbeitsbeginn.Location = New System.Drawing.Point(230, 300)
        Me.btnArbeitsbeginn.Name = "btnArbeitsbeginn"
        Me.btnArbeitsbeginn.Size = New System.Drawing.Size(140, 40)
        Me.btnArbeitsbeginn.TabIndex = 25
        Me.btnArbeitsbeginn.Text = "Arbeitsbeginn"
        Me.btnArbeitsbeginn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnArbeitsbeginn, "Aktuelle Zeit als Arbeitsbeginn")
        Me.btnArbeitsbeginn.UseVisualStyleBackColor = True
        '
        'btnArbeitsende
        '
        Me.btnArbeitsende.Image = My.Resources.Resources.stopwatch_stop
        Me.btnArbeitsende.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnArbeitsende.Location = New System.Drawing.Point(375, 300)
        Me.btnArbeitsende.Name = "btnArbeitsende"
        Me.btnArbeitsende.Size = New System.Drawing.Size(140, 40)
        Me.btnArbeitsende.TabIndex = 26
        Me.btnArbeitsende.Text = "Arbeitsende"
        Me.btnArbeitsende.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnArbeitsende, "Aktuelle Zeit als Arbeitsende")
        Me.btnArbeitsende.UseVisualStyleBackColor = True
        '
        'btnStandard
        '
        Me.btnStandard.Image = My.Resources.Resources.pencil2
        Me.btnStandard.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStandard.Location = New System.Drawing.Point(520, 300)
        Me.btnStandard.Name = "btnStandard"
        Me.btnStandard.Size = New System.Drawing.Size(140, 40)
        Me.btnStandard.TabIndex = 27
        Me.btnStandard.Text = "Standard"
        Me.btnStandard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnStandard, "Standardwerte für diesen Tag erfassen")
        Me.btnStandard.UseVisualStyleBackColor = True
        '
        'btnLöschen
        '
        Me.btnLöschen.Image = My.Resources.Resources.eraser
        Me.btnLöschen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLöschen.Location = New System.Drawing.Point(665, 300)
        Me.btnLöschen.Name = "btnLöschen"
        Me.btnLöschen.Size = New System.Drawing.Size(140, 40)
        Me.btnLöschen.TabIndex = 28
        Me.btnLöschen.Text = "Löschen"
        Me.btnLöschen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnLöschen, "Alle Eingaben für diesen Tag löschen")
        Me.btnLöschen.UseVisualStyleBackColor = True
        '
        'tabOptionen
        '
        Me.tabOptionen.Controls.Add(Me.Startoptionen)
        Me.tabOptionen.Controls.Add(Me.Verzeichnisse)
        Me.tabOptionen.Controls.Add(Me.Einstellungen)
        Me.tabOptionen.Location = New System.Drawing.Point(10, 10)
        Me.tabOptionen.Name = "tabOptionen"
        Me.tabOptionen.SelectedIndex = 0
        Me.tabOptionen.Size = New System.Drawing.Size(815, 300)
        Me.tabOptionen.TabIndex = 0
        '
        'Startoptionen
        '
        Me.Startoptionen.Controls.Add(Me.lblStartaktion)
        Me.Startoptionen.Controls.Add(Me.cbxStartaktion)
        Me.Startoptionen.Controls.Add(Me.lblStanddokument)
        Me.Startoptionen.Controls.Add(Me.txtStandarddokument)
        Me.Startoptionen.Controls.Add(Me.btnStandarddokument)
        Me.Startoptionen.Controls.Add(Me.btnStandarddokumentLöschen)
        Me.Startoptionen.Controls.Add(Me.lblVollbild)
        Me.Startoptionen.Controls.Add(Me.bolVollbild)
        Me.Startoptionen.Location = New System.Drawing.Point(4, 22)
        Me.Startoptionen.Name = "Startoptionen"
        Me.Startoptionen.Padding = New System.Windows.Forms.Padding(3)
        Me.Startoptionen.Size = New System.Drawing.Size(807, 274)
        Me.Startoptionen.TabIndex = 0
        Me.Startoptionen.Text = "Startoptionen"
        Me.Startoptionen.UseVisualStyleBackColor = True
        '
        'Verzeichnisse
        '
        Me.Verzeichnisse.Controls.Add(Me.lblArbeitsverzeichnis)
        Me.Verzeichnisse.Controls.Add(Me.txtArbeitsverzeichnis)
        Me.Verzeichnisse.Controls.Add(Me.btnArbeitsverzeichnis)
        Me.Verzeichnisse.Controls.Add(Me.btnArbeitsverzeichnisLöschen)
        Me.Verzeichnisse.Controls.Add(Me.lblExportverzeichnis)
        Me.Verzeichnisse.Controls.Add(Me.txtExportverzeichnis)
        Me.Verzeichnisse.Controls.Add(Me.btnExportverzeichnis)
        Me.Verzeichnisse.Controls.Add(Me.btnExportverzeichnisLöschen)
        Me.Verzeichnisse.Location = New System.Drawing.Point(4, 22)
        Me.Verzeichnisse.Name = "Verzeichnisse"
        Me.Verzeichnisse.Padding = New System.Windows.Forms.Padding(3)
        Me.Verzeichnisse.Size = New System.Drawing.Size(807, 274)
        Me.Verzeichnisse.TabIndex = 1
        Me.Verzeichnisse.Text = "Verzeichnisse"
        Me.Verzeichnisse.UseVisualStyleBackColor = True
        '
        'Einstellungen
        '
        Me.Einstellungen.Controls.Add(Me.lblAutopause)
        Me.Einstellungen.Controls.Add(Me.bolAutopause)
        Me.Einstellungen.Controls.Add(Me.lblSaldohinweis)
        Me.Einstellungen.Controls.Add(Me.txtSaldohinweis)
        Me.Einstellungen.Controls.Add(Me.lblSaldowarnung)
        Me.Einstellungen.Controls.Add(Me.txtSaldowarnung)
        Me.Einstellungen.Controls.Add(Me.lblMaxSollIstDiff)
        Me.Einstellungen.Controls.Add(Me.txtMaxSollIstDiff)
        Me.Einstellungen.Controls.Add(Me.lblToolTip)
        Me.Einstellungen.Controls.Add(Me.bolToolTip)
        Me.Einstellungen.Controls.Add(Me.lblFeiertagGleichArbeitstag)
        Me.Einstellungen.Controls.Add(Me.bolFeiertagGleichArbeitstag)
        Me.Einstellungen.Location = New System.Drawing.Point(4, 22)
        Me.Einstellungen.Name = "Einstellungen"
        Me.Einstellungen.Padding = New System.Windows.Forms.Padding(3)
        Me.Einstellungen.Size = New System.Drawing.Size(807, 274)
        Me.Einstellungen.TabIndex = 2
        Me.Einstellungen.Text = "Einstellungen"
        Me.Einstellungen.UseVisualStyleBackColor = True
        '
        'lblStartaktion
        '
        Me.lblStartaktion.Location = New System.Drawing.Point(15, 22)
        Me.lblStartaktion.Name = "lblStartaktion"
        Me.lblStartaktion.Size = New System.Drawing.Size(200, 20)
        Me.lblStartaktion.TabIndex = 0
        Me.lblStartaktion.Text = "Startaktion:"
        '
        'cbxStartaktion
        '
        Me.cbxStartaktion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxStartaktion.FormattingEnabled = True
        Me.cbxStartaktion.Items.AddRange(New Object() {"Datei", "Übersicht", "Bearbeiten", "Optionen", "Extras"})
        Me.cbxStartaktion.Location = New System.Drawing.Point(220, 20)
        Me.cbxStartaktion.Name = "cbxStartaktion"
        Me.cbxStartaktion.Size = New System.Drawing.Size(200, 21)
        Me.cbxStartaktion.TabIndex = 1
        Me.StandardToolTip.SetToolTip(Me.cbxStartaktion, "Bereich, der nach dem Laden des Standarddokumentes angezeigt wird")
        '
        'lblStanddokument
        '
        Me.lblStanddokument.Location = New System.Drawing.Point(15, 57)
        Me.lblStanddokument.Name = "lblStanddokument"
        Me.lblStanddokument.Size = New System.Drawing.Size(200, 20)
        Me.lblStanddokument.TabIndex = 2
        Me.lblStanddokument.Text = "Standarddokument:"
        '
        'txtStandarddokument
        '
        Me.txtStandarddokument.Location = New System.Drawing.Point(220, 55)
        Me.txtStandarddokument.Name = "txtStandarddokument"
        Me.txtStandarddokument.ReadOnly = True
        Me.txtStandarddokument.Size = New System.Drawing.Size(450, 20)
        Me.txtStandarddokument.TabIndex = 3
        '
        'btnStandarddokument
        '
        Me.btnStandarddokument.Location = New System.Drawing.Point(675, 52)
        Me.btnStandarddokument.Name = "btnStandarddokument"
        Me.btnStandarddokument.Size = New System.Drawing.Size(30, 26)
        Me.btnStandarddokument.TabIndex = 4
        Me.btnStandarddokument.Text = "..."
        Me.StandardToolTip.SetToolTip(Me.btnStandarddokument, "Standarddokument auswählen")
        Me.btnStandarddokument.UseVisualStyleBackColor = True
        '
        'btnStandarddokumentLöschen
        '
        Me.btnStandarddokumentLöschen.Location = New System.Drawing.Point(710, 52)
        Me.btnStandarddokumentLöschen.Name = "btnStandarddokumentLöschen"
        Me.btnStandarddokumentLöschen.Size = New System.Drawing.Size(30, 26)
        Me.btnStandarddokumentLöschen.TabIndex = 5
        Me.btnStandarddokumentLöschen.Text = "X"
        Me.StandardToolTip.SetToolTip(Me.btnStandarddokumentLöschen, "Standarddokument leeren")
        Me.btnStandarddokumentLöschen.UseVisualStyleBackColor = True
        '
        'lblVollbild
        '
        Me.lblVollbild.Location = New System.Drawing.Point(15, 90)
        Me.lblVollbild.Name = "lblVollbild"
        Me.lblVollbild.Size = New System.Drawing.Size(200, 20)
        Me.lblVollbild.TabIndex = 6
        Me.lblVollbild.Text = "Vollbild beim Start:"
        '
        'bolVollbild
        '
        Me.bolVollbild.Location = New System.Drawing.Point(220, 88)
        Me.bolVollbild.Name = "bolVollbild"
        Me.bolVollbild.Size = New System.Drawing.Size(20, 20)
        Me.bolVollbild.TabIndex = 7
        Me.bolVollbild.UseVisualStyleBackColor = True
        '
        'lblArbeitsverzeichnis
        '
        Me.lblArbeitsverzeichnis.Location = New System.Drawing.Point(15, 24)
        Me.lblArbeitsverzeichnis.Name = "lblArbeitsverzeichnis"
        Me.lblArbeitsverzeichnis.Size = New System.Drawing.Size(200, 20)
        Me.lblArbeitsverzeichnis.TabIndex = 0
        Me.lblArbeitsverzeichnis.Text = "Arbeitsverzeichnis:"
        '
        'txtArbeitsverzeichnis
        '
        Me.txtArbeitsverzeichnis.Location = New System.Drawing.Point(220, 22)
        Me.txtArbeitsverzeichnis.Name = "txtArbeitsverzeichnis"
        Me.txtArbeitsverzeichnis.ReadOnly = True
        Me.txtArbeitsverzeichnis.Size = New System.Drawing.Size(450, 20)
        Me.txtArbeitsverzeichnis.TabIndex = 1
        '
        'btnArbeitsverzeichnis
        '
        Me.btnArbeitsverzeichnis.Location = New System.Drawing.Point(675, 19)
        Me.btnArbeitsverzeichnis.Name = "btnArbeitsverzeichnis"
        Me.btnArbeitsverzeichnis.Size = New System.Drawing.Size(30, 26)
        Me.btnArbeitsverzeichnis.TabIndex = 2
        Me.btnArbeitsverzeichnis.Text = "..."
        Me.StandardToolTip.SetToolTip(Me.btnArbeitsverzeichnis, "Arbeitsverzeichnis auswählen")
        Me.btnArbeitsverzeichnis.UseVisualStyleBackColor = True
        '
        'btnArbeitsverzeichnisLöschen
        '
        Me.btnArbeitsverzeichnisLöschen.Location = New System.Drawing.Point(710, 19)
        Me.btnArbeitsverzeichnisLöschen.Name = "btnArbeitsverzeichnisLöschen"
        Me.btnArbeitsverzeichnisLöschen.Size = New System.Drawing.Size(30, 26)
        Me.btnArbeitsverzeichnisLöschen.TabIndex = 3
        Me.btnArbeitsverzeichnisLöschen.Text = "X"
        Me.StandardToolTip.SetToolTip(Me.btnArbeitsverzeichnisLöschen, "Arbeitsverzeichnis leeren")
        Me.btnArbeitsverzeichnisLöschen.UseVisualStyleBackColor = True
        '
        'lblExportverzeichnis
        '
        Me.lblExportverzeichnis.Location = New System.Drawing.Point(15, 57)
        Me.lblExportverzeichnis.Name = "lblExportverzeichnis"
        Me.lblExportverzeichnis.Size = New System.Drawing.Size(200, 20)
        Me.lblExportverzeichnis.TabIndex = 4
        Me.lblExportverzeichnis.Text = "Exportverzeichnis:"
        '
        'txtExportverzeichnis
        '
        Me.txtExportverzeichnis.Location = New System.Drawing.Point(220, 55)
        Me.txtExportverzeichnis.Name = "txtExportverzeichnis"
        Me.txtExportverzeichnis.ReadOnly = True
        Me.txtExportverzeichnis.Size = New System.Drawing.Size(450, 20)
        Me.txtExportverzeichnis.TabIndex = 5
        '
        'btnExportverzeichnis
        '
        Me.btnExportverzeichnis.Location = New System.Drawing.Point(675, 52)
        Me.btnExportverzeichnis.Name = "btnExportverzeichnis"
        Me.btnExportverzeichnis.Size = New System.Drawing.Size(30, 26)
        Me.btnExportverzeichnis.TabIndex = 6
        Me.btnExportverzeichnis.Text = "..."
        Me.StandardToolTip.SetToolTip(Me.btnExportverzeichnis, "Exportverzeichnis auswählen")
        Me.btnExportverzeichnis.UseVisualStyleBackColor = True
        '
        'btnExportverzeichnisLöschen
        '
        Me.btnExportverzeichnisLöschen.Location = New System.Drawing.Point(710, 52)
        Me.btnExportverzeichnisLöschen.Name = "btnExportverzeichnisLöschen"
        Me.btnExportverzeichnisLöschen.Size = New System.Drawing.Size(30, 26)
        Me.btnExportverzeichnisLöschen.TabIndex = 7
        Me.btnExportverzeichnisLöschen.Text = "X"
        Me.StandardToolTip.SetToolTip(Me.btnExportverzeichnisLöschen, "Exportverzeichnis leeren")
        Me.btnExportverzeichnisLöschen.UseVisualStyleBackColor = True
        '
        'lblAutopause
        '
        Me.lblAutopause.Location = New System.Drawing.Point(15, 24)
        Me.lblAutopause.Name = "lblAutopause"
        Me.lblAutopause.Size = New System.Drawing.Size(250, 20)
        Me.lblAutopause.TabIndex = 0
        Me.lblAutopause.Text = "Automatische Pause:"
        '
        'bolAutopause
        '
        Me.bolAutopause.Location = New System.Drawing.Point(270, 22)
        Me.bolAutopause.Name = "bolAutopause"
        Me.bolAutopause.Size = New System.Drawing.Size(20, 20)
        Me.bolAutopause.TabIndex = 1
        Me.bolAutopause.UseVisualStyleBackColor = True
        '
        'lblSaldohinweis
        '
        Me.lblSaldohinweis.Location = New System.Drawing.Point(15, 54)
        Me.lblSaldohinweis.Name = "lblSaldohinweis"
        Me.lblSaldohinweis.Size = New System.Drawing.Size(250, 20)
        Me.lblSaldohinweis.TabIndex = 2
        Me.lblSaldohinweis.Text = "Saldohinweis ab (Stunden):"
        '
        'txtSaldohinweis
        '
        Me.txtSaldohinweis.Location = New System.Drawing.Point(270, 52)
        Me.txtSaldohinweis.Name = "txtSaldohinweis"
        Me.txtSaldohinweis.Size = New System.Drawing.Size(80, 20)
        Me.txtSaldohinweis.TabIndex = 3
        '
        'lblSaldowarnung
        '
        Me.lblSaldowarnung.Location = New System.Drawing.Point(15, 84)
        Me.lblSaldowarnung.Name = "lblSaldowarnung"
        Me.lblSaldowarnung.Size = New System.Drawing.Size(250, 20)
        Me.lblSaldowarnung.TabIndex = 4
        Me.lblSaldowarnung.Text = "Saldowarnung ab (Stunden):"
        '
        'txtSaldowarnung
        '
        Me.txtSaldowarnung.Location = New System.Drawing.Point(270, 82)
        Me.txtSaldowarnung.Name = "txtSaldowarnung"
        Me.txtSaldowarnung.Size = New System.Drawing.Size(80, 20)
        Me.txtSaldowarnung.TabIndex = 5
        '
        'lblMaxSollIstDiff
        '
        Me.lblMaxSollIstDiff.Location = New System.Drawing.Point(15, 114)
        Me.lblMaxSollIstDiff.Name = "lblMaxSollIstDiff"
        Me.lblMaxSollIstDiff.Size = New System.Drawing.Size(250, 20)
        Me.lblMaxSollIstDiff.TabIndex = 6
        Me.lblMaxSollIstDiff.Text = "Max. Soll-Ist-Differenz (Stunden):"
        '
        'txtMaxSollIstDiff
        '
        Me.txtMaxSollIstDiff.Location = New System.Drawing.Point(270, 112)
        Me.txtMaxSollIstDiff.Name = "txtMaxSollIstDiff"
        Me.txtMaxSollIstDiff.Size = New System.Drawing.Size(80, 20)
        Me.txtMaxSollIstDiff.TabIndex = 7
        '
        'lblToolTip
        '
        Me.lblToolTip.Location = New System.Drawing.Point(15, 144)
        Me.lblToolTip.Name = "lblToolTip"
        Me.lblToolTip.Size = New System.Drawing.Size(250, 20)
        Me.lblToolTip.TabIndex = 8
        Me.lblToolTip.Text = "QuickInfos anzeigen:"
        '
        'bolToolTip
        '
        Me.bolToolTip.Location = New System.Drawing.Point(270, 142)
        Me.bolToolTip.Name = "bolToolTip"
        Me.bolToolTip.Size = New System.Drawing.Size(20, 20)
        Me.bolToolTip.TabIndex = 9
        Me.bolToolTip.UseVisualStyleBackColor = True
        '
        'lblFeiertagGleichArbeitstag
        '
        Me.lblFeiertagGleichArbeitstag.Location = New System.Drawing.Point(15, 174)
        Me.lblFeiertagGleichArbeitstag.Name = "lblFeiertagGleichArbeitstag"
        Me.lblFeiertagGleichArbeitstag.Size = New System.Drawing.Size(250, 20)
        Me.lblFeiertagGleichArbeitstag.TabIndex = 10
        Me.lblFeiertagGleichArbeitstag.Text = "Feiertag mit Sollarbeitszeit:"
        '
        'bolFeiertagGleichArbeitstag
        '
        Me.bolFeiertagGleichArbeitstag.Location = New System.Drawing.Point(270, 172)
        Me.bolFeiertagGleichArbeitstag.Name = "bolFeiertagGleichArbeitstag"
        Me.bolFeiertagGleichArbeitstag.Size = New System.Drawing.Size(20, 20)
        Me.bolFeiertagGleichArbeitstag.TabIndex = 11
        Me.bolFeiertagGleichArbeitstag.UseVisualStyleBackColor = True
        '
        'btnOptionenSpeichern
        '
        Me.btnOptionenSpeichern.Image = My.Resources.Resources.disk_blue
        Me.btnOptionenSpeichern.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOptionenSpeichern.Location = New System.Drawing.Point(10, 320)
        Me.btnOptionenSpeichern.Name = "btnOptionenSpeichern"
        Me.btnOptionenSpeichern.Size = New System.Drawing.Size(200, 40)
        Me.btnOptionenSpeichern.TabIndex = 1
        Me.btnOptionenSpeichern.Text = "Optionen speichern"
        Me.btnOptionenSpeichern.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnOptionenSpeichern, "Die Optionen in Optionen.xml speichern")
        Me.btnOptionenSpeichern.UseVisualStyleBackColor = True
        '
        'btnOptionenLaden
        '
        Me.btnOptionenLaden.Image = My.Resources.Resources.folder1
        Me.btnOptionenLaden.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOptionenLaden.Location = New System.Drawing.Point(220, 320)
        Me.btnOptionenLaden.Name = "btnOptionenLaden"
        Me.btnOptionenLaden.Size = New System.Drawing.Size(200, 40)
        Me.btnOptionenLaden.TabIndex = 2
        Me.btnOptionenLaden.Text = "Optionen laden"
        Me.btnOptionenLaden.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnOptionenLaden, "Die Optionen aus Optionen.xml laden")
        Me.btnOptionenLaden.UseVisualStyleBackColor = True
        '
        'btnStandardoptionen
        '
        Me.btnStandardoptionen.Image = My.Resources.Resources.preferences
        Me.btnStandardoptionen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStandardoptionen.Location = New System.Drawing.Point(430, 320)
        Me.btnStandardoptionen.Name = "btnStandardoptionen"
        Me.btnStandardoptionen.Size = New System.Drawing.Size(200, 40)
        Me.btnStandardoptionen.TabIndex = 3
        Me.btnStandardoptionen.Text = "Standardoptionen"
        Me.btnStandardoptionen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnStandardoptionen, "Die Standardoptionen einsetzen")
        Me.btnStandardoptionen.UseVisualStyleBackColor = True
        '
        'btnZeitraum
        '
        Me.btnZeitraum.Image = My.Resources.Resources.date_time_preferences
        Me.btnZeitraum.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZeitraum.Location = New System.Drawing.Point(20, 20)
        Me.btnZeitraum.Name = "btnZeitraum"
        Me.btnZeitraum.Size = New System.Drawing.Size(260, 45)
        Me.btnZeitraum.TabIndex = 0
        Me.btnZeitraum.Text = "Zeitraum erfassen"
        Me.btnZeitraum.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnZeitraum, "Urlaub, Fehltage oder Standardwerte für einen Zeitraum erfassen")
        Me.btnZeitraum.UseVisualStyleBackColor = True
        '
        'btnJahresübersicht
        '
        Me.btnJahresübersicht.Image = My.Resources.Resources.gantt_chart
        Me.btnJahresübersicht.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnJahresübersicht.Location = New System.Drawing.Point(20, 75)
        Me.btnJahresübersicht.Name = "btnJahresübersicht"
        Me.btnJahresübersicht.Size = New System.Drawing.Size(260, 45)
        Me.btnJahresübersicht.TabIndex = 1
        Me.btnJahresübersicht.Text = "Jahresübersicht"
        Me.btnJahresübersicht.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnJahresübersicht, "Die Jahresübersicht öffnen")
        Me.btnJahresübersicht.UseVisualStyleBackColor = True
        '
        'btnÄnderungsprotokoll
        '
        Me.btnÄnderungsprotokoll.Image = My.Resources.Resources.history_edit
        Me.btnÄnderungsprotokoll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnÄnderungsprotokoll.Location = New System.Drawing.Point(20, 130)
        Me.btnÄnderungsprotokoll.Name = "btnÄnderungsprotokoll"
        Me.btnÄnderungsprotokoll.Size = New System.Drawing.Size(260, 45)
        Me.btnÄnderungsprotokoll.TabIndex = 2
        Me.btnÄnderungsprotokoll.Text = "Änderungsprotokoll"
        Me.btnÄnderungsprotokoll.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnÄnderungsprotokoll, "Das Änderungsprotokoll öffnen")
        Me.btnÄnderungsprotokoll.UseVisualStyleBackColor = True
        '
        'btnDatenPrüfen
        '
        Me.btnDatenPrüfen.Image = My.Resources.Resources.paragraph
        Me.btnDatenPrüfen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDatenPrüfen.Location = New System.Drawing.Point(20, 185)
        Me.btnDatenPrüfen.Name = "btnDatenPrüfen"
        Me.btnDatenPrüfen.Size = New System.Drawing.Size(260, 45)
        Me.btnDatenPrüfen.TabIndex = 3
        Me.btnDatenPrüfen.Text = "Daten prüfen"
        Me.btnDatenPrüfen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnDatenPrüfen, "Die Daten des Dokumentes prüfen")
        Me.btnDatenPrüfen.UseVisualStyleBackColor = True
        '
        'btnReportJahr
        '
        Me.btnReportJahr.Image = My.Resources.Resources.column_chart
        Me.btnReportJahr.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReportJahr.Location = New System.Drawing.Point(300, 20)
        Me.btnReportJahr.Name = "btnReportJahr"
        Me.btnReportJahr.Size = New System.Drawing.Size(260, 45)
        Me.btnReportJahr.TabIndex = 4
        Me.btnReportJahr.Text = "Jahresbericht"
        Me.btnReportJahr.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnReportJahr, "Den Bericht des Jahres anzeigen")
        Me.btnReportJahr.UseVisualStyleBackColor = True
        '
        'btnReportMonat
        '
        Me.btnReportMonat.Image = My.Resources.Resources.column_chart
        Me.btnReportMonat.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReportMonat.Location = New System.Drawing.Point(300, 75)
        Me.btnReportMonat.Name = "btnReportMonat"
        Me.btnReportMonat.Size = New System.Drawing.Size(260, 45)
        Me.btnReportMonat.TabIndex = 5
        Me.btnReportMonat.Text = "Monatsbericht"
        Me.btnReportMonat.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnReportMonat, "Den Bericht des gewählten Monats anzeigen")
        Me.btnReportMonat.UseVisualStyleBackColor = True
        '
        'btnStammdaten
        '
        Me.btnStammdaten.Image = My.Resources.Resources.user3
        Me.btnStammdaten.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStammdaten.Location = New System.Drawing.Point(300, 130)
        Me.btnStammdaten.Name = "btnStammdaten"
        Me.btnStammdaten.Size = New System.Drawing.Size(260, 45)
        Me.btnStammdaten.TabIndex = 6
        Me.btnStammdaten.Text = "Stammdaten"
        Me.btnStammdaten.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnStammdaten, "Die Stammdaten anzeigen")
        Me.btnStammdaten.UseVisualStyleBackColor = True
        '
        'btnLizenzverwaltung
        '
        Me.btnLizenzverwaltung.Image = My.Resources.Resources.scroll2
        Me.btnLizenzverwaltung.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLizenzverwaltung.Location = New System.Drawing.Point(20, 20)
        Me.btnLizenzverwaltung.Name = "btnLizenzverwaltung"
        Me.btnLizenzverwaltung.Size = New System.Drawing.Size(260, 45)
        Me.btnLizenzverwaltung.TabIndex = 0
        Me.btnLizenzverwaltung.Text = "Lizenzverwaltung"
        Me.btnLizenzverwaltung.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnLizenzverwaltung, "Die Lizenz verwalten")
        Me.btnLizenzverwaltung.UseVisualStyleBackColor = True
        '
        'btnInfo
        '
        Me.btnInfo.Image = My.Resources.Resources.about
        Me.btnInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnInfo.Location = New System.Drawing.Point(20, 75)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(260, 45)
        Me.btnInfo.TabIndex = 1
        Me.btnInfo.Text = "Information"
        Me.btnInfo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnInfo, "Informationen über PTC")
        Me.btnInfo.UseVisualStyleBackColor = True
        '
        'btnBeenden
        '
        Me.btnBeenden.Image = My.Resources.Resources._stop
        Me.btnBeenden.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBeenden.Location = New System.Drawing.Point(20, 130)
        Me.btnBeenden.Name = "btnBeenden"
        Me.btnBeenden.Size = New System.Drawing.Size(260, 45)
        Me.btnBeenden.TabIndex = 2
        Me.btnBeenden.Text = "Beenden"
        Me.btnBeenden.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StandardToolTip.SetToolTip(Me.btnBeenden, "PTC beenden")
        Me.btnBeenden.UseVisualStyleBackColor = True
        '
        'frmDokument
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Titelpanel)
        Me.MinimumSize = New System.Drawing.Size(1016, 678)
        Me.Name = "frmDokument"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PTC - Personal Time Control"
        Me.Titelpanel.ResumeLayout(False)
        Me.Titelpanel.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Buttonpanel.ResumeLayout(False)
        Me.DateiPanel.ResumeLayout(False)
        Me.ÜbersichtPanel.ResumeLayout(False)
        Me.BearbeitenPanel.ResumeLayout(False)
        Me.BearbeitenPanel.PerformLayout()
        Me.OptionenPanel.ResumeLayout(False)
        Me.ExtrasPanel.ResumeLayout(False)
        Me.EndePanel.ResumeLayout(False)
        Me.ListenPanel.ResumeLayout(False)
        Me.ÜbersichtsTab.ResumeLayout(False)
        Me.Januar.ResumeLayout(False)
        Me.Februar.ResumeLayout(False)
        Me.März.ResumeLayout(False)
        Me.April.ResumeLayout(False)
        Me.Mai.ResumeLayout(False)
        Me.Juni.ResumeLayout(False)
        Me.Juli.ResumeLayout(False)
        Me.August.ResumeLayout(False)
        Me.September.ResumeLayout(False)
        Me.Oktober.ResumeLayout(False)
        Me.November.ResumeLayout(False)
        Me.Dezember.ResumeLayout(False)
        Me.tabOptionen.ResumeLayout(False)
        Me.Startoptionen.ResumeLayout(False)
        Me.Startoptionen.PerformLayout()
        Me.Verzeichnisse.ResumeLayout(False)
        Me.Verzeichnisse.PerformLayout()
        Me.Einstellungen.ResumeLayout(False)
        Me.Einstellungen.PerformLayout()
        Me.ListenContext.ResumeLayout(False)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVJanuar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVFebruar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVMärz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVApril, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVMai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVJuni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVJuli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVAugust, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVSeptember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVOktober, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVNovember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVDezember, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
