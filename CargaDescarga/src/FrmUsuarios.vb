''' <summary>
''' Lists users from the Usuarios table and adds new ones after checking that name, password and
''' user are filled in. Load fills the dataset through the table adapter, and Update then writes the
''' table's pending changes back to the database. Saving adds a row to the in-memory table first and
''' then calls Update. Rows removed from GRID also trigger Update. Closing the form re-enables the
''' MDI menu and sets MDIMain.Supervisor to 1.
''' </summary>
Public Class FrmUsuarios

   Private Sub FrmUsuarios_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
      'Permite foco no MDI
      MDIMain.ConfiguraMenu(True)
      'zera bloqueio da mesma.
      MDIMain.Supervisor = 1
   End Sub

   Private Sub FrmUsuarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      ' All Usuarios rows are loaded here, so later Update calls work from these rows and their
      ' change states.
      Me.UsuariosTableAdapter.Fill(Me.CargaDescDataSet.Usuarios)

   End Sub

   '-----------------------------------------------------------------------------
   '       EVENTO: BOTÃO GRAVAR
   '-----------------------------------------------------------------------------
   Private Sub CmdGravar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdGravar.Click
      ' Fields are checked in the order name, password, user; the first empty one gets a message
      ' and focus. A field holding only spaces passes.
      If TxtNome.Text <> "" Then
         If TxtSenha.Text <> "" Then
            If TxtUsuario.Text <> "" Then
               Try

                  ' Adiciona o registro
                  Me.CargaDescDataSet.Usuarios.AddUsuariosRow(TxtUsuario.Text, _
                                                           TxtNome.Text, _
                                                           TxtSenha.Text, True, True)

                  ' Atualiza Na Tabela Usuarios
                  Me.UsuariosTableAdapter.Update(Me.CargaDescDataSet.Usuarios)
               Catch ex As System.Data.ConstraintException
                  ' Only ConstraintException is handled, such as a duplicate key in the in-memory
                  ' table; errors thrown by Update are not caught here.
                  MsgBox("Este usuário já está cadastrado.")
                  Me.TxtUsuario.Focus()
               End Try
            Else
               MsgBox("Digite o usuário")
               Me.TxtUsuario.Focus()
            End If
         Else
            MsgBox("Digite a senha do usuário")
            Me.TxtSenha.Focus()
         End If
      Else
         MsgBox("Digite o nome completo do usuário")
         Me.TxtNome.Focus()
      End If
   End Sub

   '-----------------------------------------------------------------------------
   '       EVENTO: BOTÃO LIMPAR
   '-----------------------------------------------------------------------------
   Private Sub CmdLimpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLimpar.Click
      Limpar()
   End Sub
   '-----------------------------------------------------------------------------
   '       MÉTODO = LIMPAR
   '-----------------------------------------------------------------------------
   Private Sub Limpar()
      ' Limpa
      Me.TxtNome.Text = ""
      Me.TxtSenha.Text = ""
      Me.TxtUsuario.Text = ""
      ' joga foco para o usuage
      Me.TxtUsuario.Focus()
   End Sub


   ''' <summary>
   ''' Update sends every pending change in the table, not only the deleted rows.
   ''' </summary>
   Private Sub GRID_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles GRID.RowsRemoved
      ' Atualiza Na Tabela Usuarios
      Me.UsuariosTableAdapter.Update(Me.CargaDescDataSet.Usuarios)
   End Sub
End Class
