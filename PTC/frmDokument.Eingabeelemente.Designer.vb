Partial Class frmDokument
    Inherits System.Windows.Forms.Form

    Friend WithEvents DGVApril As System.Windows.Forms.DataGridView
    Friend WithEvents DGVMai As System.Windows.Forms.DataGridView
    Friend WithEvents DGVJuni As System.Windows.Forms.DataGridView
    Friend WithEvents DGVJuli As System.Windows.Forms.DataGridView
    Friend WithEvents DGVAugust As System.Windows.Forms.DataGridView
    Friend WithEvents DGVSeptember As System.Windows.Forms.DataGridView
    Friend WithEvents DGVOktober As System.Windows.Forms.DataGridView
    Friend WithEvents DGVNovember As System.Windows.Forms.DataGridView
    Friend WithEvents DGVDezember As System.Windows.Forms.DataGridView
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
#Region "Eingabeelemente"
    Friend WithEvents txtKorrektur As System.Windows.Forms.TextBox
    Friend WithEvents lblKorrektur As System.Windows.Forms.Label
    Friend WithEvents txtPause As System.Windows.Forms.TextBox
    Friend WithEvents lblPause As System.Windows.Forms.Label
    Friend WithEvents txtEnde As System.Windows.Forms.TextBox
    Friend WithEvents txtBeginn As System.Windows.Forms.TextBox
    Friend WithEvents lblBeginn As System.Windows.Forms.Label
    Friend WithEvents lblFunktion As System.Windows.Forms.Label
    Friend WithEvents cbxFunktion As System.Windows.Forms.ComboBox
    Friend WithEvents txtFaktor As System.Windows.Forms.TextBox
    Friend WithEvents lblFaktor As System.Windows.Forms.Label
    Friend WithEvents txtDifferenz As System.Windows.Forms.TextBox
    Friend WithEvents lblDifferenz As System.Windows.Forms.Label
    Friend WithEvents txtIst As System.Windows.Forms.TextBox
    Friend WithEvents lblIst As System.Windows.Forms.Label
    Friend WithEvents txtSoll As System.Windows.Forms.TextBox
    Friend WithEvents lblSoll As System.Windows.Forms.Label
    Friend WithEvents txtBemerkung As System.Windows.Forms.TextBox
    Friend WithEvents lblBemerkung As System.Windows.Forms.Label
    Friend WithEvents lblEnde As System.Windows.Forms.Label
    Friend WithEvents lblTagesdatum As System.Windows.Forms.Label
    Friend WithEvents btnVortag As System.Windows.Forms.Button
    Friend WithEvents btnNächsterTag As System.Windows.Forms.Button
    Friend WithEvents btnHeute As System.Windows.Forms.Button
    Friend WithEvents btnÄnderungsprotokoll As System.Windows.Forms.Button
    Friend WithEvents btnJahresübersicht As System.Windows.Forms.Button
    Friend WithEvents ListenContext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents StandardwerteFürDiesenTagErfassenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AktuelleZeitAlsArbeitsbeginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AktuelleZeitAlsArbeitsendeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlleEingabenFürDiesenTagLöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnZeitraum As System.Windows.Forms.Button
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents QuickInfo As System.Windows.Forms.ToolTip
    Friend WithEvents btnDatenPrüfen As System.Windows.Forms.Button
    Friend WithEvents tabOptionen As System.Windows.Forms.TabControl
    Friend WithEvents Startoptionen As System.Windows.Forms.TabPage
    Friend WithEvents Verzeichnisse As System.Windows.Forms.TabPage
    Friend WithEvents btnOptionenSpeichern As System.Windows.Forms.Button
    Friend WithEvents Einstellungen As System.Windows.Forms.TabPage
#End Region
End Class
