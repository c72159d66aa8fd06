' Mostrar dados (FrmGRID), Pastas do sistema (FrmConfiguracoes) and Cadastro de
' usuários (FrmUsuarios), each opened from MDIMain's menu after a login.
Public Class Cadastros
    ''' <summary>Each entry of FrmGRID's combo and the table it shows.</summary>
    Private Shared ReadOnly Tabelas As New Dictionary(Of String, String) From {
        {"CAMADA", "CAMADA"}, {"JAZIDA", "JAZIDA"}, {"JAZIDA/OBRA", "JAZ_OBRA"}, {"MATERIAL", "MATERIAL"},
        {"MOTORISTA", "MOTORISTA"}, {"OBRA", "OBRA"}, {"RUA", "RUA"}, {"SERVIÇO", "SERVICO"},
        {"USUÁRIO", "USUARIO"}, {"VEÍCULO", "VEICULO"}}

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so NovoBanco runs before every test and each test
    ''' starts from the database it sets up.
    ''' </summary>
    Public Sub New()
        NovoBanco()
    End Sub


    ''' <summary>A row of the table whose every column holds the number n (a text column holds "n").</summary>
    Private Shared Sub Linha(ByVal Tabela As String, ByVal n As Integer)
        ' LIMIT 0 returns no rows but still carries the table's columns, so the column count is
        ' known without naming any column.
        Dim colunas As Integer = Sql("SELECT * FROM " & Tabela & " LIMIT 0").Columns.Count
        ' One placeholder and one copy of n per column, so a 3-column table gets "INSERT INTO T
        ' VALUES (?, ?, ?)" with parameters 1, 1, 1.
        Sql("INSERT INTO " & Tabela & " VALUES (" & String.Join(", ", Enumerable.Repeat("?", colunas)) & ")", Enumerable.Repeat(CObj(n), colunas).ToArray())
    End Sub

    ''' <summary>
    ''' A row's values become one string, such as 2, 2, 4 giving "2|2|4", so whole rows compare as
    ''' single strings.
    ''' </summary>
    Private Shared Function Texto(ByVal Valores As IEnumerable(Of Object)) As String
        Return String.Join("|", Valores.Select(Function(v) CStr(v)))
    End Function

    ''' <summary>
    ''' The grid's new-row placeholder is skipped, and the sort makes the result independent of the
    ''' grid's row order.
    ''' </summary>
    Private Shared Function NaGrade(ByVal Grade As DataGridView) As String()
        Return Grade.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) Texto(r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))).OrderBy(Function(t) t).ToArray()
    End Function

    ''' <summary>
    ''' Same format and ordering as NaGrade, so the database and the grid can be compared array to
    ''' array.
    ''' </summary>
    Private Shared Function NoBanco(ByVal Tabela As String) As String()
        Return Sql("SELECT * FROM " & Tabela).Rows.Cast(Of DataRow)().Select(Function(r) Texto(r.ItemArray)).OrderBy(Function(t) t).ToArray()
    End Function

    <Fact>
    Public Sub ShowDataShowsEachTableAndSavesItsEditedAddedAndDeletedRows()
        ' Each table gets two rows, one all 1s and one all 2s, which is what the "TOTAL: 2
        ' registros." check expects.
        For Each tabela As String In Tabelas.Values
            Linha(tabela, 1)
            Linha(tabela, 2)
        Next
        Dim principal As MDIMain = Entrar()
        Menu(principal, "Mostrar dados")
        Dim dados As Form = principal.MdiChildren.Single()
        Dim combo As ComboBox = Controle(Of ComboBox)(dados, "CmbTabelas")
        Dim grade As DataGridView = Controle(Of DataGridView)(dados, "GRID")
        Dim total As Control = Controle(Of Control)(dados, "LblTotal")
        ' The combo lists every key of Tabelas in sorted order, and each key maps to the table it
        ' shows.
        Assert.Equal(Tabelas.Keys.OrderBy(Function(k) k), combo.Items.Cast(Of String)())

        For Each entrada As String In combo.Items.Cast(Of String)().ToList()
            Dim tabela As String = Tabelas(entrada)
            combo.SelectedItem = entrada
            Clicar(dados, "CmdPesquisar")
            Application.DoEvents() ' the grid's new row comes back once the rows are in (FrmGRID.Mono.vb)
            Assert.Equal(NoBanco(tabela), NaGrade(grade))
            Assert.Equal("TOTAL: 2 registros.", total.Text)
            ' The column count drives the edit, the typed row and the expected result below.
            Dim colunas As Integer = grade.ColumnCount

            ' The user edits the second row's last cell and moves to the first row, deletes the first row,
            ' and types a third row into the grid's new row, leaving it for the first row.
            grade.CurrentCell = grade.Rows(1).Cells(colunas - 1)
            ' Setting the editing control's text stands in for typing; the value is committed when
            ' CurrentCell moves away.
            grade.BeginEdit(True)
            grade.EditingControl.Text = "4"
            grade.CurrentCell = grade.Rows(0).Cells(0)
            grade.Rows(0).Selected = True
            ' With row 0 selected, the Delete key removes the all-1s row.
            Evento(grade, "OnKeyDown", New KeyEventArgs(Keys.Delete))
            grade.CurrentCell = grade.Rows(grade.NewRowIndex).Cells(0)
            Application.DoEvents() ' entering the new row adds the row, posted (FrmGRID.Mono.vb)
            ' Every cell of the new row gets "3", so it matches the all-3s expected row.
            For c As Integer = 0 To colunas - 1
                grade.CurrentCell = grade.CurrentRow.Cells(c)
                grade.BeginEdit(True)
                grade.EditingControl.Text = "3"
            Next
            grade.CurrentCell = grade.Rows(0).Cells(0)
            Application.DoEvents() ' leaving it commits it, posted
            ' The save has to write the edit, the deletion and the addition together.
            Clicar(dados, "btSalvar")

            ' With 3 columns this expects "2|2|4" (the edited row) and "3|3|3" (the typed row);
            ' the all-1s row is gone.
            Dim esperado As String() = {Texto(Enumerable.Repeat(CObj(2), colunas - 1).Concat({CObj(4)})), Texto(Enumerable.Repeat(CObj(3), colunas))}.OrderBy(Function(t) t).ToArray()
            Assert.Equal(esperado, NoBanco(tabela))
            Assert.Equal(esperado, NaGrade(grade))
            ' Searching again reloads from the database, which shows the saved rows are what the
            ' grid displays.
            Clicar(dados, "CmdPesquisar")
            Assert.Equal(esperado, NaGrade(grade))
        Next
        principal.Close()
    End Sub

    ''' <summary>Answers FrmConfiguracoes' folder dialog as the user picking this folder and pressing OK.</summary>
    Private Shared Function Escolhe(ByVal Pastas As Form, ByVal Dialogo As String, ByVal Caminho As String) As Action(Of Form)
        ' The dialog is read from the form through a non-public instance property, and
        ' SelectedPath is set before OK is pressed so the form receives that path.
        Return Sub(janela)
                   CType(Pastas.GetType().GetProperty(Dialogo, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Pastas), FolderBrowserDialog).SelectedPath = Caminho
                   Dialogos.Botao("OK")(janela)
               End Sub
    End Function

    <Fact>
    Public Sub SystemFoldersChosenAreShownAndSavedAndACancelledChoiceChangesNothing()
        Dim principal As MDIMain = Entrar()
        Menu(principal, "Pastas do sistema")
        Dim pastas As Form = principal.MdiChildren.Single()
        ' Cancel must leave both the text box and the stored value at ".\Saida".
        Using New Dialogos(Dialogos.Botao("Cancel"))
            Clicar(pastas, "CmdPesquisarSaida")
        End Using
        Assert.Equal(".\Saida", Controle(Of TextBox)(pastas, "TxtSaida").Text)
        Assert.Equal(".\Saida", Valor("SELECT TxtSaida FROM Enderecos WHERE codigo = 1"))
        ' Each Dialogos answers a window once, and a FolderBrowserDialog shows the same window each time.
        Using New Dialogos(Escolhe(pastas, "FolderEntrada", "/tmp/cargas/entrada"), Escolhe(pastas, "FolderSaida", "/tmp/cargas/saida"))
            Clicar(pastas, "CmdPesquisarEntrada")
            Clicar(pastas, "CmdPesquisarSaida")
        End Using
        Assert.Equal("/tmp/cargas/entrada", Controle(Of TextBox)(pastas, "TxtEntrada").Text)
        Assert.Equal("/tmp/cargas/saida", Controle(Of TextBox)(pastas, "TxtSaida").Text)
        ' Both choices are stored in the single Enderecos row with codigo 1.
        Assert.Equal({"/tmp/cargas/entrada", "/tmp/cargas/saida"}, Sql("SELECT TxtEntrada, TxtSaida FROM Enderecos WHERE codigo = 1").Rows(0).ItemArray)
        principal.Close()
    End Sub

    <Fact>
    Public Sub UserRegistrationRefusesEachEmptyFieldAndAnExistingUserAddsOneWhoLogsInAndDeletesItFromTheGrid()
        Dim principal As MDIMain = Entrar()
        Menu(principal, "Cadastro de usuários")
        Dim usuarios As Form = principal.MdiChildren.Single()
        ' Each refused save shows one message, so four OK answers are needed. The fifth click adds
        ' the user and shows none, which is why Mensagens holds four entries.
        Using dialogos As New Dialogos(Dialogos.Botao("OK"), Dialogos.Botao("OK"), Dialogos.Botao("OK"), Dialogos.Botao("OK"))
            ' With every field empty, the name is checked first, then the password, then the user,
            ' then whether that user already exists.
            Clicar(usuarios, "CmdGravar")
            Controle(Of TextBox)(usuarios, "TxtNome").Text = "João da Silva"
            Clicar(usuarios, "CmdGravar")
            Controle(Of TextBox)(usuarios, "TxtSenha").Text = "segredo"
            Clicar(usuarios, "CmdGravar")
            ' "admin" already exists, so the save is refused even though every field is filled.
            Controle(Of TextBox)(usuarios, "TxtUsuario").Text = "admin"
            Clicar(usuarios, "CmdGravar")
            Controle(Of TextBox)(usuarios, "TxtUsuario").Text = "joao"
            Clicar(usuarios, "CmdGravar")
            Assert.Equal({"Digite o nome completo do usuário", "Digite a senha do usuário", "Digite o usuário", "Este usuário já está cadastrado."}, dialogos.Mensagens)
        End Using
        ' The new row is stored beside admin's, with both trailing flags True.
        Assert.Equal({"admin|Administrador|admin|True|True", "joao|João da Silva|segredo|True|True"}, NoBanco("Usuarios"))
        principal.Close()

        ' Logging in with the new credentials shows the stored row is usable for login.
        principal = Entrar("joao", "segredo")
        Assert.Equal("João da Silva", principal.MeuUsuario.Nome)
        Menu(principal, "Cadastro de usuários")
        Dim grade As DataGridView = Controle(Of DataGridView)(principal.MdiChildren.Single(), "GRID")
        ' The user's row is found by its first cell, whatever its position in the grid.
        Dim linha As DataGridViewRow = grade.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = "joao")
        grade.CurrentCell = linha.Cells(0)
        linha.Selected = True
        ' Delete on the selected row removes it from the database immediately, with no save
        ' button, leaving only admin.
        Evento(grade, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal({"admin|Administrador|admin|True|True"}, NoBanco("Usuarios"))
        principal.Close()
    End Sub
End Class
