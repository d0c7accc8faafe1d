Imports proLicense

Public Class LizenzTests

    Private Function NeueLizenz(ByVal Produkt As String, ByVal Pfad As String) As Lizenz
        Return New Lizenz(Produkt, "Testschlüssel", Pfad, "lizenz.key")
    End Function

    <Fact>
    Public Sub CreateThenReadFillsLizenzinhaber()
        Dim Pfad As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString)).FullName
        Dim Ereignisse As New List(Of String)
        Dim Schreiber As Lizenz = NeueLizenz("PTC", Pfad)
        Schreiber.Create(New Lizenznehmer("Erika", "Muster", "Weg 1", "12345", "Ort"), Now.AddDays(30))
        Dim Leser As Lizenz = NeueLizenz("PTC", Pfad)
        AddHandler Leser.LizenzdateiFehlt, Sub() Ereignisse.Add("Fehlt")
        AddHandler Leser.LizenzAbgelaufen, Sub() Ereignisse.Add("Abgelaufen")
        AddHandler Leser.LizenzdateiUngültig, Sub() Ereignisse.Add("Ungültig")
        AddHandler Leser.SeriennummerUngültig, Sub() Ereignisse.Add("Seriennummer")
        AddHandler Leser.LizenzFehler, Sub() Ereignisse.Add("Fehler")
        Leser.Read()
        Assert.Empty(Ereignisse)
        Assert.Equal("Muster", Leser.Lizenzinhaber.Nachname)
        Assert.Equal("Person", Leser.Lizenzinhaber.Typ)
    End Sub

End Class
