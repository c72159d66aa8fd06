' Loadings (RES_CARGA) and unloadings (RES_DESCARGA) linked by rows of CARGA_DESCARGA,
' from MDIMain's menu: Pendências, Relacionamentos, the details dialog, Gerar and Limpar
' relacionamentos, Descargas sem carga.
Public Class Relacionamentos
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each Fact, so every test starts with NovoBanco.
    ''' </summary>
    Public Sub New()
        NovoBanco()
    End Sub

    ''' <summary>Closes the main window after each test, also after one that failed.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        MDIPrincipal().Close()
    End Sub


    ''' <summary>A loading of 2026-08-01 at this time; plate ABC1234 unless given.</summary>
    Private Shared Sub Carga(ByVal Id As String, ByVal Hora As String, Optional ByVal Material As String = "AREIA", Optional ByVal Obra As String = "O1", Optional ByVal Placa As String = "ABC1234")
        ' The time is widened to a full timestamp, so "07:00" stores HORAINI_CA 2026-08-01
        ' 07:00:00; DATA and NOME_JAZ J1 are fixed.
        Sql("INSERT INTO RES_CARGA (SEQ_ID, DATA, HORAINI_CA, COD_OBRA, NOME_JAZ, MATERIAL, PLACA) VALUES (?, '2026-08-01', ?, ?, 'J1', ?, ?)", Id, "2026-08-01 " & Hora & ":00", Obra, Material, Placa)
    End Sub

    ''' <summary>An unloading of 2026-08-01 that starts at this time and ends 30 minutes later.</summary>
    Private Shared Sub Descarga(ByVal Id As String, ByVal Hora As String, Optional ByVal Material As String = "AREIA", Optional ByVal Obra As String = "O1", Optional ByVal Jazida As String = "J1", Optional ByVal Placa As String = "ABC1234")
        ' The start text is bound twice because each ? takes one argument in order; datetime adds
        ' 30 minutes, so "08:00" stores HORAINI_DE 08:00:00 and HORAFIM_DE 08:30:00.
        Sql("INSERT INTO RES_DESCARGA (SEQ_ID, DATA, HORAINI_DE, HORAFIM_DE, COD_OBRA, NOME_JAZ, MATERIAL, PLACA) VALUES (?, '2026-08-01', ?, datetime(?, '+30 minutes'), ?, ?, ?, ?)", Id, "2026-08-01 " & Hora & ":00", "2026-08-01 " & Hora & ":00", Obra, Jazida, Material, Placa)
    End Sub

    Private Shared Sub Ligar(ByVal IdCarga As String, ByVal IdDescarga As String)
        ' The link row is inserted as given, even for ids with no loading or unloading row, as
        ' LimparRemovesEveryLink does.
        Sql("INSERT INTO CARGA_DESCARGA (SEQ_ID_CARGA, SEQ_ID_DESCARGA) VALUES (?, ?)", IdCarga, IdDescarga)
    End Sub

    Private Shared Function Ligacoes() As String()
        ' Each link is one "carga-descarga" text, sorted by that text (ORDER BY 1), so arrays
        ' compare in a fixed order, e.g. C1-D1 before C9-D9.
        Return Sql("SELECT SEQ_ID_CARGA || '-' || SEQ_ID_DESCARGA FROM CARGA_DESCARGA ORDER BY 1").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray()
    End Function

    Private Shared Function Totais(ByVal Formulario As Form) As String()
        ' Find with True also searches nested controls. The three labels come back in this fixed
        ' order, and Single fails if a name is missing or repeated.
        Return {"LblTotalRelacionamento", "LblTotalPendenciasCarga", "LblTotalPendenciasDescarga"}.Select(Function(n) Formulario.Controls.Find(n, True).Single().Text).ToArray()
    End Function

    Private Shared Function Grade(ByVal Formulario As Form, ByVal Nome As String) As DataGridView
        Return Controle(Of DataGridView)(Formulario, Nome)
    End Function

    ''' <summary>Selects the grid's row of this SEQ_ID, as a click on its row header does.</summary>
    Private Shared Sub Selecionar(ByVal Grid As DataGridView, ByVal Id As String)
        ' Clearing first leaves exactly one selected row, which Selecionado needs. Single throws
        ' if the id is absent or repeated.
        Grid.ClearSelection()
        Grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = Id).Selected = True
    End Sub

    Private Shared Function Selecionado(ByVal Grid As DataGridView) As String
        ' Throws unless exactly one row is selected; cell 0 holds SEQ_ID.
        Return CStr(Grid.SelectedRows.Cast(Of DataGridViewRow)().Single().Cells(0).Value)
    End Function

    Private Shared Function Ids(ByVal Grid As DataGridView) As String()
        Return Grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    <Fact>
    Public Sub PendenciasSearchesAPlateAndLinksItsLoadingToTheLaterUnloading()
        ' C1/D1 (ABC1234) are unlinked and match. XYZ9999 has C9-D9 linked plus a free C8, and
        ' DEF5678 has only C7. So there are 3 pending loadings (C1, C8, C7) and 1 pending
        ' unloading (D1).
        Carga("C1", "07:00")
        Descarga("D1", "08:00")
        Carga("C9", "07:00", Placa:="XYZ9999")
        Descarga("D9", "08:00", Placa:="XYZ9999")
        Ligar("C9", "D9")
        Carga("C8", "09:00", Placa:="XYZ9999")
        Carga("C7", "09:00", Placa:="DEF5678")
        Dim principal As MDIMain = Entrar()
        Menu(principal, "Pendências")
        Dim pendencias As Form = principal.MdiChildren.Single()
        Dim placas As ComboBox = Controle(Of ComboBox)(pendencias, "CmbPlaca")
        ' Each plate appears once, in alphabetical order.
        Assert.Equal({"ABC1234", "DEF5678", "XYZ9999"}, placas.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("PLACA"))))
        Assert.Equal({"Total de relacionamentos: 1", "Total de cargas pendentes: 3", "Total de descargas pendentes: 1"}, Totais(pendencias))

        ' The combo starts on ABC1234, so only C1 and D1 are found.
        Clicar(pendencias, "CmdPesquisar")
        Assert.Equal({"C1"}, Ids(Grade(pendencias, "GRIDCARGA")))
        Assert.Equal({"D1"}, Ids(Grade(pendencias, "GRIDDESCARGA")))
        Selecionar(Grade(pendencias, "GRIDCARGA"), "C1")
        Selecionar(Grade(pendencias, "GRIDDESCARGA"), "D1")
        Clicar(pendencias, "CmdCriarRelacionamento")

        Assert.Equal({"C1-D1", "C9-D9"}, Ligacoes())
        Assert.Equal("Relacionamento criado", Controle(Of Control)(pendencias, "LblStatus").Text)
        ' Only C8 and C7 stay pending, and no unloading does.
        Assert.Equal({"Total de relacionamentos: 2", "Total de cargas pendentes: 2", "Total de descargas pendentes: 0"}, Totais(pendencias))
        Assert.Empty(Ids(Grade(pendencias, "GRIDCARGA")))
        ' The plate left the list: Buscar searches the plate the combo now shows.
        Clicar(pendencias, "CmdPesquisar")
        ' C7 shows the combo moved to DEF5678.
        Assert.Equal({"C7"}, Ids(Grade(pendencias, "GRIDCARGA")))
    End Sub

    <Fact>
    Public Sub PendenciasRefusesNoSelectionDataThatDoesNotMatchAndAnUnloadingNotLaterThanTheLoading()
        ' D1 differs in material (BRITA). D2 matches but starts at 07:00, the same time as C1, so
        ' it is not later.
        Carga("C1", "07:00")
        Descarga("D1", "08:00", Material:="BRITA")
        Descarga("D2", "07:00")
        Dim principal As MDIMain = Entrar()
        Menu(principal, "Pendências")
        Dim pendencias As Form = principal.MdiChildren.Single()
        Clicar(pendencias, "CmdPesquisar")
        Using dialogos As New Dialogos(Dialogos.Botao("OK"), Dialogos.Botao("OK"), Dialogos.Botao("OK"))
            ' With nothing selected in either grid, the first refusal is given.
            Grade(pendencias, "GRIDCARGA").ClearSelection()
            Grade(pendencias, "GRIDDESCARGA").ClearSelection()
            Clicar(pendencias, "CmdCriarRelacionamento")
            Selecionar(Grade(pendencias, "GRIDCARGA"), "C1")
            Selecionar(Grade(pendencias, "GRIDDESCARGA"), "D1")
            ' C1 and D1 differ in material.
            Clicar(pendencias, "CmdCriarRelacionamento")
            Selecionar(Grade(pendencias, "GRIDDESCARGA"), "D2")
            ' Only the unloading changed, to D2, so the time rule refuses it.
            Clicar(pendencias, "CmdCriarRelacionamento")
            Assert.Equal({"Selecione uma carga e uma descarga!", "Os dados não conferem", "O horário da Carga/Descarga não conferem"}, dialogos.Mensagens)
        End Using
        Assert.Empty(Ligacoes())
        ' A refused link leaves the button enabled.
        Assert.True(Controle(Of Button)(pendencias, "CmdCriarRelacionamento").Enabled)
    End Sub

    <Fact>
    Public Sub RelacionamentosFollowsTheLinkedRowAndRemovesTheLinkOfTheGridLastFocused()
        Carga("C1", "07:00")
        Carga("C2", "09:00")
        Descarga("D1", "08:00")
        Descarga("D2", "10:00")
        Ligar("C1", "D1")
        Ligar("C2", "D2")
        Dim principal As MDIMain = Entrar()
        Menu(principal, "Relacionamentos")
        Dim relacionamento As Form = principal.MdiChildren.Single()
        Dim cargas As DataGridView = Grade(relacionamento, "GRIDCARGA")
        Dim descargas As DataGridView = Grade(relacionamento, "GRIDDESCARGA")
        ' Both pairs are linked, so nothing is pending.
        Assert.Equal({"Total de relacionamentos: 2", "Total de cargas pendentes: 0", "Total de descargas pendentes: 0"}, Totais(relacionamento))
        Clicar(relacionamento, "CmdPesquisar")
        Assert.Equal({"C1", "C2"}, Ids(cargas))
        Assert.Equal({"D1", "D2"}, Ids(descargas))

        ' Selecting in one grid selects the linked row in the other: C2 brings D2, and D1 brings
        ' C1.
        Selecionar(cargas, "C2")
        Assert.Equal("D2", Selecionado(descargas))
        Selecionar(descargas, "D1")
        Assert.Equal("C1", Selecionado(cargas))

        ' Raising OnGotFocus makes the unloading grid the last focused one. D1 is selected there,
        ' so its link C1-D1 goes.
        Evento(descargas, "OnGotFocus", EventArgs.Empty)
        Clicar(relacionamento, "CmdRemoverRelacionamento")
        Assert.Equal({"C2-D2"}, Ligacoes())
        Assert.Equal("Relacionamento da descarga removido", Controle(Of Control)(relacionamento, "LblStatus").Text)
        ' C1 and D1 become pending.
        Assert.Equal({"Total de relacionamentos: 1", "Total de cargas pendentes: 1", "Total de descargas pendentes: 1"}, Totais(relacionamento))

        ' With the loading grid focused, the selected loading C2 decides which link is removed.
        Evento(cargas, "OnGotFocus", EventArgs.Empty)
        Selecionar(cargas, "C2")
        Clicar(relacionamento, "CmdRemoverRelacionamento")
        Assert.Empty(Ligacoes())
        Assert.Equal("Relacionamento da carga removido", Controle(Of Control)(relacionamento, "LblStatus").Text)
        Assert.Equal({"Total de relacionamentos: 0", "Total de cargas pendentes: 2", "Total de descargas pendentes: 2"}, Totais(relacionamento))
    End Sub

    <Fact>
    Public Sub RelacionamentosRefusesToRemoveBeforeAGridIsFocusedOrWithNoRowSelected()
        Carga("C1", "07:00")
        Descarga("D1", "08:00")
        Ligar("C1", "D1")
        Dim principal As MDIMain = Entrar()
        Menu(principal, "Relacionamentos")
        Dim relacionamento As Form = principal.MdiChildren.Single()
        Clicar(relacionamento, "CmdPesquisar")
        Using dialogos As New Dialogos(Dialogos.Botao("OK"), Dialogos.Botao("OK"))
            ' No grid has been focused yet.
            Clicar(relacionamento, "CmdRemoverRelacionamento")
            Evento(Grade(relacionamento, "GRIDCARGA"), "OnGotFocus", EventArgs.Empty)
            Grade(relacionamento, "GRIDCARGA").ClearSelection()
            ' The loading grid is focused but has no selected row.
            Clicar(relacionamento, "CmdRemoverRelacionamento")
            Assert.Equal({"Selecione uma carga ou uma descarga!", "Selecione uma carga!"}, dialogos.Mensagens)
        End Using
        Assert.Equal({"C1-D1"}, Ligacoes())
    End Sub

    <Fact>
    Public Sub DoubleClickingALinkedLoadingShowsTheLoadingAndTheUnloading()
        Carga("C1", "07:00")
        Descarga("D1", "08:00")
        Ligar("C1", "D1")
        ' C9 has another plate and no link.
        Carga("C9", "07:00", Placa:="XYZ9999")
        Dim principal As MDIMain = Entrar()
        Menu(principal, "Relacionamentos")
        Dim relacionamento As Form = principal.MdiChildren.Single()
        Clicar(relacionamento, "CmdPesquisar")
        Dim detalhes As New Dictionary(Of String, String)
        ' The handler copies the seven boxes before clicking OK, which closes the modal dialog so
        ' the double click can return.
        Using New Dialogos(Sub(dialogo)
                               For Each nome As String In {"SEQ_IDTextBox", "MATERIALTextBox", "TxtHoraCarga", "SEQ_IDTextBox1", "PLACATextBox1", "TxtInicio", "TxtFim"}
                                   detalhes(nome) = Controle(Of TextBox)(dialogo, nome).Text
                               Next
                               Clicar(dialogo, "OK_Button")
                           End Sub)
            ' Column 3, row 0: the first row, C1.
            Evento(Grade(relacionamento, "GRIDCARGA"), "OnCellDoubleClick", New DataGridViewCellEventArgs(3, 0))
        End Using
        Assert.Equal("C1", detalhes("SEQ_IDTextBox"))
        Assert.Equal("AREIA", detalhes("MATERIALTextBox"))
        Assert.Equal("07:00", detalhes("TxtHoraCarga"))
        Assert.Equal("D1", detalhes("SEQ_IDTextBox1"))
        Assert.Equal("ABC1234", detalhes("PLACATextBox1"))
        Assert.Equal("08:00", detalhes("TxtInicio"))
        ' The end time is the start plus the 30 minutes Descarga adds.
        Assert.Equal("08:30", detalhes("TxtFim"))
    End Sub

    <Fact>
    Public Sub GerarLinksEachLoadingToTheFirstLaterFreeUnloadingOfTheSameData()
        ' C3 is on site O2 with no unloading there. D0 at 06:00 is earlier than every loading. D2
        ' is inserted before D1, so insert order differs from time order.
        Carga("C1", "07:00")
        Carga("C2", "07:30")
        Carga("C3", "07:00", Obra:="O2")
        Descarga("D0", "06:00")
        Descarga("D2", "09:00")
        Descarga("D1", "08:00")
        Dim principal As MDIMain = Entrar()
        ' Yes answers the confirmation and OK the closing message.
        Using dialogos As New Dialogos(Dialogos.Botao("Yes"), Dialogos.Botao("OK"))
            Menu(principal, "Gerar relacionamentos")
            Assert.Equal({"Deseja realmente criar todos os relacionamentos automaticamente ?", "Relacionamentos criados"}, dialogos.Mensagens)
        End Using
        ' C1 (07:00) takes D1 at 08:00, the first later one. C2 (07:30) finds D1 taken and gets
        ' D2. D0 and C3 stay free.
        Assert.Equal({"C1-D1", "C2-D2"}, Ligacoes())
    End Sub

    <Fact>
    Public Sub LimparRemovesEveryLink()
        Carga("C1", "07:00")
        Descarga("D1", "08:00")
        Ligar("C1", "D1")
        ' Neither C2 nor D2 exists as a row, yet this link is removed too.
        Ligar("C2", "D2")
        Dim principal As MDIMain = Entrar()
        Using New Dialogos(Dialogos.Botao("Yes"))
            Menu(principal, "Limpar Relacionamentos")
        End Using
        Assert.Empty(Ligacoes())
    End Sub

    <Fact>
    Public Sub DescargasSemCargaListsUnloadingsWithoutQuarryOrFromAQuarryWithoutLoadingAndCountsThem()
        ' Marks quarry J2 of site O1 with SEMCARGA 'S'.
        Sql("INSERT INTO JAZ_OBRA (COD_OBRA, NOME_JAZ, SEMCARGA) VALUES ('O1', 'J2', 'S')")
        ' D1 from quarry J1 is not counted.
        Descarga("D1", "08:00")
        Dim principal As MDIMain = Entrar()
        Dim textos As New List(Of String)
        ' The list is read, closed, and only then is the next unloading added. Nothing adds none
        ' on the last round, giving three readings: none, D2 with an empty quarry, then D2 and D3.
        For Each nova As String In {"D2", "D3", Nothing}
            Menu(principal, "Descargas Sem Carga")
            Dim lista As Form = principal.MdiChildren.Single()
            ' Ids are sorted so grid order does not matter; an empty grid leaves only the label
            ' text and a space.
            textos.Add(Controle(Of Control)(lista, "LblTotal").Text & " " & String.Join(",", Ids(Controle(Of DataGridView)(lista, "GRID")).OrderBy(Function(i) i)))
            ' Closing keeps the list the single MDI child when the menu opens it again.
            lista.Close()
            If nova = "D2" Then Descarga("D2", "09:00", Jazida:="")
            If nova = "D3" Then Descarga("D3", "10:00", Jazida:="J2")
        Next
        Assert.Equal({"Nenhuma Descarga sem Carga. ", "TOTAL: 1 Descarga sem Carga. D2", "TOTAL: 2 Descargas sem Carga. D2,D3"}, textos)
    End Sub
End Class
