Imports Objects.Zeitraum

Public Class frmZeitraum
    Dim ButtonList As New Collection ' Array Liste um alle Aktion-Buttons aufzunehmen
    Dim MeinZeitraum As New Objects.Zeitraum ' mein Zeitraum aus der Objects.Zeitraum

    Private Sub frmZeitraum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        StandardToolTip.Active = frmDokument.MeineOptionen.ToolTip

        ' Füllen der Button-Liste
        With ButtonList
            .Add(btnFreizeitausgleich)
            .Add(btnUrlaub)
            .Add(btnFehltage)
            .Add(btnStandardwerte)
            .Add(btnLöschen)
        End With

    End Sub

    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUrlaub.Click, btnStandardwerte.Click, btnFreizeitausgleich.Click, btnFehltage.Click, btnLöschen.Click
        ' Button-Farben zurücksetzen
        For Each Elem In ButtonList
            ' Every action button is reset first, so only the clicked one stays highlighted.
            Elem.BackColor = Color.White
            Elem.FlatAppearance.MouseOverBackColor = Color.FromArgb(254, 254, 200)
            MeinZeitraum.Aktion = Nothing ' Aktion zurücksetzen
        Next

        sender.BackColor = Drawing.Color.LightGray
        sender.FlatAppearance.MouseOverBackColor = Drawing.Color.Lavender

        ' The Tag text set in the designer becomes the action, so renaming a Tag changes which
        ' action runs.
        MeinZeitraum.Aktion = sender.tag ' Aktion eintragen
    End Sub

    Private Sub Date_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartDate.ValueChanged, EndDate.ValueChanged
        ' Both dates are copied on every change of either picker, so neither end of the range goes
        ' stale.
        MeinZeitraum.Start = StartDate.Value.Date ' Starttdatum eintragen
        MeinZeitraum.Ende = EndDate.Value.Date ' Endtdatum eintragen

        ' Fehlertext verschiebenn
        MyErrorProvider.SetIconPadding(EndDate, 3)

        ' Dates are compared without time of day; an end before the start disables the start
        ' button until it is corrected.
        If StartDate.Value.Date > EndDate.Value.Date Then
            MyErrorProvider.SetError(EndDate, "Der angegebene Zeitraum ungültig.")
            btnStart.Enabled = False
        Else
            MyErrorProvider.SetError(EndDate, "")

            ' Anzahl der Tage eintragen
            txtTage.Text = MeinZeitraum.Tage

            ' Anzahl der Arbeitstage eintragen
            txtArbeitstage.Text = MeinZeitraum.Arbeitstage(frmDokument.MyDoc.Daten, frmDokument.MyDoc.Standardwoche)

            btnStart.Enabled = True
        End If

    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        'Aktion ausführen
        ' The dialog closes only on success; on False it stays open with the chosen action and
        ' range.
        If MeinZeitraum.AktionStart(frmDokument.MyDoc.Daten, frmDokument.MyDoc.Standardwoche) = True Then
            MsgBox("Die Aktion wurde erfolgreich ausgeführt.", MsgBoxStyle.Information, Nothing)
            Me.Close() ' Fenster schließen
        End If
    End Sub

End Class
