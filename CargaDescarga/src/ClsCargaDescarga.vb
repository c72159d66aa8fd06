''' <summary>
''' Pairs RES_CARGA rows with matching RES_DESCARGA rows by storing their SEQ_ID values in
''' CARGA_DESCARGA, and reads counts and pairs back. GeraRelacionamentos walks the carga rows with
''' one ClsBD and runs lookups with a second. It passes that second instance to
''' InsereRelacionamento, which calls RemoveRelacionamento before inserting. As a result, after an
''' insert both IDs appear only in the new row. LimparRelacionamentos empties the table, while
''' CalculaTotais and the two ID lookups each open and finalize their own connection.
''' </summary>
Public Class ClsCargaDescarga
    Sub GeraRelacionamentos()
        ' Two instances are used because BD1's reader stays open through the loop while BD2 runs
        ' the per-row lookups and inserts on its own connection.
        Dim BD1, BD2 As New ClsBD
        Dim IDCarga, PriDescarga, CodObra, Placa, NJaz, Mat, HoraIniCarga As String
        BD1.abreBD()
        BD2.abreBD()
        Try
            ' Ordering by PLACA, DATA, HORAINI_CA handles each plate's cargas in time order, so
            ' earlier cargas claim descargas first.
            BD1.ComandoSql = "SELECT SEQ_ID, COD_OBRA, PLACA, NOME_JAZ, MATERIAL, HORAINI_CA FROM RES_CARGA WHERE NOME_JAZ <> '' ORDER BY PLACA, DATA, HORAINI_CA"
            If BD1.SQL(ClsBD.TipoConsulta.DataReader, False) Then
                While BD1.DataReader.Read
                    CodObra = BD1.DataReader("COD_OBRA")
                    Placa = BD1.DataReader("PLACA")
                    NJaz = BD1.DataReader("Nome_Jaz")
                    Mat = BD1.DataReader("Material")
                    IDCarga = BD1.DataReader("SEQ_ID")
                    HoraIniCarga = BD1.DataReader("HORAINI_CA")

                    ' This picks the earliest unpaired descarga with the same PLACA, Material,
                    ' Nome_Jaz and COD_OBRA that starts after this carga. For example, with cargas
                    ' at 08:00 and 10:00 and descargas at 09:00 and 11:00, the 08:00 carga gets
                    ' 09:00, which NOT IN then excludes. The 10:00 carga needs a start after
                    ' 10:00, so it gets 11:00.
                    BD2.ComandoSql = "SELECT SEQ_ID FROM RES_DESCARGA WHERE PLACA='" & Replace(Placa, "'", "''") & "' and Material = '" & Replace(Mat, "'", "''") & "' and Nome_Jaz = '" & Replace(NJaz, "'", "''") & "' and COD_OBRA = '" & Replace(CodObra, "'", "''") & "' and HORAINI_DE > #" & HoraIniCarga & "# and SEQ_ID Not In (select SEQ_ID_DESCARGA from CARGA_DESCARGA) ORDER BY DATA, HORAINI_DE"
                    If BD2.SQL(ClsBD.TipoConsulta.PrimeiroResultado, False) Then
                        ' When no descarga matches, ExecuteScalar gives Nothing and the carga
                        ' stays unpaired.
                        If Not BD2.PrimeiraLinha Is Nothing Then
                            PriDescarga = BD2.PrimeiraLinha
                            InsereRelacionamento(IDCarga, PriDescarga, BD2)
                        End If
                    End If
                End While
            End If
        Finally
            ' These run even when a query throws, so both connections are closed.
            BD1.Finaliza()
            BD2.Finaliza()
        End Try
    End Sub

    Sub InsereRelacionamento(CargaSEQ_ID As String, DesCargaSEQ_ID As String, BD As ClsBD)
        RemoveRelacionamento(BD, CargaSEQ_ID, DesCargaSEQ_ID)

        BD.ComandoSql = "insert into CARGA_DESCARGA (SEQ_ID_CARGA, SEQ_ID_DESCARGA) values ('" & Replace(CargaSEQ_ID, "'", "''") & "','" & Replace(DesCargaSEQ_ID, "'", "''") & "')"
        BD.SQL(ClsBD.TipoConsulta.Vazia, False)
    End Sub

    ''' <summary>
    ''' The empty-string defaults choose the filter. With both IDs given, OR removes any pair that
    ''' touches either ID. With both empty, the SEQ_ID_CARGA filter is set last and wins, so rows
    ''' with an empty SEQ_ID_CARGA are deleted.
    ''' </summary>
    Sub RemoveRelacionamento(BD As ClsBD, Optional CargaSEQ_ID As String = "", Optional DesCargaSEQ_ID As String = "")
        If CargaSEQ_ID = "" Then BD.ComandoSql = "delete from CARGA_DESCARGA where SEQ_ID_DESCARGA = '" & Replace(DesCargaSEQ_ID, "'", "''") & "'"
        If DesCargaSEQ_ID = "" Then BD.ComandoSql = "delete from CARGA_DESCARGA where SEQ_ID_CARGA = '" & Replace(CargaSEQ_ID, "'", "''") & "'"
        If DesCargaSEQ_ID <> "" And CargaSEQ_ID <> "" Then BD.ComandoSql = "delete from CARGA_DESCARGA where SEQ_ID_CARGA = '" & Replace(CargaSEQ_ID, "'", "''") & "' or SEQ_ID_DESCARGA = '" & Replace(DesCargaSEQ_ID, "'", "''") & "'"
        BD.SQL(ClsBD.TipoConsulta.Vazia, False)
    End Sub

    Sub LimparRelacionamentos()
        Dim BD As New ClsBD
        BD.abreBD()
        BD.ComandoSql = "delete * from CARGA_DESCARGA"
        BD.SQL(ClsBD.TipoConsulta.Vazia, False)
        BD.Finaliza()
        BD = Nothing
    End Sub

    Structure Totais

        Public TotalRelacionamentos As Integer
        Public TotalPendenciasCarga As Integer
        Public TotalPendenciasDesCarga As Integer
    End Structure

    ''' <summary>
    ''' Runs three stored queries on one connection. A failed query gives 0, and a Nothing result
    ''' also becomes 0 through CType.
    ''' </summary>
    Public Shared Function CalculaTotais() As Totais
        Dim BD As New ClsBD
        Dim Tot As Totais
        BD.abreBD()
        BD.ComandoSql = "TOTALRELACIONAMENTOS"
        If BD.SQL(ClsBD.TipoConsulta.PrimeiroResultado, True) Then
            Tot.TotalRelacionamentos = CType(BD.PrimeiraLinha, Integer)
        Else
            Tot.TotalRelacionamentos = 0
        End If

        BD.ComandoSql = "TOTALPENDENCIASCARGA"
        If BD.SQL(ClsBD.TipoConsulta.PrimeiroResultado, True) Then
            Tot.TotalPendenciasCarga = CType(BD.PrimeiraLinha, Integer)
        Else
            Tot.TotalPendenciasCarga = 0
        End If

        BD.ComandoSql = "TOTALPENDENCIASDESCARGA"
        If BD.SQL(ClsBD.TipoConsulta.PrimeiroResultado, True) Then
            Tot.TotalPendenciasDesCarga = CType(BD.PrimeiraLinha, Integer)
        Else
            Tot.TotalPendenciasDesCarga = 0
        End If

        BD.Finaliza()
        Return Tot
    End Function

    ''' <summary>
    ''' Returns the paired SEQ_ID_CARGA, or an empty string when there is no pair or the query
    ''' fails. IDDesCargaRelacionamento below does the same in the other direction.
    ''' </summary>
    Shared Function IDCargaRelacionamento(IdDescarga As String) As String
        Dim BD As New ClsBD
        BD.abreBD()
        BD.ComandoSql = "SELECT SEQ_ID_CARGA FROM CARGA_DESCARGA WHERE (SEQ_ID_DESCARGA)='" & Replace(IdDescarga, "'", "''") & "'"
        If BD.SQL(ClsBD.TipoConsulta.PrimeiroResultado, False) Then
            If Not BD.PrimeiraLinha Is Nothing Then IDCargaRelacionamento = BD.PrimeiraLinha Else IDCargaRelacionamento = ""
        Else
            IDCargaRelacionamento = ""
        End If
        BD.Finaliza()
    End Function

    Shared Function IDDesCargaRelacionamento(IdCarga As String) As String
        Dim BD As New ClsBD
        BD.abreBD()
        BD.ComandoSql = "SELECT SEQ_ID_DESCARGA FROM CARGA_DESCARGA WHERE (SEQ_ID_CARGA)='" & Replace(IdCarga, "'", "''") & "'"
        If BD.SQL(ClsBD.TipoConsulta.PrimeiroResultado, False) Then
            If Not BD.PrimeiraLinha Is Nothing Then IDDesCargaRelacionamento = BD.PrimeiraLinha Else IDDesCargaRelacionamento = ""
        Else
            IDDesCargaRelacionamento = ""
        End If
        BD.Finaliza()
    End Function
End Class
