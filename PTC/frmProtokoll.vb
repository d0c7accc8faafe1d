' Shows the document's change log, the "Protokoll" table of frmDokument.MyDoc.Daten, for the day
' picked in MyKalender, with the newest change first. Load binds BSProtokoll to that table and
' hands it to DGVProtokoll, then lays out the generated grid columns. DateChanged reapplies the
' same day filter and sort once the binding exists. The export and print buttons pass the whole
' table or the selected day on to MyDoc.ExportXML and frmReport.
Imports Functions

Public Class frmProtokoll

#Region "Attribute"

   ''' <summary>
   ''' Load and DateChanged share this source. Its DataSource stays Nothing until Load runs, which
   ''' is how DateChanged tells that nothing is bound yet.
   ''' </summary>
   Public BSProtokoll As New BindingSource

#End Region

#Region "Methoden"

   Private Sub btnSchliessen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSchliessen.Click
      Me.Close()
   End Sub

   Private Sub frmProtokoll_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

      ' Tooltips are turned on or off to match the user's options on the main form.
      StandardToolTip.Active = frmDokument.MeineOptionen.ToolTip

      '// Tabellenlayout festlegen
      Dim intID As Integer = 0
      ' Each old-value column gets an even display index, and its new-value partner takes the next
      ' index, so each pair sits side by side. For example, AltPause is at 8 and NeuPause at 9,
      ' and the order ends with NeuBemerkung at 17.
      Dim intGeändert As Integer = 1
      Dim intDatum As Integer = 2
      Dim intWochentag As Integer = 3
      Dim intALTBeginn As Integer = 4
      Dim intALTEnde As Integer = 6
      Dim intALTPause As Integer = 8
      Dim intALTKorrektur As Integer = 10
      Dim intALTFaktor As Integer = 12
      Dim intALTFunktion As Integer = 14
      Dim intALTBemerkung As Integer = 16

      ' Widths are in pixels, and the old and new column of a pair share one width.
      Dim intIDBreite As Integer = 50
      Dim intGeändertBreite As Integer = 110
      Dim intDatumBreite As Integer = 75
      Dim intWochentagBreite As Integer = 90
      Dim intBeginnBreite As Integer = 60
      Dim intEndeBreite As Integer = 60
      Dim intPauseBreite As Integer = 60
      Dim intKorrekturBreite As Integer = 65
      Dim intFaktorBreite As Integer = 60
      Dim intFunktionBreite As Integer = 65
      Dim intBemerkungBreite As Integer = 200

      '// Datenübergabe
      BSProtokoll.DataSource = frmDokument.MyDoc.Daten
      ' Every column name used below must exist in this table. A missing name makes Columns(...)
      ' return Nothing, and setting its Width then throws.
      BSProtokoll.DataMember = "Protokoll"

      '// Sortierung und Filterung
      BSProtokoll.Filter = Allgemein.DateFilter(Me.MyKalender.SelectionRange.Start.Date, False)
      ' Descending Geändert puts the latest change at the top. DateChanged repeats this filter and
      ' sort, so the two places must stay in step.
      BSProtokoll.Sort = "Geändert DESC"

      ' Binding creates the grid columns, so all of the layout below has to come after this line.
      DGVProtokoll.DataSource = BSProtokoll

      With Me.DGVProtokoll
         .Columns("ID").Width = intIDBreite
         .Columns("ID").DisplayIndex = intID

         .Columns("Geändert").Width = intGeändertBreite
         .Columns("Geändert").DisplayIndex = intGeändert

         .Columns("Datum").Width = intDatumBreite
         .Columns("Datum").DisplayIndex = intDatum

         .Columns("Wochentag").Width = intWochentagBreite
         .Columns("Wochentag").DisplayIndex = intWochentag

         .Columns("AltBeginn").Width = intBeginnBreite
         .Columns("AltBeginn").DisplayIndex = intALTBeginn
         .Columns("AltBeginn").HeaderText = "Beginn"

         .Columns("NeuBeginn").Width = intBeginnBreite
         .Columns("NeuBeginn").DisplayIndex = intALTBeginn + 1
         ' The new-value column has an empty header, so the old column's caption reads as the
         ' title of the pair.
         .Columns("NeuBeginn").HeaderText = ""

         .Columns("AltEnde").Width = intEndeBreite
         .Columns("AltEnde").DisplayIndex = intALTEnde
         .Columns("AltEnde").HeaderText = "Ende"

         .Columns("NeuEnde").Width = intEndeBreite
         .Columns("NeuEnde").DisplayIndex = intALTEnde + 1
         .Columns("NeuEnde").HeaderText = ""

         .Columns("AltPause").Width = intPauseBreite
         .Columns("AltPause").DisplayIndex = intALTPause
         .Columns("AltPause").HeaderText = "Pause"

         .Columns("NeuPause").Width = intPauseBreite
         .Columns("NeuPause").DisplayIndex = intALTPause + 1
         .Columns("NeuPause").HeaderText = ""

         .Columns("AltKorrektur").Width = intKorrekturBreite
         .Columns("AltKorrektur").DisplayIndex = intALTKorrektur
         .Columns("AltKorrektur").HeaderText = "Korrektur"

         .Columns("NeuKorrektur").Width = intKorrekturBreite
         .Columns("NeuKorrektur").DisplayIndex = intALTKorrektur + 1
         .Columns("NeuKorrektur").HeaderText = ""

         .Columns("AltFaktor").Width = intFaktorBreite
         .Columns("AltFaktor").DisplayIndex = intALTFaktor
         .Columns("AltFaktor").HeaderText = "Faktor"

         .Columns("NeuFaktor").Width = intFaktorBreite
         .Columns("NeuFaktor").DisplayIndex = intALTFaktor + 1
         .Columns("NeuFaktor").HeaderText = ""

         .Columns("AltFunktion").Width = intFunktionBreite
         .Columns("AltFunktion").DisplayIndex = intALTFunktion
         .Columns("AltFunktion").HeaderText = "Funktion"

         .Columns("NeuFunktion").Width = intFunktionBreite
         .Columns("NeuFunktion").DisplayIndex = intALTFunktion + 1
         .Columns("NeuFunktion").HeaderText = ""

         .Columns("AltBemerkung").Width = intBemerkungBreite
         .Columns("AltBemerkung").DisplayIndex = intALTBemerkung
         .Columns("AltBemerkung").HeaderText = "Bemerkung"

         .Columns("NeuBemerkung").Width = intBemerkungBreite
         .Columns("NeuBemerkung").DisplayIndex = intALTBemerkung + 1
         .Columns("NeuBemerkung").HeaderText = ""
      End With

   End Sub

   Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click

      '//Sicherheitsabfrage
      MsgBox("Bitte beachten Sie bei dem Export des Protokolls, dass Ihre Daten dann im Klartext in eine XML-Datei geschrieben werden. Diese Datei kann mit jedem Texteditor angezeigt werden.", MsgBoxStyle.Exclamation)

      '// Verzeichnis auswählen lassen und Export starten
      Me.FolderBrowserDialog.Description = "Bitte geben Sie den Speicherort für den XML-Export der PTC Daten an."
      ' The folder dialog starts at the export folder stored in the options.
      Me.FolderBrowserDialog.SelectedPath = frmDokument.MeineOptionen.Exportverzeichnis

      If Me.FolderBrowserDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
         ' ExportXML reports success as a Boolean, and the user gets a message either way.
         ' Cancelling the folder dialog skips the export without any message.
         If frmDokument.MyDoc.ExportXML("Protokoll", Me.FolderBrowserDialog.SelectedPath, True) = True Then
            MsgBox("Das Protokoll wurden erfolgreich exportiert.", MsgBoxStyle.Information)
         Else
            MsgBox("Bei dem Export des Protokolls ist ein Fehler aufgetreten.", MsgBoxStyle.Information)
         End If
      End If
   End Sub

   Private Sub MyKalender_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MyKalender.DateChanged
      ' Vor Load (MinDate und MaxDate des Aufrufers verschieben die Auswahl) ist nichts gebunden;
      ' Load filtert dann nach dem gewählten Tag.
      If BSProtokoll.DataSource Is Nothing Then Exit Sub
      BSProtokoll.Filter = Allgemein.DateFilter(Me.MyKalender.SelectionRange.Start.Date, False)
      BSProtokoll.Sort = "Geändert DESC"

      ' Redraws the grid after the filter change.
      DGVProtokoll.Refresh()
   End Sub

   Private Sub btnDrucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDrucken.Click
      ' The report gets the day selected in the calendar. A form shown with ShowDialog is not
      ' disposed when it closes, so it is disposed explicitly after the dialog returns.
      Dim MyReport As New frmReport(Me.MyKalender.SelectionRange.Start.Date, True)
      MyReport.ShowDialog()
      MyReport.Dispose()
   End Sub

#End Region

End Class
