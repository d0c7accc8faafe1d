' Schlichter Ersatz (Stand-in) für den Berichtsrenderer Microsoft.Reporting.WinForms:
' LocalReport, ReportDataSource und ReportParameter, nur mit den Mitgliedern, die PTC verwendet.

''' <summary>
''' Lokaler Bericht: eingebettete RDLC-Definition, Datenquellen und Parameterwerte.
''' </summary>
Public Class LocalReport

    Private ReadOnly _Parameter As New Dictionary(Of String, String)

    ''' <summary>
    ''' Name der eingebetteten Berichtsdefinition, z.B. "PTC.Jahresbericht.rdlc".
    ''' </summary>
    Public Property ReportEmbeddedResource As String

    ''' <summary>
    ''' Datenquellen; ihr Name verweist auf ein Dataset der Definition.
    ''' </summary>
    Public ReadOnly Property DataSources As New System.Collections.ObjectModel.Collection(Of ReportDataSource)

    ''' <summary>
    ''' Setzt Parameterwerte; ein erneut gesetzter Parameter ersetzt den alten Wert.
    ''' </summary>
    Public Sub SetParameters(ByVal Parameter As IEnumerable(Of ReportParameter))
        For Each Wert As ReportParameter In Parameter
            _Parameter(Wert.Name) = Wert.Value
        Next
    End Sub

    ''' <summary>
    ''' Gesetzter Wert eines Parameters, Nothing wenn keiner gesetzt ist.
    ''' </summary>
    Friend Function Parameterwert(ByVal Name As String) As String
        Dim Wert As String = Nothing
        _Parameter.TryGetValue(Name, Wert)
        Return Wert
    End Function

    ''' <summary>
    ''' Liest die Definition aus der Assembly, die sie eingebettet hat (das Programm), oder Nothing.
    ''' </summary>
    Friend Function LadeDefinition() As XDocument
        For Each Baugruppe As System.Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
            If Not Baugruppe.IsDynamic Then
                Using Strom As IO.Stream = Baugruppe.GetManifestResourceStream(ReportEmbeddedResource)
                    If Strom IsNot Nothing Then Return XDocument.Load(Strom)
                End Using
            End If
        Next
        Return Nothing
    End Function

End Class

''' <summary>
''' Datenquelle eines Datasets: Value ist eine BindingSource, DataTable, DataView oder Liste.
''' </summary>
Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object
End Class

''' <summary>
''' Parameter mit Namen und Wert (als Text).
''' </summary>
Public Class ReportParameter

    Public ReadOnly Property Name As String
    Public ReadOnly Property Value As String

    Public Sub New(ByVal name As String, ByVal value As String)
        Me.Name = name
        Me.Value = value
    End Sub

End Class
