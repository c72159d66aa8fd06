' The reports, shown through the report stand-in (a viewer that lists the report's
' rows under a header with its title and parameter values).
Public Class Relatorios
    Public Sub New()
        NovoBanco()
        ' Site 10 is Rodovia and 20 is Ponte, both listed in that order by the combos.
        Sql("INSERT INTO OBRA (COD_OBRA, NOME_OBRA) VALUES ('10', 'Rodovia'), ('20', 'Ponte')")
    End Sub

    <Fact>
    Public Sub PrintPendingOpensOnTheShownSiteAndListsTheChosenSitesUnlinkedUnloadings()
        Sql("INSERT INTO JAZIDA (NOME_JAZ, COD_FORN) VALUES ('Pedreira', 'F1')")
        ' D1 to D3 are on site 10 and D4 on site 20. D3 gets a link next, so site 10 has two
        ' pending: D1 and D2.
        Sql("INSERT INTO RES_DESCARGA (SEQ_ID, COD_OBRA, PLACA, NOME_JAZ, DATA) VALUES ('D1', '10', 'AAA1111', 'Pedreira', '2024-03-05'), " &
            "('D2', '10', 'BBB2222', 'Pedreira', '2024-03-06'), ('D3', '10', 'CCC3333', 'Pedreira', '2024-03-07'), ('D4', '20', 'DDD4444', 'Pedreira', '2024-03-08')")
        Sql("INSERT INTO CARGA_DESCARGA (SEQ_ID_CARGA, SEQ_ID_DESCARGA) VALUES ('C3', 'D3')")
        Dim principal As MDIMain = Entrar()
        Menu(principal, "Imprimir Pendências")
        Dim relatorio As Form = principal.MdiChildren.Single()
        Dim obras As ComboBox = Controle(Of ComboBox)(relatorio, "CmbObra")
        Assert.Equal({"Rodovia", "Ponte"}, obras.Items.Cast(Of Object)().Select(Function(o) obras.GetItemText(o)))
        ' On opening, the viewer already lists the first site's pending unloadings. Linked D3 and
        ' D4 from the other site are left out.
        Assert.Equal({"AAA1111", "BBB2222"}, Visor(Controle(Of Control)(relatorio, "CRView")).Item2.Select(Function(r) CStr(r.Cells("PLACA").Value)))

        Using dialogos As New Dialogos(Dialogos.Botao("OK"))
            Clicar(relatorio, "CmdPesquisar")
            ' The single message reads "2", the count of pending rows listed.
            Assert.Equal({"2"}, dialogos.Mensagens)
        End Using
        Dim visto As Tuple(Of String, List(Of DataGridViewRow)) = Visor(Controle(Of Control)(relatorio, "CRView"))
        Assert.Equal("Descargas pendentes", visto.Item1)
        Assert.Equal({"AAA1111", "BBB2222"}, visto.Item2.Select(Function(r) CStr(r.Cells("PLACA").Value)))
        principal.Close()
    End Sub

    <Fact>
    Public Sub GeneralReportSumsEachPlateAndMaterialOfTheSiteFromTheFirstToTheLastDay()
        ' Unloadings as Palm to PC leaves them in RES_DESCARGA.
        Sql("INSERT INTO RES_DESCARGA (SEQ_ID, DATA, COD_OBRA, PLACA, MATERIAL, VOLUME) VALUES ('D1', '2024-03-01', '10', 'AAA1111', 'Brita', '10'), " &
            "('D2', '2024-03-31', '10', 'AAA1111', 'Brita', '5'), ('D3', '2024-03-15', '10', 'AAA1111', 'Areia', '7'), ('D4', '2024-03-10', '10', 'BBB2222', 'Brita', '3'), " &
            "('D5', '2024-02-29', '10', 'AAA1111', 'Brita', '100'), ('D6', '2024-04-01', '10', 'AAA1111', 'Brita', '100'), ('D7', '2024-03-10', '20', 'AAA1111', 'Brita', '100')")
        Dim principal As MDIMain = Entrar()
        Menu(principal, "Geral por Veículo")
        Dim relatorio As Form = principal.MdiChildren.Single()
        Dim obras As ComboBox = Controle(Of ComboBox)(relatorio, "cbObras")
        Assert.Equal({"Rodovia", "Ponte"}, obras.Items.Cast(Of Object)().Select(Function(o) obras.GetItemText(o)))
        ' Chooses site 10 by value.
        obras.SelectedValue = "10"
        Controle(Of DateTimePicker)(relatorio, "edDataInicial").Value = New Date(2024, 3, 1)
        ' The period keeps D1 on the first day and D2 on the last, so AAA1111 Brita sums 10 + 5 =
        ' 15. D5 and D6 fall outside and D7 is on site 20, each with 100 so any leak would show.
        Controle(Of DateTimePicker)(relatorio, "edDataFinal").Value = New Date(2024, 3, 31)

        Dim cabecalho As String = Nothing
        Dim linhas As String() = Nothing
        ' Finally closes the viewer even if reading it fails, so the click on btnImprimir can
        ' return.
        Using dialogos As New Dialogos(
            Sub(visualizador)
                Try
                    Dim visto As Tuple(Of String, List(Of DataGridViewRow)) = Visor(Controle(Of Control)(visualizador, "CrystalReportViewer1"))
                    cabecalho = visto.Item1
                    ' Each row becomes "placa material total unidade".
                    linhas = visto.Item2.Select(Function(r) CStr(r.Cells("placa").Value & " " & r.Cells("material").Value & " " & r.Cells("total").Value & " " & r.Cells("unidade").Value)).ToArray()
                Finally
                    visualizador.Close()
                End Try
            End Sub)
            Clicar(relatorio, "btnImprimir")
            ' No message box opened while printing.
            Assert.Empty(dialogos.Mensagens)
            Assert.Equal(0, dialogos.Pendentes)
        End Using
        ' The header joins three lines, with dates as day/month/year.
        Assert.Equal("Relatório geral por veículo" & Environment.NewLine & "periodo: 01/03/2024 á 31/03/2024" & Environment.NewLine & "obra: Rodovia", cabecalho)
        ' Sorted, as the row order is not checked.
        Assert.Equal({"AAA1111 Areia 7 TON", "AAA1111 Brita 15 TON", "BBB2222 Brita 3 TON"}, linhas.OrderBy(Function(l) l))
        principal.Close()
    End Sub


    ''' <summary>What the report viewer shows: its header, and the rows of its grid.</summary>
    Private Shared Function Visor(ByVal Viewer As Control) As Tuple(Of String, List(Of DataGridViewRow))
        ' Single fails unless the viewer holds exactly one Label and one DataGridView.
        Return Tuple.Create(Viewer.Controls.OfType(Of Label)().Single().Text, Viewer.Controls.OfType(Of DataGridView)().Single().Rows.Cast(Of DataGridViewRow)().ToList())
    End Function
End Class
