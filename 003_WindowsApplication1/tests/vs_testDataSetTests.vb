Imports System.Data
Imports System.IO
Imports System.Xml.Serialization
Imports Xunit

Public Class vs_testDataSetTests

    ''' <summary>
    ''' Builds two customers and three orders, one for Meier and two for Schulz, as the shared data
    ''' for both tests.
    ''' </summary>
    Private Shared Function Filled() As vs_testDataSet
        Dim ds As New vs_testDataSet()
        Dim meier As vs_testDataSet.KundenRow = ds.Kunden.AddKundenRow("Meier", "Anna", "Bonn")
        Dim schulz As vs_testDataSet.KundenRow = ds.Kunden.AddKundenRow("Schulz", "Ben", "Köln")
        ds.Auftragsdaten.AddAuftragsdatenRow("A-1", meier, "Erster", 2, "Tisch")
        ds.Auftragsdaten.AddAuftragsdatenRow("A-2", schulz, "Zweiter", 5, "Stuhl")
        ds.Auftragsdaten.AddAuftragsdatenRow("A-3", schulz, "Dritter", 1, "Lampe")
        Return ds
    End Function

    <Fact>
    Public Sub RulesNumberCustomersAndGuardOrders()
        Dim ds As vs_testDataSet = Filled()
        ' AddKundenRow is given no number, yet the customers come out as 0 and 1 in insert order,
        ' so the table numbers them itself.
        Assert.Equal(New Integer() {0, 1}, (From k As vs_testDataSet.KundenRow In ds.Kunden Select k._Kunden_Nr).ToArray())
        Dim schulz As vs_testDataSet.KundenRow = ds.Kunden.FindBy_Kunden_Nr(1)
        Assert.Equal("Schulz", schulz.Nachname)
        ' GetAuftragsdatenRows follows the customer–order relation from parent to children, and
        ' KundenRow follows it back from an order.
        Assert.Equal(New String() {"A-2", "A-3"}, (From a In schulz.GetAuftragsdatenRows() Select a._Auftrags_Nr).ToArray())
        Assert.Same(schulz, ds.Auftragsdaten.FindBy_Auftrags_Nr("A-3").KundenRow)
        ' A missing key gives Nothing, not an exception.
        Assert.Null(ds.Auftragsdaten.FindBy_Auftrags_Nr("A-9"))

        ' Each bad input must throw: a repeated order number breaks the key's uniqueness, a null
        ' number breaks its non-null rule, and an Ort of 51 characters is over the column's length
        ' limit.
        Assert.Throws(Of ConstraintException)(Sub() ds.Auftragsdaten.AddAuftragsdatenRow("A-1", schulz, "Doppelt", 1, "Tisch"))
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Auftragsdaten.AddAuftragsdatenRow(Nothing, schulz, "Ohne", 1, "Tisch"))
        Assert.Throws(Of ArgumentException)(Sub() schulz.Ort = New String("x"c, 51))
        ' None of the rejected adds leaves a row behind, so the count stays at three.
        Assert.Equal(3, ds.Auftragsdaten.Count)
    End Sub

    <Fact>
    Public Sub XmlSerializerAndCloneKeepTheTypedTablesAndRelation()
        Dim serializer As New XmlSerializer(GetType(vs_testDataSet))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, Filled())
        ' The round trip through XmlSerializer must bring back typed rows with the relation intact
        ' in both directions.
        Dim copy As vs_testDataSet = CType(serializer.Deserialize(New StringReader(writer.ToString())), vs_testDataSet)
        Assert.Equal(New String() {"A-2", "A-3"}, (From a In copy.Kunden.FindBy_Kunden_Nr(1).GetAuftragsdatenRows() Select a._Auftrags_Nr).ToArray())
        Assert.Equal("Meier", copy.Auftragsdaten.FindBy_Auftrags_Nr("A-1").KundenRow.Nachname)

        ' Clone gives empty tables, yet rows added to it are still typed and linked by the
        ' relation.
        Dim clone As vs_testDataSet = CType(copy.Clone(), vs_testDataSet)
        Assert.Equal(0, clone.Kunden.Count)
        Dim kunde As vs_testDataSet.KundenRow = clone.Kunden.AddKundenRow("Neu", "Nina", "Ulm")
        clone.Auftragsdaten.AddAuftragsdatenRow("B-1", kunde, "Klon", 1, "Regal")
        Assert.Equal("B-1", kunde.GetAuftragsdatenRows().Single()._Auftrags_Nr)
    End Sub

End Class
