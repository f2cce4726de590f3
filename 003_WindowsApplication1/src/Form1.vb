Public Class Form1

    ' Mono's BindingSource puts a new list in place for each selected customer, but its
    ' CurrencyManager keeps the position it had in the old list and fails on a shorter one; bound
    ' to the new list itself, the orders grid gets a CurrencyManager of its own for it.
    Private Sub KundenAufträgeBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles KundenAufträgeBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.Reset Then
            Me.AuftragsdatenDataGridView.DataSource = Me.KundenAufträgeBindingSource.List
        End If
    End Sub

    Private Sub KundeHinzufügenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KundeHinzufügenButton.Click
        Try
            Me.Vs_testDataSet.Kunden.AddKundenRow(Me.NachnameTextBox.Text, Me.VornameTextBox.Text, Me.OrtTextBox.Text)
            ' Mono's BindingSource hands the orders BindingSource no list for the first customer, whose position was already 0.
            Me.KundenBindingSource.ResetBindings(False)
        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub AuftragHinzufügenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuftragHinzufügenButton.Click
        Try
            Dim kunde As vs_testDataSet.KundenRow = CType(CType(Me.KundenBindingSource.Current, System.Data.DataRowView).Row, vs_testDataSet.KundenRow)
            Me.Vs_testDataSet.Auftragsdaten.AddAuftragsdatenRow(Me.AuftragsNrTextBox.Text, kunde, Me.NameTextBox.Text, CInt(Me.AnzahlTextBox.Text), Me.ProduktTextBox.Text)
        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
