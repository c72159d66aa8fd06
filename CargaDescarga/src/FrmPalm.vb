' Windows form that copies data between a Palm handheld and the PC by running the external
' TransferenciaPalm.exe. Each direction reads the list of MDB file names from a configuration
' table into NomeArquivosMDB and builds a command string from it. That string is written to
' comandos.txt and the tool is started, and the form waits for it to exit. The Recebe flag is set
' by the clicked button, and after the wait it decides whether received files are loaded with
' FinalizaRecebimento. The PC-to-Palm direction first loads the text files and creates the Palm
' tables.
Imports System.IO

Public Class FrmPalm
    Dim Recebe As Boolean = True
    Dim NomeArquivosMDB As String() = Nothing
    Dim PropEnviandoOuRecebendo As ComunicacaoPalm
    ''' <summary>
    ''' Boolean values convert to Integer here, so Recebendo is -1 and Enviando is 0.
    ''' </summary>
    Public Enum ComunicacaoPalm
        Recebendo = True
        Enviando = False
    End Enum
    Private Sub CmdPalmPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPalmPC.Click
        Recebe = True
        ' New data is refused while old data is still present, so a receive never mixes with
        ' earlier data.
        If Not ClsArquivos.ValidaData() Then
            MsgBox("Enquanto existirem dados antigos você não poderá carregar novos dados.", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The leading "0-" selects the receive direction. With names A and B the string becomes
        ' "0-<path>A;SMS0;Sddi_PalmDB.dll;0;0;0-<path>B;SMS0;Sddi_PalmDB.dll;0;0;0" once the
        ' trailing dash is cut. With no names it is just "0".
        Dim Comandos As String = "0-"
        CarregaNomesPalmPC()
        For Each ArqMDB In NomeArquivosMDB ' cada arquivo MDB deve ser importado numa transação
            Comandos += EnderecoPalmPc & ArqMDB & ";SMS0;Sddi_PalmDB.dll;0;" & 0 & ";" & 0 & "-" ' 0 para Exportação
        Next
        Comandos = Comandos.Substring(0, Len(Comandos) - 1) ' para remover o último '-'
        ChamaTransferenciaPalm(Comandos)
    End Sub

    Private Sub CmdPcPalm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPcPalm.Click
        Dim Arq As New ClsArquivos
        Dim Comandos As String = "1-" ' 1 para Importação

        LblStatus.Text = "Carregando arquivos."
        Recebe = False
        ' Each step runs only if the step before it returned True. If CriarArquivosPalm fails,
        ' nothing is sent and the status stays "Criando tabelas."
        If Arq.CarregarArquivos(EnderecoSaida) Then
            LblStatus.Text = "Criando tabelas."
            If Arq.CriarArquivosPalm Then
                LblStatus.Text = "Carregando nomes."
                CarregaNomesPCPalm()
                For Each ArqMDB In NomeArquivosMDB ' cada arquivo MDB deve ser importado numa transação
                    Comandos += EnderecoPcPalm & ArqMDB & ";SMS0;Sddi_PalmDB.dll;0;" & 0 & ";" & 0 & "-" ' 0 para Exportação
                Next
                Comandos = Comandos.Substring(0, Len(Comandos) - 1) ' para remover o último '-'
                ChamaTransferenciaPalm(Comandos)
                ' Set after the tool finishes, so it replaces the status message that
                ' ChamaTransferenciaPalm wrote.
                LblStatus.Text = "Arquivos enviados."
            End If
        Else
            LblStatus.Text = "Não foi possível carregar os arquivos TXT."
        End If
    End Sub

    Private Sub CmdFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdFechar.Click
        Me.Close()
    End Sub

    Private Sub CmdImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdImportar.Click
        Dim objArq As New ClsArquivos
        ' Loading is skipped entirely when the input check fails.
        If Not ClsArquivos.VerificaEntrada() Then Exit Sub
        If objArq.CarregarArquivos(EnderecoSaida) Then MsgBox("Arquivos carregados com êxito")
        objArq = Nothing
    End Sub

    Private Sub CarregaNomesPalmPC()
        Dim tmpBd As New ClsBD
        Dim tmpRs As OleDb.OleDbDataReader
        Dim Nomes(0) As String

        tmpBd.abreBD()
        tmpBd.ComandoSql = "select NomeMDB from TabelasPalmPC" ' carrega os nomes de uma tabela de configurações
        tmpBd.SQL(ClsBD.TipoConsulta.DataReader, False)
        tmpRs = tmpBd.DataReader
        While tmpRs.Read
            ' After each row the array grows by one slot. This always leaves one unused slot at
            ' the end; for example, 2 rows give length 3.
            Nomes(Nomes.Length - 1) = tmpRs(0)
            ReDim Preserve Nomes(Nomes.Length)
        End While
        tmpRs = Nothing
        ' With no rows only the empty slot remains, so NomeArquivosMDB becomes an empty list.
        If Nomes.Length > 1 Then
            ' Drops the unused last slot, so 2 rows (length 3) become indexes 0..1.
            ReDim Preserve Nomes(Nomes.Length - 2)
            NomeArquivosMDB = Nomes
        Else
            NomeArquivosMDB = New String() {}
        End If
    End Sub
    Private Sub CarregaNomesPCPalm()
        Dim tmpBd As New ClsBD
        Dim tmpRs As OleDb.OleDbDataReader
        Dim Nomes(0) As String

        tmpBd.abreBD()
        tmpBd.ComandoSql = "select NomeMDB from TabelasPCPalm" ' carrega os nomes de uma tabela de configurações
        tmpBd.SQL(ClsBD.TipoConsulta.DataReader, False)
        tmpRs = tmpBd.DataReader
        While tmpRs.Read
            Nomes(Nomes.Length - 1) = tmpRs(0)
            ReDim Preserve Nomes(Nomes.Length)
        End While
        tmpRs = Nothing
        ' Same trimming as CarregaNomesPalmPC, but reading the PC-to-Palm configuration table.
        If Nomes.Length > 1 Then
            ReDim Preserve Nomes(Nomes.Length - 2)
            NomeArquivosMDB = Nomes
        Else
            NomeArquivosMDB = New String() {}
        End If
    End Sub

    Private Sub FrmPalm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Restores the main menu and sets the MDI window's Supervisor value to 1 when this form
        ' closes.
        MDIMain.ConfiguraMenu(True)
        Finalize()
        GC.Collect()
        MDIMain.Supervisor = 1
    End Sub

    Private Sub FrmPalm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Creates both transfer folders up front so the tool finds them on the first run.
        If Not System.IO.Directory.Exists(EnderecoPalmPc) Then System.IO.Directory.CreateDirectory(EnderecoPalmPc)
        If Not System.IO.Directory.Exists(EnderecoPcPalm) Then System.IO.Directory.CreateDirectory(EnderecoPcPalm)
    End Sub

    Private Sub ChamaTransferenciaPalm(ByVal Comandos As String)
        Dim Proc As Process = New Process
        ' The file is overwritten in ASCII and closed before the tool starts, so the tool reads
        ' the complete command list.
        Dim SysEsc As New StreamWriter(Application.StartupPath & "\comandos.txt", False, System.Text.Encoding.ASCII)
        SysEsc.Write(Comandos)
        SysEsc.Close()
        Try
            Proc = Process.Start(Application.StartupPath & "\TransferenciaPalm.exe")
        Catch exErro As Exception
            MsgBox(exErro.Message)
            Exit Sub
        End Try

        ' The form is disabled while DoEvents keeps it repainting, so no second transfer can start
        ' until the tool exits.
        Me.Enabled = False
        While Not Proc.HasExited
            Application.DoEvents()
        End While
        Me.Enabled = True
        ' Recebe comes from the button that started the transfer, so only a Palm-to-PC transfer
        ' imports the received files.
        If Recebe Then
            FinalizaRecebimento()
            LblStatus.Text = "Os dados do Palm foram recebidos"
        Else
            LblStatus.Text = "Os dados foram enviados para o Palm"
        End If
    End Sub

    Private Sub FinalizaRecebimento()
        ' Loads the files that the tool has just brought from the Palm.
        Dim Arq As New ClsArquivos
        Arq.CarregarArquivosPalm()
        Arq = Nothing
    End Sub
End Class
