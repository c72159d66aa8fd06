Public Class MDIMain
    Public PropMostrarJanela As Boolean = True
    ''' <summary>
    ''' Backing field for Supervisor. Starting at 1 lets the first gated menu command run; the gated
    ''' handlers treat 1 as free to open a window and write 0 once they open one.
    ''' </summary>
    Public PropSupervisor As Integer = 1
    Public MeuUsuario As ClsUsuarios.DadosUsuario
    Private Sub PendenciasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PendenciasToolStripMenuItem.Click
        ' Each gated handler follows this pattern. It builds the child form, and only if
        ' Supervisor is 1 does it disable the menu, attach the form as a maximized MDI child and
        ' clear Supervisor to 0. After that, every gated command does nothing until Supervisor is
        ' set back to 1. Otherwise the unopened form is dropped.
        Dim a As New FrmPendencias
        If Supervisor = 1 Then
            ConfiguraMenu(False)
            a.MdiParent = Me
            a.WindowState = FormWindowState.Maximized
            a.Show()
            Supervisor = 0
        Else
            a = Nothing
        End If

    End Sub

    Private Sub RelacionamentosToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RelacionamentosToolStripMenuItem1.Click
        Dim a As New FrmRelacionamento
        If Supervisor = 1 Then
            ConfiguraMenu(False)
            a.MdiParent = Me
            a.WindowState = FormWindowState.Maximized
            a.Show()
            Supervisor = 0
        Else
            a = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Public so code outside this class can read or reset the gate. Within this class, only the
    ''' gated handlers write to it, and they only ever write 0.
    ''' </summary>
    Public Property Supervisor() As Integer
        Get
            Return PropSupervisor
        End Get
        Set(ByVal Value As Integer)
            PropSupervisor = Value
        End Set
    End Property

    Private Sub ApagarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Supervisor = 1 Then
            ConfiguraMenu(False)
            Dim a As New ClsBD
            a.abreBD()
            a.ComandoSql = "drop table SFTable"
            a.SQL(ClsBD.TipoConsulta.Vazia, False)
            a.Finaliza()
            ConfiguraMenu(True)
        End If
    End Sub


    Private Sub GerarRelacionamentosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GerarRelacionamentosToolStripMenuItem.Click
        If Supervisor = 1 Then
            ' Asks for confirmation first, and answering No leaves everything untouched. The menu
            ' stays disabled while GeraRelacionamentos runs on the UI thread and is re-enabled
            ' only after it returns.
            If MsgBox("Deseja realmente criar todos os relacionamentos automaticamente ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.ConfiguraMenu(False)
                Dim a As New ClsCargaDescarga
                a.GeraRelacionamentos()
                a = Nothing
                MsgBox("Relacionamentos criados", MsgBoxStyle.Information)
                Me.ConfiguraMenu(True)
            End If
        End If
    End Sub

    Private Sub LimparRelacionamentosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimparRelacionamentosToolStripMenuItem.Click
        If Supervisor = 1 Then
            ' Follows the same confirm-then-run sequence as relationship generation, but shows no
            ' completion message afterwards.
            If MsgBox("Deseja realmente remover todos os relacionamentos ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ConfiguraMenu(False)
                Dim a As New ClsCargaDescarga
                a.LimparRelacionamentos()
                a = Nothing
                ConfiguraMenu(True)
            End If
        End If
    End Sub

    Private Sub DescargasSemJazidaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescargasSemJazidaToolStripMenuItem.Click
        Dim a As New FrmDescargaSemJazida
        If Supervisor = 1 Then
            ConfiguraMenu(False)
            a.MdiParent = Me
            a.WindowState = FormWindowState.Maximized
            a.Show()
            Supervisor = 0
        Else
            a = Nothing
        End If
    End Sub

    Private Sub MostrarDadosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MostrarDadosToolStripMenuItem.Click
        Dim a As New FrmGRID
        If Supervisor = 1 Then
            ConfiguraMenu(False)
            a.MdiParent = Me
            a.WindowState = FormWindowState.Maximized
            a.Show()
            Supervisor = 0
        Else
            a = Nothing
        End If
    End Sub

    Private Sub MDIMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A count above 1 means another process with this executable's name is already running, so
        ' this instance closes. For example, one copy already open plus this one gives 2, which
        ' closes the new window before the login is shown.
        If ContaProcessos() > 1 Then
            Me.Close()
        Else
            Try
            Catch ex As Exception
            End Try
            ' ShowDialog blocks until the login form closes, so PegaEnderecos runs only after the
            ' login form is dismissed.
            Dim a As New FrmLogin
            a.ShowDialog()
            ClsBD.PegaEnderecos()
        End If

    End Sub

    Private Function ContaProcessos() As Integer
        Dim a As Integer = 0
        Dim p As Process
        ' GetProcessesByName includes the current process, so a lone instance counts 1 and passes
        ' the check in the Load handler.
        For Each p In Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)
            a += 1
        Next
        Return a
    End Function

    Private Sub ImprimirPendênciasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirPendênciasToolStripMenuItem.Click
        Dim a As New FrmRelatorio
        If Supervisor = 1 Then
            ConfiguraMenu(False)
            a.MdiParent = Me
            a.WindowState = FormWindowState.Maximized
            a.Show()
            Supervisor = 0
        Else
            a = Nothing
        End If
    End Sub

    Private Sub ExportarTXTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportarTXTToolStripMenuItem.Click
        If Supervisor = 1 Then
            Dim a As ClsArquivos
            a = New ClsArquivos
            ConfiguraMenu(False)
            ' VerificaSaida is checked before exporting. When it returns False, no export is
            ' attempted and no message is shown, but the menu is still re-enabled below.
            If ClsArquivos.VerificaSaida Then
                If a.ExportaTXT Then
                    ' Forces a garbage collection after a successful export, before reporting
                    ' success to the user.
                    GC.Collect()
                    MsgBox("Arquivos exportados com sucesso")
                Else
                    MsgBox("Não foi possível exportar os arquivos")
                End If
            End If
            ConfiguraMenu(True)
        End If
    End Sub

    Public Sub ConfiguraMenu(ByVal SimOuNao As Boolean)
        Dim a As Integer
        ' Only top-level items are toggled. Their drop-down entries cannot be reached while the
        ' parent item is disabled, so this locks every command under them.
        For a = 0 To MenuStrip.Items.Count - 1
            MenuStrip.Items(a).Enabled = SimOuNao
        Next
    End Sub

    ''' <summary>
    ''' Public so other forms can close this main MDI window.
    ''' </summary>
    Public Sub FechaPrograma()
        Me.Close()
    End Sub

    Private Sub PalmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PalmToolStripMenuItem.Click
        Dim a As New FrmPalm
        ' Unlike the other gated handlers, this one re-enables the menu right after showing the
        ' form. The menu therefore stays usable while FrmPalm is open, although Supervisor is
        ' still cleared, so other gated commands stay inert.
        ConfiguraMenu(False)
        If Supervisor = 1 Then
            ConfiguraMenu(False)
            a.MdiParent = Me
            a.WindowState = FormWindowState.Maximized
            a.Show()
            Supervisor = 0
        Else
            a = Nothing
        End If
        ConfiguraMenu(True)
    End Sub

    Private Sub PastasDoSistemaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PastasDoSistemaToolStripMenuItem.Click
        Dim a As New FrmConfiguracoes
        If Supervisor = 1 Then
            ConfiguraMenu(False)
            a.MdiParent = Me
            a.WindowState = FormWindowState.Maximized
            a.Show()
            Supervisor = 0
        Else
            a = Nothing
        End If
    End Sub

    Private Sub CadastroDeUsuáriosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastroDeUsuáriosToolStripMenuItem.Click
        Dim a As New FrmUsuarios
        If Supervisor = 1 Then
            ConfiguraMenu(False)
            a.MdiParent = Me
            a.WindowState = FormWindowState.Maximized
            a.Show()
            Supervisor = 0
        Else
            a = Nothing
        End If
    End Sub

    Private Sub InstalaçãoDoPalmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstalaçãoDoPalmToolStripMenuItem.Click
        ' Runs directly, with no Supervisor check and no menu disabling.
        ClsArquivos.InstalaPalm()
    End Sub

    Private Sub GerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GerToolStripMenuItem.Click
        ' Opens the general report without the Supervisor gate and without maximizing it, so each
        ' click opens another instance alongside any open gated window.
        Dim a As New FrmRelatorioGeral
        a.MdiParent = Me
        a.Show()
    End Sub
End Class
