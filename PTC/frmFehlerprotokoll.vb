''' <summary>
''' Shows the result of a schedule check in a grid bound to an Objects.Fehlerprotokoll built from
''' the main document's data and standard week. Load arranges the generated columns, adds an icon
''' column and then runs Prüfung. Prüfung starts the check, picks each row's icon and puts the
''' counts in the title. Refresh runs Prüfung again, and a double-click jumps the main form's
''' calendar to that entry's date.
''' </summary>
Public Class frmFehlerprotokoll
    Dim MeinFehlerprotokoll As New Objects.Fehlerprotokoll(frmDokument.MyDoc.Daten, frmDokument.MyDoc.Standardwoche)

    Private Sub frmFehlerprotokoll_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Display positions are icon 1, date 2, weekday 3 and description 5.
        Dim ColPopIcon As Integer = 1      'Error/Waring/Info
        Dim ColWidIcon As Integer = 30
        Dim ColPopDate As Integer = 2
        Dim ColWidDate As Integer = 85
        Dim ColPopDWeek As Integer = 3
        Dim ColWidDWeek As Integer = 90

        Dim imgCol As New DataGridViewImageColumn()

        StandardToolTip.Active = frmDokument.MeineOptionen.ToolTip
        ' Mono rechnet den Innenabstand nicht in die Zeilenhöhe ein und zeichnet dann keinen Text.
        DGVFehlerprotokoll.DefaultCellStyle.Padding = Padding.Empty
        ' The named columns below exist only after binding, so this must come first.
        DGVFehlerprotokoll.DataSource = MeinFehlerprotokoll.Gesamt

        DGVFehlerprotokoll.Columns("ID").Visible = False
        imgCol.Name = "Icon"
        imgCol.HeaderText = ""
        ' The icon column is not part of the data source; its cells are filled row by row in
        ' Prüfung.
        DGVFehlerprotokoll.Columns.Add(imgCol)
        DGVFehlerprotokoll.Columns("Icon").DisplayIndex = ColPopIcon
        DGVFehlerprotokoll.Columns("Icon").Width = ColWidIcon
        DGVFehlerprotokoll.Columns("Icon").SortMode = DataGridViewColumnSortMode.NotSortable

        DGVFehlerprotokoll.Columns("Datum").DisplayIndex = ColPopDate
        DGVFehlerprotokoll.Columns("Datum").Width = ColWidDate
        DGVFehlerprotokoll.Columns("Datum").SortMode = DataGridViewColumnSortMode.NotSortable

        DGVFehlerprotokoll.Columns("Wochentag").DisplayIndex = ColPopDWeek
        DGVFehlerprotokoll.Columns("Wochentag").Width = ColWidDWeek
        DGVFehlerprotokoll.Columns("Wochentag").SortMode = DataGridViewColumnSortMode.NotSortable

        ' Fehlerart is hidden but is still read in Prüfung to pick each icon.
        DGVFehlerprotokoll.Columns("Fehlerart").Visible = False

        DGVFehlerprotokoll.Columns("Fehlerbeschreibung").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        DGVFehlerprotokoll.Columns("Fehlerbeschreibung").DisplayIndex = 5
        DGVFehlerprotokoll.Columns("Fehlerbeschreibung").SortMode = DataGridViewColumnSortMode.NotSortable

        Prüfung()
    End Sub

    Private Sub Prüfung()
        Dim EintragID As Integer = 0

        MeinFehlerprotokoll.StartCheck()

        ' EintragID counts up with the loop, so Rows(EintragID) is the same row as Eintrag.
        For Each Eintrag As DataGridViewRow In DGVFehlerprotokoll.Rows
            ' Fehlerart 3 gives the stop icon and 2 the warning icon; every other value, such as 1
            ' or an empty cell, gives the information icon.
            Select Case Eintrag.Cells("Fehlerart").Value
                Case 3
                    DGVFehlerprotokoll.Rows(EintragID).Cells("Icon").Value = My.Resources._stop
                Case 2
                    DGVFehlerprotokoll.Rows(EintragID).Cells("Icon").Value = My.Resources.warning
                Case Else
                    DGVFehlerprotokoll.Rows(EintragID).Cells("Icon").Value = My.Resources.information2
            End Select
            EintragID = EintragID + 1
        Next

        ' For example, this shows "Fehlerprotokoll - 2 Fehler / 0 Warnungen / 1 Meldungen".
        Me.Text = "Fehlerprotokoll - " & MeinFehlerprotokoll.Fehleranzahl & " Fehler / " & _
                  MeinFehlerprotokoll.Warnunganzahl & " Warnungen / " & MeinFehlerprotokoll.Meldunganzahl & " Meldungen"
        DGVFehlerprotokoll.ResumeLayout()
    End Sub

    Private Sub DGVFehlerprotokoll_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVFehlerprotokoll.CellDoubleClick
        ' Without entries there is no current cell, for example on a header double-click.
        If sender.CurrentCell Is Nothing Then Exit Sub
        ' The row comes from the current cell rather than e.RowIndex.
        Dim Zeile As Integer = sender.CurrentCell.RowIndex
        Dim MeinDatum As String
        MeinDatum = sender.Item("Datum", Zeile).Value

        ' CDate converts the Datum text into a date; the Bearbeiten click then acts on that day in
        ' the main form.
        frmDokument.ProCalendar.SetDate(CDate(MeinDatum))
        frmDokument.btnBearbeiten.PerformClick()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Prüfung()
    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        Me.Close()
    End Sub
End Class
