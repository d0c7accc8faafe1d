' Event handlers for the document window: the day-editing panel, the options page, the menu
' buttons, the reports, the context menu of the monthly grids and the license dialogs. Most
' handlers share the document MyDoc, the options object MeineOptionen and the day objects
' MeinArbeitstag and AktuellerArbeitstag. Options move from the dialogs and text boxes into
' MeineOptionen, then into MyDoc.Daten, then to an XML file in the application folder, and loading
' runs the other way. On load the license is read first, and its events can clear LizenzGültig;
' only with a valid license does Start run. Each context-menu action first loads the selected grid
' row's day, then changes it and writes it back.
Option Explicit On

Imports Functions

Partial Public Class frmDokument
    Inherits System.Windows.Forms.Form

#Region " Bearbeitungs-Panel "
    '' Validiert den aktuell eingegebenen Typ und setzt 
    '' dementsprechend den Ermäßigungsfaktor
    Private Sub Funktion_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbxFunktion.Validating
        ' Leaves 3 pixels between the combo box and any error icon the ErrorProvider shows next to
        ' it.
        ErrorProvider.SetIconPadding(cbxFunktion, 3)

        ' Die folgenden Typen haben intern definierte Faktoren
        Select Case cbxFunktion.SelectedItem
            Case "Feiertag" : txtFaktor.Text = MyDoc.Stammdaten.Feiertagsfaktor
            ' Setting the item to "-" can raise SelectedIndexChanged, whose last branch sets the
            ' standard factor; the weekday branch below does not run in this same call, so weekend
            ' factors apply when validation runs again with "-" selected.
            Case Nothing : cbxFunktion.SelectedItem = "-"

            Case "-"
                ' Example: on a day whose Wochentag is "Samstag", "-" gives the Samstagsfaktor
                ' from the master data. Any other day falls back to the day's standard factor.
                ' Types such as Urlaub or Krankheit match no case here and leave txtFaktor
                ' unchanged.
                Select Case MeinArbeitstag.Wochentag
                    Case "Samstag" : txtFaktor.Text = MyDoc.Stammdaten.Samstagsfaktor
                    Case "Sonntag" : txtFaktor.Text = MyDoc.Stammdaten.Sonntagsfaktor
                    Case Else : txtFaktor.Text = MeinArbeitstag.Standardwerte.Faktor
                End Select
        End Select
    End Sub
#End Region

