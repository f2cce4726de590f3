Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    ''' <summary>
    ''' Reads the first cell of each grid row, which the assertions treat as the order number.
    ''' </summary>
    Private Shared Function ShownOrders(ByVal grid As DataGridView) As String()
        Return (From row As DataGridViewRow In grid.Rows Select CStr(row.Cells(0).Value)).ToArray()
    End Function

    Private Shared Sub EnterCustomer(ByVal form As Form1, ByVal nachname As String)
        form.NachnameTextBox.Text = nachname
        form.VornameTextBox.Text = "Anna"
        form.OrtTextBox.Text = "Bonn"
        form.KundeHinzufügenButton.PerformClick()
        ' DoEvents lets the binding events queued by the click run before the test reads the
        ' grids.
        Application.DoEvents()
    End Sub

    Private Shared Sub EnterOrder(ByVal form As Form1, ByVal auftragsNr As String)
        form.AuftragsNrTextBox.Text = auftragsNr
        form.NameTextBox.Text = "Erster"
        form.AnzahlTextBox.Text = "2"
        form.ProduktTextBox.Text = "Tisch"
        form.AuftragHinzufügenButton.PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Sub SelectCustomer(ByVal form As Form1, ByVal index As Integer)
        ' Moving the current cell moves the customer grid's position, and the orders grid is
        ' expected to follow that customer.
        form.KundenDataGridView.CurrentCell = form.KundenDataGridView.Rows(index).Cells(1)
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub CustomersAndTheirOrdersAreEnteredThroughTheFields()
        Using form As New Form1()
            form.Show()
            Application.DoEvents()
            EnterCustomer(form, "Meier")
            EnterOrder(form, "A-1")
            Assert.Equal(New String() {"A-1"}, ShownOrders(form.AuftragsdatenDataGridView))
            EnterCustomer(form, "Schulz")
            SelectCustomer(form, 1)
            EnterOrder(form, "A-2")
            Assert.Equal(New String() {"A-2"}, ShownOrders(form.AuftragsdatenDataGridView))
            SelectCustomer(form, 0)
            ' Going back to Meier must show only A-1 again, so the orders grid follows the
            ' selected customer across list resets.
            Assert.Equal(New String() {"A-1"}, ShownOrders(form.AuftragsdatenDataGridView))

            ' A-2 is already taken, so the add should throw; the click handler catches it and
            ' shows the message in a box, which the timer counts and closes.
            Dim boxes As Integer = 0
            Dim timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each box As Form In New ArrayList(Application.OpenForms)
                        If box IsNot form Then
                            boxes += 1
                            box.Close()
                        End If
                    Next
                End Sub
            timer.Start()
            EnterOrder(form, "A-2")
            timer.Stop()
            Assert.Equal(1, boxes)
            ' The failed add leaves no row behind, so only the two earlier orders remain.
            Assert.Equal(2, form.Vs_testDataSet.Auftragsdaten.Count)
        End Using
    End Sub

End Class
