Imports Functions

Partial Public Class frmDokument
    Inherits System.Windows.Forms.Form

#Region " Menüauswahl "
    '' Macht den geklickten Menübutton aktiv, alle anderen inaktiv,
    '' und zeigt das Inhaltspanel des Menüs an.
    Private Sub Menü_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDatei.Click, btnÜbersicht.Click, btnBearbeiten.Click, btnOptionen.Click, btnExtras.Click, btnEnde.Click
        ' Der angezeigte Tag wird geschrieben, so sehen Übersicht, Berichte und Extras die Eingaben.
        SetArbeitstag()
        For Each btn In MeinMenü
            btn.Tag = ""
            btn.BackgroundImage = My.Resources.btnnormal
            PanelOff(btn.text)
        Next

        sender.Tag = "aktiv"
        sender.BackgroundImage = My.Resources.btnaktiv : PanelOn(sender.Text)

        Select Case sender.Text
            Case "Übersicht"
                ' Wie beim Start mit der Übersicht: Saldo auch als Uhrzeit.
                btnÜberstunden.Text = "Überstundensaldo: " & MyDoc.Übersicht.Saldo & " Stunden - dies entspricht " & Functions.Allgemein.Uhrzeit(MyDoc.Übersicht.Saldo)
                ' Urlaub und Fehltage wie in RefreshData, nach Buchungen in Zeitraum oder Bearbeiten.
                btnUrlaub.Text = MyDoc.Übersicht.UrlaubText
                btnFehltage.Text = "Fehltage: " & MyDoc.Übersicht.Fehltage & " Tage"
            Case "Bearbeiten"
                ' Der Tag des Kalenders wird angezeigt, so öffnen Jahresübersicht und
                ' Fehlerprotokoll einen Tag.
                GetArbeitstag(ProCalendar.GetDatum.ToShortDateString)
        End Select
    End Sub
#End Region