#Region " Systemvariablen auslesen und setzen "
    ''' <summary>
    ''' Collects the ErrorProvider messages of all controls on the editing panel into one text,
    ''' using each control's Tag as its label.
    ''' </summary>
    Private Function ErrorCheck() As String
        Dim Fehler As Boolean = False
        Dim meldung As String = "Ergebnis der Eingabeüberprüfung:" & vbNewLine
        ' Über eine Kopie: unter Mono fügt GetError dem Panel je Feld ein Symbol-Steuerelement an.
        For Each ctrl As Windows.Forms.Control In New ArrayList(BearbeitenPanel.Controls)
            ' GetError returns an empty string for a control without an error, and in VB an empty
            ' string equals Nothing, so only controls that really have a message are listed.
            If Not ErrorProvider.GetError(ctrl) = Nothing Then
                ' Example: two faulty fields add two lines of the form "Tag - message" under the
                ' heading; with none, the heading is dropped and "keine Fehler" is returned.
                meldung = meldung & ctrl.Tag & " - " & ErrorProvider.GetError(ctrl) & vbNewLine
                Fehler = True
            End If
        Next
        If Fehler Then
            Return meldung
        Else
            Return "keine Fehler"
        End If
    End Function

    '' Ruft den OpenFileDialog für die Auswahl des Standarddokuments auf.
    Private Sub btnStandarddokument_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStandarddokument.Click
        OpenFileDialog.Title = "PTC Dokument als Standarddokument"
        ' Only .mdb files can be picked. The dialog starts in the current working folder, and
        ' Cancel leaves the option unchanged.
        OpenFileDialog.Filter = "PTC-Dokument|*.mdb"
        OpenFileDialog.InitialDirectory = MeineOptionen.Arbeitsverzeichnis
        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            MeineOptionen.Standarddokument = OpenFileDialog.FileName
            ' The text box mirrors the option, so the page shows what MeineOptionen now holds.
            txtStandarddokument.Text = MeineOptionen.Standarddokument
        End If
    End Sub

    '' Ruft den Ordner-Browser für die Auswahl des Standardarbeitsverzeichnisses auf.
    Private Sub btnArbeitsverzeichnis_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnArbeitsverzeichnis.Click
        FolderBrowserDialog.Description = "Bitte wählen Sie das Standardarbeitsverzeichnis aus."
        If FolderBrowserDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The new folder goes into the options object at once, but it is written to disk only
            ' by btnOptionenSpeichern.
            MeineOptionen.Arbeitsverzeichnis = FolderBrowserDialog.SelectedPath
            txtArbeitsverzeichnis.Text = MeineOptionen.Arbeitsverzeichnis
        End If
    End Sub

    '' Ruft den Ordner-Browser für die Auswahl des Standardexportverzeichnisses auf.
    Private Sub btnExportverzeichnis_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExportverzeichnis.Click
        FolderBrowserDialog.Description = "Bitte wählen Sie das Standardexportverzeichnis aus."
        If FolderBrowserDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            MeineOptionen.Exportverzeichnis = FolderBrowserDialog.SelectedPath
            txtExportverzeichnis.Text = MeineOptionen.Exportverzeichnis
        End If
    End Sub

    '' Nimmt die aktuell in den Dokumenteneigenschaften eingetragenen 
    '' Daten in das Optionen-Objekt auf und speichert sie in der optionen.XML ab
    Private Sub btnOptionenSpeichern_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOptionenSpeichern.Click
        ' The order matters: the page is first taken into MeineOptionen, then copied into
        ' MyDoc.Daten, and only then is the Optionen table exported.
        SetOptionen()
        MeineOptionen.Update(MyDoc.Daten)

        If MyDoc.ExportXML("Optionen", Application.StartupPath, False) Then
            ' Changes are accepted only after a successful export, so a failed save leaves them
            ' pending in the data set.
            MyDoc.Daten.Optionen.AcceptChanges()
            MsgBox("Die Optionen wurden erfolgreich gespeichert.", MsgBoxStyle.Information)
        Else
            MsgBox("Beim Speichern der Optionen ist ein Fehler aufgetreten.", MsgBoxStyle.Critical)
        End If

    End Sub
    '' Leeren der Feldinhalte
    Private Sub btnFeldLeerenLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStandarddokumentLöschen.Click, btnExportverzeichnisLöschen.Click, btnArbeitsverzeichnisLöschen.Click
        ' The sender is bound late by its Name. A button name not listed here changes nothing.
        Select Case sender.name
            ' Only the text box is cleared; MeineOptionen keeps its value until the page is taken
            ' over again.
            Case "btnStandarddokumentLöschen" : txtStandarddokument.Text = Nothing
            Case "btnArbeitsverzeichnisLöschen" : txtArbeitsverzeichnis.Text = Nothing
            Case "btnExportverzeichnisLöschen" : txtExportverzeichnis.Text = Nothing
        End Select
    End Sub

    '' Ladet die in der optionen.XML gespeicherten Optionen 
    '' in das Optionen-Objekt und zeigt diese auf der Optionen-Seite an.
    Private Sub btnOptionenLaden_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOptionenLaden.Click
        ' The file is looked for in the application's startup folder, the same folder the save
        ' handler exports to.
        If IO.File.Exists(Application.StartupPath & "\Optionen.xml") Then
            MyDoc.ImportXML("Optionen", Application.StartupPath)
            MeineOptionen.Fill(MyDoc.Daten)
        End If
        ' This runs even without a file, so the page then simply shows the options already held in
        ' MeineOptionen.
        GetOptionen()
    End Sub

    '' Ladet die Standardoptionen in das Optionen-Objekt und legt diese
    '' als aktuelle Optionen fest, lädt sie aber nicht in die Datenbank
    Private Sub btnStandardoptionen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStandardoptionen.Click
        ' Resets only the options object and the page; MyDoc.Daten and the XML file keep the old
        ' values until the options are saved.
        MeineOptionen.Standard()
        GetOptionen()
    End Sub

#End Region

