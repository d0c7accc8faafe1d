''' <summary>
''' Shows a person's master data and standard working week in a dialog. The constructor receives
''' both objects, keeps them in fields and copies their values into the controls once, so the
''' display does not follow later changes to those objects. Person, personnel number and year go
''' into labels. Company, department, leave, overtime and the weekend and holiday factors go into
''' text boxes. Each weekday's start, end, break and target time goes into a label. On load,
''' tooltips are switched on or off from the options of frmDokument, and the end button closes the
''' form.
''' </summary>
Public Class frmStammdaten

#Region "Membervariablen"
    ''' <summary>
    ''' The default instance is replaced in the constructor, so both fields always hold the caller's
    ''' objects.
    ''' </summary>
    Private _Stammdaten As Objects.Stammdaten = New Objects.Stammdaten
    Private _Standardwoche As Objects.Standardwoche = New Objects.Standardwoche
#End Region

#Region "Konstruktor"
    ''' <summary>
    ''' InitializeComponent must run first, because the labels and text boxes it creates are written
    ''' right after it.
    ''' </summary>
    Public Sub New(ByVal Stammdaten As Objects.Stammdaten, ByVal Standardwoche As Objects.Standardwoche)

        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        _Stammdaten = Stammdaten
        _Standardwoche = Standardwoche

        'Labels mit Eigenschaften des übergebenen Objektes Stammdaten füllen.
        lblPerson.Text = "Person: " & _Stammdaten.Person
        lblPersonalnummer.Text = "Personalnummer: " & _Stammdaten.Personalnummer
        lblJahr.Text = "Jahr: " & _Stammdaten.Jahr

        'Textboxen mit Eigenschaften des übergebenen Objektes Stammdaten füllen.
        txtFirma.Text = _Stammdaten.Firma
        txtAbteilung.Text = _Stammdaten.Abteilung
        txtResturlaub.Text = _Stammdaten.Resturlaub
        txtUrlaubstage.Text = _Stammdaten.Urlaubstage
        txtÜberstunden.Text = _Stammdaten.Überstunden
        txtSamstagsfaktor.Text = _Stammdaten.Samstagsfaktor
        txtSonntagsfaktor.Text = _Stammdaten.Sonntagsfaktor
        txtFeiertagsfaktor.Text = _Stammdaten.Feiertagsfaktor

        'Beginnzeiten aus dem Objekt Standardwoche einlesen und eintragen.
        lblMontagBeginn.Text = _Standardwoche.Montag.Beginn
        lblDienstagBeginn.Text = _Standardwoche.Dienstag.Beginn
        lblMittwochBeginn.Text = _Standardwoche.Mittwoch.Beginn
        lblDonnerstagBeginn.Text = _Standardwoche.Donnerstag.Beginn
        lblFreitagBeginn.Text = _Standardwoche.Freitag.Beginn
        lblSamstagBeginn.Text = _Standardwoche.Samstag.Beginn
        lblSonntagBeginn.Text = _Standardwoche.Sonntag.Beginn

        'Endzeiten aus dem Objekt Standardwoche einlesen und eintragen.
        lblMontagEnde.Text = _Standardwoche.Montag.Ende
        lblDienstagEnde.Text = _Standardwoche.Dienstag.Ende
        lblMittwochEnde.Text = _Standardwoche.Mittwoch.Ende
        lblDonnerstagEnde.Text = _Standardwoche.Donnerstag.Ende
        lblFreitagEnde.Text = _Standardwoche.Freitag.Ende
        lblSamstagEnde.Text = _Standardwoche.Samstag.Ende
        lblSonntagEnde.Text = _Standardwoche.Sonntag.Ende

        'Pausenzeiten aus dem Objekt Standardwoche einlesen und eintragen.
        lblMontagPause.Text = _Standardwoche.Montag.Pause
        lblDienstagPause.Text = _Standardwoche.Dienstag.Pause
        lblMittwochPause.Text = _Standardwoche.Mittwoch.Pause
        lblDonnerstagPause.Text = _Standardwoche.Donnerstag.Pause
        lblFreitagPause.Text = _Standardwoche.Freitag.Pause
        lblSamstagPause.Text = _Standardwoche.Samstag.Pause
        lblSonntagPause.Text = _Standardwoche.Sonntag.Pause

        'Sollarbeitszeiten aus dem Objekt Standardwoche einlesen und eintragen.
        lblMontagSoll.Text = _Standardwoche.Montag.Sollarbeitszeit
        lblDienstagSoll.Text = _Standardwoche.Dienstag.Sollarbeitszeit
        lblMittwochSoll.Text = _Standardwoche.Mittwoch.Sollarbeitszeit
        lblDonnerstagSoll.Text = _Standardwoche.Donnerstag.Sollarbeitszeit
        lblFreitagSoll.Text = _Standardwoche.Freitag.Sollarbeitszeit
        lblSamstagSoll.Text = _Standardwoche.Samstag.Sollarbeitszeit
        lblSonntagSoll.Text = _Standardwoche.Sonntag.Sollarbeitszeit

    End Sub
#End Region

#Region "btnEnde_Click"
    Private Sub btnEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnde.Click
        Me.Close()
    End Sub
#End Region

#Region "frmStammdaten_Load"
    Private Sub frmStammdaten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The option is read once per load, so changing it while the form is open has no effect.
        StandardToolTip.Active = frmDokument.MeineOptionen.ToolTip
    End Sub
#End Region

End Class
