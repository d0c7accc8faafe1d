Imports System
Imports System.IO
Imports System.Text
Imports System.Security
Imports System.Security.Cryptography
''' <summary>
''' Basisklasse für Lizenzverwaltung
''' </summary>
Public Class Lizenz
    ''' <summary>
    ''' Product identifier. Create and CreateDemo store it encrypted, and Read accepts a file only
    ''' when its decrypted Produktschlüssel equals this value exactly.
    ''' </summary>
    Private _Produkt As String
    ''' <summary>
    ''' Starts as an empty holder, so Lizenzinhaber is never Nothing; Read replaces it only after
    ''' every check has passed.
    ''' </summary>
    Private _Lizenznehmer As New Lizenznehmer
    ''' <summary>
    ''' Passphrase for the field encryption. EncryptText and DecryptText both derive the cipher key
    ''' from it, so a file can be read only with the passphrase it was written with.
    ''' </summary>
    Private _Schlüssel As String
    ''' <summary>
    ''' Set only by a successful Read, to the stored hex checksum text.
    ''' </summary>
    Private _Seriennummer As String
    Private _Ablaufdatum As Date
    ''' <summary>
    ''' Directory of the license file, combined with the file name in Datei.
    ''' </summary>
    Private _Pfad As String
    Private _Datei As String

    ''' <summary>
    ''' Read reports failures only through these events, and a successful Read raises none of them;
    ''' Create and CreateDemo use only ErstellungsFehler.
    ''' </summary>
    Public Event LizenzdateiFehlt()
    Public Event LizenzAbgelaufen()
    Public Event LizenzdateiUngültig()
    Public Event SeriennummerUngültig()
    Public Event LizenzFehler()
    Public Event ErstellungsFehler()

    Public ReadOnly Property Produkt() As String
        Get
            Return _Produkt
        End Get
    End Property

    Public ReadOnly Property Lizenzinhaber() As Lizenznehmer
        Get
            Return _Lizenznehmer
        End Get
    End Property

    Public ReadOnly Property Seriennummer() As String
        Get
            Return _Seriennummer
        End Get
    End Property

    Public ReadOnly Property Ablaufdatum() As Date
        Get
            Return _Ablaufdatum
        End Get
    End Property

    Public ReadOnly Property Pfad() As String
        Get
            Return _Pfad
        End Get
    End Property

    Public ReadOnly Property Datei() As String
        Get
            ' Joins directory and file name with one backslash, without checking whether Pfad
            ' already ends with one.
            Return Pfad & "\" & _Datei
        End Get
    End Property

    ''' <summary>
    ''' Initialisiert eine neue Instanz für die Verwaltung einer Lizenzdatei
    ''' </summary>
    ''' <param name="Produkt">Der Name oder eine Identifikation des zu Lizensierenden Produkts</param>
    ''' <param name="Schlüssel">Der Schlüssen mit dem die Daten der Lizenzdatei verschlüsselt werden</param>
    ''' <param name="Pfad">Das Verzeichnis wo sich die Lizenzdatei befindet</param>
    ''' <param name="Datei">Der Name der Lizenzdatei</param>
    Public Sub New(ByVal Produkt As String, ByVal Schlüssel As String, ByVal Pfad As String, ByVal Datei As String)
        _Produkt = Produkt
        _Schlüssel = Schlüssel
        _Pfad = Pfad
        _Datei = Datei
    End Sub

    ''' <summary>
    ''' Liest eine vorhandene Lizenzdatei ein
    ''' </summary>
    Public Sub Read()
        ' The ten string columns must match those written by Create and CreateDemo so that ReadXml
        ' fills them by name.
        Dim Dt As New DataTable("Lizenzdatei")
        Dim Lizenznehmer As New Lizenznehmer
        Try
            Dt.Columns.Add("Produktschlüssel", GetType(System.String))
            Dt.Columns.Add("Ablaufdatum", GetType(System.String))
            Dt.Columns.Add("Seriennummer", GetType(System.String))
            Dt.Columns.Add("Typ", GetType(System.String))
            Dt.Columns.Add("Vorname", GetType(System.String))
            Dt.Columns.Add("Nachname", GetType(System.String))
            Dt.Columns.Add("Firma", GetType(System.String))
            Dt.Columns.Add("Strasse", GetType(System.String))
            Dt.Columns.Add("PLZ", GetType(System.String))
            Dt.Columns.Add("Ort", GetType(System.String))
            If File.Exists(Datei) Then
                Dt.ReadXml(Datei)
            Else
                ' A missing file leaves every license property at its previous value.
                RaiseEvent LizenzdateiFehlt()
                Exit Sub
            End If
            ' Only the first row is used. A file with no rows makes Rows.Item(0) throw, which ends
            ' in LizenzFehler, as does any field that fails Base64 decoding or decryption.
            Lizenznehmer.Typ = DecryptText(CType(Dt.Rows.Item(0).Item("Typ"), String))
            Lizenznehmer.Vorname = DecryptText(CType(Dt.Rows.Item(0).Item("Vorname"), String))
            Lizenznehmer.Nachname = DecryptText(CType(Dt.Rows.Item(0).Item("Nachname"), String))
            Lizenznehmer.Firma = DecryptText(CType(Dt.Rows.Item(0).Item("Firma"), String))
            Lizenznehmer.Strasse = DecryptText(CType(Dt.Rows.Item(0).Item("Strasse"), String))
            Lizenznehmer.PLZ = DecryptText(CType(Dt.Rows.Item(0).Item("PLZ"), String))
            Lizenznehmer.Ort = DecryptText(CType(Dt.Rows.Item(0).Item("Ort"), String))
            ' Checks run in a fixed order: product, then expiry, then serial number. The first
            ' failure raises its event and returns before any field of this instance changes.
            If DecryptText(CType(Dt.Rows.Item(0).Item("Produktschlüssel"), String)) <> Produkt Then
                RaiseEvent LizenzdateiUngültig()
                Exit Sub
            End If
            ' The license counts as expired when the day difference from the stored date to Now is
            ' positive; e.g. an expiry two days before Now gives 2 and raises LizenzAbgelaufen.
            ' CDate parses the stored text, so it must be readable in the current culture.
            If DateDiff(DateInterval.Day, CDate(DecryptText(CType(Dt.Rows.Item(0).Item("Ablaufdatum"), String))), Now) > 0 Then
                RaiseEvent LizenzAbgelaufen()
                Exit Sub
            End If
            ' The stored serial is plain hex text, compared with a checksum rebuilt from the
            ' decrypted holder, product and expiry string, because every encryption uses a random
            ' IV and the ciphertexts differ. Typ is not part of Komplett, so the serial does not
            ' cover it.
            If Dt.Rows.Item(0).Item("Seriennummer") <> Checksum(Lizenznehmer.Komplett & DecryptText(CType(Dt.Rows.Item(0).Item("Produktschlüssel"), String)) & DecryptText(CType(Dt.Rows.Item(0).Item("Ablaufdatum"), String))) Then
                RaiseEvent SeriennummerUngültig()
                Exit Sub
            End If
            _Seriennummer = CType(Dt.Rows.Item(0).Item("Seriennummer"), String)
            _Ablaufdatum = CType(DecryptText(CType(Dt.Rows.Item(0).Item("Ablaufdatum"), String)), Date)
            ' Serial, expiry and holder are committed together only here, after all checks.
            _Lizenznehmer = Lizenznehmer
        Catch
            RaiseEvent LizenzFehler()
        End Try
    End Sub

    ''' <summary>
    ''' Erstellt eine neue Lizenzdatei
    ''' </summary>
    Public Sub Create(ByVal Inhaber As Lizenznehmer, ByVal Ablaufdatum As Date)
        ' Uses the same column layout that Read expects; the given Inhaber is stored as it is.
        Dim Dt As New DataTable("Lizenzdatei")
        Dim Dr As DataRow
        Try
            Dt.Columns.Add("Produktschlüssel", GetType(System.String))
            Dt.Columns.Add("Ablaufdatum", GetType(System.String))
            Dt.Columns.Add("Seriennummer", GetType(System.String))
            Dt.Columns.Add("Typ", GetType(System.String))
            Dt.Columns.Add("Vorname", GetType(System.String))
            Dt.Columns.Add("Nachname", GetType(System.String))
            Dt.Columns.Add("Firma", GetType(System.String))
            Dt.Columns.Add("Strasse", GetType(System.String))
            Dt.Columns.Add("PLZ", GetType(System.String))
            Dt.Columns.Add("Ort", GetType(System.String))
            Dr = Dt.NewRow
            With Dr
                ' Each field is encrypted separately with its own random IV, so writing the same
                ' data twice gives different file contents.
                .Item("Produktschlüssel") = EncryptText(Produkt)
                .Item("Ablaufdatum") = EncryptText(Ablaufdatum.ToString)
                ' The serial hashes the plain values, not their encrypted forms, and is stored
                ' unencrypted. Read must join the same three parts in the same order (holder text,
                ' product, Ablaufdatum.ToString) to match.
                .Item("Seriennummer") = Checksum(Inhaber.Komplett & Produkt & Ablaufdatum.ToString)
                .Item("Typ") = EncryptText(Inhaber.Typ)
                .Item("Vorname") = EncryptText(Inhaber.Vorname)
                .Item("Nachname") = EncryptText(Inhaber.Nachname)
                .Item("Firma") = EncryptText(Inhaber.Firma)
                .Item("Strasse") = EncryptText(Inhaber.Strasse)
                .Item("PLZ") = EncryptText(Inhaber.PLZ)
                .Item("Ort") = EncryptText(Inhaber.Ort)
            End With
            Dt.Rows.Add(Dr)
            ' WriteXml replaces an existing file at Datei; any failure while building or writing
            ' is reported only as ErstellungsFehler.
            Dt.WriteXml(Datei)
        Catch ex As Exception
            RaiseEvent ErstellungsFehler()
        End Try
    End Sub

    ''' <summary>
    ''' Erstellt eine Lizenzdatei als Demoversion
    ''' </summary>
    ''' <param name="Gültigkeitstage">Anzahl der Gültigkeitstage</param>
    Public Sub CreateDemo(ByVal Gültigkeitstage As Double)
        Dim Lizenznehmer As New Lizenznehmer
        ' Expiry is counted from the current moment, e.g. 30 days gives Now plus 30 days.
        Dim Ablaufdatum As Date = DateAdd(DateInterval.Day, Gültigkeitstage, Now)
        Dim Dt As New DataTable("Lizenzdatei")
        Dim Dr As DataRow
        ' A new GUID as first name makes Komplett, and with it the serial, differ for every demo
        ' file. Firma stays unset and reads as a dash.
        Lizenznehmer.Vorname = Guid.NewGuid.ToString
        Lizenznehmer.Nachname = "DEMO"
        Lizenznehmer.Strasse = "Überallgasse 13"
        Lizenznehmer.PLZ = "12345"
        Lizenznehmer.Ort = "Hauptstadt"
        Lizenznehmer.Typ = "DEMO"
        Try
            Dt.Columns.Add("Produktschlüssel", GetType(System.String))
            Dt.Columns.Add("Ablaufdatum", GetType(System.String))
            Dt.Columns.Add("Seriennummer", GetType(System.String))
            Dt.Columns.Add("Typ", GetType(System.String))
            Dt.Columns.Add("Vorname", GetType(System.String))
            Dt.Columns.Add("Nachname", GetType(System.String))
            Dt.Columns.Add("Firma", GetType(System.String))
            Dt.Columns.Add("Strasse", GetType(System.String))
            Dt.Columns.Add("PLZ", GetType(System.String))
            Dt.Columns.Add("Ort", GetType(System.String))
            Dr = Dt.NewRow
            With Dr
                .Item("Produktschlüssel") = EncryptText(Produkt)
                .Item("Ablaufdatum") = EncryptText(Ablaufdatum.ToString)
                .Item("Seriennummer") = Checksum(Lizenznehmer.Komplett & Produkt & Ablaufdatum.ToString)
                .Item("Typ") = EncryptText(Lizenznehmer.Typ)
                .Item("Vorname") = EncryptText(Lizenznehmer.Vorname)
                .Item("Nachname") = EncryptText(Lizenznehmer.Nachname)
                .Item("Firma") = EncryptText(Lizenznehmer.Firma)
                .Item("Strasse") = EncryptText(Lizenznehmer.Strasse)
                .Item("PLZ") = EncryptText(Lizenznehmer.PLZ)
                .Item("Ort") = EncryptText(Lizenznehmer.Ort)
            End With
            Dt.Rows.Add(Dr)
            Dt.WriteXml(Datei)
        Catch ex As Exception
            RaiseEvent ErstellungsFehler()
        End Try
    End Sub

