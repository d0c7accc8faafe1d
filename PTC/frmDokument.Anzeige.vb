Imports Functions

Partial Public Class frmDokument
    Inherits System.Windows.Forms.Form

#Region " Panelsteuerung "
    '' Gibt das Inhaltspanel zum Text eines Menübuttons zurück.
    Private Function MenüPanel(ByVal Menü As String) As Panel
        Select Case Menü
            Case "Datei" : Return DateiPanel
            Case "Übersicht" : Return ÜbersichtPanel
            Case "Bearbeiten" : Return BearbeitenPanel
            Case "Optionen" : Return OptionenPanel
            Case "Extras" : Return ExtrasPanel
            Case Else : Return EndePanel
        End Select
    End Function

    '' Zeigt das Inhaltspanel des Menüs an.
    Private Sub PanelOn(ByVal Menü As String)
        MenüPanel(Menü).Visible = True
    End Sub

    '' Blendet das Inhaltspanel des Menüs aus.
    Private Sub PanelOff(ByVal Menü As String)
        MenüPanel(Menü).Visible = False
    End Sub
#End Region

#Region " Optionen anzeigen und übernehmen "
    '' Zeigt die Werte des Optionen-Objekts auf der Optionen-Seite an
    '' und schaltet die QuickInfos nach der Option ToolTip ein oder aus.
    Private Sub GetOptionen()
        cbxStartaktion.SelectedItem = MeineOptionen.Startaktion
        txtStandarddokument.Text = MeineOptionen.Standarddokument
        bolVollbild.Checked = MeineOptionen.Vollbild
        txtArbeitsverzeichnis.Text = MeineOptionen.Arbeitsverzeichnis
        txtExportverzeichnis.Text = MeineOptionen.Exportverzeichnis
        bolAutopause.Checked = MeineOptionen.Autopause
        txtSaldohinweis.Text = MeineOptionen.Saldohinweis
        txtSaldowarnung.Text = MeineOptionen.Saldowarnung
        txtMaxSollIstDiff.Text = MeineOptionen.MaxSollIstDiff
        bolToolTip.Checked = MeineOptionen.ToolTip
        bolFeiertagGleichArbeitstag.Checked = MeineOptionen.FeiertagArbeitszeit

        StandardToolTip.Active = MeineOptionen.ToolTip
        QuickInfo.Active = MeineOptionen.ToolTip
    End Sub

    '' Übernimmt die Werte der Optionen-Seite in das Optionen-Objekt.
    Private Sub SetOptionen()
        MeineOptionen.Startaktion = cbxStartaktion.Text
        MeineOptionen.Standarddokument = txtStandarddokument.Text
        MeineOptionen.Vollbild = bolVollbild.Checked
        MeineOptionen.Arbeitsverzeichnis = txtArbeitsverzeichnis.Text
        MeineOptionen.Exportverzeichnis = txtExportverzeichnis.Text
        MeineOptionen.Autopause = bolAutopause.Checked
        MeineOptionen.Saldohinweis = txtSaldohinweis.Text
        MeineOptionen.Saldowarnung = txtSaldowarnung.Text
        MeineOptionen.MaxSollIstDiff = txtMaxSollIstDiff.Text
        MeineOptionen.ToolTip = bolToolTip.Checked
        MeineOptionen.FeiertagArbeitszeit = bolFeiertagGleichArbeitstag.Checked
    End Sub
#End Region

#Region " Arbeitstag anzeigen und übernehmen "
    '' Füllt MeinArbeitstag mit dem Tag des übergebenen Datums und
    '' zeigt ihn mit Soll, Ist und Differenz im Bearbeiten-Panel an.
    Private Sub GetArbeitstag(ByVal Datum As String)
        MeinArbeitstag.Autopause = MeineOptionen.Autopause
        MeinArbeitstag.Fill(MyDoc.Daten, DateFilter(CDate(Datum), False), MyDoc.Standardwoche)

        ArbeitstagAnzeigen()
        lblTagesdatum.Text = MeinArbeitstag.Wochentag & ", " & MeinArbeitstag.Datum
    End Sub

    '' Zeigt MeinArbeitstag in den Feldern an, ohne den Tag neu zu lesen.
    Private Sub ArbeitstagAnzeigen()
        ' Die Funktion wird zuerst gesetzt: ihr SelectedIndexChanged trägt Standardwerte ein,
        ' die von den Werten des Tages darunter überschrieben werden.
        cbxFunktion.SelectedItem = GetFunktion(MeinArbeitstag.Funktion)
        txtBeginn.Text = MeinArbeitstag.Beginn
        txtEnde.Text = MeinArbeitstag.Ende
        txtPause.Text = MeinArbeitstag.Pause
        txtKorrektur.Text = MeinArbeitstag.Korrektur
        txtFaktor.Text = MeinArbeitstag.Faktor
        txtBemerkung.Text = MeinArbeitstag.Bemerkung
        txtSoll.Text = MeinArbeitstag.Soll
        txtIst.Text = MeinArbeitstag.Ist
        txtDifferenz.Text = MeinArbeitstag.Differenz

        ' Die angezeigten Werte sind die des Tages, Fehler früherer Eingaben gelten nicht mehr.
        ErrorProvider.Clear()
    End Sub

    '' Übernimmt die Felder des Bearbeiten-Panels in MeinArbeitstag und
    '' schreibt den Tag mit Protokolleintrag in das Dokument.
    Private Sub SetArbeitstag()
        ' Ohne Dokument oder bevor ein Tag angezeigt wurde, gibt es keinen Tag zu schreiben.
        If MyDoc.Geladen = False Or MeinArbeitstag.Datum = Nothing Then Exit Sub

        If ErrorCheck() <> "keine Fehler" Then
            MsgBox(ErrorCheck() & "Der Tag " & MeinArbeitstag.Datum & " wurde nicht übernommen.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        MeinArbeitstag.Funktion = GetFunktion(cbxFunktion.SelectedItem)
        MeinArbeitstag.Beginn = txtBeginn.Text
        MeinArbeitstag.Ende = txtEnde.Text
        ' Beginn und Ende stehen vor der Pause, weil die Autopause von ihnen abhängt.
        MeinArbeitstag.Pause = If(txtPause.Text = Nothing, "0", txtPause.Text)
        MeinArbeitstag.Korrektur = If(txtKorrektur.Text = Nothing, "0", txtKorrektur.Text)
        MeinArbeitstag.Faktor = txtFaktor.Text
        MeinArbeitstag.Bemerkung = txtBemerkung.Text
        MeinArbeitstag.Update(MyDoc.Daten, DateFilter(MeinArbeitstag.Datum, False), "Daten", True)
    End Sub
#End Region

End Class
