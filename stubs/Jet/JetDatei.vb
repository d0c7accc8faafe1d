' Stand-in for the Jet database engine (Microsoft.Jet.OLEDB.4.0) behind ADOX, ADODB and OLE DB:
' one document file holds its tables as a DataSet written as XML with its schema, together with
' a hash of the password it was created with.

Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Eine geöffnete Jet-Datei: Tabellen im Speicher, beim Schließen zurückgeschrieben.
''' </summary>
Friend Class JetDatei

    Public Datei As String
    Public Daten As DataSet
    Public Geändert As Boolean

    ''' <summary>Liest einen Wert ("Data Source", "Jet OLEDB:Database Password") aus der Verbindungszeichenfolge.</summary>
    Private Shared Function Wert(ByVal Verbindung As String, ByVal Schlüssel As String) As String
        For Each Teil As String In Verbindung.Split(";"c)
            Dim i As Integer = Teil.IndexOf("="c)
            If i > 0 AndAlso String.Equals(Teil.Substring(0, i).Trim, Schlüssel, StringComparison.OrdinalIgnoreCase) Then
                Return Teil.Substring(i + 1)
            End If
        Next
        Return ""
    End Function

    Private Shared Function Prüfsumme(ByVal Kennwort As String) As String
        Using Sha As SHA256 = SHA256.Create()
            Return Convert.ToBase64String(Sha.ComputeHash(Encoding.UTF8.GetBytes(Kennwort)))
        End Using
    End Function

    ''' <summary>Legt eine leere Datei mit dem Kennwort der Verbindung an; eine vorhandene Datei ist ein Fehler.</summary>
    Public Shared Sub Anlegen(ByVal Verbindung As String)
        Dim Neu As New JetDatei
        Neu.Datei = Wert(Verbindung, "Data Source")
        If File.Exists(Neu.Datei) Then
            Throw New IOException("Die Datenbank '" & Neu.Datei & "' existiert bereits.")
        End If
        Neu.Daten = New DataSet("Jet")
        Neu.Daten.ExtendedProperties("Kennwort") = Prüfsumme(Wert(Verbindung, "Jet OLEDB:Database Password"))
        Neu.Schreiben()
    End Sub

    ''' <summary>Öffnet die Datei; nur das Kennwort, mit dem sie angelegt wurde, wird angenommen.</summary>
    Public Shared Function Öffnen(ByVal Verbindung As String) As JetDatei
        Dim Offen As New JetDatei
        Offen.Datei = Wert(Verbindung, "Data Source")
        If Not File.Exists(Offen.Datei) Then
            Throw New FileNotFoundException("Die Datei '" & Offen.Datei & "' wurde nicht gefunden.", Offen.Datei)
        End If
        Offen.Daten = New DataSet
        Offen.Daten.ReadXml(Offen.Datei, XmlReadMode.ReadSchema)
        If CStr(Offen.Daten.ExtendedProperties("Kennwort")) <> Prüfsumme(Wert(Verbindung, "Jet OLEDB:Database Password")) Then
            Throw New UnauthorizedAccessException("Kein gültiges Kennwort.")
        End If
        Return Offen
    End Function

    Public Sub Schreiben()
        Daten.AcceptChanges()
        Daten.WriteXml(Datei, XmlWriteMode.WriteSchema)
        Geändert = False
    End Sub

    Public Sub Schließen()
        If Geändert Then Schreiben()
    End Sub

    ''' <summary>Die Tabelle im Dokument; ein unbekannter Name ist ein Fehler wie bei Jet.</summary>
    Public Function Tabelle(ByVal Name As String) As DataTable
        If Not Daten.Tables.Contains(Name) Then
            Throw New InvalidOperationException("Die Tabelle '" & Name & "' wurde nicht gefunden.")
        End If
        Return Daten.Tables(Name)
    End Function

End Class
