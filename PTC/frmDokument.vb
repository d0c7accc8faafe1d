' Declares the designer-managed half of a Windows Forms dialog: its child controls and its
' disposal logic. The fields cover a start-action combo box, path text boxes with browse and clear
' buttons, check boxes, numeric text boxes, licence labels and buttons, a tooltip component and a
' proControls calendar. Each control field is declared WithEvents, so event handlers elsewhere in
' the class can bind to it with Handles clauses. Dispose first releases the components container,
' then hands off to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDokument
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    'Alle öffentlichen, für das Dokument relevanten Bestandteile werden public deklariert

    'Databound Views werden definiert

#End Region

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose (disposing True), not during
        ' finalization, when other managed objects may already be collected; the Nothing check
        ' covers a form that never created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's child controls and window handle are
        ' released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend scope lets any code in the same assembly reach these controls directly, not only this
    ''' form.
    ''' </summary>
    Friend WithEvents cbxStartaktion As System.Windows.Forms.ComboBox
    Friend WithEvents txtExportverzeichnis As System.Windows.Forms.TextBox
    Friend WithEvents lblExportverzeichnis As System.Windows.Forms.Label
    Friend WithEvents btnExportverzeichnis As System.Windows.Forms.Button
    Friend WithEvents txtArbeitsverzeichnis As System.Windows.Forms.TextBox
    Friend WithEvents lblArbeitsverzeichnis As System.Windows.Forms.Label
    Friend WithEvents btnArbeitsverzeichnis As System.Windows.Forms.Button
    Friend WithEvents lblStartaktion As System.Windows.Forms.Label
    Friend WithEvents txtStandarddokument As System.Windows.Forms.TextBox
    Friend WithEvents lblStanddokument As System.Windows.Forms.Label
    Friend WithEvents btnStandarddokument As System.Windows.Forms.Button
    Friend WithEvents bolAutopause As System.Windows.Forms.CheckBox
    Friend WithEvents txtSaldowarnung As System.Windows.Forms.TextBox
    Friend WithEvents txtSaldohinweis As System.Windows.Forms.TextBox
    Friend WithEvents lblSaldowarnung As System.Windows.Forms.Label
    Friend WithEvents lblSaldohinweis As System.Windows.Forms.Label
    Friend WithEvents lblAutopause As System.Windows.Forms.Label
    Friend WithEvents btnStandardoptionen As System.Windows.Forms.Button
    Friend WithEvents btnStandarddokumentLöschen As System.Windows.Forms.Button
    Friend WithEvents btnExportverzeichnisLöschen As System.Windows.Forms.Button
    Friend WithEvents btnArbeitsverzeichnisLöschen As System.Windows.Forms.Button
    Friend WithEvents btnOptionenLaden As System.Windows.Forms.Button
    Friend WithEvents bolVollbild As System.Windows.Forms.CheckBox
    Friend WithEvents lblVollbild As System.Windows.Forms.Label
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lblLizenztyp As System.Windows.Forms.Label
    Friend WithEvents btnInfo As System.Windows.Forms.Button
    Friend WithEvents btnStammdaten As System.Windows.Forms.Button
    Friend WithEvents bolFeiertagGleichArbeitstag As System.Windows.Forms.CheckBox
    Friend WithEvents lblFeiertagGleichArbeitstag As System.Windows.Forms.Label
    Friend WithEvents lblGültigBis As System.Windows.Forms.Label
    ''' <summary>
    ''' Non-control components such as this ToolTip are not held in the Controls collection.
    ''' </summary>
    Friend WithEvents StandardToolTip As ToolTip
    Friend WithEvents bolToolTip As CheckBox
    Friend WithEvents lblToolTip As Label
    Friend WithEvents lblMaxSollIstDiff As Label
    Friend WithEvents txtMaxSollIstDiff As TextBox
    Friend WithEvents btnLizenzverwaltung As Button
    Friend WithEvents ProCalendar As proControls.proCalendar

End Class
