' Mono's ComboBox, where it differs from Windows in what this form rests on.
Partial Class FrmRelatorio

    ''' <summary>
    ''' Mono's ComboBox, bound to a list that Load fills after the binding, shows the first site but
    ''' keeps none selected (SelectedValue Nothing), where Windows selects the list's current row; so
    ''' the combo takes that row once the list is filled, and the report that Load shows and Buscar
    ''' search the site shown.
    ''' </summary>
    Private Sub OBRABindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles OBRABindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.Reset Then CmbObra.SelectedIndex = OBRABindingSource.Position
    End Sub
End Class
