' Moves data between the program's Jet (Access) database, reached through ClsBD, and files.
' CarregarArquivos loads text files from a folder into tables. CriarArquivosPalm writes each table
' into its own copy of an empty .mdb for the handheld, and CarregarArquivosPalm reads result
' tables back from .mdb files. ExportaTXT writes query results to semicolon-separated text files.
' ValidaData and CriaBKP handle the change of day: they export yesterday's results to a dated text
' file, clear the result tables and compact the database.
Imports System.IO
Public Class ClsArquivos
    ''' <summary>
    ''' Both paths are built from EnderecoEntrada when the instance is created, so a later change to
    ''' EnderecoEntrada does not reach an existing instance. ExportaResTemp writes the first file
    ''' and ExportaTodosTxt the second.
    ''' </summary>
    Private ArquivoTXTRes_Carga As String = EnderecoEntrada & "\RES_CARGA.TXT"
    Private ArquivoTXTPonto As String = EnderecoEntrada & "\Ponto.TXT"


    ''' <summary>
    ''' Returns True when the file is absent afterwards, either because it never existed or because
    ''' Delete worked. Any exception from Delete gives False instead of propagating.
    ''' </summary>
    Public Shared Function ApagaArquivo(ByVal Arquivo As String) As Boolean
        Dim sucesso As Boolean = True
        Try
            If IO.File.Exists(Arquivo) Then
                IO.File.Delete(Arquivo)
            End If
        Catch ex As Exception
            sucesso = False
        End Try
        Return sucesso
    End Function

    ''' <summary>
    ''' Loads Caminho\nomeArquivo.txt through the Jet text driver. DATABASE is the folder, the '#'
    ''' stands for the dot of the extension, and HDR=No reads the first line as data. Returns False
    ''' at the first step that fails.
    ''' </summary>
    Private Function CarregaArquivo(ByVal Caminho As String, ByVal nomeArquivo As String, ByVal nomeDaTabela As String, ByRef BD As ClsBD) As Boolean
        Dim cmdSql, nomeDoTXT As String
        Dim sucesso As Boolean = True

        ' For example, nomeArquivo "obra" becomes the text table obra#txt, which the driver reads
        ' as obra.txt in the folder.
        nomeDoTXT = nomeArquivo & "#txt"

        ' With SELECT * and no column list, the _Temp table must have the file's columns in the
        ' same order, because values are mapped by position.
        cmdSql = "INSERT INTO " & nomeDaTabela & "_Temp " & " SELECT * FROM [Text;FMT=CSVDelimited;HDR=No;DATABASE=" & Caminho & ";].[" & nomeDoTXT & "]"
        ' The temp table is emptied and loaded first. The real table is cleared only after the
        ' file loaded, so a bad file leaves the previous data in place. The clearing and the saved
        ' insert are one transaction: if either fails, closing the connection (the caller's
        ' Finaliza) rolls it back.
        BD.ComandoSql = "DELETE " & nomeDaTabela & "_Temp.* FROM " & nomeDaTabela & "_Temp"
        If BD.SQL(ClsBD.TipoConsulta.Vazia, False) Then
            'carrega o arquivo no banco
            BD.ComandoSql = cmdSql
            If BD.SQL(ClsBD.TipoConsulta.Vazia, False) Then
                ' The transaction begins only after the temp load, so that load is not part of it
                ' and stays in place even when the steps below fail.
                BD.Comm.Transaction = BD.Conn.BeginTransaction()
                BD.ComandoSql = "delete from " & nomeDaTabela
                If BD.SQL(ClsBD.TipoConsulta.Vazia, False) Then
                    ' The command is a saved query name built from the table, for example
                    ' InsereOBRA for OBRA. Like the other named queries in this class, it runs
                    ' with the second argument True.
                    BD.ComandoSql = "Insere" & nomeDaTabela
                    If BD.SQL(ClsBD.TipoConsulta.Vazia, True) Then
                        BD.Comm.Transaction.Commit()
                    Else
                        sucesso = False 'erro ao rodar a rotina de inserir
                    End If
                Else
                    sucesso = False 'erro ao deletar os dados da tabela
                End If
            Else
                sucesso = False 'erro ao carregar o arquivo
            End If
        Else
            sucesso = False 'erro ao apagar os dados temp
        End If
        Return sucesso

    End Function

    ''' <summary>
    ''' Loads the ten delimited files and then jaz_obra.txt from Pasta, in this fixed order, over
    ''' one connection. The first False stops the chain, so later files are not read. Tables loaded
    ''' before it were committed one by one and keep their new data. Finaliza runs after the chain
    ''' whether it ended in True or False.
    ''' </summary>
    Public Function CarregarArquivos(ByVal Pasta As String) As Boolean

        Dim BD As New ClsBD
        Dim status As Boolean = False
        BD.abreBD()

        If CarregaArquivo(Pasta, "CAMADA", "CAMADA", BD) Then
            If CarregaArquivo(Pasta, "cam_ord", "CAM_ORD", BD) Then
                If CarregaArquivo(Pasta, "jazida", "JAZIDA", BD) Then
                    If CarregaArquivo(Pasta, "motorista", "MOTORISTA", BD) Then
                        If CarregaArquivo(Pasta, "obra", "OBRA", BD) Then
                            If CarregaArquivo(Pasta, "rua", "RUA", BD) Then
                                If CarregaArquivo(Pasta, "veiculo", "VEICULO", BD) Then
                                    If CarregaArquivo(Pasta, "Material", "MATERIAL", BD) Then
                                        If CarregaArquivo(Pasta, "CAM_MAT", "CAM_MAT", BD) Then
                                            If CarregaArquivo(Pasta, "USUARIO", "USUARIO", BD) Then
                                                ' JAZ_OBRA is loaded last and by a different route:
                                                ' its file is split on semicolons line by line
                                                ' instead of being read by the text driver.
                                                If CarregaJazObra(Pasta, BD) Then
                                                    status = True
                                                Else
                                                    status = False
                                                End If
                                            Else
                                                status = False
                                            End If
                                        Else
                                            status = False
                                        End If
                                    Else
                                        status = False
                                    End If
                                Else
                                    status = False
                                End If
                            Else
                                status = False
                            End If
                        Else
                            status = False
                        End If
                    Else
                        status = False
                    End If
                Else
                    status = False
                End If
            Else
                status = False
            End If
        Else
            status = False
        End If
        BD.Finaliza()
        BD = Nothing
        Return status
    End Function

    ''' <summary>
    ''' Replaces the rows of JAZ_OBRA with the lines of Pasta\jaz_obra.txt, read in the system's
    ''' default ANSI code page. Each line must hold exactly five semicolon-separated fields; any
    ''' other line is skipped without error. An exception, such as one from opening or reading the
    ''' file, is caught and gives False.
    ''' </summary>
    Private Function CarregaJazObra(ByVal Pasta As String, ByRef BD As ClsBD) As Boolean
        Dim tabela As String

        Dim ReadJazObra As System.IO.StreamReader
        Dim arquivoJazObra, linha As String
        Dim camposArquivo() As String
        Dim status As Boolean = True
        tabela = "JAZ_OBRA"

        Dim Inserir As String

        Try
            ' Seeded with a non-empty value so the While test passes the first time. The first
            ' ReadLine overwrites it before it is used.
            linha = "aaa"
            arquivoJazObra = Pasta & "\jaz_obra.txt"

            ' The _Temp table is emptied here but not filled below, because rows go straight into
            ' JAZ_OBRA.
            BD.ComandoSql = "DELETE " & tabela & "_Temp.* FROM " & tabela & "_Temp"
            If BD.SQL(ClsBD.TipoConsulta.Vazia, False) Then
                ' JAZ_OBRA is emptied before checking that the file exists, in a transaction that
                ' commits after the file is read: a missing file returns False, and closing the
                ' connection (the caller's Finaliza) rolls the emptying back.
                BD.Comm.Transaction = BD.Conn.BeginTransaction()
                BD.ComandoSql = "delete from " & tabela
                If BD.SQL(ClsBD.TipoConsulta.Vazia, False) Then
                    If IO.File.Exists(arquivoJazObra) Then
                        Inserir = ""
                        ReadJazObra = New System.IO.StreamReader(arquivoJazObra, System.Text.Encoding.Default)
                        ' ReadLine returns Nothing at end of file, which ends the loop. Blank
                        ' lines are skipped and the lines after them are still read.
                        While linha IsNot Nothing
                            linha = ReadJazObra.ReadLine()
                            ' The Nothing returned by the final ReadLine compares equal to "" in
                            ' Visual Basic, so the end-of-file pass also falls through without
                            ' splitting.
                            If linha <> "" Then
                                camposArquivo = linha.Split(";"c)
                                ' For example, "12;JAZ A;3;10;0" splits into five fields and is
                                ' inserted, while "12;JAZ A;3" gives three and is dropped. A value
                                ' that itself contains a semicolon changes the count, so its line
                                ' is dropped.
                                If camposArquivo.Length = 5 Then
                                    ' Every value is inserted as quoted text with each single
                                    ' quote doubled, so a value like D'AGUA is stored intact.
                                    Inserir = "INSERT INTO JAZ_OBRA (COD_OBRA, NOME_JAZ, DM, EST_REF, SEMCARGA) VALUES ('" & camposArquivo(0).Replace("'", "''") & "', '" & camposArquivo(1).Replace("'", "''") & "', '" & camposArquivo(2).Replace("'", "''") & "', '" & camposArquivo(3).Replace("'", "''") & "', '" & camposArquivo(4).Replace("'", "''") & "')"
                                    BD.ComandoSql = Inserir
                                    ' The result of each insert is not checked, so a row that
                                    ' fails leaves status True and the loop goes on.
                                    BD.SQL(ClsBD.TipoConsulta.Vazia, False)
                                End If
                            End If
                        End While
                        Inserir = Nothing
                        ReadJazObra.Close()
                        ' The reader is closed before the commit, so the file is released before
                        ' the new contents of JAZ_OBRA become permanent.
                        BD.Comm.Transaction.Commit()
                    Else : status = False
                    End If
                End If
            End If
            camposArquivo = Nothing
            arquivoJazObra = Nothing
            linha = Nothing
        Catch ex As Exception
            status = False
        End Try

        ReadJazObra = Nothing

        Return status
    End Function

    ''' <summary>
    ''' Reads results back from three .mdb files in EnderecoPalmPc: RES_CARGA.MDB, RES_DESC.MDB and
    ''' PONTO.MDB, each holding its rows in a table named SFTable. Each set must succeed before the
    ''' next is tried, and status becomes True only when the final PONTO insert succeeds. The three
    ''' _TEMP tables are first emptied through separate SemRetorno calls whose results are ignored.
    ''' </summary>
    Public Function CarregarArquivosPalm()

        Dim BD As New ClsBD
        Dim status As Boolean = False
        ClsBD.SemRetorno("DELETE * FROM RES_CARGA_TEMP", False)
        ClsBD.SemRetorno("DELETE * FROM RES_DESCARGA_TEMP", False)
        ClsBD.SemRetorno("DELETE * FROM PONTO_TEMP", False)
        BD.abreBD()

        ' EnderecoPalmPc must end with a path separator. Each set is copied into its _TEMP table
        ' first, and the stored delete and insert run only after that copy succeeds, in one
        ' transaction that Finaliza rolls back if the insert fails.
        BD.ComandoSql = "INSERT INTO RES_CARGA_TEMP SELECT SFTable.* FROM SFTable IN '" & EnderecoPalmPc & "RES_CARGA.MDB'"
        ' With no column list, SFTable in RES_CARGA.MDB must match RES_CARGA_TEMP column for
        ' column.
        If BD.SQL(ClsBD.TipoConsulta.Vazia, False) Then
            BD.Comm.Transaction = BD.Conn.BeginTransaction()
            BD.ComandoSql = "ApagaRES_CARGA"
            If BD.SQL(ClsBD.TipoConsulta.Vazia, True) Then
                BD.ComandoSql = "InsereRES_CARGA"
                If BD.SQL(ClsBD.TipoConsulta.Vazia, True) Then
                    ' RES_CARGA is committed here, before RES_DESCARGA starts, so a later failure
                    ' does not undo it.
                    BD.Comm.Transaction.Commit()
                    BD.ComandoSql = "INSERT INTO RES_DESCARGA_TEMP SELECT SFTable.* FROM SFTable IN '" & EnderecoPalmPc & "RES_DESC.MDB'"
                    If BD.SQL(ClsBD.TipoConsulta.Vazia, False) Then
                        BD.Comm.Transaction = BD.Conn.BeginTransaction()
                        BD.ComandoSql = "ApagaRES_DESCARGA"
                        If BD.SQL(ClsBD.TipoConsulta.Vazia, True) Then
                            BD.ComandoSql = "InsereRES_DESCARGA"
                            If BD.SQL(ClsBD.TipoConsulta.Vazia, True) Then
                                BD.Comm.Transaction.Commit()
                                ' This second emptying of PONTO_TEMP runs on BD's own connection,
                                ' and its result is not checked.
                                BD.ComandoSql = "delete from PONTO_TEMP"
                                BD.SQL(ClsBD.TipoConsulta.Vazia, False)

                                BD.ComandoSql = "INSERT INTO PONTO_TEMP SELECT SFTable.* FROM SFTable IN '" & EnderecoPalmPc & "PONTO.MDB'"
                                If BD.SQL(ClsBD.TipoConsulta.Vazia, False) Then
                                    ' Unlike the two earlier sets, PONTO gets no transaction here.
                                    ' InserePONTO runs right after AtualizaBD, and status becomes
                                    ' True only if it succeeds.
                                    BD.AtualizaBD()
                                    BD.ComandoSql = "InserePONTO"
                                    If BD.SQL(ClsBD.TipoConsulta.Vazia, True) Then
                                        status = True
                                    End If

                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        BD.Finaliza()
        GC.Collect()
        Return status
    End Function

    ''' <summary>
    ''' Builds one .mdb per table in EnderecoPcPalm, all over one connection. The CREDITO file gets
    ''' its rows from the table CREDITO_Vazio, not from a table named CREDITO.
    ''' </summary>
    Public Function CriarArquivosPalm() As Boolean
        Dim BD As New ClsBD
        Dim status As Boolean = False
        BD.abreBD()
        ' status is True only when every file was created. A failure earlier
        ' in the list does not stop the rest.
        status = CriaArquivo("CAM_ORD", "CAM_ORD", BD)
        ' And evaluates both sides and the call is written first, so CriaArquivo still runs after
        ' an earlier failure.
        status = CriaArquivo("CAM_MAT", "CAM_MAT", BD) And status
        status = CriaArquivo("CAMADA", "CAMADA", BD) And status
        status = CriaArquivo("CREDITO", "CREDITO_Vazio", BD) And status
        status = CriaArquivo("JAZIDA", "JAZIDA", BD) And status
        status = CriaArquivo("JAZ_OBRA", "JAZ_OBRA", BD) And status
        status = CriaArquivo("OBRA", "OBRA", BD) And status
        status = CriaArquivo("RUA", "RUA", BD) And status
        status = CriaArquivo("USUARIO", "USUARIO", BD) And status
        status = CriaArquivo("VEICULO", "VEICULO", BD) And status
        status = CriaArquivo("MATERIAL", "MATERIAL", BD) And status
        status = CriaArquivo("MOTORISTA", "MOTORISTA", BD) And status
        BD.Finaliza()
        Return status
    End Function

    ''' <summary>
    ''' Makes a fresh copy of vazio.mdb named NomeArquivo.mdb, then fills a SFTable in it from
    ''' NomeTabela. If the copy fails, no table is written and False is returned. Caminho must match
    ''' the path CriaBD builds from the same EnderecoPcPalm and NomeArquivo.
    ''' </summary>
    Private Function CriaArquivo(ByVal NomeArquivo As String, ByVal NomeTabela As String, ByVal BD As ClsBD) As Boolean
        Dim Caminho As String = EnderecoPcPalm & NomeArquivo & ".mdb"
        Dim status As Boolean = False
        If CriaBD(NomeArquivo) Then
            If CriaTabela(NomeTabela, Caminho, BD) Then
                status = True
            End If
        End If
        Return status
    End Function

    ''' <summary>
    ''' Places a copy of vazio.mdb from the program folder at EnderecoPcPalm &amp; NomeArquivo &amp;
    ''' ".mdb", so EnderecoPcPalm must end with a separator. An existing file is deleted first
    ''' because File.Copy without overwrite throws when the target exists. If the delete works but
    ''' the copy fails, the old file is gone and False is returned.
    ''' </summary>
    Private Function CriaBD(ByVal NomeArquivo As String) As Boolean
        Dim Caminho As String
        Dim sucesso As Boolean = True
        Caminho = EnderecoPcPalm & NomeArquivo & ".mdb"
        If IO.File.Exists(Caminho) Then
            Try
                IO.File.Delete(Caminho)
                IO.File.Copy(Application.StartupPath & "\vazio.mdb", Caminho)
            Catch ex As Exception
                sucesso = False
            End Try
        Else
            Try
                IO.File.Copy(Application.StartupPath & "\vazio.mdb", Caminho)
            Catch ex As Exception
                sucesso = False
            End Try
        End If
        Return sucesso
    End Function

    ''' <summary>
    ''' Jet's SELECT ... INTO ... IN creates SFTable in the external file at Caminho and copies
    ''' every row and column of NomeTabela into it. The result of BD.SQL is passed straight through.
    ''' </summary>
    Private Function CriaTabela(ByVal NomeTabela As String, ByVal Caminho As String, ByVal BD As ClsBD) As Boolean
        Dim sucesso As Boolean = False
        BD.ComandoSql = "SELECT * INTO SFTable IN '" & Caminho & "' FROM " & NomeTabela
        If BD.SQL(ClsBD.TipoConsulta.Vazia, False) Then
            sucesso = True
        End If
        Return sucesso
    End Function

    ''' <summary>
    ''' Returns exactly what ExportaTodosTxt returns, and any exception from it propagates.
    ''' </summary>
    Public Function ExportaTXT() As Boolean
        Dim status As Boolean

        status = True
        If Not ExportaTodosTxt() Then
            status = False
        End If
        Return status
    End Function

    ''' <summary>
    ''' Writes every row of ComandoSQL to NomeCaminhoTxt through its own ClsBD connection, one row
    ''' per line with fields separated by semicolons. The old file is deleted before the query runs,
    ''' so a failed query leaves no file. Exceptions while writing are swallowed and give False.
    ''' </summary>
    Private Function CriaTXTdeSelecao(ByVal ComandoSQL As String, ByVal NomeCaminhoTxt As String) As Boolean
        Dim BD As New ClsBD
        Dim sucesso As Boolean = False
        BD.abreBD()
        BD.ComandoSql = ComandoSQL

        If IO.File.Exists(NomeCaminhoTxt) Then
            IO.File.Delete(NomeCaminhoTxt)
        End If

        Dim objTxt As System.IO.StreamWriter
        'DataReaders para acesso RÁPIDO à tabela
        If BD.SQL(ClsBD.TipoConsulta.DataReader, False) Then
            Dim linha As String = ""
            Try
                objTxt = New System.IO.StreamWriter(NomeCaminhoTxt)

                While BD.DataReader.Read
                    'Aqui, gravamos cada campo separadamente no arquivo
                    For count As Integer = 0 To BD.DataReader.FieldCount - 1
                        ' Each value is appended followed by a separator; for example, fields 7,
                        ' ABC and 2 give "7;ABC;2;".
                        linha = linha & BD.DataReader.Item(count) & ";"
                    Next
                    ' Dropping the last character removes the trailing separator, giving
                    ' "7;ABC;2". Values are not quoted, so a value that contains a semicolon adds
                    ' a column.
                    linha = linha.Substring(0, linha.Length - 1)
                    objTxt.WriteLine(linha)
                    linha = ""
                End While
                objTxt.Close()
                sucesso = True
            Catch ex As Exception
            End Try
        End If
        BD.Finaliza()
        Return sucesso
    End Function

    ''' <summary>
    ''' Writes RES_CARGA.TXT and then Ponto.TXT. Only the Ponto export decides the result, because
    ''' ExportaResTemp returns nothing. An exception from ExportaResTemp stops before Ponto.TXT is
    ''' written.
    ''' </summary>
    Private Function ExportaTodosTxt() As Boolean
        Dim status As Boolean = False
        ExportaResTemp()
        If CriaTXTdeSelecao("SELECT * FROM PONTO", ArquivoTXTPonto) Then
            status = True
        End If
        Return status
    End Function

    ''' <summary>
    ''' Builds RES_CARGA.TXT from the view CargaEDescarga and then ConsDescargasSemCarga, on one
    ''' connection. Every line starts with a new random GUID, so the Id differs on each export even
    ''' for the same rows. The file is created before the queries run, and the whole text is
    ''' collected in S and written in a single call at the end.
    ''' </summary>
    Private Sub ExportaResTemp()
        'Id;
        'Data
        'Cod_obra;
        'Jaz;
        'Estaca;
        'Cam_mat;
        'Cam_ord;
        'Motorista;
        'Veiculo;
        'Material;
        'qtd_viagem;
        'Bica_cor;
        'Mat_res;
        'Hora(final);
        'Hora_pont;
        'Historico;
        'Latitude;
        'Longitude;
        'Placa;
        'Temperatura(0=false,1=true);
        'Compac;
        'Tipo_jaz

        Dim L As String
        Dim S As String = ""

        If IO.File.Exists(ArquivoTXTRes_Carga) Then
            IO.File.Delete(ArquivoTXTRes_Carga)
        End If

        Dim arquivoTxt As New IO.StreamWriter(ArquivoTXTRes_Carga)

        Dim BD As New ClsBD
        BD.abreBD()
        BD.ComandoSql = "SELECT * FROM CargaEDescarga"
        Call BD.SQL(ClsBD.TipoConsulta.DataReader, False)
        While BD.DataReader.Read
            Dim gid As Guid
            gid = Guid.NewGuid()
            L = gid.ToString & ";"
            Dim x As Integer
            For x = 0 To 14
                L = L & BD.DataReader(x) & ";"
            Next
            ' Columns 15 and 16 are joined into one field as "<15> - <16>". A row with N columns
            ' therefore gives N fields: the GUID, 15 copied columns, the joined field and N-17
            ' more.
            L = L & BD.DataReader(15) & " - " & BD.DataReader(16) & ";"
            For x = 17 To BD.DataReader.FieldCount - 1
                L = L & BD.DataReader(x) & ";"
            Next
            ' Removes the separator after the last field before the line break is added.
            L = L.Substring(0, L.Length - 1)
            L = L + vbCrLf
            S = S & L
        End While

        BD.ComandoSql = "SELECT * FROM ConsDescargasSemCarga"
        Call BD.SQL(ClsBD.TipoConsulta.DataReader, False)

        While BD.DataReader.Read
            Dim gid As Guid
            gid = Guid.NewGuid()
            L = gid.ToString & ";"
            Dim x As Integer
            For x = 0 To 17
                L = L & BD.DataReader(x) & ";"
            Next
            ' An extra empty field goes after column 17, so a row of M columns gives M+2 fields.
            ' Lines from both views have the same field count only when this view has two columns
            ' fewer than CargaEDescarga.
            L = L & ";"
            For x = 18 To BD.DataReader.FieldCount - 1
                L = L & BD.DataReader(x) & ";"
            Next
            L = L.Substring(0, L.Length - 1)
            L = L + vbCrLf
            S = S & L
        End While

        arquivoTxt.Write(S)
        arquivoTxt.Close()
        BD.Finaliza()
        BD = Nothing
        arquivoTxt = Nothing

    End Sub

    ''' <summary>
    ''' Checks whether the date stored in DATAS row CODIGO=1 is still today. With no stored date it
    ''' runs CRIADATA and returns True; on the same day it does nothing and returns True. On a new
    ''' day it asks the user, and only Yes followed by a successful CriaBKP and AtualizaData keeps
    ''' True; every other path returns False.
    ''' </summary>
    Public Shared Function ValidaData() As Boolean
        ValidaData = True

        Dim DataHoje, DataBase As Date
        DataBase = ClsBD.RetornaPrimeira("SELECT HOJE, ONTEM, CODIGO FROM DATAS WHERE DATAS.CODIGO=1", False)
        ' Comparing a Date with Nothing tests for Date's default value, midnight of year 1, so
        ' this branch is taken when the value read converts to that default.
        If DataBase = Nothing Then
            'DELETES E CÓPIAS INICIAIS
            ClsBD.SemRetorno("CRIADATA", True)
        Else
            DataHoje = Date.Today

            ' Comparing short date strings ignores the time of day: 23:59 yesterday and 00:01
            ' today differ, while two times on the same day do not.
            If DataHoje.ToShortDateString() <> DataBase.ToShortDateString() Then
                If MsgBox("Deseja apagar as cargas e descargas do dia anterior ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If CriaBKP() Then
                        If ClsBD.SemRetorno("AtualizaData", True) Then
                            MsgBox("As cargas e descargas foram excluídas.", MsgBoxStyle.Information)
                        Else
                            ValidaData = False
                        End If
                    Else
                        ValidaData = False
                        MsgBox("Houve um erro ao tentar limpar a base, reinicie o programa e tente novamente.", MsgBoxStyle.Information)
                    End If
                Else
                    ValidaData = False
                    MsgBox("A base continuará com os dados antigos!", MsgBoxStyle.Information)
                End If

            End If
        End If
    End Function

    ''' <summary>
    ''' The four saved queries rebuild RES_TEMP from the day's loads and unloads and must run in
    ''' this order. The first one that fails stops the rest, and the result is False.
    ''' </summary>
    Public Shared Function CriaBKP() As Boolean
        'apagar o arquivo caso já exista antes de rodar a rotina
        'executando a consulta no SQL
        Dim status As Boolean = True
        Dim Ontem As Date = Date.Today.AddDays(-1)
        ' Day and month are not zero-padded, so the 5th of month 3 gives 5_3_ followed by the
        ' four-digit year.
        Dim Arquivo As String = (Ontem.Day.ToString & "_" & Ontem.Month.ToString & "_" & Ontem.Year.ToString)
        Dim caminho As String = Application.StartupPath & "\" & Arquivo & ".txt"
        ' The text-driver SELECT INTO below creates this file, so a file from an earlier run is
        ' removed first. If that delete fails, status is False and the export is skipped.
        If IO.File.Exists(caminho) Then
            Try
                IO.File.Delete(caminho)
            Catch ex As Exception
                status = False
            End Try
        End If
        'apagar os dados do arquivo res_temp
        'apagar os dados do arquivo res_carga
        'apagar os dados do arquivo res_descarga
        'apagar tabela carga_atual
        If ClsBD.SemRetorno("ApagaRES_TEMP", True) Then
            If ClsBD.SemRetorno("InsereDESCARGASRES_TEMP", True) Then
                If ClsBD.SemRetorno("AtualizaCARGARES_TEMP", True) Then
                    If ClsBD.SemRetorno("AtualizaHORARES_TEMP", True) Then
                        'exporta o arquivo
                        'Exportar o arquivo com o nome do dia anterior (dia_mes_ano) e selecionar todos os dados do
                        'RES_TEMP (identificando os tipos Diurno e noturno)
                        If status AndAlso ClsBD.SemRetorno("SELECT * INTO [Text;FMT=Delimited;HDR=No;DATABASE=" & Application.StartupPath & "].[" & Arquivo & "#txt] FROM [RES_TEMP]", False) Then
                            'apaga os dados do arquivo res_temp
                            ClsBD.SemRetorno("delete * from Res_TEMP", False)
                            'apaga os dados do arquivo res_carga
                            ClsBD.SemRetorno("delete * from Res_carga", False)
                            'apaga os dados do arquivo res_descarga
                            ClsBD.SemRetorno("delete * from Res_descarga", False)
                            'apaga os dados da tabela carga_atual
                            ClsBD.SemRetorno("delete * from CARGA_DESCARGA", False)
                            ' Compaction is the only step after the export whose result counts;
                            ' the four deletes above run without their results being checked.
                            If Not ClsBD.CompactaBD() Then
                                status = False
                            End If
                        Else
                            status = False
                        End If
                    Else
                        status = False
                    End If
                Else
                    status = False
                End If
            Else
                status = False
            End If
        Else
            status = False
        End If

        Return status
    End Function
    ''' <summary>
    ''' Returns True if EnderecoSaida exists or the user agrees to create it; No returns False and
    ''' creates nothing. An exception from CreateDirectory is not caught.
    ''' </summary>
    Public Shared Function VerificaEntrada() As Boolean
        Dim status As Boolean = False
        If IO.Directory.Exists(EnderecoSaida) Then
            status = True
        Else
            If MsgBox("A pasta:'" & EnderecoSaida & "' não existe, deseja cria-la ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                IO.Directory.CreateDirectory(EnderecoSaida)
                status = True
            End If
        End If
        Return status
    End Function
    ''' <summary>
    ''' Works like VerificaEntrada, but for EnderecoEntrada.
    ''' </summary>
    Public Shared Function VerificaSaida() As Boolean
        Dim status As Boolean = False
        If IO.Directory.Exists(EnderecoEntrada) Then
            status = True
        Else
            If MsgBox("A pasta:'" & EnderecoEntrada & "' não existe, deseja cria-la ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                IO.Directory.CreateDirectory(EnderecoEntrada)
                status = True
            End If
        End If
        Return status
    End Function
    ''' <summary>
    ''' Runs RdkInst.exe from the program folder, and waits for it to finish, only when the
    ''' instalapalm value read from enderecos is 0. The Process object is prepared either way but
    ''' started only in that case.
    ''' </summary>
    Public Shared Sub InstalaPalm()
        Dim SInstalado As Integer


        SInstalado = ClsBD.RetornaPrimeira("select instalapalm from enderecos", False)

        Dim ProPalm As New Process

        ProPalm.StartInfo.CreateNoWindow = True

        ProPalm.StartInfo.FileName = Application.StartupPath & "\RdkInst\RdkInst.exe"
        ProPalm.StartInfo.Arguments = "InstalarFV.ini -instprc -crtreg SMS0 -condpath SFrmCn52.dll -name MINOVAN_Consultoria -restarths -quiet"
        If SInstalado = 0 Then
            ProPalm.Start()
            ' Polling HasExited while calling DoEvents keeps the window processing messages during
            ' the install instead of blocking until the process ends.
            While Not ProPalm.HasExited
                Application.DoEvents()
            End While
        End If
        ProPalm = Nothing
    End Sub

    ''' <summary>
    ''' For each PONTO_TEMP row, deletes the PONTO rows with the same COD_FUNC, HORA and DATA. The
    ''' deletes go through the shared SemRetorno while bd's reader stays open. Values are compared
    ''' as quoted text with single quotes doubled.
    ''' </summary>
    Private Sub ApagaPonto()
        Dim bd As New ClsBD

        bd.abreBD()

        bd.ComandoSql = "select COD_FUNC, HORA, DATA from PONTO_TEMP"
        bd.SQL(ClsBD.TipoConsulta.DataReader, False)

        While bd.DataReader.Read()
            ClsBD.SemRetorno("DELETE FROM PONTO WHERE (PONTO.COD_FUNC = '" & Convert.ToString(bd.DataReader(0)).Replace("'", "''") & "') and (PONTO.HORA = '" & Convert.ToString(bd.DataReader(1)).Replace("'", "''") & "') AND (PONTO.DATA = '" & Convert.ToString(bd.DataReader(2)).Replace("'", "''") & "')", False)
        End While

        bd.Finaliza()
        bd = Nothing
    End Sub


End Class
