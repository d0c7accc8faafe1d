' Schlichter Ersatz (Stand-in) für den Berichtsrenderer Microsoft.Reporting.WinForms.ReportViewer:
' zeigt von der RDLC-Definition nur Titel (Description), Parameter mit ihren Werten und je Dataset
' die Zeilen seiner Datenquelle mit den deklarierten Feldern als Spalten. Layout und Ausdrücke
' werden nicht ausgewertet, außer einfachen Dataset-Filtern (Operator Equal).

''' <summary>
''' Zoomart der Anzeige; PageWidth verteilt die Spalten auf die Breite.
''' </summary>
Public Enum ZoomMode
    Percent
    PageWidth
End Enum

''' <summary>
''' Steuerelement, das einen lokalen Bericht schlicht anzeigt.
''' </summary>
Public Class ReportViewer
    Inherits UserControl

    Public ReadOnly Property LocalReport As New LocalReport
    Public Property ZoomMode As ZoomMode = ZoomMode.Percent

    ''' <summary>
    ''' Liest die Definition neu und zeigt Titel, Parameter und Datasets.
    ''' </summary>
    Public Sub RefreshReport()
        Dim Ansicht As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True}
        Dim Definition As XDocument = LocalReport.LadeDefinition()

        Me.Controls.Clear()
        Me.Controls.Add(Ansicht)

        If Definition Is Nothing Then
            Hinzufügen(Ansicht, "Die Berichtsdefinition """ & LocalReport.ReportEmbeddedResource & """ wurde nicht gefunden.", FontStyle.Regular)
            Return
        End If

        '// Titel
        Dim Titel As XElement = Elemente(Definition.Root, "Description").FirstOrDefault
        Hinzufügen(Ansicht, If(Titel Is Nothing, LocalReport.ReportEmbeddedResource, Titel.Value), FontStyle.Bold)

        '// Parameter
        Dim Text As New System.Text.StringBuilder
        For Each Parameter As XElement In Elemente(Definition.Root, "ReportParameter")
            Dim Prompt As XElement = Elemente(Parameter, "Prompt").FirstOrDefault
            Text.AppendLine(If(Prompt Is Nothing, Parameter.@Name, Prompt.Value) & ": " & LocalReport.Parameterwert(Parameter.@Name))
        Next
        If Text.Length > 0 Then Hinzufügen(Ansicht, Text.ToString, FontStyle.Regular)

        '// Datasets
        For Each DataSet As XElement In Elemente(Definition.Root, "DataSet")
            Dim Quelle As ReportDataSource = LocalReport.DataSources.FirstOrDefault(Function(q) q.Name = DataSet.@Name)
            If Quelle Is Nothing Then
                Hinzufügen(Ansicht, "Für das Dataset """ & DataSet.@Name & """ wurde keine Datenquelle übergeben.", FontStyle.Regular)
                Continue For
            End If

            Dim Felder As Dictionary(Of String, String) = Elemente(DataSet, "Field").ToDictionary(Function(f) f.@Name, Function(f) Elemente(f, "DataField").First.Value)
            Dim Zeilen As IEnumerable(Of Object) = Liste(Quelle.Value)
            For Each Filter As XElement In Elemente(DataSet, "Filter")
                Dim Vergleich As String = Elemente(Filter, "Operator").First.Value
                Dim Ausdruck As String = Elemente(Filter, "FilterExpression").First.Value
                Dim Vergleichswert As String = Elemente(Filter, "FilterValue").First.Value
                If Vergleich <> "Equal" Then Throw New NotSupportedException("Filteroperator " & Vergleich)
                Zeilen = Zeilen.Where(Function(z) CStr(Auswerten(Ausdruck, z, Felder)) = CStr(Auswerten(Vergleichswert, z, Felder))).ToList
            Next

            Dim Tabelle As New DataGridView With {.ReadOnly = True, .AllowUserToAddRows = False, .RowHeadersVisible = False, .ScrollBars = If(ZoomMode = ZoomMode.PageWidth, ScrollBars.None, ScrollBars.Horizontal), .AutoSizeColumnsMode = If(ZoomMode = ZoomMode.PageWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.AllCells)}
            For Each Feld As String In Felder.Keys
                Tabelle.Columns.Add(Feld, Feld)
            Next
            For Each Zeile As Object In Zeilen
                Tabelle.Rows.Add(Felder.Values.Select(Function(d) Feldwert(Zeile, d)).ToArray)
            Next
            Tabelle.Height = Tabelle.ColumnHeadersHeight + Tabelle.Rows.Count * Tabelle.RowTemplate.Height + SystemInformation.HorizontalScrollBarHeight + 4
            Hinzufügen(Ansicht, DataSet.@Name, FontStyle.Bold)
            Hinzufügen(Ansicht, Tabelle)
        Next
    End Sub

    ''' <summary>
    ''' Wertet einen Ausdruck aus: =Fields!Feld.Value, =Parameters!Name.Value, auch in Month(...);
    ''' alles andere gilt als fester Wert.
    ''' </summary>
    Private Function Auswerten(ByVal Ausdruck As String, ByVal Zeile As Object, ByVal Felder As Dictionary(Of String, String)) As Object
        Dim Treffer As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(Ausdruck, "^=\s*(Month\()?(Fields|Parameters)!(\w+)\.Value\)?\s*$")
        If Not Treffer.Success Then Return Ausdruck

        Dim Wert As Object
        If Treffer.Groups(2).Value = "Fields" Then
            Wert = Feldwert(Zeile, Felder(Treffer.Groups(3).Value))
        Else
            Wert = LocalReport.Parameterwert(Treffer.Groups(3).Value)
        End If
        If Treffer.Groups(1).Success Then Wert = Month(CDate(Wert))
        Return Wert
    End Function

    ''' <summary>
    ''' Die Zeilen einer Datenquelle (BindingSource, DataView, Liste oder IListSource wie DataTable).
    ''' </summary>
    Private Shared Function Liste(ByVal Wert As Object) As IEnumerable(Of Object)
        If TypeOf Wert Is ComponentModel.IListSource Then Wert = CType(Wert, ComponentModel.IListSource).GetList()
        Return CType(Wert, IEnumerable).Cast(Of Object)()
    End Function

    ''' <summary>
    ''' Wert des Datenfeldes einer Zeile (z.B. einer DataRowView).
    ''' </summary>
    Private Shared Function Feldwert(ByVal Zeile As Object, ByVal DataField As String) As Object
        Return ComponentModel.TypeDescriptor.GetProperties(Zeile)(DataField).GetValue(Zeile)
    End Function

    Private Shared Function Elemente(ByVal Element As XElement, ByVal Name As String) As IEnumerable(Of XElement)
        Return Element.Descendants.Where(Function(e) e.Name.LocalName = Name)
    End Function

    Private Sub Hinzufügen(ByVal Ansicht As Panel, ByVal Text As String, ByVal Stil As FontStyle)
        Hinzufügen(Ansicht, New Label With {.Text = Text, .AutoSize = True, .Padding = New Padding(4), .Font = New Font(Me.Font, Stil)})
    End Sub

    ''' <summary>
    ''' Stellt das Steuerelement unter die bisherigen.
    ''' </summary>
    Private Shared Sub Hinzufügen(ByVal Ansicht As Panel, ByVal Steuerelement As Control)
        Steuerelement.Dock = DockStyle.Top
        Ansicht.Controls.Add(Steuerelement)
        Steuerelement.BringToFront()
    End Sub

End Class
