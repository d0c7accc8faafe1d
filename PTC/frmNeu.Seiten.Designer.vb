Partial Class frmNeu
    Inherits System.Windows.Forms.Form

    Friend WithEvents TitelPanel As System.Windows.Forms.Panel
    Friend WithEvents lblTitel As System.Windows.Forms.Label
    Friend WithEvents btnSymbol As System.Windows.Forms.Button
    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents lblSchritte As System.Windows.Forms.Label

    '_______________________________________________________________________________________________________________
    '_______________________________________________________________________________________________________________
    '_______________________________________________________________________________________________________________
    '
    '                                             STEP 1
    '_______________________________________________________________________________________________________________
    '_______________________________________________________________________________________________________________
    '_______________________________________________________________________________________________________________

    Friend WithEvents MyContentPanel1 As System.Windows.Forms.Panel
    Friend WithEvents txtSpeicherort As System.Windows.Forms.TextBox
    Friend WithEvents lblDatenbank As System.Windows.Forms.Label
    Friend WithEvents txtDatenbank As System.Windows.Forms.TextBox
    Friend WithEvents lblSpeicherort As System.Windows.Forms.Label
    Friend WithEvents btnSpeicherort As System.Windows.Forms.Button
    Friend WithEvents lblKennwort As System.Windows.Forms.Label
    Friend WithEvents txtKennwort As System.Windows.Forms.TextBox
    Friend WithEvents lblWiederholung As System.Windows.Forms.Label
    Friend WithEvents txtWiederholung As System.Windows.Forms.TextBox

    '_______________________________________________________________________________________________________________
    '_______________________________________________________________________________________________________________
    '_______________________________________________________________________________________________________________
    '
    '                                             STEP 2
    '_______________________________________________________________________________________________________________
    '_______________________________________________________________________________________________________________
    '_______________________________________________________________________________________________________________

    Friend WithEvents MyContentPanel2 As System.Windows.Forms.Panel
    Friend WithEvents lblStammdatenimport As System.Windows.Forms.Label
    Friend WithEvents txtStammdatenimport As System.Windows.Forms.TextBox
    Friend WithEvents btnStammdaten As System.Windows.Forms.Button
    Friend WithEvents lblStandardwerteimport As System.Windows.Forms.Label
    Friend WithEvents txtStandardwerteimport As System.Windows.Forms.TextBox
    Friend WithEvents btnStandard As System.Windows.Forms.Button

    '_______________________________________________________________________________________________________________
    '_______________________________________________________________________________________________________________
    '_______________________________________________________________________________________________________________
    '
    '                                             STEP 3
    '_______________________________________________________________________________________________________________
    '_______________________________________________________________________________________________________________
    '_______________________________________________________________________________________________________________

    Friend WithEvents MyContentPanel3 As System.Windows.Forms.Panel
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

    '_______________________________________________________________________________________________________________
    '_______________________________________________________________________________________________________________
    '_______________________________________________________________________________________________________________
    '
    '                                             STEP 4
    '_______________________________________________________________________________________________________________
    '_______________________________________________________________________________________________________________
    '_______________________________________________________________________________________________________________

    Friend WithEvents MyContentPanel4 As System.Windows.Forms.Panel
    Friend WithEvents MyLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

    Friend WithEvents lblWochentag1 As System.Windows.Forms.Label
    Friend WithEvents lblSollarbeitszeit As System.Windows.Forms.Label
    Friend WithEvents lblPause As System.Windows.Forms.Label

    '--------------------------------------------------------------------------------------------- montag

    Friend WithEvents lblMontag1 As System.Windows.Forms.Label
    Friend WithEvents txtMontagSoll As System.Windows.Forms.TextBox
    Friend WithEvents txtMontagPause As System.Windows.Forms.TextBox

    '--------------------------------------------------------------------------------------------- dienstag

    Friend WithEvents lblDienstag1 As System.Windows.Forms.Label
    Friend WithEvents txtDienstagSoll As System.Windows.Forms.TextBox
    Friend WithEvents txtDienstagPause As System.Windows.Forms.TextBox


    '--------------------------------------------------------------------------------------------- mittwoch

    Friend WithEvents lblMittwoch1 As System.Windows.Forms.Label
    Friend WithEvents txtMittwochSoll As System.Windows.Forms.TextBox
    Friend WithEvents txtMittwochPause As System.Windows.Forms.TextBox


    '--------------------------------------------------------------------------------------------- donnerstag

    Friend WithEvents lblDonnerstag1 As System.Windows.Forms.Label
    Friend WithEvents txtDonnerstagSoll As System.Windows.Forms.TextBox
    Friend WithEvents txtDonnerstagPause As System.Windows.Forms.TextBox


    '--------------------------------------------------------------------------------------------- freitag

    Friend WithEvents lblFreitag1 As System.Windows.Forms.Label
    Friend WithEvents txtFreitagSoll As System.Windows.Forms.TextBox
    Friend WithEvents txtFreitagPause As System.Windows.Forms.TextBox


    '--------------------------------------------------------------------------------------------- Samstag

    Friend WithEvents lblSamstag1 As System.Windows.Forms.Label


End Class
