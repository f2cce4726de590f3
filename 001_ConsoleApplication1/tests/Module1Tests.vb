Imports System.IO
Imports Xunit

Public Class Module1Tests

    <Fact>
    Public Sub MainPrintsTheBookingSummaryAndWaitsForEnter()
        Dim output As New StringWriter()
        ' An empty reader ends input at once, so Main's wait for Enter returns instead of blocking
        ' the test.
        Console.SetIn(New StringReader(""))
        Console.SetOut(output)
        Module1.Main()
        Dim text As String = output.ToString()
        ' Each expected line keeps its leading space and padding, so a change in the summary's
        ' alignment fails the test.
        Assert.Contains(" Reiseland:      Schottland", text)
        Assert.Contains(" Preiskategorie: Hauptsaison", text)
        Assert.Contains(" Preis:          1150 Euro", text)
        Assert.Contains(" Personen:       2", text)
    End Sub

    <Fact>
    Public Sub PreisSetterStoresThePriceAdjustedByTheSeasonOfMonat()
        ' Each case keeps the base of 1000 and changes only Monat: 3 gives 950, 7 gives 1150, 10
        ' gives 900, and 13, outside the months, leaves 1000 unchanged.
        Assert.Equal(950D, New Module1.ReiseBuchung("Irland", 3, 1, 1000).Preis)
        Assert.Equal(1150D, New Module1.ReiseBuchung("Irland", 7, 1, 1000).Preis)
        Assert.Equal(900D, New Module1.ReiseBuchung("Irland", 10, 1, 1000).Preis)
        Assert.Equal(1000D, New Module1.ReiseBuchung("Irland", 13, 1, 1000).Preis)
        ' The shorter constructors leave Monat at 0, so the price stays as given.
        Dim ohneMonat As New Module1.ReiseBuchung("Irland")
        ohneMonat.Preis = 1000
        Assert.Equal(1000D, ohneMonat.Preis)
    End Sub

End Class
