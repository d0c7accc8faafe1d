' Runs a seven-step wizard for creating a new document by showing one of seven content panels at a
' time and enabling the navigation buttons that fit the current step. Schritt reads the form's
' StepNumber and redraws the panels, buttons and step caption from it, so any handler that changes
' StepNumber must call Schritt afterwards for the screen to match. The back button lowers
' StepNumber by one and redraws. The cancel button closes the form with an Abort result.
Partial Public Class frmNeu
    Inherits System.Windows.Forms.Form

    'Neue Datei erstellen
#Region "Schritt"

    ''' <summary>
    ''' Each branch sets all seven panel flags and all four button states, so the screen depends
    ''' only on StepNumber and never on what the previous step left behind.
    ''' </summary>
    Private Sub Schritt()
        Dim strSchritt As String = "Dokument neu erstellen"
        Select Case StepNumber
            ' Back is disabled on step 1, which keeps the back handler from taking StepNumber
            ' below 1.
            Case 1
                Me.MyContentPanel1.Visible = True
                Me.MyContentPanel2.Visible = False
                Me.MyContentPanel3.Visible = False
                Me.MyContentPanel4.Visible = False
                Me.MyContentPanel5.Visible = False
                Me.MyContentPanel6.Visible = False
                Me.MyContentPanel7.Visible = False
                Me.btnAbbruch.Enabled = True
                Me.btnZurück.Enabled = False
                Me.btnWeiter.Enabled = True
                Me.btnStart.Enabled = False
                strSchritt = "Dokumentendaten erfassen"
            Case 2
                Me.MyContentPanel1.Visible = False
                Me.MyContentPanel2.Visible = True
                Me.MyContentPanel3.Visible = False
                Me.MyContentPanel4.Visible = False
                Me.MyContentPanel5.Visible = False
                Me.MyContentPanel6.Visible = False
                Me.MyContentPanel7.Visible = False
                Me.btnAbbruch.Enabled = True
                Me.btnZurück.Enabled = True
                Me.btnWeiter.Enabled = True
                Me.btnStart.Enabled = False
                strSchritt = "Daten aus vorhandenem Dokument übernehmen"
            Case 3
                Me.MyContentPanel1.Visible = False
                Me.MyContentPanel2.Visible = False
                Me.MyContentPanel3.Visible = True
                Me.MyContentPanel4.Visible = False
                Me.MyContentPanel5.Visible = False
                Me.MyContentPanel6.Visible = False
                Me.MyContentPanel7.Visible = False
                Me.btnAbbruch.Enabled = True
                Me.btnZurück.Enabled = True
                Me.btnWeiter.Enabled = True
                Me.btnStart.Enabled = False
                strSchritt = "Personendaten erfassen"
            Case 4
                Me.MyContentPanel1.Visible = False
                Me.MyContentPanel2.Visible = False
                Me.MyContentPanel3.Visible = False
                Me.MyContentPanel4.Visible = True
                Me.MyContentPanel5.Visible = False
                Me.MyContentPanel6.Visible = False
                Me.MyContentPanel7.Visible = False
                Me.btnAbbruch.Enabled = True
                Me.btnZurück.Enabled = True
                Me.btnWeiter.Enabled = True
                Me.btnStart.Enabled = False
                strSchritt = "Sollarbeitszeiten und Pausen erfassen"
            Case 5
                Me.MyContentPanel1.Visible = False
                Me.MyContentPanel2.Visible = False
                Me.MyContentPanel3.Visible = False
                Me.MyContentPanel4.Visible = False
                Me.MyContentPanel5.Visible = True
                Me.MyContentPanel6.Visible = False
                Me.MyContentPanel7.Visible = False
                Me.btnAbbruch.Enabled = True
                Me.btnZurück.Enabled = True
                Me.btnWeiter.Enabled = True
                Me.btnStart.Enabled = False
                strSchritt = "Standardarbeitszeiten erfassen"
            Case 6
                Me.MyContentPanel1.Visible = False
                Me.MyContentPanel2.Visible = False
                Me.MyContentPanel3.Visible = False
                Me.MyContentPanel4.Visible = False
                Me.MyContentPanel5.Visible = False
                Me.MyContentPanel6.Visible = True
                Me.MyContentPanel7.Visible = False
                Me.btnAbbruch.Enabled = True
                Me.btnZurück.Enabled = True
                ' Step 6 is the last data-entry step, so Next is switched off and Start is
                ' switched on in its place.
                Me.btnWeiter.Enabled = False
                Me.btnStart.Enabled = True
                strSchritt = "Jahr, Urlaub und Überträge erfassen"
            ' Every value other than 1 to 6 lands here, including step 7 and out-of-range values
            ' such as 0 or 8, and each of them shows the final panel. Cancel and Back are both
            ' disabled here, leaving Start as the only enabled button.
            Case Else
                Me.MyContentPanel1.Visible = False
                Me.MyContentPanel2.Visible = False
                Me.MyContentPanel3.Visible = False
                Me.MyContentPanel4.Visible = False
                Me.MyContentPanel5.Visible = False
                Me.MyContentPanel6.Visible = False
                Me.MyContentPanel7.Visible = True
                Me.btnAbbruch.Enabled = False
                Me.btnZurück.Enabled = False
                Me.btnWeiter.Enabled = False
                Me.btnStart.Enabled = True
                strSchritt = "Fertigstellen"
        End Select
        ' For example, StepNumber 4 gives "Schritt 4 von 7 - Sollarbeitszeiten und Pausen
        ' erfassen". The total of 7 is fixed text, so it has to be kept in line with the number of
        ' panels by hand.
        Me.lblSchritte.Text = "Schritt " & StepNumber & " von 7 - " & strSchritt
    End Sub

#End Region 'Schritt

    Private Sub btnAbbruch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAbbruch.Click
        ' Setting DialogResult before Close lets code that opened the form as a dialog tell a
        ' cancel apart from other outcomes.
        Me.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.Close()
    End Sub

    Private Sub btnZurück_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZurück.Click
        ' There is no lower-bound check here. The code relies on Schritt having disabled this
        ' button on steps 1 and 7.
        Me.StepNumber -= 1
        Schritt()
    End Sub

End Class
