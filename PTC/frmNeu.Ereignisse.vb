' Event handlers for a step-by-step form that collects master data and a standard work week and
' then creates a new document database. The Weiter and Start buttons raise StepNumber and call
' Schritt; at step 7 empty fields get defaults and required fields are checked through
' Textfelder_Validating and ErrorCheck. The values are then copied into MeineStammdaten and
' MeineStandardwoche and passed to MyDoc.Create; at step 8 the form closes with OK and can
' register the new file as the default document. The Load handler fills the Textfelder and
' Uhrzeitfelder lists and locks name or company fields taken from the licence. The import buttons
' load XML into MyDoc.Daten and copy it into the text boxes, and the KeyPress handlers route each
' field kind to Functions.Eingabe.KeyPress.
Imports System.ComponentModel
Imports Functions.Allgemein
Imports Functions.Eingabe
Imports Database
Imports Objects

Partial Public Class frmNeu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by both buttons. StepNumber is raised before Schritt runs, so Schritt and the Select
    ''' below both see the new step. Only steps 7 and 8 do extra work here; any other step just
    ''' advances the page.
    ''' </summary>
    Private Sub btnWeiter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWeiter.Click, btnStart.Click
        Dim MyCancelEventArgs As New CancelEventArgs
        StepNumber += 1
        Schritt()
        Select Case StepNumber
            Case 7
                ' Fills every empty optional field with a default so the later assignments never
                ' receive an empty string. Numbers are assigned to Text through VB's implicit
                ' conversion, so 0 becomes "0" and 1 becomes "1".
                If txtSpeicherort.Text = vbNullString Then txtSpeicherort.Text = frmDokument.MeineOptionen.Arbeitsverzeichnis
                If txtPersonalnummer.Text = vbNullString Then txtPersonalnummer.Text = "-"
                If txtAbteilung.Text = vbNullString Then txtAbteilung.Text = "-"
                If txtMontagSoll.Text = vbNullString Then txtMontagSoll.Text = 0
                If txtDienstagSoll.Text = vbNullString Then txtDienstagSoll.Text = 0
                If txtMittwochSoll.Text = vbNullString Then txtMittwochSoll.Text = 0
                If txtDonnerstagSoll.Text = vbNullString Then txtDonnerstagSoll.Text = 0
                If txtFreitagSoll.Text = vbNullString Then txtFreitagSoll.Text = 0
                If txtSamstagSoll.Text = vbNullString Then txtSamstagSoll.Text = 0
                If txtSonntagSoll.Text = vbNullString Then txtSonntagSoll.Text = 0
                If txtMontagPause.Text = vbNullString Then txtMontagPause.Text = 0
                If txtDienstagPause.Text = vbNullString Then txtDienstagPause.Text = 0
                If txtMittwochPause.Text = vbNullString Then txtMittwochPause.Text = 0
                If txtDonnerstagPause.Text = vbNullString Then txtDonnerstagPause.Text = 0
                If txtFreitagPause.Text = vbNullString Then txtFreitagPause.Text = 0
                If txtSamstagPause.Text = vbNullString Then txtSamstagPause.Text = 0
                If txtSonntagPause.Text = vbNullString Then txtSonntagPause.Text = 0
                ' An empty year falls back to the current calendar year as text.
                If txtJahr.Text = vbNullString Then txtJahr.Text = Now.Year.ToString
                If txtUrlaubstage.Text = vbNullString Then txtUrlaubstage.Text = 0
                If txtResturlaub.Text = vbNullString Then txtResturlaub.Text = 0
                If txtÜberstunden.Text = vbNullString Then txtÜberstunden.Text = 0
                ' Weekend and holiday factors default to 1, the same value the weekdays get
                ' hard-coded below.
                If txtFaktorSamstag.Text = vbNullString Then txtFaktorSamstag.Text = 1
                If txtFaktorSonntag.Text = vbNullString Then txtFaktorSonntag.Text = 1
                If txtFaktorFeiertag.Text = vbNullString Then txtFaktorFeiertag.Text = 1
                MyDoc.Debug = True
                Dim Eintrag As Object
                ' Calls the Validating handler directly for each required field, so error icons
                ' also appear on fields the user never focused. txtWiederholung is not in
                ' Textfelder, but the txtKennwort branch still sets or clears its error.
                For Each Eintrag In Textfelder
                    Textfelder_Validating(Eintrag, MyCancelEventArgs)
                Next
                ' ErrorCheck returns a string, and only the exact text "keine Fehler" counts as
                ' success; otherwise it is called a second time to get the message shown to the
                ' user.
                If ErrorCheck() = "keine Fehler" Then
                    ' Personalnummer and Abteilung are copied even if blank in the UI, because
                    ' step 7 has already replaced empty values with "-".
                    With MeineStammdaten
                        .Nachname = txtNachname.Text
                        .Vorname = txtVorname.Text
                        .Personalnummer = txtPersonalnummer.Text
                        .Firma = txtFirma.Text
                        .Abteilung = txtAbteilung.Text
                        .Jahr = txtJahr.Text
                        .Urlaubstage = txtUrlaubstage.Text
                        .Resturlaub = txtResturlaub.Text
                        .Überstunden = txtÜberstunden.Text
                        .Samstagsfaktor = txtFaktorSamstag.Text
                        .Sonntagsfaktor = txtFaktorSonntag.Text
                        .Feiertagsfaktor = txtFaktorFeiertag.Text
                    End With
                    ' Each weekday gets its name, start, end, pause and target hours. Monday to
                    ' Friday always get Faktor "1", while Saturday and Sunday take the factors
                    ' entered in the master data. The weekend factors are therefore stored twice,
                    ' and the holiday factor only in MeineStammdaten.
                    With MeineStandardwoche
                        With .Montag
                            .Wochentag = "Montag"
                            .Beginn = txtMontagBeginn.Text
                            .Ende = txtMontagEnde.Text
                            .Pause = txtMontagPause.Text
                            .Faktor = "1"
                            .Sollarbeitszeit = txtMontagSoll.Text
                        End With
                        With .Dienstag
                            .Wochentag = "Dienstag"
                            .Beginn = txtDienstagBeginn.Text
                            .Ende = txtDienstagEnde.Text
                            .Pause = txtDienstagPause.Text
                            .Faktor = "1"
                            .Sollarbeitszeit = txtDienstagSoll.Text
                        End With
                        With .Mittwoch
                            .Wochentag = "Mittwoch"
                            .Beginn = txtMittwochBeginn.Text
                            .Ende = txtMittwochEnde.Text
                            .Pause = txtMittwochPause.Text
                            .Faktor = "1"
                            .Sollarbeitszeit = txtMittwochSoll.Text
                        End With
                        With .Donnerstag
                            .Wochentag = "Donnerstag"
                            .Beginn = txtDonnerstagBeginn.Text
                            .Ende = txtDonnerstagEnde.Text
                            .Pause = txtDonnerstagPause.Text
                            .Faktor = "1"
                            .Sollarbeitszeit = txtDonnerstagSoll.Text
                        End With
                        With .Freitag
                            .Wochentag = "Freitag"
                            .Beginn = txtFreitagBeginn.Text
                            .Ende = txtFreitagEnde.Text
                            .Pause = txtFreitagPause.Text
                            .Faktor = "1"
                            .Sollarbeitszeit = txtFreitagSoll.Text
                        End With
                        With .Samstag
                            .Wochentag = "Samstag"
                            .Beginn = txtSamstagBeginn.Text
                            .Ende = txtSamstagEnde.Text
                            .Pause = txtSamstagPause.Text
                            .Faktor = txtFaktorSamstag.Text
                            .Sollarbeitszeit = txtSamstagSoll.Text
                        End With
                        With .Sonntag
                            .Wochentag = "Sonntag"
                            .Beginn = txtSonntagBeginn.Text
                            .Ende = txtSonntagEnde.Text
                            .Pause = txtSonntagPause.Text
                            .Faktor = txtFaktorSonntag.Text
                            .Sollarbeitszeit = txtSonntagSoll.Text
                        End With
                    End With
                    ' Creates the database from name, folder and password together with both data
                    ' objects. The connection's message is then shown on the report page, whether
                    ' or not it reports success.
                    MyDoc.Create(txtDatenbank.Text, txtSpeicherort.Text, txtKennwort.Text, MeineStammdaten, MeineStandardwoche)
                    txtBericht.Text = MyDoc.Verbindung.Message
                Else
                    MsgBox(ErrorCheck(), MsgBoxStyle.Critical)
                    ' On a validation error the wizard jumps back to step 1 and Schritt redraws
                    ' that page; the next click moves forward to step 2 again.
                    StepNumber = 1
                    Schritt()
                End If
            Case 8
                ' Sets DialogResult first so the caller receives OK when the form closes.
                DialogResult = DialogResult.OK
                ' With autostart checked, the new database path (name plus folder plus ".mdb" via
                ' MyDBFile) becomes Standarddokument. The options are written into MyDoc.Daten and
                ' exported as "Optionen" XML into the application folder. AcceptChanges then
                ' clears the pending changes in that table, and the main form's text box is
                ' updated to match.
                If cbxAutostart.Checked Then
                    frmDokument.MeineOptionen.Standarddokument = MyDBFile(txtDatenbank.Text, txtSpeicherort.Text, ".mdb")
                    frmDokument.MeineOptionen.Update(MyDoc.Daten)
                    MyDoc.ExportXML("Optionen", Application.StartupPath, False)
                    MyDoc.Daten.Optionen.AcceptChanges()
                    frmDokument.txtStandarddokument.Text = frmDokument.MeineOptionen.Standarddokument
                End If
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Runs once when the form opens and prepares the first page. The tooltip follows the saved
    ''' option. A valid company licence locks and prefills Firma; any other licence type locks and
    ''' prefills Vorname and Nachname.
    ''' </summary>
    Private Sub frmNeu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        StandardToolTip.Active = frmDokument.MeineOptionen.ToolTip
        If frmDokument.LizenzGültig Then
            If frmDokument.MeineLizenz.Lizenzinhaber.Typ = "Firma" Then
                txtFirma.ReadOnly = True
                txtFirma.Text = frmDokument.MeineLizenz.Lizenzinhaber.Firma
            Else
                txtVorname.ReadOnly = True
                txtVorname.Text = frmDokument.MeineLizenz.Lizenzinhaber.Vorname
                txtNachname.ReadOnly = True
                txtNachname.Text = frmDokument.MeineLizenz.Lizenzinhaber.Nachname
            End If
        End If
        ' First-page button state: going back and starting are not possible yet.
        btnAbbruch.Enabled = True
        btnZurück.Enabled = False
        btnWeiter.Enabled = True
        btnStart.Enabled = False
        ' Textfelder holds only the required text fields that step 7 validates. Personalnummer and
        ' Abteilung are left out, which is why step 7 fills them with "-" instead.
        Textfelder.Add(txtDatenbank)
        Textfelder.Add(txtKennwort)
        Textfelder.Add(txtNachname)
        Textfelder.Add(txtVorname)
        Textfelder.Add(txtFirma)
        ' Start and end time fields are collected separately in Uhrzeitfelder.
        Uhrzeitfelder.Add(txtMontagBeginn)
        Uhrzeitfelder.Add(txtDienstagBeginn)
        Uhrzeitfelder.Add(txtMittwochBeginn)
        Uhrzeitfelder.Add(txtDonnerstagBeginn)
        Uhrzeitfelder.Add(txtFreitagBeginn)
        Uhrzeitfelder.Add(txtSamstagBeginn)
        Uhrzeitfelder.Add(txtSonntagBeginn)
        Uhrzeitfelder.Add(txtMontagEnde)
        Uhrzeitfelder.Add(txtDienstagEnde)
        Uhrzeitfelder.Add(txtMittwochEnde)
        Uhrzeitfelder.Add(txtDonnerstagEnde)
        Uhrzeitfelder.Add(txtFreitagEnde)
        Uhrzeitfelder.Add(txtSamstagEnde)
        Uhrzeitfelder.Add(txtSonntagEnde)
        ' Prefills the storage location; step 7 falls back to the same directory if the field is
        ' cleared.
        txtSpeicherort.Text = frmDokument.MeineOptionen.Arbeitsverzeichnis
    End Sub

    ''' <summary>
    ''' The dialog only offers files named Stammdaten.xml and starts in the export directory. On a
    ''' successful import, MeineStammdaten is refilled from MyDoc.Daten. Only the name, personnel
    ''' number, company, department and the three factors are copied back, so year, vacation and
    ''' overtime fields stay unchanged. ReadOnly only blocks typing, so licence-locked name or
    ''' company fields are still overwritten here.
    ''' </summary>
    Private Sub btnStammdaten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStammdaten.Click
        OpenFileDialog.Title = "PTC Stammdaten importieren"
        OpenFileDialog.FileName = "Stammdaten.xml"
        OpenFileDialog.Filter = "PTC-Stammdaten|Stammdaten.xml"
        OpenFileDialog.InitialDirectory = frmDokument.MeineOptionen.Exportverzeichnis
        If OpenFileDialog.ShowDialog = DialogResult.OK Then
            If MyDoc.ImportXML("Stammdaten", Dateipfad(OpenFileDialog.FileName)) Then
                MeineStammdaten.Fill(MyDoc.Daten)
                txtStammdatenimport.Text = OpenFileDialog.FileName
                With MeineStammdaten
                    txtNachname.Text = .Nachname
                    txtVorname.Text = .Vorname
                    txtPersonalnummer.Text = .Personalnummer
                    txtFirma.Text = .Firma
                    txtAbteilung.Text = .Abteilung
                    txtFaktorSamstag.Text = .Samstagsfaktor
                    txtFaktorSonntag.Text = .Sonntagsfaktor
                    txtFaktorFeiertag.Text = .Feiertagsfaktor
                End With
            Else
                ' A failed import leaves all fields as they were.
                MsgBox("Beim Import der Stammdaten ist ein Fehler aufgetreten.", MsgBoxStyle.Critical)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like the master data import but for Standardwerte.xml. It copies start, end, pause and
    ''' target hours for all seven days and leaves the factor fields untouched.
    ''' </summary>
    Private Sub btnStandard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStandard.Click
        OpenFileDialog.Title = "PTC Standardwerte importieren"
        OpenFileDialog.FileName = "Standardwerte.xml"
        OpenFileDialog.Filter = "PTC-Standardwerte|Standardwerte.xml"
        OpenFileDialog.InitialDirectory = frmDokument.MeineOptionen.Exportverzeichnis
        If OpenFileDialog.ShowDialog = DialogResult.OK Then
            If MyDoc.ImportXML("Standardwerte", Dateipfad(OpenFileDialog.FileName)) Then
                MeineStandardwoche.Fill(MyDoc.Daten)
                txtStandardwerteimport.Text = OpenFileDialog.FileName
                With MeineStandardwoche
                    txtMontagBeginn.Text = .Montag.Beginn
                    txtMontagEnde.Text = .Montag.Ende
                    txtMontagPause.Text = .Montag.Pause
                    txtMontagSoll.Text = .Montag.Sollarbeitszeit
                    txtDienstagBeginn.Text = .Dienstag.Beginn
                    txtDienstagEnde.Text = .Dienstag.Ende
                    txtDienstagPause.Text = .Dienstag.Pause
                    txtDienstagSoll.Text = .Dienstag.Sollarbeitszeit
                    txtMittwochBeginn.Text = .Mittwoch.Beginn
                    txtMittwochEnde.Text = .Mittwoch.Ende
                    txtMittwochPause.Text = .Mittwoch.Pause
                    txtMittwochSoll.Text = .Mittwoch.Sollarbeitszeit
                    txtDonnerstagBeginn.Text = .Donnerstag.Beginn
                    txtDonnerstagEnde.Text = .Donnerstag.Ende
                    txtDonnerstagPause.Text = .Donnerstag.Pause
                    txtDonnerstagSoll.Text = .Donnerstag.Sollarbeitszeit
                    txtFreitagBeginn.Text = .Freitag.Beginn
                    txtFreitagEnde.Text = .Freitag.Ende
                    txtFreitagPause.Text = .Freitag.Pause
                    txtFreitagSoll.Text = .Freitag.Sollarbeitszeit
                    txtSamstagBeginn.Text = .Samstag.Beginn
                    txtSamstagEnde.Text = .Samstag.Ende
                    txtSamstagPause.Text = .Samstag.Pause
                    txtSamstagSoll.Text = .Samstag.Sollarbeitszeit
                    txtSonntagBeginn.Text = .Sonntag.Beginn
                    txtSonntagEnde.Text = .Sonntag.Ende
                    txtSonntagPause.Text = .Sonntag.Pause
                    txtSonntagSoll.Text = .Sonntag.Sollarbeitszeit
                End With
            Else
                MsgBox("Beim Import der Standardwerte ist ein Fehler aufgetreten.", MsgBoxStyle.Critical)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The browser always opens at the working directory, not at the path currently in
    ''' txtSpeicherort. Cancelling keeps the current value.
    ''' </summary>
    Private Sub btnSpeicherort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpeicherort.Click
        FolderBrowserDialog.Description = "Bitte geben Sie den Speicherort für das Dokument an."
        FolderBrowserDialog.SelectedPath = frmDokument.MeineOptionen.Arbeitsverzeichnis
        If FolderBrowserDialog.ShowDialog() = DialogResult.OK Then
            txtSpeicherort.Text = FolderBrowserDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Target hours, pauses, factors and overtime accept decimal input; the actual filtering
    ''' happens in Functions.Eingabe.KeyPress.
    ''' </summary>
    Private Sub Dezimalzahl(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMontagSoll.KeyPress, txtMontagPause.KeyPress, txtDienstagSoll.KeyPress, txtDienstagPause.KeyPress, txtMittwochSoll.KeyPress, txtMittwochPause.KeyPress, txtDonnerstagSoll.KeyPress, txtDonnerstagPause.KeyPress, txtFreitagSoll.KeyPress, txtFreitagPause.KeyPress, txtSamstagSoll.KeyPress, txtSamstagPause.KeyPress, txtSonntagSoll.KeyPress, txtSonntagPause.KeyPress, txtFaktorFeiertag.KeyPress, txtFaktorSonntag.KeyPress, txtFaktorSamstag.KeyPress, txtÜberstunden.KeyPress
        Functions.Eingabe.KeyPress(sender, e, "Dezimalzahl")
    End Sub

    ''' <summary>
    ''' Year and vacation-day fields accept whole numbers only.
    ''' </summary>
    Private Sub Ganzzahl(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJahr.KeyPress, txtUrlaubstage.KeyPress, txtResturlaub.KeyPress
        Functions.Eingabe.KeyPress(sender, e, "Ganzzahl")
    End Sub

    ''' <summary>
    ''' All start and end fields use the time-of-day filter.
    ''' </summary>
    Private Sub Uhrzeit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMontagBeginn.KeyPress, txtMontagEnde.KeyPress, txtDienstagBeginn.KeyPress, txtDienstagEnde.KeyPress, txtMittwochBeginn.KeyPress, txtMittwochEnde.KeyPress, txtDonnerstagBeginn.KeyPress, txtDonnerstagEnde.KeyPress, txtFreitagBeginn.KeyPress, txtFreitagEnde.KeyPress, txtSamstagBeginn.KeyPress, txtSamstagEnde.KeyPress, txtSonntagBeginn.KeyPress, txtSonntagEnde.KeyPress
        Functions.Eingabe.KeyPress(sender, e, "Uhrzeit")
    End Sub

    ''' <summary>
    ''' Raised by focus changes and also called directly from step 7. sender is used late-bound, so
    ''' sender.name and sender.text are resolved at run time. An empty error text clears the icon. A
    ''' field holding only spaces is not equal to vbNullString and therefore passes.
    ''' </summary>
    Private Sub Textfelder_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDatenbank.Validating, txtKennwort.Validating, txtWiederholung.Validating, txtNachname.Validating, txtVorname.Validating, txtFirma.Validating
        MyErrorProvider.SetIconPadding(sender, 5)
        Select Case sender.name
            ' A non-empty password clears its own error, then checks the repeat field and sets or
            ' clears the mismatch error on txtWiederholung. This keeps the repeat field's icon
            ' current even when the password is edited last. Example: Kennwort "abc" and
            ' Wiederholung "abd" put the mismatch icon on txtWiederholung and leave txtKennwort
            ' clear.
            Case "txtKennwort"
                If sender.text = vbNullString Then
                    MyErrorProvider.SetError(sender, "Dieses Feld darf nicht leer sein.")
                Else
                    MyErrorProvider.SetError(sender, "")
                    If sender.text <> txtWiederholung.Text Then
                        MyErrorProvider.SetError(txtWiederholung, "Die beiden Kennwörter stimmen nicht überein.")
                    Else
                        MyErrorProvider.SetError(txtWiederholung, "")
                    End If
                End If
            ' The repeat field gets its own empty message, distinct from the generic one, and
            ' compares against txtKennwort.
            Case "txtWiederholung"
                If sender.text = vbNullString Then
                    MyErrorProvider.SetError(sender, "Die Kennwortwiederholung darf nicht leer sein.")
                Else
                    If sender.text <> txtKennwort.Text Then
                        MyErrorProvider.SetError(sender, "Die beiden Kennwörter stimmen nicht überein.")
                    Else
                        MyErrorProvider.SetError(sender, "")
                    End If
                End If
            ' Every other required field only has to be non-empty.
            Case Else
                If sender.text = vbNullString Then
                    MyErrorProvider.SetError(sender, "Dieses Feld darf nicht leer sein.")
                Else
                    MyErrorProvider.SetError(sender, "")
                End If
        End Select
    End Sub

End Class
