''' <summary>
''' A Windows Forms window whose report viewer shows data from the shared dataset
''' frmDokument.MyDoc.Daten, in one of three ways chosen by constructor: as InitializeComponent
''' configures it, as the monthly report, or as the protocol report for one day. Each constructor
''' binds its binding sources to named tables of that dataset, then picks an embedded report
''' definition and sets its parameters. Parameter values may be computed before InitializeComponent,
''' but they are applied only after it, because the viewer and the binding sources exist only then.
''' The Load handler renders the report once construction is finished.
''' </summary>
Public Class frmReport

    Public Sub New()
        InitializeComponent()

        ' DataSource together with DataMember selects one table of the shared dataset by name, so
        ' these names must match the dataset's tables.
        Me.ReportdatenBindingSource.DataSource = frmDokument.MyDoc.Daten
        Me.ReportdatenBindingSource.DataMember = "Reportdaten"

        Me.StammdatenBindingSource.DataSource = frmDokument.MyDoc.Daten
        Me.StammdatenBindingSource.DataMember = "Stammdaten"

    End Sub

    'Monatsbericht (Monatsbericht.rdlc)
    Public Sub New(ByVal Monat As Integer)
        ' Monat is passed as text, so 3 becomes "3". The name must match a parameter declared in
        ' Monatsbericht.rdlc.
        Dim params(0) As Microsoft.Reporting.WinForms.ReportParameter
        params(0) = New Microsoft.Reporting.WinForms.ReportParameter("Auswertungsmonat", CStr(Monat))

        InitializeComponent()

        Me.ReportdatenBindingSource.DataSource = frmDokument.MyDoc.Daten
        Me.ReportdatenBindingSource.DataMember = "Reportdaten"

        Me.StammdatenBindingSource.DataSource = frmDokument.MyDoc.Daten
        Me.StammdatenBindingSource.DataMember = "Stammdaten"

        ' The resource name is the project namespace followed by the file name. It is set before
        ' SetParameters so that the parameter names can be matched against this report's
        ' definition.
        MyReportViewer.LocalReport.ReportEmbeddedResource = "PTC.Monatsbericht.rdlc"
        MyReportViewer.LocalReport.SetParameters(params)

    End Sub

    'Protokollbericht für einen Tag (Protokollbericht.rdlc)
    Sub New(ByVal Tag As Date, ByVal Protokoll As Boolean)
        Dim Ist As New Objects.Arbeitstag

        ' Tag.Date drops the time of day before filtering. Ist then holds the actual values for
        ' that day, with the standard week supplying its target values.
        Ist.Fill(frmDokument.MyDoc.Daten, Functions.Allgemein.DateFilter(Tag.Date, False), frmDokument.MyDoc.Standardwoche)

        'Datum und Wochentag
        Dim params(0) As Microsoft.Reporting.WinForms.ReportParameter
        ' CStr formats the date according to the current culture.
        params(0) = New Microsoft.Reporting.WinForms.ReportParameter("Auswertungstag", CStr(Tag.Date))

        Dim paramsWochentag(0) As Microsoft.Reporting.WinForms.ReportParameter
        paramsWochentag(0) = New Microsoft.Reporting.WinForms.ReportParameter("Wochentag", Functions.Allgemein.TranslateWeekday(Tag.DayOfWeek.ToString))

        'Ist-Soll
        Dim paramsBeginn(0) As Microsoft.Reporting.WinForms.ReportParameter
        Dim paramsBeginnSoll(0) As Microsoft.Reporting.WinForms.ReportParameter
        Dim paramsEnde(0) As Microsoft.Reporting.WinForms.ReportParameter
        Dim paramsEndeSoll(0) As Microsoft.Reporting.WinForms.ReportParameter
        Dim paramsPause(0) As Microsoft.Reporting.WinForms.ReportParameter
        Dim paramsPauseSoll(0) As Microsoft.Reporting.WinForms.ReportParameter

        paramsBeginn(0) = New Microsoft.Reporting.WinForms.ReportParameter("IstBeginn", Ist.Beginn)
        paramsBeginnSoll(0) = New Microsoft.Reporting.WinForms.ReportParameter("SollBeginn", Ist.Standardwerte.Beginn)

        paramsEnde(0) = New Microsoft.Reporting.WinForms.ReportParameter("IstEnde", Ist.Ende)
        paramsEndeSoll(0) = New Microsoft.Reporting.WinForms.ReportParameter("SollEnde", Ist.Standardwerte.Ende)

        paramsPause(0) = New Microsoft.Reporting.WinForms.ReportParameter("IstPause", CStr(Ist.Pause))
        paramsPauseSoll(0) = New Microsoft.Reporting.WinForms.ReportParameter("SollPause", CStr(Ist.Standardwerte.Pause))

        'Arbeitszeit
        Dim paramsIst(0) As Microsoft.Reporting.WinForms.ReportParameter
        Dim paramsSoll(0) As Microsoft.Reporting.WinForms.ReportParameter
        Dim paramsDifferenz(0) As Microsoft.Reporting.WinForms.ReportParameter
        Dim paramsDifferenztext(0) As Microsoft.Reporting.WinForms.ReportParameter

        paramsIst(0) = New Microsoft.Reporting.WinForms.ReportParameter("Ist", CStr(Ist.Ist))
        paramsSoll(0) = New Microsoft.Reporting.WinForms.ReportParameter("Soll", CStr(Ist.Soll))

        paramsDifferenz(0) = New Microsoft.Reporting.WinForms.ReportParameter("Differenz", CStr(Ist.Differenz))
        ' The difference is sent twice: as the raw number, and as a formatted time text for
        ' display.
        paramsDifferenztext(0) = New Microsoft.Reporting.WinForms.ReportParameter("Differenztext", Functions.Allgemein.Uhrzeit(Ist.Differenz))

        'Protokoll
        Dim MyDataSource As New Microsoft.Reporting.WinForms.ReportDataSource

        '------------------------------------------------------------------------------------
        InitializeComponent()

        Me.ProtokollBindingSource.DataSource = frmDokument.MyDoc.Daten
        Me.ProtokollBindingSource.DataMember = "Protokoll"

        Me.StammdatenBindingSource.DataSource = frmDokument.MyDoc.Daten
        Me.StammdatenBindingSource.DataMember = "Stammdaten"

        MyReportViewer.LocalReport.ReportEmbeddedResource = "PTC.Protokollbericht.rdlc"

        'DataSource
        MyDataSource.Value = Me.ProtokollBindingSource
        ' This name must match the dataset name used inside Protokollbericht.rdlc, or the report's
        ' tables stay empty.
        MyDataSource.Name = "MyDataSet_Protokoll"
        MyReportViewer.LocalReport.DataSources.Add(MyDataSource)

        'Parameters
        MyReportViewer.LocalReport.SetParameters(params)
        ' Each call sets only the parameter it names, so their order does not matter.
        MyReportViewer.LocalReport.SetParameters(paramsWochentag)

        MyReportViewer.LocalReport.SetParameters(paramsBeginn)
        MyReportViewer.LocalReport.SetParameters(paramsBeginnSoll)

        MyReportViewer.LocalReport.SetParameters(paramsEnde)
        MyReportViewer.LocalReport.SetParameters(paramsEndeSoll)

        MyReportViewer.LocalReport.SetParameters(paramsPause)
        MyReportViewer.LocalReport.SetParameters(paramsPauseSoll)

        MyReportViewer.LocalReport.SetParameters(paramsIst)
        MyReportViewer.LocalReport.SetParameters(paramsSoll)
        MyReportViewer.LocalReport.SetParameters(paramsDifferenz)
        MyReportViewer.LocalReport.SetParameters(paramsDifferenztext)

    End Sub

    Private Sub frmReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Rendering waits until Load, by which point the resource, the data sources and the
        ' parameters are all in place.
        MyReportViewer.RefreshReport()
    End Sub
End Class
