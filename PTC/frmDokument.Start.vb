' Sets up the main time-tracking form and keeps its display in step with the loaded document.
' Start registers the six menu buttons and twelve month grids, binds each grid through its own
' binding source to the same Daten member of MyDoc.Daten, and fixes the column layout. It then
' reads and writes the options file, asks for a password and loads the default document if one is
' set, calls RefreshData and switches on one start panel. RefreshData fills labels, enables
' buttons by MyDoc.Geladen, limits the calendar to the document year and filters each month grid.
' The hover handlers skip any button whose Tag is not empty, which is how Start marks the active
' button.
Imports proControls
Imports Microsoft.Reporting.WinForms

Partial Public Class frmDokument
    Inherits Form

#Region "Private Methods"

    Private Sub Start()

        ' Names starting with b hold column widths in pixels. Names starting with i hold display
        ' positions 0 to 10. Bemerkung gets no width and fills the remaining space.
        Dim bID, iID, bDatum, iDatum, bWochentag, iWochentag, bBeginn, iBeginn, bEnde, iEnde, bPause, iPause, bKorrektur, iKorrektur, bFaktor, iFaktor, bFunktion, iFunktion, bDifferenz, iDifferenz, iBemerkung As Integer
        Dim btn As Object

        bID = 30
        iID = 0
        bDatum = 75
        iDatum = 1
        bWochentag = 90
        iWochentag = 2
        bBeginn = 60
        iBeginn = 3
        bEnde = 60
        iEnde = 4
        bPause = 60
        iPause = 5
        bKorrektur = 65
        iKorrektur = 6
        bFaktor = 60
        iFaktor = 7
        bFunktion = 65
        iFunktion = 8
        bDifferenz = 65
        iDifferenz = 9
        iBemerkung = 10

        ' RefreshData sets this flag again on every call.
        MyDoc.Debug = True
        ' The loop further down resets every button in this list to the inactive state before one
        ' is switched on.
        MeinMenü.Add(btnDatei)
        MeinMenü.Add(btnÜbersicht)
        MeinMenü.Add(btnBearbeiten)
        MeinMenü.Add(btnOptionen)
        MeinMenü.Add(btnExtras)
        MeinMenü.Add(btnEnde)

        ' The column layout loop below works only on the grids added to this list.
        MeineListen.Add(DGVJanuar)
        MeineListen.Add(DGVFebruar)
        MeineListen.Add(DGVMärz)
        MeineListen.Add(DGVApril)
        MeineListen.Add(DGVMai)
        MeineListen.Add(DGVJuni)
        MeineListen.Add(DGVJuli)
        MeineListen.Add(DGVAugust)
        MeineListen.Add(DGVSeptember)
        MeineListen.Add(DGVOktober)
        MeineListen.Add(DGVNovember)
        MeineListen.Add(DGVDezember)

        ' Each month has its own binding source over the same table, so RefreshData can give each
        ' one its own Filter without touching the other grids.
        BSJanuar.DataSource = MyDoc.Daten : BSJanuar.DataMember = "Daten"
        DGVJanuar.DataSource = BSJanuar

        BSFebruar.DataSource = MyDoc.Daten : BSFebruar.DataMember = "Daten"
        DGVFebruar.DataSource = BSFebruar

        BSMärz.DataSource = MyDoc.Daten : BSMärz.DataMember = "Daten"
        DGVMärz.DataSource = BSMärz

        BSApril.DataSource = MyDoc.Daten : BSApril.DataMember = "Daten"
        DGVApril.DataSource = BSApril

        BSMai.DataSource = MyDoc.Daten : BSMai.DataMember = "Daten"
        DGVMai.DataSource = BSMai

        BSJuni.DataSource = MyDoc.Daten : BSJuni.DataMember = "Daten"
        DGVJuni.DataSource = BSJuni

        BSJuli.DataSource = MyDoc.Daten : BSJuli.DataMember = "Daten"
        DGVJuli.DataSource = BSJuli

        BSAugust.DataSource = MyDoc.Daten : BSAugust.DataMember = "Daten"
        DGVAugust.DataSource = BSAugust

        BSSeptember.DataSource = MyDoc.Daten : BSSeptember.DataMember = "Daten"
        DGVSeptember.DataSource = BSSeptember

        BSOktober.DataSource = MyDoc.Daten : BSOktober.DataMember = "Daten"
        DGVOktober.DataSource = BSOktober

        BSNovember.DataSource = MyDoc.Daten : BSNovember.DataMember = "Daten"
        DGVNovember.DataSource = BSNovember

        BSDezember.DataSource = MyDoc.Daten : BSDezember.DataMember = "Daten"
        DGVDezember.DataSource = BSDezember

        ' The columns exist only once the grids are bound above, so this loop has to run after the
        ' binding; each column is looked up by name.
        For Each DGV In MeineListen
            With DGV
                .columns("ID").width = bID
                .Columns("ID").DisplayIndex = iID
                .Columns("Datum").Width = bDatum
                .Columns("Datum").DisplayIndex = iDatum
                .Columns("Wochentag").Width = bWochentag
                .Columns("Wochentag").DisplayIndex = iWochentag
                .Columns("Beginn").Width = bBeginn
                .Columns("Beginn").DisplayIndex = iBeginn
                .Columns("Ende").Width = bEnde
                .Columns("Ende").DisplayIndex = iEnde
                .Columns("Pause").Width = bPause
                .Columns("Pause").DisplayIndex = iPause
                .Columns("Korrektur").Width = bKorrektur
                .Columns("Korrektur").DisplayIndex = iKorrektur
                .Columns("Faktor").Width = bFaktor
                .Columns("Faktor").DisplayIndex = iFaktor
                .Columns("Funktion").Width = bFunktion
                .Columns("Funktion").DisplayIndex = iFunktion
                .Columns("Differenz").Width = bDifferenz
                .Columns("Differenz").DisplayIndex = iDifferenz
                .Columns("Bemerkung").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                .Columns("Bemerkung").DisplayIndex = iBemerkung
            End With
        Next

        ' An empty Tag marks a button as inactive for ButtonEnter and ButtonLeave. PanelOff is
        ' passed the button text, which identifies the panel.
        For Each btn In MeinMenü

            btn.Tag = ""
            btn.BackgroundImage = My.Resources.btnnormal
            PanelOff(btn.text)

        Next

        ' AcceptChanges after the import leaves the loaded option rows unmodified, so only changes
        ' made from here on count as pending.
        If IO.File.Exists(Application.StartupPath & "\Optionen.xml") Then

            MyDoc.ImportXML("Optionen", Application.StartupPath)
            MeineOptionen.Fill(MyDoc.Daten)
            MyDoc.Daten.Tables("Optionen").AcceptChanges()

        End If

        ' This runs whether or not the file existed, and the result is then written back to
        ' Optionen.xml in the program folder.
        MeineOptionen.Update(MyDoc.Daten)

        ' Changes are accepted only when the export succeeded; on failure they stay pending and a
        ' message is shown.
        If MyDoc.ExportXML("Optionen", Application.StartupPath, False) = False Then

            MsgBox("Beim Update der Optionen ist ein Fehler aufgetreten.", MsgBoxStyle.Critical)

        Else

            MyDoc.Daten.Optionen.AcceptChanges()

        End If

        If MeineOptionen.Vollbild = True Then

            Me.WindowState = FormWindowState.Maximized

        End If

        GetOptionen()

        ' The password dialog appears only when a default document is configured. If the dialog is
        ' not confirmed, nothing is loaded and the start action is left as it is.
        If MeineOptionen.Standarddokument <> Nothing Then

            Dim myLoginForm As New frmKennwort
            Dim Kennwort As String
            If myLoginForm.ShowDialog() = Windows.Forms.DialogResult.OK Then

                Kennwort = myLoginForm.txtKennwort.Text
                MyDoc.Daten.AcceptChanges()

                ' The stored default document is split into file name and folder by the helper
                ' functions before it is passed to Load with the password.
                If MyDoc.Load(Functions.Allgemein.Dateiname(MeineOptionen.Standarddokument), Functions.Allgemein.Dateipfad(MeineOptionen.Standarddokument), Kennwort) = False Then

                    MsgBox("Das Dokument konnte nicht geladen werden.", MsgBoxStyle.Critical)

                Else

                    ' The licence check runs only after a successful load, and its failure shows
                    ' the same message as a failed load.
                    If LizenzCheck() = False Then

                        MsgBox("Das Dokument konnte nicht geladen werden.", MsgBoxStyle.Critical)

                    End If

                End If

            End If

        Else

            ' With no default document the Datei panel is the start action.
            MeineOptionen.Startaktion = "Datei"

        End If

        ' RefreshData runs whatever the outcome above, so labels and enabled buttons show whether
        ' a document is now loaded.
        RefreshData()

        If MyDoc.Geladen = True Then

            ' Matching is on exact text, and any unknown value falls through to the Datei panel.
            ' The Tag "aktiv" keeps the hover handlers from replacing the active image.
            Select Case MeineOptionen.Startaktion

                Case Is = "Übersicht"

                    btnÜbersicht.Tag = "aktiv"
                    btnÜbersicht.BackgroundImage = My.Resources.btnaktiv : PanelOn(btnÜbersicht.Text)
                    ' This replaces the shorter balance text set in RefreshData with one that adds
                    ' the Uhrzeit conversion of the same value.
                    btnÜberstunden.Text = "Überstundensaldo: " & MyDoc.Übersicht.Saldo & " Stunden - dies entspricht " & Functions.Allgemein.Uhrzeit(MyDoc.Übersicht.Saldo)

                Case Is = "Bearbeiten"

                    btnBearbeiten.Tag = "aktiv"
                    btnBearbeiten.BackgroundImage = My.Resources.btnaktiv : PanelOn(btnBearbeiten.Text)

                Case Is = "Optionen"

                    btnOptionen.Tag = "aktiv"
                    btnOptionen.BackgroundImage = My.Resources.btnaktiv : PanelOn(btnOptionen.Text)

                Case Is = "Extras"

                    btnExtras.Tag = "aktiv"
                    btnExtras.BackgroundImage = My.Resources.btnaktiv : PanelOn(btnExtras.Text)

                Case Else

                    btnDatei.Tag = "aktiv"
                    btnDatei.BackgroundImage = My.Resources.btnaktiv : PanelOn(btnDatei.Text)

            End Select

        Else

            btnDatei.Tag = "aktiv"
            btnDatei.BackgroundImage = My.Resources.btnaktiv : PanelOn(btnDatei.Text)

        End If

        ÜbersichtsTab.SelectTab(Functions.Allgemein.Monatsbezeichnung(Now.Month))

    End Sub

    Private Sub RefreshData()

        MyDoc.Debug = True
        MeinArbeitstag.Debug = True
        ' The holiday factor is copied from the master data before GetArbeitstag below loads the
        ' day.
        MeinArbeitstag.Feiertagsfaktor = MyDoc.Stammdaten.Feiertagsfaktor

        ' These summary texts are set even when no document is loaded.
        btnÜberstunden.Text = "Überstundensaldo: " & MyDoc.Übersicht.Saldo & " Stunden"
        btnUrlaub.Text = MyDoc.Übersicht.UrlaubText
        btnFehltage.Text = "Fehltage: " & MyDoc.Übersicht.Fehltage & " Tage"

        If MyDoc.Geladen = True Then

            Me.Text = MyDoc.Datenbank
            txtPerson.Text = MyDoc.Stammdaten.Person
            txtJahr.Text = MyDoc.Stammdaten.Jahr
            txtDokument.Text = MyDoc.Pfad & MyDoc.Datenbank

            ' The range is first widened to its widest span and then narrowed. A minimum above the
            ' old maximum, or a maximum below the old minimum, is never set in between. For Jahr
            ' 2024 the range ends up as 01.01.2024 to 31.12.2024 in day.month.year text.
            ProCalendar.MinDate = Date.Parse("01.01.1753 00:00:00")
            ProCalendar.MaxDate = Date.Parse("31.12.9998 00:00:00")
            ProCalendar.MinDate = Date.Parse("01.01." & txtJahr.Text & " 00:00:00")
            ProCalendar.MaxDate = Date.Parse("31.12." & txtJahr.Text & " 00:00:00")

            btnÜbersicht.Enabled = True
            btnBearbeiten.Enabled = True
            btnExtras.Enabled = True
            btnSpeichern.Enabled = True
            btnSchliessen.Enabled = True
            btnReportJahr.Enabled = True
            btnReportMonat.Enabled = True
            btnJahresübersicht.Enabled = True

        Else

            Me.Text = "kein Dokument geladen"
            txtPerson.Text = "-"
            txtJahr.Text = "-"
            txtDokument.Text = "kein Dokument geladen"

            btnÜbersicht.Enabled = False
            btnBearbeiten.Enabled = False
            btnExtras.Enabled = False
            btnSpeichern.Enabled = False
            btnSchliessen.Enabled = False
            btnReportJahr.Enabled = False
            btnReportMonat.Enabled = False
            btnJahresübersicht.Enabled = False

        End If

        If MyDoc.Stammdaten.Jahr = Now.Year Then ProCalendar.SetDate(Now.Date)
        ' Only the date text of the calendar date is passed. When the document year is not the
        ' current year, the calendar keeps the date it already had.
        GetArbeitstag(ProCalendar.GetDatum.ToShortDateString)
        ' MeinArbeitstag now holds the day loaded by GetArbeitstag on the line above.
        lblTagesdatum.Text = MeinArbeitstag.Wochentag & ", " & MeinArbeitstag.Datum

        ' The three checks run in order, and a later match replaces the image set by an earlier
        ' one. With Saldohinweis 10 and Saldowarnung 20, a balance of 8 gives green, 15 gives
        ' yellow and 25 gives red.
        If MyDoc.Übersicht.Saldo < MeineOptionen.Saldohinweis + 1 Then btnÜberstunden.Image = My.Resources.trafficlight_green
        If MyDoc.Übersicht.Saldo > MeineOptionen.Saldohinweis And MyDoc.Übersicht.Saldo < MeineOptionen.Saldowarnung + 1 Then btnÜberstunden.Image = My.Resources.trafficlight_yellow
        If MyDoc.Übersicht.Saldo > MeineOptionen.Saldowarnung And MyDoc.Übersicht.Saldo Then btnÜberstunden.Image = My.Resources.trafficlight_red

        ' DateFilter builds the filter from the document year and the month name. Each grid
        ' therefore shows only its own month of the shared table.
        BSJanuar.Filter = Functions.Allgemein.DateFilter(MyDoc.Stammdaten.Jahr, "Januar")
        BSFebruar.Filter = Functions.Allgemein.DateFilter(MyDoc.Stammdaten.Jahr, "Februar")
        BSMärz.Filter = Functions.Allgemein.DateFilter(MyDoc.Stammdaten.Jahr, "März")
        BSApril.Filter = Functions.Allgemein.DateFilter(MyDoc.Stammdaten.Jahr, "April")
        BSMai.Filter = Functions.Allgemein.DateFilter(MyDoc.Stammdaten.Jahr, "Mai")
        BSJuni.Filter = Functions.Allgemein.DateFilter(MyDoc.Stammdaten.Jahr, "Juni")
        BSJuli.Filter = Functions.Allgemein.DateFilter(MyDoc.Stammdaten.Jahr, "Juli")
        BSAugust.Filter = Functions.Allgemein.DateFilter(MyDoc.Stammdaten.Jahr, "August")
        BSSeptember.Filter = Functions.Allgemein.DateFilter(MyDoc.Stammdaten.Jahr, "September")
        BSOktober.Filter = Functions.Allgemein.DateFilter(MyDoc.Stammdaten.Jahr, "Oktober")
        BSNovember.Filter = Functions.Allgemein.DateFilter(MyDoc.Stammdaten.Jahr, "November")
        BSDezember.Filter = Functions.Allgemein.DateFilter(MyDoc.Stammdaten.Jahr, "Dezember")

    End Sub

    ''' <summary>
    ''' Only buttons with an empty Tag get the hover image. The active button keeps its image.
    ''' </summary>
    Private Sub ButtonEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnde.MouseEnter, btnÜbersicht.MouseEnter, btnBearbeiten.MouseEnter, btnOptionen.MouseEnter, btnExtras.MouseEnter, btnDatei.MouseEnter

        If sender.tag = "" Then sender.BackgroundImage = My.Resources.btnhover

    End Sub

    ''' <summary>
    ''' Restores the normal image on inactive buttons. Start and the button handlers must keep the
    ''' Tag in step with the image for this to work.
    ''' </summary>
    Private Sub ButtonLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnde.MouseLeave, btnÜbersicht.MouseLeave, btnBearbeiten.MouseLeave, btnOptionen.MouseLeave, btnExtras.MouseLeave, btnDatei.MouseLeave

        If sender.tag = "" Then sender.BackgroundImage = My.Resources.btnnormal

    End Sub

#End Region

End Class
