' The start. MDIMain_Load shows the login; the user and password are checked against table
' Usuarios, and the folders come from table Enderecos once the login has closed.
Public Class Inicio
    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so NovoBanco runs before every test.
    ''' </summary>
    Public Sub New()
        NovoBanco()
    End Sub

    <Fact>
    Public Sub LoginRefusesEmptyFieldsAndAWrongPasswordThenOpensTheMainWindowWithTheFolders()
        ' Sets the folders of Enderecos row 1 before the window opens, so the Pastas form can be
        ' checked against them.
        Sql("UPDATE Enderecos SET TxtEntrada = ?, TxtSaida = ? WHERE codigo = 1", "/tmp/entrada", "/tmp/saida")
        Dim principal As MDIMain = MDIPrincipal()
        Using dialogos As New Dialogos(
            Sub(login)
                Clicar(login, "CmdEntrar")
                Controle(Of TextBox)(login, "TxtUsuario").Text = "admin"
                Clicar(login, "CmdEntrar")
                Controle(Of TextBox)(login, "TxtSenha").Text = "errada"
                Clicar(login, "CmdEntrar")
                Controle(Of TextBox)(login, "TxtSenha").Text = "admin"
                Clicar(login, "CmdEntrar")
            End Sub,
            Dialogos.Botao("OK"), Dialogos.Botao("OK"), Dialogos.Botao("OK"))
            ' Show runs Load, which opens the login, so the dialogs are answered inside the Using
            ' block while Show is running.
            principal.Show()
            Assert.Equal({"Digite o usuário", "Digite a senha do usuário", "Usuário ou senha inválidos"}, dialogos.Mensagens)
        End Using
        Assert.Equal("Administrador", principal.MeuUsuario.Nome)
        Assert.True(principal.Visible)

        Menu(principal, "Pastas do sistema")
        ' Single fails unless the Pastas form is the only MDI child.
        Dim pastas As Form = principal.MdiChildren.Single()
        Assert.Equal("/tmp/entrada", Controle(Of TextBox)(pastas, "TxtEntrada").Text)
        Assert.Equal("/tmp/saida", Controle(Of TextBox)(pastas, "TxtSaida").Text)
        principal.Close()
    End Sub

    <Fact>
    Public Sub GivingUpTheLoginEndsTheProgram()
        Dim principal As MDIMain = MDIPrincipal()
        Using dialogos As New Dialogos(Sub(login) Clicar(login, "CmdSair"))
            Try
                principal.Show()
                ' DoEvents lets the close requested during Load take effect before the window is
                ' checked.
                Application.DoEvents()
            Catch ex As ObjectDisposedException
                ' Mono goes on showing the maximized form that Load closed (My Project/ApplicationEvents.vb).
            End Try
        End Using
        Assert.True(principal.IsDisposed)
    End Sub

    <Fact>
    Public Sub ASecondCopyStartedBesideARunningOneClosesItself()
        Dim copia As New ProcessStartInfo(Path.Combine(Pasta, "CargaDescarga"), "CargaDescarga.exe") With {.UseShellExecute = False, .WorkingDirectory = Pasta}
        Dim primeira As Process = Process.Start(copia)
        Try
            ' Three seconds give the first copy time to start before the second one.
            Threading.Thread.Sleep(3000)
            Dim segunda As Process = Process.Start(copia)
            Assert.True(segunda.WaitForExit(30000))
            Assert.False(primeira.HasExited)
        Finally
            ' Killing in Finally stops the first copy even when an assertion fails.
            primeira.Kill()
        End Try
    End Sub
End Class
