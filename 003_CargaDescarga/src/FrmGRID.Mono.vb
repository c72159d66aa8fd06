''' <summary>
''' Mono's DataGridView, bound to an empty list while its new row is shown, takes the first rows that
''' come into the list (a Fill) for the user entering that new row: it adds a blank row to the table and
''' shows none of the rows loaded. So while the grid's table is empty its new row is hidden, and it
''' comes back once the rows are in.
''' </summary>
Partial Class FrmGRID
    Private Sub Tabela_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles CAMADABindingSource.ListChanged, MOTORISTABindingSource.ListChanged, JAZIDABindingSource.ListChanged, MATERIALBindingSource.ListChanged, OBRABindingSource.ListChanged, RUABindingSource.ListChanged, VEICULOBindingSource.ListChanged, USUARIOBindingSource.ListChanged, JAZOBRABindingSource.ListChanged, SERVICOBindingSource.ListChanged
        If GRID.DataSource Is sender AndAlso CType(sender, BindingSource).Count = 0 AndAlso GRID.AllowUserToAddRows Then
            GRID.AllowUserToAddRows = False
            BeginInvoke(New MethodInvoker(Sub() GRID.AllowUserToAddRows = True))
        End If
    End Sub
End Class
