' Mono's ComboBox, where it differs from Windows in what this form rests on.
Partial Class FrmRelatorio

    ''' <summary>
    ''' Mono's ComboBox, bound to a list that Load fills after the binding, shows the first site but
    ''' keeps none selected (SelectedValue Nothing), where Windows selects the list's current row; so
    ''' the combo takes that row once Load is done, and Buscar searches the site shown.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        CmbObra.SelectedIndex = OBRABindingSource.Position
    End Sub
End Class
