''' <summary>
''' Modal dialog that requires last name, first name and company before closing with OK, or closes
''' with Abort on cancel. Emptiness is stored as error text on MyErrorProvider, and finishing reruns
''' that validation before ErrorCheck scans the panel.
''' </summary>
Public Class frmKonvertierung

    Private Sub btnAbbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbbruch.Click
        Me.DialogResult = Windows.Forms.DialogResult.Abort
        Me.Close()
    End Sub

    Private Sub btnEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnde.Click
        ' Fields that never had the focus were never validated.
        For Each Feld As Object In {txtNachname, txtVorname, txtFirma}
            ' The event args are Nothing here, which works because the handler never reads them.
            Textfelder_Validating(Feld, Nothing)
        Next
        ' This must match the exact sentinel ErrorCheck returns when no error exists.
        If ErrorCheck() = "keine Fehler" Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MsgBox("Es wurden nicht alle notwendigen Daten erfasst. Bitte prüfen Sie Ihre Eingaben.", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub Textfelder_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNachname.Validating, txtVorname.Validating, txtFirma.Validating
        MyErrorProvider.SetIconPadding(sender, 5)
        ' Text is read late-bound, and in VB an empty string equals Nothing, so blank fields get
        ' the error.
        If sender.text = Nothing Then
            MyErrorProvider.SetError(sender, "Dieses Feld darf nicht leer sein.")
        Else
            MyErrorProvider.SetError(sender, "")
        End If
    End Sub

    Private Function ErrorCheck() As String
        Dim errorvorhanden As Boolean = False
        Dim Rueckgabe As String = "Ergebnis der Eingabeüberprüfung:" + vbCrLf
        For Each mycontrol As Windows.Forms.Control In New ArrayList(MyContentPanel.Controls)
            ' Only errors set by Textfelder_Validating count; the text is not re-read here.
            If MyErrorProvider.GetError(mycontrol) <> Nothing Then
                ' Each control's Tag supplies the field label in the report.
                Rueckgabe = Rueckgabe & mycontrol.Tag & " - " & MyErrorProvider.GetError(mycontrol) & vbCrLf
                errorvorhanden = True
            End If
        Next
        If errorvorhanden = True Then
            Return Rueckgabe
        Else
            Return "keine Fehler"
        End If
    End Function
End Class
