''' <summary>
''' Lets the user choose input and output folders, starting from the shared EnderecoEntrada and
''' EnderecoSaida values shown on load. Each choice updates the text box and the shared value, then
''' calls ClsBD.AtualizaEnderecos. Closing re-enables the MDIMain menu and sets its Supervisor to 1.
''' </summary>
Public Class FrmConfiguracoes

  
    Private Sub CmdPesquisarEntrada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPesquisarEntrada.Click
        FolderEntrada.ShowDialog()
        ' An empty path leaves everything unchanged; the dialog's result is not checked.
        If FolderEntrada.SelectedPath <> "" Then
            TxtEntrada.Text = FolderEntrada.SelectedPath
            EnderecoEntrada = FolderEntrada.SelectedPath
            ClsBD.AtualizaEnderecos()
        End If
    End Sub

    Private Sub CmdPesquisarSaida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPesquisarSaida.Click
        FolderSaida.ShowDialog()
        If FolderSaida.SelectedPath <> "" Then
            TxtSaida.Text = FolderSaida.SelectedPath
            EnderecoSaida = FolderSaida.SelectedPath
            ClsBD.AtualizaEnderecos()
        End If
    End Sub

    Private Sub FrmConfiguracoes_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Runs on every close, however the form was closed.
        MDIMain.ConfiguraMenu(True)
        MDIMain.Supervisor = 1
    End Sub

    Private Sub FrmConfiguracoes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        TxtEntrada.Text = EnderecoEntrada
        TxtSaida.Text = EnderecoSaida
    End Sub
End Class