#Region " Datei "
    '' Startet den Assistenten für ein neues Dokument.
    Private Sub btnNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNeu.Click
        Dim frm As New frmNeu
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then DokumentLaden(frm.txtDatenbank.Text, MyDBFile("", frm.txtSpeicherort.Text, ""), frm.txtKennwort.Text)
    End Sub

    '' Öffnet ein Dokument nach Auswahl der Datei und Eingabe des Kennworts.
    Private Sub btnÖffnen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnÖffnen.Click
        OpenFileDialog.Title = "PTC Dokument öffnen"
        OpenFileDialog.Filter = "PTC-Dokument|*.mdb"
        OpenFileDialog.InitialDirectory = MeineOptionen.Arbeitsverzeichnis
        If OpenFileDialog.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub

        Dim myLoginForm As New frmKennwort
        If myLoginForm.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        DokumentLaden(Dateiname(OpenFileDialog.FileName), Dateipfad(OpenFileDialog.FileName), myLoginForm.txtKennwort.Text)
    End Sub

    '' Schließt das offene Dokument und lädt das angegebene (Öffnen, neues Dokument).
    Private Sub DokumentLaden(ByVal Datenbank As String, ByVal Pfad As String, ByVal Kennwort As String)
        DokumentSchliessen()
        ' Still loaded when saving on closing failed: the open document stays.
        If MyDoc.Geladen Then Exit Sub

        If MyDoc.Load(Datenbank, Pfad, Kennwort) = False Then
            MsgBox("Das Dokument konnte nicht geladen werden.", MsgBoxStyle.Critical)
        ElseIf LizenzCheck() = False Then
            MsgBox("Das Dokument konnte nicht geladen werden.", MsgBoxStyle.Critical)
        End If

        RefreshData()
    End Sub

    '' Schreibt den aktuellen Tag und speichert das Dokument.
    Private Sub btnSpeichern_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSpeichern.Click
        SetArbeitstag()
        If MyDoc.Save() Then
            MsgBox("Das Dokument wurde erfolgreich gespeichert.", MsgBoxStyle.Information)
        Else
            MsgBox("Beim Speichern des Dokuments ist ein Fehler aufgetreten.", MsgBoxStyle.Critical)
        End If
    End Sub

    '' Schreibt den aktuellen Tag und schließt das Dokument.
    Private Sub btnSchliessen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSchliessen.Click
        DokumentSchliessen()
        RefreshData()
    End Sub

    '' Schließt das offene Dokument mit seinem Tag (Schließen, Öffnen, neues Dokument).
    Private Sub DokumentSchliessen()
        SetArbeitstag()
        ' Close fragt bei ungespeicherten Änderungen nach dem Speichern und leert auch die
        ' Optionen, die wie beim Start wieder im Dokument stehen.
        MyDoc.Close()
        MeineOptionen.Update(MyDoc.Daten)
    End Sub

    '' Exportiert die Tabelle des Buttons (Daten, Stammdaten, Standardwerte) als XML-Datei.
    Private Sub btnXMLExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDatenXML.Click, btnStammdatenXML.Click, btnStandardwerteXML.Click
        Dim Tabelle As String

        Select Case sender.Name
            Case "btnStammdatenXML" : Tabelle = "Stammdaten"
            Case "btnStandardwerteXML" : Tabelle = "Standardwerte"
            Case Else : Tabelle = "Daten"
        End Select

        '// Sicherheitsabfrage
        MsgBox("Bitte beachten Sie bei dem Export der " & Tabelle & ", dass Ihre Daten dann im Klartext in eine XML-Datei geschrieben werden. Diese Datei kann mit jedem Texteditor angezeigt werden.", MsgBoxStyle.Exclamation)

        '// Verzeichnis auswählen lassen und Export starten
        FolderBrowserDialog.Description = "Bitte geben Sie den Speicherort für den XML-Export der PTC " & Tabelle & " an."
        FolderBrowserDialog.SelectedPath = MeineOptionen.Exportverzeichnis

        If FolderBrowserDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            If MyDoc.ExportXML(Tabelle, FolderBrowserDialog.SelectedPath, True) = True Then
                MsgBox("Die " & Tabelle & " wurden erfolgreich exportiert.", MsgBoxStyle.Information)
            Else
                MsgBox("Bei dem Export der " & Tabelle & " ist ein Fehler aufgetreten.", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    '' Beendet das Programm (FormClosing schreibt den Tag und schließt das Dokument).
    Private Sub btnBeenden_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBeenden.Click
        Me.Close()
    End Sub
#End Region

#Region " Tageswahl "
    '' Schreibt den angezeigten Tag und zeigt den gewählten Tag an.
    Private Sub ProCalendar_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles ProCalendar.DateChanged
        SetArbeitstag()
        GetArbeitstag(ProCalendar.GetDatum.ToShortDateString)
    End Sub

    '' Die Tagesbuttons setzen nur den Kalender, DateChanged wechselt den Tag.
    Private Sub btnVortag_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVortag.Click
        ProCalendar.SetDate(ProCalendar.GetDatum.AddDays(-1))
    End Sub

    Private Sub btnNächsterTag_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNächsterTag.Click
        ProCalendar.SetDate(ProCalendar.GetDatum.AddDays(1))
    End Sub

    Private Sub btnHeute_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHeute.Click
        ProCalendar.SetDate(Now.Date)
    End Sub

    '' Öffnet den doppelt geklickten Tag einer Monatsliste im Bearbeiten-Panel.
    Private Sub Monatsliste_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVJanuar.CellDoubleClick, DGVFebruar.CellDoubleClick, DGVMärz.CellDoubleClick, DGVApril.CellDoubleClick, DGVMai.CellDoubleClick, DGVJuni.CellDoubleClick, DGVJuli.CellDoubleClick, DGVAugust.CellDoubleClick, DGVSeptember.CellDoubleClick, DGVOktober.CellDoubleClick, DGVNovember.CellDoubleClick, DGVDezember.CellDoubleClick
        Dim Zeile As Integer = sender.CurrentCell.RowIndex
        Dim MeinDatum As String = sender.Item("Datum", Zeile).Value

        ProCalendar.SetDate(CDate(MeinDatum))
        btnBearbeiten.PerformClick()
    End Sub
#End Region

#Region " Bearbeiten-Buttons "
    '' Trägt die aktuelle Uhrzeit als Arbeitsbeginn ein.
    Private Sub btnArbeitsbeginn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnArbeitsbeginn.Click
        MeinArbeitstag.BeginNow()
        txtBeginn.Text = MeinArbeitstag.Beginn
        ErrorProvider.SetError(txtBeginn, "")
    End Sub

    '' Trägt die aktuelle Uhrzeit als Arbeitsende ein.
    Private Sub btnArbeitsende_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnArbeitsende.Click
        MeinArbeitstag.EndNow()
        txtEnde.Text = MeinArbeitstag.Ende
        ErrorProvider.SetError(txtEnde, "")
    End Sub

    '' Setzt den Tag auf seine Standardwerte.
    Private Sub btnStandard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStandard.Click
        MeinArbeitstag.Standard()
        ArbeitstagAnzeigen()
    End Sub

    '' Löscht alle Eingaben des Tages.
    Private Sub btnLöschen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLöschen.Click
        MeinArbeitstag.Clear()
        ArbeitstagAnzeigen()
    End Sub
#End Region

#Region " Eingabeprüfung "
    Private Sub Uhrzeitfeld_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBeginn.KeyPress, txtEnde.KeyPress
        Functions.Eingabe.KeyPress(sender, e, "Uhrzeit")
    End Sub

    Private Sub Dezimalfeld_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPause.KeyPress, txtKorrektur.KeyPress
        Functions.Eingabe.KeyPress(sender, e, "Dezimalzahl")
    End Sub

    '' Prüft Beginn und Ende: leer oder eine lesbare Uhrzeit.
    Private Sub Uhrzeitfeld_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBeginn.Validating, txtEnde.Validating
        ErrorProvider.SetIconPadding(sender, 3)
        Try
            ' Wie Arbeitstag.Ist: die Uhrzeit hinter einem Datum gelesen.
            If Not sender.Text = Nothing Then DateTime.Parse(Now.Date.ToShortDateString & " " & sender.Text)
            ErrorProvider.SetError(sender, "")
        Catch ex As FormatException
            ErrorProvider.SetError(sender, "Die eingegebene Uhrzeit ist ungültig.")
        End Try
    End Sub

    '' Prüft Pause und Korrektur: leer (gilt als 0) oder eine Zahl.
    Private Sub Dezimalfeld_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPause.Validating, txtKorrektur.Validating
        ErrorProvider.SetIconPadding(sender, 3)
        If sender.Text = Nothing OrElse IsNumeric(sender.Text) Then
            ErrorProvider.SetError(sender, "")
        Else
            ErrorProvider.SetError(sender, "Die eingegebene Zahl ist ungültig.")
        End If
    End Sub
#End Region

End Class