#Region " Menüsteuerung "
    '' Öffnet das Änderungsprotokoll.
    Private Sub btnÄnderungsprotokoll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnÄnderungsprotokoll.Click
        Dim frm As New frmProtokoll
        frm.txtDokument.Text = txtDokument.Text
        ' The log's calendar gets the same date range as the main calendar, so only dates of the
        ' open document can be chosen.
        frm.MyKalender.MinDate = ProCalendar.MinDate
        frm.MyKalender.MaxDate = ProCalendar.MaxDate
        frm.ShowDialog()
    End Sub

    '' wird beim Schließen des Formulars oder Programms ausgeführt.
    Private Sub frmDokument_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The day being edited is taken into the data first, so the following Close saves it along
        ' with the rest.
        SetArbeitstag()

        ' A failed save on closing keeps the window and the document open.
        If MyDoc.Close() = False Then
            e.Cancel = True
            Exit Sub
        End If

        ' This ends the whole application, including any other open windows such as the year
        ' overview or the error log. Application.Exit raises this event again for every open
        ' form, so it is called only when the close did not come from it.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub

#End Region

#Region " Zeitraumerfassung "
    '' öffnet ein Formular für die Eingabe eines Zeitraumes
    Private Sub btnZeitraum_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnZeitraum.Click
        Dim frm As New frmZeitraum

        ' Both date pickers are limited to the main calendar's range, so a period cannot reach
        ' outside the document's dates.
        frm.StartDate.MinDate = ProCalendar.MinDate
        frm.StartDate.MaxDate = ProCalendar.MaxDate
        frm.EndDate.MinDate = ProCalendar.MinDate
        frm.EndDate.MaxDate = ProCalendar.MaxDate

        frm.ShowDialog()
    End Sub

    '' Öffnet den Report des gesamten Jahres
    Private Sub btnReportJahr_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReportJahr.Click
        Dim frm As New frmReport()
        ' The report data is built before the viewer opens, so the report shows the current
        ' entries.
        MyDoc.CreateReport()
        frm.MyReportViewer.LocalReport.ReportEmbeddedResource = "PTC.Jahresbericht.rdlc"
        frm.ShowDialog()
        ' ShowDialog does not dispose the form on closing, so it is disposed here once the modal
        ' viewer returns.
        frm.Dispose()
    End Sub

    '' Öffnet den Report des aktuellen Monats
    Private Sub btnReportMonat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReportMonat.Click
        ' The current month from the calendar is passed to the report form's constructor; unlike
        ' the year report, no report resource is set here.
        Dim frm As New frmReport(ProCalendar.GetMonat)
        MyDoc.CreateReport()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

#End Region

#Region " Fallunterscheidungen Eingabefelder "

    '' Passt die Standardwerte des Arbeitstages aufgrund der getroffenen Auswahl im
    '' Funktionsfeld an.
    Private Sub cbxFunktion_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxFunktion.SelectedIndexChanged
        ' Sets the fields and their read-only state for the chosen type. Beginn, Ende and Pause
        ' are locked wherever the type records no working time.
        Dim Funktion As String = cbxFunktion.SelectedItem.ToString

        If (Funktion = "Feiertag") Then
            txtFaktor.Text = MyDoc.Stammdaten.Feiertagsfaktor
            txtBeginn.ReadOnly = False
            txtEnde.ReadOnly = False
            txtPause.ReadOnly = False
            ' On a holiday the target time is the standard target only when the option
            ' FeiertagArbeitszeit is set; otherwise it is 0.
            If MeineOptionen.FeiertagArbeitszeit Then
                txtSoll.Text = MeinArbeitstag.Standardwerte.Sollarbeitszeit
            Else
                txtSoll.Text = 0
            End If
        ElseIf Funktion = "Freizeitausgleich" Then
            ' Freizeitausgleich clears times, Ist and Pause but leaves Soll as it is, unlike
            ' Krankheit and Urlaub, which also set Soll to 0. Example: after "-" set Soll to the
            ' standard value, Freizeitausgleich keeps that Soll with Ist 0, while Urlaub shows 0
            ' for both.
            txtBeginn.Text = Nothing
            txtEnde.Text = Nothing
            txtBeginn.ReadOnly = True
            txtEnde.ReadOnly = True
            txtFaktor.Text = MeinArbeitstag.Standardwerte.Faktor
            txtIst.Text = 0
            txtPause.Text = 0
            txtPause.ReadOnly = True
        ElseIf Funktion = "Krankheit" OrElse Funktion = "Urlaub" Then
            txtSoll.Text = 0
            txtBeginn.Text = Nothing
            txtEnde.Text = Nothing
            txtBeginn.ReadOnly = True
            txtEnde.ReadOnly = True
            txtFaktor.Text = MeinArbeitstag.Standardwerte.Faktor
            txtIst.Text = 0
            txtPause.Text = 0
            txtPause.ReadOnly = True
        Else
            ' Any other type unlocks the time fields and restores the standard factor and target,
            ' but does not refill Beginn and Ende.
            txtBeginn.ReadOnly = False
            txtEnde.ReadOnly = False
            txtPause.ReadOnly = False
            txtFaktor.Text = MeinArbeitstag.Standardwerte.Faktor
            txtSoll.Text = MeinArbeitstag.Standardwerte.Sollarbeitszeit

        End If
    End Sub
