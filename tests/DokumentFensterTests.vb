Imports PTC

Public Class DokumentFensterTests

    ''' <summary>Jedes Fenster baut seine Oberfläche samt Symbol aus seiner .resx auf, jedes Bild aus
    ''' My.Resources ist da, und das Hauptfenster hat je Monat die Registerkarte, die Start mit
    ''' Monatsbezeichnung wählt und deren Text ÜbersichtSelection liest.</summary>
    <Fact>
    Public Sub FensterEntstehenMitIhrenRessourcen()
        Dim Hauptfenster As New frmDokument
        Dim Fenster As Form() = {Hauptfenster, New frmFehlerprotokoll, New frmInformation, New frmKennwort, New frmKonvertierung, New frmLizenz,
                                 New frmNeu, New frmPlan, New frmProtokoll, New frmReport, New frmStammdaten(New Objects.Stammdaten, New Objects.Standardwoche), New frmZeitraum}

        Dim Bilder As Type = GetType(frmDokument).Assembly.GetType("PTC.My.Resources.Resources")
        For Each Bild In Bilder.GetProperties(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Where(Function(p) p.PropertyType.Name = "Bitmap")
            Assert.NotNull(Bild.GetValue(Nothing))
        Next

        For Monat As Integer = 1 To 12
            Dim Karte As TabPage = Assert.IsType(Of TabPage)(Hauptfenster.Controls.Find(Functions.Allgemein.Monatsbezeichnung(Monat), True).Single)
            Assert.Equal(Karte.Name, Karte.Text)
            Assert.Equal("ListenContext", Assert.IsType(Of DataGridView)(Karte.Controls(0)).ContextMenuStrip.Name)
        Next

        For Each Formular As Form In Fenster
            Formular.Dispose()
        Next
    End Sub

End Class
