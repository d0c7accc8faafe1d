Imports proLicense

Public Class LizenzTests

    ''' <summary>
    ''' xUnit builds a new instance per test, so each test gets its own empty temporary folder and
    ''' no key file left by another test.
    ''' </summary>
    Private ReadOnly Pfad As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString)).FullName
    Private ReadOnly Ereignisse As New List(Of String)

    ''' <summary>
    ''' Handlers are attached before Read, so every event it raises lands in Ereignisse in the order
    ''' raised.
    ''' </summary>
    Private Function Lesen(ByVal Produkt As String) As Lizenz
        Dim Leser As New Lizenz(Produkt, "Testschlüssel", Pfad, "lizenz.key")
        AddHandler Leser.LizenzdateiFehlt, Sub() Ereignisse.Add("Fehlt")
        AddHandler Leser.LizenzAbgelaufen, Sub() Ereignisse.Add("Abgelaufen")
        AddHandler Leser.LizenzdateiUngültig, Sub() Ereignisse.Add("Ungültig")
        AddHandler Leser.SeriennummerUngültig, Sub() Ereignisse.Add("Seriennummer")
        AddHandler Leser.LizenzFehler, Sub() Ereignisse.Add("Fehler")
        Leser.Read()
        Return Leser
    End Function

    Private Sub Schreiben(ByVal Produkt As String, ByVal Ablaufdatum As Date)
        Dim Schreiber As New Lizenz(Produkt, "Testschlüssel", Pfad, "lizenz.key")
        Schreiber.Create(New Lizenznehmer("Erika", "Muster", "Weg 1", "12345", "Ort"), Ablaufdatum)
    End Sub

    <Fact>
    Public Sub CreateThenReadFillsLizenzinhaber()
        Schreiben("PTC", Now.AddDays(30))
        Dim Leser As Lizenz = Lesen("PTC")
        ' A valid, unexpired file for the same product raises no event at all.
        Assert.Empty(Ereignisse)
        Assert.Equal("Muster", Leser.Lizenzinhaber.Nachname)
        Assert.Equal("Person", Leser.Lizenzinhaber.Typ)
    End Sub

    <Fact>
    Public Sub ReadRaisesOneEventForMissingExpiredOrForeignFile()
        ' There are three reads: one before any file exists, one after an expired file and one
        ' after a file written for another product. The exact list proves that each read raises
        ' one event.
        Lesen("PTC")
        Schreiben("PTC", Now.AddDays(-2))
        Lesen("PTC")
        Schreiben("Anderes Produkt", Now.AddDays(30))
        Lesen("PTC")
        Assert.Equal({"Fehlt", "Abgelaufen", "Ungültig"}, Ereignisse)
    End Sub

End Class
