Imports Objects

Public Class ObjekteTests

    <Fact>
    Public Sub TageCountsBothEnds()
        Dim Bereich As New Zeitraum With {.Start = New Date(2024, 3, 1), .Ende = New Date(2024, 3, 3)}
        Assert.Equal(3, Bereich.Tage())
        Bereich.Ende = Bereich.Start
        Assert.Equal(1, Bereich.Tage())
        Bereich.Ende = Bereich.Start.AddDays(-1)
        Assert.Equal(0, Bereich.Tage())
    End Sub

End Class
