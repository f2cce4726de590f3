Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    Private Shared Function ShownOrders(ByVal grid As DataGridView) As String()
        Return (From row As DataGridViewRow In grid.Rows Where Not row.IsNewRow Select CStr(row.Cells(0).Value)).ToArray()
    End Function

    <Fact>
    Public Sub OrdersGridFollowsTheSelectedCustomer()
        Using form As New Form1()
            Dim kunden As vs_testDataSet.KundenDataTable = form.Vs_testDataSet.Kunden
            Dim meier As vs_testDataSet.KundenRow = kunden.AddKundenRow("Meier", "Anna", "Bonn")
            Dim schulz As vs_testDataSet.KundenRow = kunden.AddKundenRow("Schulz", "Ben", "Köln")
            form.Vs_testDataSet.Auftragsdaten.AddAuftragsdatenRow("A-1", meier, "Erster", 2, "Tisch")
            form.Vs_testDataSet.Auftragsdaten.AddAuftragsdatenRow("A-2", schulz, "Zweiter", 5, "Stuhl")
            form.Show()
            Application.DoEvents()
            form.KundenDataGridView.CurrentCell = form.KundenDataGridView.Rows(1).Cells(1)
            Application.DoEvents()
            Assert.Equal(New String() {"A-2"}, ShownOrders(form.AuftragsdatenDataGridView))
            form.KundenDataGridView.CurrentCell = form.KundenDataGridView.Rows(0).Cells(1)
            Application.DoEvents()
            Assert.Equal(New String() {"A-1"}, ShownOrders(form.AuftragsdatenDataGridView))
        End Using
    End Sub

End Class
