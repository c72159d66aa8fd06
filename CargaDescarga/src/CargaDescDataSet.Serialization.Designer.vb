Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("CARGAS")) Is Nothing) Then
                Me.Tables.Add(New CARGASDataTable(ds.Tables("CARGAS")))
            End If
            If (Not (ds.Tables("DESCARGAS")) Is Nothing) Then
                Me.Tables.Add(New DESCARGASDataTable(ds.Tables("DESCARGAS")))
            End If
            If (Not (ds.Tables("PendenciasCarga")) Is Nothing) Then
                Me.Tables.Add(New PendenciasCargaDataTable(ds.Tables("PendenciasCarga")))
            End If
            If (Not (ds.Tables("PendenciasDescarga")) Is Nothing) Then
                Me.Tables.Add(New PendenciasDescargaDataTable(ds.Tables("PendenciasDescarga")))
            End If
            If (Not (ds.Tables("PLACAS")) Is Nothing) Then
                Me.Tables.Add(New PLACASDataTable(ds.Tables("PLACAS")))
            End If
            If (Not (ds.Tables("PLACAS_PENDENCIAS")) Is Nothing) Then
                Me.Tables.Add(New PLACAS_PENDENCIASDataTable(ds.Tables("PLACAS_PENDENCIAS")))
            End If
            If (Not (ds.Tables("DETALHAMENTOCARGA")) Is Nothing) Then
                Me.Tables.Add(New DETALHAMENTOCARGADataTable(ds.Tables("DETALHAMENTOCARGA")))
            End If
            If (Not (ds.Tables("DETALHAMENTODESCARGA")) Is Nothing) Then
                Me.Tables.Add(New DETALHAMENTODESCARGADataTable(ds.Tables("DETALHAMENTODESCARGA")))
            End If
            If (Not (ds.Tables("DESCARGASSEMJAZIDA")) Is Nothing) Then
                Me.Tables.Add(New DESCARGASSEMJAZIDADataTable(ds.Tables("DESCARGASSEMJAZIDA")))
            End If
            If (Not (ds.Tables("CAMADA")) Is Nothing) Then
                Me.Tables.Add(New CAMADADataTable(ds.Tables("CAMADA")))
            End If
            If (Not (ds.Tables("JAZ_OBRA")) Is Nothing) Then
                Me.Tables.Add(New JAZ_OBRADataTable(ds.Tables("JAZ_OBRA")))
            End If
            If (Not (ds.Tables("JAZIDA")) Is Nothing) Then
                Me.Tables.Add(New JAZIDADataTable(ds.Tables("JAZIDA")))
            End If
            If (Not (ds.Tables("MATERIAL")) Is Nothing) Then
                Me.Tables.Add(New MATERIALDataTable(ds.Tables("MATERIAL")))
            End If
            If (Not (ds.Tables("MOTORISTA")) Is Nothing) Then
                Me.Tables.Add(New MOTORISTADataTable(ds.Tables("MOTORISTA")))
            End If
            If (Not (ds.Tables("OBRA")) Is Nothing) Then
                Me.Tables.Add(New OBRADataTable(ds.Tables("OBRA")))
            End If
            If (Not (ds.Tables("RUA")) Is Nothing) Then
                Me.Tables.Add(New RUADataTable(ds.Tables("RUA")))
            End If
            If (Not (ds.Tables("USUARIO")) Is Nothing) Then
                Me.Tables.Add(New USUARIODataTable(ds.Tables("USUARIO")))
            End If
            If (Not (ds.Tables("VEICULO")) Is Nothing) Then
                Me.Tables.Add(New VEICULODataTable(ds.Tables("VEICULO")))
            End If
            If (Not (ds.Tables("RELDESCARGASPENDENTES")) Is Nothing) Then
                Me.Tables.Add(New RELDESCARGASPENDENTESDataTable(ds.Tables("RELDESCARGASPENDENTES")))
            End If
            If (Not (ds.Tables("RELOBRASPENDENTES")) Is Nothing) Then
                Me.Tables.Add(New RELOBRASPENDENTESDataTable(ds.Tables("RELOBRASPENDENTES")))
            End If
            If (Not (ds.Tables("Usuarios")) Is Nothing) Then
                Me.Tables.Add(New UsuariosDataTable(ds.Tables("Usuarios")))
            End If
            If (Not (ds.Tables("CAM_MAT")) Is Nothing) Then
                Me.Tables.Add(New CAM_MATDataTable(ds.Tables("CAM_MAT")))
            End If
            If (Not (ds.Tables("CAM_MAT_Temp")) Is Nothing) Then
                Me.Tables.Add(New CAM_MAT_TempDataTable(ds.Tables("CAM_MAT_Temp")))
            End If
            If (Not (ds.Tables("CAM_ORD")) Is Nothing) Then
                Me.Tables.Add(New CAM_ORDDataTable(ds.Tables("CAM_ORD")))
            End If
            If (Not (ds.Tables("CAM_ORD_Temp")) Is Nothing) Then
                Me.Tables.Add(New CAM_ORD_TempDataTable(ds.Tables("CAM_ORD_Temp")))
            End If
            If (Not (ds.Tables("CAMADA_Temp")) Is Nothing) Then
                Me.Tables.Add(New CAMADA_TempDataTable(ds.Tables("CAMADA_Temp")))
            End If
            If (Not (ds.Tables("CARGA_DESCARGA")) Is Nothing) Then
                Me.Tables.Add(New CARGA_DESCARGADataTable(ds.Tables("CARGA_DESCARGA")))
            End If
            If (Not (ds.Tables("CREDITO")) Is Nothing) Then
                Me.Tables.Add(New CREDITODataTable(ds.Tables("CREDITO")))
            End If
            If (Not (ds.Tables("CREDITO_Vazio")) Is Nothing) Then
                Me.Tables.Add(New CREDITO_VazioDataTable(ds.Tables("CREDITO_Vazio")))
            End If
            If (Not (ds.Tables("DATAS")) Is Nothing) Then
                Me.Tables.Add(New DATASDataTable(ds.Tables("DATAS")))
            End If
            If (Not (ds.Tables("Enderecos")) Is Nothing) Then
                Me.Tables.Add(New EnderecosDataTable(ds.Tables("Enderecos")))
            End If
            If (Not (ds.Tables("ESTACA")) Is Nothing) Then
                Me.Tables.Add(New ESTACADataTable(ds.Tables("ESTACA")))
            End If
            If (Not (ds.Tables("ESTACA_Temp")) Is Nothing) Then
                Me.Tables.Add(New ESTACA_TempDataTable(ds.Tables("ESTACA_Temp")))
            End If
            If (Not (ds.Tables("HABILITA")) Is Nothing) Then
                Me.Tables.Add(New HABILITADataTable(ds.Tables("HABILITA")))
            End If
            If (Not (ds.Tables("JAZ_OBRA_Temp")) Is Nothing) Then
                Me.Tables.Add(New JAZ_OBRA_TempDataTable(ds.Tables("JAZ_OBRA_Temp")))
            End If
            If (Not (ds.Tables("JAZIDA_Temp")) Is Nothing) Then
                Me.Tables.Add(New JAZIDA_TempDataTable(ds.Tables("JAZIDA_Temp")))
            End If
            If (Not (ds.Tables("MATERIAL_Temp")) Is Nothing) Then
                Me.Tables.Add(New MATERIAL_TempDataTable(ds.Tables("MATERIAL_Temp")))
            End If
            If (Not (ds.Tables("MOTORISTA_Temp")) Is Nothing) Then
                Me.Tables.Add(New MOTORISTA_TempDataTable(ds.Tables("MOTORISTA_Temp")))
            End If
            If (Not (ds.Tables("OBRA_Temp")) Is Nothing) Then
                Me.Tables.Add(New OBRA_TempDataTable(ds.Tables("OBRA_Temp")))
            End If
            If (Not (ds.Tables("PONTO")) Is Nothing) Then
                Me.Tables.Add(New PONTODataTable(ds.Tables("PONTO")))
            End If
            If (Not (ds.Tables("PONTO_TEMP")) Is Nothing) Then
                Me.Tables.Add(New PONTO_TEMPDataTable(ds.Tables("PONTO_TEMP")))
            End If
            If (Not (ds.Tables("PONTO_Vazio")) Is Nothing) Then
                Me.Tables.Add(New PONTO_VazioDataTable(ds.Tables("PONTO_Vazio")))
            End If
            If (Not (ds.Tables("RES_CARGA")) Is Nothing) Then
                Me.Tables.Add(New RES_CARGADataTable(ds.Tables("RES_CARGA")))
            End If
            If (Not (ds.Tables("RES_CARGA_TEMP")) Is Nothing) Then
                Me.Tables.Add(New RES_CARGA_TEMPDataTable(ds.Tables("RES_CARGA_TEMP")))
            End If
            If (Not (ds.Tables("RES_CARGA_Vazio")) Is Nothing) Then
                Me.Tables.Add(New RES_CARGA_VazioDataTable(ds.Tables("RES_CARGA_Vazio")))
            End If
            If (Not (ds.Tables("RES_DESCARGA")) Is Nothing) Then
                Me.Tables.Add(New RES_DESCARGADataTable(ds.Tables("RES_DESCARGA")))
            End If
            If (Not (ds.Tables("RES_DESCARGA_TEMP")) Is Nothing) Then
                Me.Tables.Add(New RES_DESCARGA_TEMPDataTable(ds.Tables("RES_DESCARGA_TEMP")))
            End If
            If (Not (ds.Tables("RES_DESCARGA_Vazio")) Is Nothing) Then
                Me.Tables.Add(New RES_DESCARGA_VazioDataTable(ds.Tables("RES_DESCARGA_Vazio")))
            End If
            If (Not (ds.Tables("RES_SAIDA")) Is Nothing) Then
                Me.Tables.Add(New RES_SAIDADataTable(ds.Tables("RES_SAIDA")))
            End If
            If (Not (ds.Tables("RES_TEMP")) Is Nothing) Then
                Me.Tables.Add(New RES_TEMPDataTable(ds.Tables("RES_TEMP")))
            End If
            If (Not (ds.Tables("RES_TEMP_Vazio")) Is Nothing) Then
                Me.Tables.Add(New RES_TEMP_VazioDataTable(ds.Tables("RES_TEMP_Vazio")))
            End If
            If (Not (ds.Tables("RUA_Temp")) Is Nothing) Then
                Me.Tables.Add(New RUA_TempDataTable(ds.Tables("RUA_Temp")))
            End If
            If (Not (ds.Tables("Serial")) Is Nothing) Then
                Me.Tables.Add(New SerialDataTable(ds.Tables("Serial")))
            End If
            If (Not (ds.Tables("TabelasPalmPC")) Is Nothing) Then
                Me.Tables.Add(New TabelasPalmPCDataTable(ds.Tables("TabelasPalmPC")))
            End If
            If (Not (ds.Tables("TabelasPCPalm")) Is Nothing) Then
                Me.Tables.Add(New TabelasPCPalmDataTable(ds.Tables("TabelasPCPalm")))
            End If
            If (Not (ds.Tables("USUARIO_Temp")) Is Nothing) Then
                Me.Tables.Add(New USUARIO_TempDataTable(ds.Tables("USUARIO_Temp")))
            End If
            If (Not (ds.Tables("VEICULO_Temp")) Is Nothing) Then
                Me.Tables.Add(New VEICULO_TempDataTable(ds.Tables("VEICULO_Temp")))
            End If
            If (Not (ds.Tables("CargaEDescarga")) Is Nothing) Then
                Me.Tables.Add(New CargaEDescargaDataTable(ds.Tables("CargaEDescarga")))
            End If
            If (Not (ds.Tables("ConsDescargasSemCarga")) Is Nothing) Then
                Me.Tables.Add(New ConsDescargasSemCargaDataTable(ds.Tables("ConsDescargasSemCarga")))
            End If
            If (Not (ds.Tables("ConsObservacoes")) Is Nothing) Then
                Me.Tables.Add(New ConsObservacoesDataTable(ds.Tables("ConsObservacoes")))
            End If
            If (Not (ds.Tables("DESCARGASEMCARGA")) Is Nothing) Then
                Me.Tables.Add(New DESCARGASEMCARGADataTable(ds.Tables("DESCARGASEMCARGA")))
            End If
            If (Not (ds.Tables("IDDESCARGASSEMJAZIDA")) Is Nothing) Then
                Me.Tables.Add(New IDDESCARGASSEMJAZIDADataTable(ds.Tables("IDDESCARGASSEMJAZIDA")))
            End If
            If (Not (ds.Tables("OBRASPENDENTES")) Is Nothing) Then
                Me.Tables.Add(New OBRASPENDENTESDataTable(ds.Tables("OBRASPENDENTES")))
            End If
            If (Not (ds.Tables("TOTALPENDENCIASCARGA")) Is Nothing) Then
                Me.Tables.Add(New TOTALPENDENCIASCARGADataTable(ds.Tables("TOTALPENDENCIASCARGA")))
            End If
            If (Not (ds.Tables("TOTALPENDENCIASDESCARGA")) Is Nothing) Then
                Me.Tables.Add(New TOTALPENDENCIASDESCARGADataTable(ds.Tables("TOTALPENDENCIASDESCARGA")))
            End If
            If (Not (ds.Tables("TOTALRELACIONAMENTOS")) Is Nothing) Then
                Me.Tables.Add(New TOTALRELACIONAMENTOSDataTable(ds.Tables("TOTALRELACIONAMENTOS")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
End Class
