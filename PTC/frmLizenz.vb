''' <summary>
''' Dialog for managing the licence key file lizenz.key in the program folder and for converting a
''' demo document into a regular one. Creating a demo licence, importing a key or deleting it all
''' end in Beenden, which asks for a restart and relaunches the application. Before anything
''' replaces an existing key, Backup moves it aside, so the later copy or creation finds no file in
''' the way. The conversion path loads a password-protected document into tmpDoc and lets the user
''' edit its master data. The licence holder's details pre-fill and lock some of those fields.
''' </summary>
Public Class frmLizenz
    ''' <summary>
    ''' Holds the document opened for conversion; it lives at form level, so the same instance is
    ''' reused on every conversion attempt.
    ''' </summary>
    Private tmpDoc As New Database.PTCdok

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' Setting DialogResult closes the modal form and tells the caller to continue starting.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnAbbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbbruch.Click
        ' Abort lets the caller tell cancellation apart from OK.
        Me.DialogResult = Windows.Forms.DialogResult.Abort
    End Sub

    Private Sub btnDemolizenz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDemolizenz.Click
        ' Starts at 6 (MsgBoxResult.Yes), so having no existing key counts as consent.
        Dim Result As Integer = 6

        If System.IO.File.Exists(Application.StartupPath & "\lizenz.key") = True Then
            Result = MsgBox("Soll die vorhandene Lizenzdatei überschrieben werden?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)

            If Result = 6 Then
                ' The existing key is moved away first, so Demo writes to a free file name and the
                ' old key survives as a .bak file.
                Backup()
                Demo()
                Beenden()
            End If
        Else
            Demo()
            Beenden()
        End If
    End Sub

    Private Sub btnLizenzLöschen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLizenzLöschen.Click
        Dim Result As Integer

        If System.IO.File.Exists(Application.StartupPath & "\lizenz.key") = True Then
            Result = MsgBox("Soll die vorhandene Lizenzdatei wirklich gelöscht werden?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
            ' Only Yes (6) deletes; No leaves the key and keeps the form open.
            If Result = 6 Then
                System.IO.File.Delete(Application.StartupPath & "\lizenz.key")
                Beenden()
            End If
        End If
    End Sub

    Private Sub btnLizenzImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLizenzImport.Click
        Dim Quelle As String
        Dim Result As Integer

        OpenFileDialog.Title = "Lizenzdatei importieren"
        OpenFileDialog.FileName = "lizenz.key"
        OpenFileDialog.Filter = "Lizenzdatei|lizenz.key"
        OpenFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)

        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Quelle = OpenFileDialog.FileName

            ' A second confirmation is needed only when a key already exists; otherwise the chosen
            ' file is copied straight in.
            If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\lizenz.key") = True Then
                Result = MsgBox("Soll die vorhandene Lizenzdatei überschrieben werden?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
                If Result = 6 Then
                    ' Backup removes the existing key, so the following File.Copy, which does not
                    ' overwrite, can create the target.
                    Backup()
                    System.IO.File.Copy(Quelle, Application.StartupPath & "\lizenz.key")
                End If
            Else
                System.IO.File.Copy(Quelle, Application.StartupPath & "\lizenz.key")
            End If
            ' Runs after any file was chosen, even if the user declined to overwrite.
            Beenden()
        End If

    End Sub

    Private Sub Backup()
        ' The backup name combines the current date with a timestamp from Functions.Allgemein, so
        ' repeated backups get distinct names in the startup folder.
        Dim lizenzbak As String = "\" & Now.Date & " " & Functions.Allgemein.Zeitstempel

        System.IO.File.Move(My.Application.Info.DirectoryPath & "\lizenz.key", Application.StartupPath & lizenzbak & " lizenz.bak")
    End Sub

    Private Sub Demo()
        ' The key file is written to the startup folder under the same name the other handlers
        ' check.
        Dim Lizenz As New proLicense.Lizenz("PersonalTimeControl", "<LICENSE_PASSWORD>", Application.StartupPath, "lizenz.key")

        Lizenz.CreateDemo(20)
    End Sub

    Private Sub Beenden()
        MsgBox("Das Programm muss nun neu gestartet werden.", MsgBoxStyle.Exclamation)
        ' The form closes before Restart, which ends the running instance and launches a new one.
        Me.Close()
        System.Windows.Forms.Application.Restart()
    End Sub

    Private Sub btnKonvertieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKonvertieren.Click
        Dim dateiname As String
        Dim kennwort As String

        Dim dlgKennwort As New frmKennwort
        Dim dlgKonvertierung As New frmKonvertierung

        OpenFileDialog.Title = "PTC Dokument öffnen"
        OpenFileDialog.Filter = "PTC-Dokument|*.mdb"
        OpenFileDialog.FileName = ""
        OpenFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)

        If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            dateiname = OpenFileDialog.FileName

            If dlgKennwort.ShowDialog = Windows.Forms.DialogResult.OK Then
                kennwort = dlgKennwort.txtKennwort.Text  ' dokument laden

                tmpDoc.Debug = True
                ' Functions.Allgemein splits the chosen path into file name and folder; a False
                ' result ends the handler silently.
                If tmpDoc.Load(Functions.Allgemein.Dateiname(dateiname), Functions.Allgemein.Dateipfad(dateiname), kennwort) = True Then
                    Try
                        ' A document counts as a demo only if its first master-data row has the
                        ' surname "DEMO". An empty table makes Rows(0) throw, which lands in the
                        ' Catch below.
                        If tmpDoc.Daten.Stammdaten.Rows(0).Item("Nachname") = "DEMO" Then
                            ' Wert des Empfängers setzen
                            dlgKonvertierung.txtVorname.Text = tmpDoc.Daten.Stammdaten.Rows(0).Item("Vorname")
                            dlgKonvertierung.txtNachname.Text = tmpDoc.Daten.Stammdaten.Rows(0).Item("Nachname")
                            dlgKonvertierung.txtPersonalnummer.Text = tmpDoc.Daten.Stammdaten.Rows(0).Item("Personalnummer")
                            dlgKonvertierung.txtFirma.Text = tmpDoc.Daten.Stammdaten.Rows(0).Item("Firma")
                            dlgKonvertierung.txtAbteilung.Text = tmpDoc.Daten.Stammdaten.Rows(0).Item("Abteilung")

                            ' For a company licence, the company field is forced to the holder's
                            ' company; otherwise the first and last name are forced to the
                            ' holder's name. In either case the other fields stay editable.
                            If frmDokument.MeineLizenz.Lizenzinhaber.Typ = "Firma" Then
                                dlgKonvertierung.txtFirma.Text = frmDokument.MeineLizenz.Lizenzinhaber.Firma
                                dlgKonvertierung.txtFirma.ReadOnly = True
                            Else
                                dlgKonvertierung.txtVorname.Text = frmDokument.MeineLizenz.Lizenzinhaber.Vorname
                                dlgKonvertierung.txtNachname.Text = frmDokument.MeineLizenz.Lizenzinhaber.Nachname
                                dlgKonvertierung.txtVorname.ReadOnly = True
                                dlgKonvertierung.txtNachname.ReadOnly = True
                            End If

                            If dlgKonvertierung.ShowDialog = Windows.Forms.DialogResult.OK Then
                                ' Values are written back only after OK; cancelling leaves tmpDoc
                                ' in memory unchanged and unsaved.
                                tmpDoc.Daten.Stammdaten.Rows(0).Item("Vorname") = dlgKonvertierung.txtVorname.Text
                                tmpDoc.Daten.Stammdaten.Rows(0).Item("Nachname") = dlgKonvertierung.txtNachname.Text
                                tmpDoc.Daten.Stammdaten.Rows(0).Item("Personalnummer") = dlgKonvertierung.txtPersonalnummer.Text
                                tmpDoc.Daten.Stammdaten.Rows(0).Item("Firma") = dlgKonvertierung.txtFirma.Text
                                tmpDoc.Daten.Stammdaten.Rows(0).Item("Abteilung") = dlgKonvertierung.txtAbteilung.Text

                                ' Daten neuspeichern.
                                If tmpDoc.Save = True Then
                                    MsgBox("Das Dokument wurde erfolgreich konvertiert.", MsgBoxStyle.Information)
                                Else
                                    MsgBox("Das Dokument konnte nicht konvertiert werden.", MsgBoxStyle.Critical)
                                End If
                            End If
                        Else
                            MsgBox("Bei dem ausgewählten Dokument handelt es sich nicht um ein DEMO-Dokument.", MsgBoxStyle.Critical)
                        End If
                    Catch
                        ' Any exception while reading or writing the master data, or during Save,
                        ' is reported as a load failure.
                        MsgBox("Das Dokument konnte nicht geladen werden.", MsgBoxStyle.Critical)
                    End Try
                End If
            End If
        End If
    End Sub

    Private Sub frmLizenz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shown each time the form opens, before the user acts, because writing or deleting files
        ' in the program folder may need elevated rights.
        MsgBox("Um die Lizenzverwaltung verwenden zu können, müssen Sie das Programm ggf. mit Administratorenrechten ausführen.", MsgBoxStyle.Information)
    End Sub

End Class
