''' <summary>
''' Fills an information dialog with license and version details. On load it sets tooltip activation
''' from frmDokument.MeineOptionen, then reads frmDokument.MeineLizenz to fill the labels for
''' edition, serial number, holder address and expiry. Both objects must be populated before this
''' form opens. A button closes the dialog and a link label hands a web address to the shell.
''' </summary>
Public Class frmInformation

    '**********************************************************************************
    'Funktion: 		Formular laden
    'Returnwert: 	
    '**********************************************************************************
    Private Sub frmInformation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Tooltip einstellen
        Me.StandardToolTip.Active = frmDokument.MeineOptionen.ToolTip

        'Die einzelnen Bestandteile einer Lizenz werden ausgewertet
        'und die entsprechenden Steuerelemente auf dem Formular gesetzt
        With frmDokument

            'Lizenzinformtionen abfragen
            If .MeineLizenz.Lizenzinhaber.Typ = "Firma" Then
                lblTyp.Text = "Commercial Edition"
            ' Type matching is exact and case-sensitive.
            ElseIf .MeineLizenz.Lizenzinhaber.Typ = "DEMO" Then
                lblTyp.Text = "DEMOVERSION"
            Else
                ' Any other holder type falls through to this branch, including an empty one.
                lblTyp.Text = "Personal Edition"
            End If
            ' Shows the running assembly's four-part version.
            lblVersion.Text = My.Application.Info.Version.ToString
            lblNummer.Text = .MeineLizenz.Seriennummer
            lblLizenzinhaber.Text = .MeineLizenz.Lizenzinhaber.Anschrift
            ' A stored expiry of 01.01.9999 00:00:00 is treated as a license without expiry.
            If .MeineLizenz.Ablaufdatum = "01.01.9999 00:00:00" Then
                lblAblaufdatum.Text = "unbegrenzt"
            Else
                ' Date drops the time part before the value is converted to label text.
                lblAblaufdatum.Text = .MeineLizenz.Ablaufdatum.Date
            End If
        End With
        lblCopyright.Text = My.Application.Info.Copyright

    End Sub

#Region "Handling"
    '**********************************************************************************
    'Funktion: 		Formular-Event
    'Returnwert: 	
    '**********************************************************************************
    Private Sub btnEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnde.Click

        Me.Close()

    End Sub

    '**********************************************************************************
    'Funktion: 		Controls
    'Returnwert: 	
    '**********************************************************************************
    Private Sub lnkEvbevia_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEvbevia.LinkClicked

        ' A bare address without a scheme is left to the shell to open.
        System.Diagnostics.Process.Start("www.evbevia.example")

    End Sub
#End Region
End Class