#End Region

#Region " Stammdatenverwaltung "
    Private Sub btnStammdaten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStammdaten.Click
        ' The dialog gets the document's master data and standard week objects.
        Dim frm As New frmStammdaten(MyDoc.Stammdaten, MyDoc.Standardwoche)
        frm.ShowDialog()
    End Sub
#End Region

#Region " Registrierung "
    ''' <summary>
    ''' Each license event below shows the license dialog with its own message. OK returns and
    ''' leaves LizenzGültig as it is; any other result sets it to False.
    ''' </summary>
    Private Sub LizenzdateiFehlt() Handles MeineLizenz.LizenzdateiFehlt
        Dim frm As New frmLizenz
        frm.lblHinweis.Text = "Es konnte keine gütlige Lizenzdatei gefunden werden."

        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Exit Sub
        Else
            ' When this event is raised during MeineLizenz.Read in frmDokument_Load, False here
            ' makes Load close the window instead of calling Start.
            LizenzGültig = False
        End If
    End Sub
    Private Sub LizenzdateiUngültig() Handles MeineLizenz.LizenzdateiUngültig
        Dim frm As New frmLizenz
        frm.lblHinweis.Text = "Die vorhandene Lizenzdatei ist ungültig."

        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Exit Sub
        Else
            LizenzGültig = False
        End If
    End Sub
    Private Sub LizenzAbgelaufen() Handles MeineLizenz.LizenzAbgelaufen
        Dim frm As New frmLizenz
        frm.lblHinweis.Text = "Die Lizenzdatei ist abgelaufen."

        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Exit Sub
        Else
            LizenzGültig = False
        End If
    End Sub
    Private Sub SeriennummerUngültig() Handles MeineLizenz.SeriennummerUngültig
        Dim frm As New frmLizenz
        frm.lblHinweis.Text = "Die Seriennummer ist ungültig."

        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Exit Sub
        Else
            LizenzGültig = False
        End If
    End Sub
    Private Sub LizenzFehler() Handles MeineLizenz.LizenzFehler
        Dim frm As New frmLizenz
        frm.lblHinweis.Text = "Bei der Prüfung der Lizenzdatei ist ein Fehler aufgetreten."

        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Exit Sub
        Else
            LizenzGültig = False
        End If
    End Sub
#End Region

#Region " Load-Routine "
    Private Sub frmDokument_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Reading the license can raise the license events handled above, which decide
        ' LizenzGültig before it is tested below.
        MeineLizenz.Read()

        If LizenzGültig = True Then
            If MeineLizenz.Lizenzinhaber.Typ = "Firma" Then
                lblLizenztyp.Text = "Commercial Edition"
            ElseIf MeineLizenz.Lizenzinhaber.Typ = "DEMO" Then
                lblLizenztyp.Text = "DEMOVERSION"
            Else
                lblLizenztyp.Text = "Personal Edition"
            End If

            ' This date marks a license without an end date. The string is parsed with the current
            ' culture, and the date on the other branch is shown in the same way.
            If MeineLizenz.Ablaufdatum = CDate("01.01.9999 00:00:00") Then
                lblGültigBis.Text = "Gültig bis: unbegrenzt"
            Else
                lblGültigBis.Text = "Gültig bis: " & MeineLizenz.Ablaufdatum.Date
            End If

            lblVersion.Text = "Version: " & My.Application.Info.Version.ToString
            lblCopyright.Text = My.Application.Info.Copyright

            Start()
        Else
            ' Closing from Load goes through frmDokument_FormClosing, which saves the document and
            ' then ends the application.
            Me.Close()
        End If

    End Sub
#End Region

