' What every test shares: a fresh CargaDesc.mdb beside the program (made from the program's own
' schema script), direct SQL to set up and read the data, and the user's hand on the forms and on
' the message boxes the program shows.
Public Module Ambiente
    Public ReadOnly Pasta As String = Application.StartupPath
    Private Limpo As String

    ''' <summary>Puts a fresh database beside the program and clears the folders tests leave.</summary>
    Public Sub NovoBanco()
        If Limpo Is Nothing Then
            Limpo = Path.Combine(Path.GetTempPath(), "CargaDesc-" & Process.GetCurrentProcess().Id & ".mdb")
            File.Delete(Limpo)
            Dim sqlite As Process = Process.Start(New ProcessStartInfo("sh", "-c 'sqlite3 -bail """ & Limpo & """ < CargaDesc.sql'") With {.UseShellExecute = False, .WorkingDirectory = Pasta})
            sqlite.WaitForExit()
            Assert.Equal(0, sqlite.ExitCode)
        End If
        File.Copy(Limpo, Path.Combine(Pasta, "CargaDesc.mdb"), True)
    End Sub

    ''' <summary>The program's own MDIMain (its default instance, the one its forms call).</summary>
    Public Function MDIPrincipal() As MDIMain
        Dim projeto As Type = GetType(MDIMain).Assembly.GetType("CargaDescarga.My.MyProject")
        Dim formularios As Object = projeto.GetProperty("Forms", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).GetValue(Nothing)
        Return CType(formularios.GetType().GetProperty("MDIMain").GetValue(formularios), MDIMain)
    End Function

    ''' <summary>Logs in through the program's login (admin of a fresh database unless given) and returns MDIMain.</summary>
    Public Function Entrar(Optional ByVal Usuario As String = "admin", Optional ByVal Senha As String = "admin") As MDIMain
        Dim principal As MDIMain = MDIPrincipal()
        Using New Dialogos(Sub(login)
                               Controle(Of TextBox)(login, "TxtUsuario").Text = Usuario
                               Controle(Of TextBox)(login, "TxtSenha").Text = Senha
                               Clicar(login, "CmdEntrar")
                           End Sub)
            principal.Show()
        End Using
        Return principal
    End Function

    Public Function Sql(ByVal comando As String, ParamArray valores() As Object) As DataTable
        Using conexao As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(Pasta, "CargaDesc.mdb"))
            conexao.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(comando, conexao)
                For Each valor As Object In valores
                    cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = valor})
                Next
                Dim tabela As New DataTable
                tabela.Load(cmd.ExecuteReader())
                Return tabela
            End Using
        End Using
    End Function

    Public Function Valor(ByVal comando As String, ParamArray valores() As Object) As Object
        Dim tabela As DataTable = Sql(comando, valores)
        Return If(tabela.Rows.Count = 0, Nothing, tabela.Rows(0)(0))
    End Function

    Public Function Controle(Of T As Control)(ByVal Formulario As Control, ByVal Nome As String) As T
        Return CType(Formulario.Controls.Find(Nome, True).Single(), T)
    End Function

    ''' <summary>Clicks a menu item of MDIMain's menu, found by its text without the "&amp;".</summary>
    Public Sub Menu(ByVal Principal As MDIMain, ByVal Nome As String)
        Dim Itens As IEnumerable(Of ToolStripMenuItem) = Principal.MainMenuStrip.Items.OfType(Of ToolStripMenuItem)()
        Itens = Itens.Concat(Itens.SelectMany(Function(i) i.DropDownItems.OfType(Of ToolStripMenuItem)()))
        Itens.Single(Function(i) i.Text.Replace("&", "") = Nome).PerformClick()
    End Sub

    Public Sub Clicar(ByVal Formulario As Control, ByVal Nome As String)
        Controle(Of Button)(Formulario, Nome).PerformClick()
    End Sub

    ''' <summary>Calls a control's protected event method, as the user's mouse or keyboard would.</summary>
    Public Sub Evento(ByVal Alvo As Control, ByVal Metodo As String, ByVal Argumentos As EventArgs)
        Alvo.GetType().GetMethod(Metodo, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Alvo, New Object() {Argumentos})
    End Sub
End Module

''' <summary>
''' While it lives, hands each modal window the program opens (message boxes included) to the next
''' answer, in order, and keeps the text of each message box.
''' </summary>
Public Class Dialogos
    Implements IDisposable

    Public ReadOnly Mensagens As New List(Of String)
    Private ReadOnly Respostas As New Queue(Of Action(Of Form))
    Private ReadOnly Vistos As New HashSet(Of Form)
    Private WithEvents Relogio As New Timer With {.Interval = 50}

    Public Sub New(ParamArray Respostas() As Action(Of Form))
        For Each resposta As Action(Of Form) In Respostas
            Me.Respostas.Enqueue(resposta)
        Next
        Relogio.Start()
    End Sub

    ''' <summary>Presses the message box's button with this text ("OK", "Yes", "No").</summary>
    Public Shared Function Botao(ByVal Texto As String) As Action(Of Form)
        Return Sub(caixa As Form) caixa.Controls.OfType(Of Button)().Single(Function(b) b.Text = Texto).PerformClick()
    End Function

    Public ReadOnly Property Pendentes() As Integer
        Get
            Return Respostas.Count
        End Get
    End Property

    Private Sub Relogio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Relogio.Tick
        For Each janela As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If janela.Modal AndAlso janela.Visible AndAlso Not Vistos.Contains(janela) Then
                Vistos.Add(janela)
                Dim texto As Reflection.FieldInfo = janela.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                If texto IsNot Nothing Then Mensagens.Add(CStr(texto.GetValue(janela)))
                If Respostas.Count = 0 Then
                    Mensagens.Add("Janela sem resposta: " & janela.Text)
                    janela.Close()
                Else
                    ' Posted, not called: a window the answer opens runs its own loop, where the
                    ' timer must go on ticking.
                    Dim resposta As Action(Of Form) = Respostas.Dequeue()
                    Dim alvo As Form = janela
                    janela.BeginInvoke(New MethodInvoker(Sub() resposta(alvo)))
                End If
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Relogio.Stop()
        Relogio.Dispose()
    End Sub
End Class
