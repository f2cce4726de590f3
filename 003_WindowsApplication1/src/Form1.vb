Public Class Form1

    ' Mono's BindingSource puts a new list in place for each selected customer, but its
    ' CurrencyManager keeps the position it had in the old list and fails on a shorter one; bound
    ' to the new list itself, the orders grid gets a CurrencyManager of its own for it.
    Private Sub KundenAufträgeBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles KundenAufträgeBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.Reset Then
            Me.AuftragsdatenDataGridView.DataSource = Me.KundenAufträgeBindingSource.List
        End If
    End Sub

End Class
