''' <summary>
''' Shown by MDIMain_Load before anything else. The user and password are checked against table
''' Usuarios through ClsUsuarios; closing this form without a valid login ends the program.
''' </summary>
Public Class FrmLogin
    Private Logado As Boolean = False

    Private Sub CmdEntrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEntrar.Click
        If TxtUsuario.Text = "" Then
            MsgBox("Digite o usuário")
            TxtUsuario.Focus()
        ElseIf TxtSenha.Text = "" Then
            MsgBox("Digite a senha do usuário")
            TxtSenha.Focus()
        Else
            Dim Usuario As New ClsUsuarios(TxtUsuario.Text)
            If Usuario.usuario.Usuario <> "" AndAlso Usuario.usuario.Senha = TxtSenha.Text Then
                MDIMain.MeuUsuario = Usuario.usuario
                Logado = True
                Me.Close()
            Else
                MsgBox("Usuário ou senha inválidos")
                TxtSenha.Text = ""
                TxtSenha.Focus()
            End If
        End If
    End Sub

    Private Sub CmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSair.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Posted rather than called: MDIMain is still disabled by this dialog while it closes, and a
    ''' disabled form ignores Close.
    ''' </summary>
    Private Sub FrmLogin_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Logado Then MDIMain.BeginInvoke(New MethodInvoker(AddressOf MDIMain.FechaPrograma))
    End Sub
End Class