#Region " Menü "
    Private Sub btnInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInfo.Click
        Dim frm As New frmInformation
        frm.ShowDialog()
    End Sub

#End Region

#Region " DatenPrüfen"
    ''' <summary>
    ''' Compares the license holder with the first master data row: the company for type "Firma",
    ''' the surname for every other type. On a mismatch the changes are accepted, so closing has
    ''' none left to save, the document is closed and False is returned.
    ''' </summary>
    Private Function LizenzCheck() As Boolean
        Try
            If MeineLizenz.Lizenzinhaber.Typ = "Firma" Then
                If MeineLizenz.Lizenzinhaber.Firma <> MyDoc.Daten.Stammdaten.Rows(0)("Firma") Then
                    MsgBox("Das geladene Dokument passt nicht zu den Lizenzinformationen.", MsgBoxStyle.Critical)
                    MyDoc.Daten.AcceptChanges()
                    MyDoc.Close()
                    Return False
                Else
                    Return True
                End If
            Else
                If MeineLizenz.Lizenzinhaber.Nachname <> MyDoc.Daten.Stammdaten.Rows(0)("Nachname") Then
                    MsgBox("Das geladene Dokument passt nicht zu den Lizenzinformationen.", MsgBoxStyle.Critical)
                    MyDoc.Daten.AcceptChanges()
                    MyDoc.Close()
                    Return False
                End If
            End If

            Return True
        Catch ex As Exception
            ' Any exception, such as a master data table without rows, returns False without a
            ' message and without closing the document.
            Return False
        End Try

    End Function
    Private Sub btnDatenPrüfen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDatenPrüfen.Click
        ' Only one error log window is kept. A second click brings the open one to the front
        ' instead of opening another.
        If Not FormIsLoaded("frmFehlerprotokoll") Then
            Dim frm As New frmFehlerprotokoll
            frm.Show()
        Else
            Application.OpenForms("frmFehlerprotokoll").Activate()
        End If
    End Sub
    ''' <summary>
    ''' Looks up an open form by its Name property, not by its class, and ignores case. The loop
    ''' stops at the first match.
    ''' </summary>
    Public Function FormIsLoaded(ByVal Formular As String) As Boolean

        Dim Gefunden As Boolean = False

        For Each frm As Form In Application.OpenForms
            If frm.Name.ToLower = Formular.ToLower Then
                Gefunden = True
                Exit For
            End If
        Next
        Return Gefunden
    End Function
#End Region

#Region " Kontextmenü "
    ''' <summary>
    ''' Loads the day of the selected row in the visible month grid into AktuellerArbeitstag, which
    ''' the context-menu handlers below then change.
    ''' </summary>
    Private Sub ÜbersichtSelection()
        Try
            Dim datum As String
            Dim Zeile As Integer

            Select Case ÜbersichtsTab.SelectedTab.Text
                Case "Februar" : Zeile = DGVFebruar.CurrentCell.RowIndex : datum = DGVFebruar.Item("Datum", Zeile).Value
                Case "März" : Zeile = DGVMärz.CurrentCell.RowIndex : datum = DGVMärz.Item("Datum", Zeile).Value
                Case "April" : Zeile = DGVApril.CurrentCell.RowIndex : datum = DGVApril.Item("Datum", Zeile).Value
                Case "Mai" : Zeile = DGVMai.CurrentCell.RowIndex : datum = DGVMai.Item("Datum", Zeile).Value
                Case "Juni" : Zeile = DGVJuni.CurrentCell.RowIndex : datum = DGVJuni.Item("Datum", Zeile).Value
                Case "Juli" : Zeile = DGVJuli.CurrentCell.RowIndex : datum = DGVJuli.Item("Datum", Zeile).Value
                Case "August" : Zeile = DGVAugust.CurrentCell.RowIndex : datum = DGVAugust.Item("Datum", Zeile).Value
                Case "September" : Zeile = DGVSeptember.CurrentCell.RowIndex : datum = DGVSeptember.Item("Datum", Zeile).Value
                Case "Oktober" : Zeile = DGVOktober.CurrentCell.RowIndex : datum = DGVOktober.Item("Datum", Zeile).Value
                Case "November" : Zeile = DGVNovember.CurrentCell.RowIndex : datum = DGVNovember.Item("Datum", Zeile).Value
                Case "Dezember" : Zeile = DGVDezember.CurrentCell.RowIndex : datum = DGVDezember.Item("Datum", Zeile).Value
                ' Any tab text not listed, including "Januar", reads from the January grid.
                Case Else : Zeile = DGVJanuar.CurrentCell.RowIndex : datum = DGVJanuar.Item("Datum", Zeile).Value
            End Select
            ' The Datum cell is converted with CDate, and the day is read from MyDoc.Daten through
            ' the filter built for that date.
            AktuellerArbeitstag.Fill(MyDoc.Daten, DateFilter(CDate(datum), False), MyDoc.Standardwoche)
        Catch ex As Exception
            ' No cell selected or a Datum cell that cannot be converted: an empty day, which
            ' matches no row, so the calling menu handler changes nothing.
            AktuellerArbeitstag = New Objects.Arbeitstag

        End Try
    End Sub

    ''' <summary>
    ''' Each menu action follows the same order: select the row's day, change it in memory, then
    ''' write it back with the same date filter into the "Daten" table. Skipping the selection step
    ''' would change whatever day AktuellerArbeitstag last held.
    ''' </summary>
    Private Sub StandardwerteAktuellerArbeitstag_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StandardwerteFürDiesenTagErfassenToolStripMenuItem.Click
        ÜbersichtSelection()
        AktuellerArbeitstag.Standard()
        AktuellerArbeitstag.Update(MyDoc.Daten, _
                                      DateFilter(AktuellerArbeitstag.Datum, False), _
                                      "Daten", _
                                      True)

    End Sub

    Private Sub AktuelleZeitBeginnAktuellerArbeitstag_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AktuelleZeitAlsArbeitsbeginToolStripMenuItem.Click
        ÜbersichtSelection()
        ' Sets the begin time of the selected day to the current time before it is stored.
        AktuellerArbeitstag.BeginNow()
        AktuellerArbeitstag.Update(MyDoc.Daten, _
                                      DateFilter(AktuellerArbeitstag.Datum, False), _
                                      "Daten", _
                                      True)
    End Sub

    Private Sub AktuelleZeitEndeAktuellerArbeitstag_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AktuelleZeitAlsArbeitsendeToolStripMenuItem.Click
        ÜbersichtSelection()
        ' Sets the end time of the selected day to the current time before it is stored.
        AktuellerArbeitstag.EndNow()
        AktuellerArbeitstag.Update(MyDoc.Daten, _
                                      DateFilter(AktuellerArbeitstag.Datum, False), _
                                      "Daten", _
                                      True)

    End Sub


    Private Sub LöschenAktuellerArbeitstag_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AlleEingabenFürDiesenTagLöschenToolStripMenuItem.Click
        ÜbersichtSelection()
        ' Clears all entries of the day, and the cleared values overwrite the stored row.
        AktuellerArbeitstag.Clear()
        AktuellerArbeitstag.Update(MyDoc.Daten, _
                                      DateFilter(AktuellerArbeitstag.Datum, False), _
                                      "Daten", _
                                      True)
    End Sub

