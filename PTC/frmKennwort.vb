''' <summary>
''' Dialog whose two buttons set DialogResult to OK or Cancel before closing, and which puts
''' keyboard focus in the text box once shown.
''' </summary>
Public Class frmKennwort

    Private Sub btnAbbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbbrechen.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub frmKennwort_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Focus is set in Shown because a control cannot take focus before its form is visible.
        txtKennwort.Focus()
    End Sub

End Class