#Region "Verschlüsselung"

    ''' <summary>
    ''' Verschlüsselt einen String
    ''' </summary>
    Private Function EncryptText(ByVal Text As String) As String
        ' A new RijndaelManaged per call with its default 128-bit block size, which matches the
        ' 16-byte IV that DecryptText reads back.
        Dim Rm As New RijndaelManaged
        Dim CrStream As CryptoStream
        Dim EncryptedStream As MemoryStream
        Dim RGBKey As Byte()
        Dim RGBIV As Byte()
        Dim FromEncrypt As Byte()
        Dim ToEncrypt As Byte()
        Dim MD5 As New MD5CryptoServiceProvider
        ' MD5 of the UTF-8 passphrase gives 16 bytes, used as a 128-bit key; DecryptText derives
        ' the identical key.
        RGBKey = MD5.ComputeHash(Encoding.UTF8.GetBytes(_Schlüssel))
        MD5.Clear()
        Rm.Key = RGBKey
        ' A fresh random IV on every call. It is written ahead of the ciphertext so that
        ' DecryptText can recover it.
        Rm.GenerateIV()
        RGBIV = Rm.IV
        EncryptedStream = New MemoryStream
        EncryptedStream.Write(RGBIV, 0, RGBIV.Length)
        CrStream = New CryptoStream(EncryptedStream, Rm.CreateEncryptor, CryptoStreamMode.Write)
        FromEncrypt = Encoding.UTF8.GetBytes(Text)
        CrStream.Write(FromEncrypt, 0, FromEncrypt.Length)
        ' FlushFinalBlock writes the padded last block. It must run before ToArray, or the tail of
        ' the ciphertext is missing.
        CrStream.FlushFinalBlock()
        ToEncrypt = EncryptedStream.ToArray
        ' The result is Base64 of the IV followed by the ciphertext; e.g. a 5-byte text gives 16
        ' IV bytes plus one padded 16-byte block, 32 bytes or 44 Base64 characters.
        EncryptText = Convert.ToBase64String(ToEncrypt)
        CrStream.Close()
        Rm.Clear()
    End Function

    ''' <summary>
    ''' Entschlüsselt einen String
    ''' </summary>
    Private Function DecryptText(ByVal Text As String) As String
        Dim Rm As New RijndaelManaged
        Dim CrStream As CryptoStream
        Dim EncryptedStream As MemoryStream
        Dim FromEncrypt As Byte()
        Dim ToEncrypt As Byte()
        Dim RGBKey As Byte()
        Dim RGBIV As Byte()
        Dim Read As Integer
        ' Matches the 16-byte IV that EncryptText puts in front of the ciphertext.
        Dim Len As Integer = 16
        Dim MD5 As New MD5CryptoServiceProvider
        RGBKey = MD5.ComputeHash(Encoding.UTF8.GetBytes(_Schlüssel))
        MD5.Clear()
        FromEncrypt = Convert.FromBase64String(Text)
        EncryptedStream = New MemoryStream(FromEncrypt)
        ReDim RGBIV(15)
        ' Reading the IV advances the stream, so the CryptoStream below starts at the first
        ' ciphertext byte.
        EncryptedStream.Read(RGBIV, 0, Len)
        Rm.IV = RGBIV
        Rm.Key = RGBKey
        CrStream = New CryptoStream(EncryptedStream, Rm.CreateDecryptor, CryptoStreamMode.Read)
        ' ReDim takes an upper bound, so the buffer holds the ciphertext length plus one byte.
        ' That is enough, because padded ciphertext is never shorter than its plaintext.
        ReDim ToEncrypt(EncryptedStream.Length - Len)
        Read = CrStream.Read(ToEncrypt, 0, ToEncrypt.Length)
        ' Only the byte count returned by Read is decoded, which leaves out the unused tail of the
        ' buffer.
        DecryptText = Encoding.UTF8.GetString(ToEncrypt, 0, Read)
        CrStream.Close()
        Rm.Clear()
    End Function

    ''' <summary>
    ''' Erstellt die Prüfsumme für einen String
    ''' </summary>
    Private Function Checksum(ByVal Text As String) As String
        ' Computes MD5 over the UTF-16 bytes from ConvertStringToByteArray rather than UTF-8.
        ' BitConverter formats the 16-byte hash as 47 characters of hyphen-separated hex pairs.
        Dim Hash As Security.Cryptography.HashAlgorithm = CryptoConfig.CreateFromName("MD5")
        Dim HashValue() As Byte
        Dim Bytes() As Byte = ConvertStringToByteArray(Text)
        HashValue = Hash.ComputeHash(Bytes)
        Return BitConverter.ToString(HashValue)
    End Function

    ''' <summary>
    ''' Wandelt einen String in ein Array vom Typ Byte um
    ''' </summary>
    Private Function ConvertStringToByteArray(ByVal s As String) As Byte()
        ' GetBytes on UnicodeEncoding yields UTF-16 little-endian without a byte order mark, two
        ' bytes per ordinary character.
        Dim Encoding As New System.Text.UnicodeEncoding
        Return Encoding.GetBytes(s)
    End Function

#End Region


End Class