#End Region

#Region " Lizenzverwaltung "
    Private Sub btnLizenzverwaltung_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLizenzverwaltung.Click
        Dim frm As New frmLizenz
        frm.lblHinweis.Text = "Hier können Sie die Lizenzverwaltung durchführen."
        ' In management mode the demo license button is off, and import and delete are on.
        frm.btnDemolizenz.Enabled = False
        frm.btnLizenzImport.Enabled = True
        frm.btnLizenzLöschen.Enabled = True
        ' Converting is offered only when the current license is not a demo license; otherwise the
        ' button keeps the state set in the dialog.
        If Not MeineLizenz.Lizenzinhaber.Typ = "DEMO" Then
            frm.btnKonvertieren.Enabled = True
        End If
        frm.ShowDialog()
    End Sub
#End Region

#Region " Ansichten "

    Private Sub btnJahresübersicht_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJahresübersicht.Click
        ' A single year overview window is kept. Its title is set only when it is created, so
        ' activating it later does not refresh the year.
        If Not FormIsLoaded("frmPlan") Then
            Dim frm As New frmPlan
            frm.lblTitel.Text = "Jahresübersicht " & MyDoc.Stammdaten.Jahr
            frm.Show()
        Else
            Application.OpenForms("frmPlan").Activate()
        End If
    End Sub

#End Region

End Class
