Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCARGAS = CType(MyBase.Tables("CARGAS"),CARGASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCARGAS) Is Nothing) Then
                Me.tableCARGAS.InitVars
            End If
        End If
        Me.tableDESCARGAS = CType(MyBase.Tables("DESCARGAS"),DESCARGASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDESCARGAS) Is Nothing) Then
                Me.tableDESCARGAS.InitVars
            End If
        End If
        Me.tablePendenciasCarga = CType(MyBase.Tables("PendenciasCarga"),PendenciasCargaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePendenciasCarga) Is Nothing) Then
                Me.tablePendenciasCarga.InitVars
            End If
        End If
        Me.tablePendenciasDescarga = CType(MyBase.Tables("PendenciasDescarga"),PendenciasDescargaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePendenciasDescarga) Is Nothing) Then
                Me.tablePendenciasDescarga.InitVars
            End If
        End If
        Me.tablePLACAS = CType(MyBase.Tables("PLACAS"),PLACASDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePLACAS) Is Nothing) Then
                Me.tablePLACAS.InitVars
            End If
        End If
        Me.tablePLACAS_PENDENCIAS = CType(MyBase.Tables("PLACAS_PENDENCIAS"),PLACAS_PENDENCIASDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePLACAS_PENDENCIAS) Is Nothing) Then
                Me.tablePLACAS_PENDENCIAS.InitVars
            End If
        End If
        Me.tableDETALHAMENTOCARGA = CType(MyBase.Tables("DETALHAMENTOCARGA"),DETALHAMENTOCARGADataTable)
        If (initTable = true) Then
            If (Not (Me.tableDETALHAMENTOCARGA) Is Nothing) Then
                Me.tableDETALHAMENTOCARGA.InitVars
            End If
        End If
        Me.tableDETALHAMENTODESCARGA = CType(MyBase.Tables("DETALHAMENTODESCARGA"),DETALHAMENTODESCARGADataTable)
        If (initTable = true) Then
            If (Not (Me.tableDETALHAMENTODESCARGA) Is Nothing) Then
                Me.tableDETALHAMENTODESCARGA.InitVars
            End If
        End If
        Me.tableDESCARGASSEMJAZIDA = CType(MyBase.Tables("DESCARGASSEMJAZIDA"),DESCARGASSEMJAZIDADataTable)
        If (initTable = true) Then
            If (Not (Me.tableDESCARGASSEMJAZIDA) Is Nothing) Then
                Me.tableDESCARGASSEMJAZIDA.InitVars
            End If
        End If
        Me.tableCAMADA = CType(MyBase.Tables("CAMADA"),CAMADADataTable)
        If (initTable = true) Then
            If (Not (Me.tableCAMADA) Is Nothing) Then
                Me.tableCAMADA.InitVars
            End If
        End If
        Me.tableJAZ_OBRA = CType(MyBase.Tables("JAZ_OBRA"),JAZ_OBRADataTable)
        If (initTable = true) Then
            If (Not (Me.tableJAZ_OBRA) Is Nothing) Then
                Me.tableJAZ_OBRA.InitVars
            End If
        End If
        Me.tableJAZIDA = CType(MyBase.Tables("JAZIDA"),JAZIDADataTable)
        If (initTable = true) Then
            If (Not (Me.tableJAZIDA) Is Nothing) Then
                Me.tableJAZIDA.InitVars
            End If
        End If
        Me.tableMATERIAL = CType(MyBase.Tables("MATERIAL"),MATERIALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMATERIAL) Is Nothing) Then
                Me.tableMATERIAL.InitVars
            End If
        End If
        Me.tableMOTORISTA = CType(MyBase.Tables("MOTORISTA"),MOTORISTADataTable)
        If (initTable = true) Then
            If (Not (Me.tableMOTORISTA) Is Nothing) Then
                Me.tableMOTORISTA.InitVars
            End If
        End If
        Me.tableOBRA = CType(MyBase.Tables("OBRA"),OBRADataTable)
        If (initTable = true) Then
            If (Not (Me.tableOBRA) Is Nothing) Then
                Me.tableOBRA.InitVars
            End If
        End If
        Me.tableRUA = CType(MyBase.Tables("RUA"),RUADataTable)
        If (initTable = true) Then
            If (Not (Me.tableRUA) Is Nothing) Then
                Me.tableRUA.InitVars
            End If
        End If
        Me.tableUSUARIO = CType(MyBase.Tables("USUARIO"),USUARIODataTable)
        If (initTable = true) Then
            If (Not (Me.tableUSUARIO) Is Nothing) Then
                Me.tableUSUARIO.InitVars
            End If
        End If
        Me.tableVEICULO = CType(MyBase.Tables("VEICULO"),VEICULODataTable)
        If (initTable = true) Then
            If (Not (Me.tableVEICULO) Is Nothing) Then
                Me.tableVEICULO.InitVars
            End If
        End If
        Me.tableRELDESCARGASPENDENTES = CType(MyBase.Tables("RELDESCARGASPENDENTES"),RELDESCARGASPENDENTESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRELDESCARGASPENDENTES) Is Nothing) Then
                Me.tableRELDESCARGASPENDENTES.InitVars
            End If
        End If
        Me.tableRELOBRASPENDENTES = CType(MyBase.Tables("RELOBRASPENDENTES"),RELOBRASPENDENTESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRELOBRASPENDENTES) Is Nothing) Then
                Me.tableRELOBRASPENDENTES.InitVars
            End If
        End If
        Me.tableUsuarios = CType(MyBase.Tables("Usuarios"),UsuariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsuarios) Is Nothing) Then
                Me.tableUsuarios.InitVars
            End If
        End If
        Me.tableCAM_MAT = CType(MyBase.Tables("CAM_MAT"),CAM_MATDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCAM_MAT) Is Nothing) Then
                Me.tableCAM_MAT.InitVars
            End If
        End If
        Me.tableCAM_MAT_Temp = CType(MyBase.Tables("CAM_MAT_Temp"),CAM_MAT_TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCAM_MAT_Temp) Is Nothing) Then
                Me.tableCAM_MAT_Temp.InitVars
            End If
        End If
        Me.tableCAM_ORD = CType(MyBase.Tables("CAM_ORD"),CAM_ORDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCAM_ORD) Is Nothing) Then
                Me.tableCAM_ORD.InitVars
            End If
        End If
        Me.tableCAM_ORD_Temp = CType(MyBase.Tables("CAM_ORD_Temp"),CAM_ORD_TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCAM_ORD_Temp) Is Nothing) Then
                Me.tableCAM_ORD_Temp.InitVars
            End If
        End If
        Me.tableCAMADA_Temp = CType(MyBase.Tables("CAMADA_Temp"),CAMADA_TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCAMADA_Temp) Is Nothing) Then
                Me.tableCAMADA_Temp.InitVars
            End If
        End If
        Me.tableCARGA_DESCARGA = CType(MyBase.Tables("CARGA_DESCARGA"),CARGA_DESCARGADataTable)
        If (initTable = true) Then
            If (Not (Me.tableCARGA_DESCARGA) Is Nothing) Then
                Me.tableCARGA_DESCARGA.InitVars
            End If
        End If
        Me.tableCREDITO = CType(MyBase.Tables("CREDITO"),CREDITODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCREDITO) Is Nothing) Then
                Me.tableCREDITO.InitVars
            End If
        End If
        Me.tableCREDITO_Vazio = CType(MyBase.Tables("CREDITO_Vazio"),CREDITO_VazioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCREDITO_Vazio) Is Nothing) Then
                Me.tableCREDITO_Vazio.InitVars
            End If
        End If
        Me.tableDATAS = CType(MyBase.Tables("DATAS"),DATASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDATAS) Is Nothing) Then
                Me.tableDATAS.InitVars
            End If
        End If
        Me.tableEnderecos = CType(MyBase.Tables("Enderecos"),EnderecosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEnderecos) Is Nothing) Then
                Me.tableEnderecos.InitVars
            End If
        End If
        Me.tableESTACA = CType(MyBase.Tables("ESTACA"),ESTACADataTable)
        If (initTable = true) Then
            If (Not (Me.tableESTACA) Is Nothing) Then
                Me.tableESTACA.InitVars
            End If
        End If
        Me.tableESTACA_Temp = CType(MyBase.Tables("ESTACA_Temp"),ESTACA_TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableESTACA_Temp) Is Nothing) Then
                Me.tableESTACA_Temp.InitVars
            End If
        End If
        Me.tableHABILITA = CType(MyBase.Tables("HABILITA"),HABILITADataTable)
        If (initTable = true) Then
            If (Not (Me.tableHABILITA) Is Nothing) Then
                Me.tableHABILITA.InitVars
            End If
        End If
        Me.tableJAZ_OBRA_Temp = CType(MyBase.Tables("JAZ_OBRA_Temp"),JAZ_OBRA_TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJAZ_OBRA_Temp) Is Nothing) Then
                Me.tableJAZ_OBRA_Temp.InitVars
            End If
        End If
        Me.tableJAZIDA_Temp = CType(MyBase.Tables("JAZIDA_Temp"),JAZIDA_TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJAZIDA_Temp) Is Nothing) Then
                Me.tableJAZIDA_Temp.InitVars
            End If
        End If
        Me.tableMATERIAL_Temp = CType(MyBase.Tables("MATERIAL_Temp"),MATERIAL_TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMATERIAL_Temp) Is Nothing) Then
                Me.tableMATERIAL_Temp.InitVars
            End If
        End If
        Me.tableMOTORISTA_Temp = CType(MyBase.Tables("MOTORISTA_Temp"),MOTORISTA_TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMOTORISTA_Temp) Is Nothing) Then
                Me.tableMOTORISTA_Temp.InitVars
            End If
        End If
        Me.tableOBRA_Temp = CType(MyBase.Tables("OBRA_Temp"),OBRA_TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOBRA_Temp) Is Nothing) Then
                Me.tableOBRA_Temp.InitVars
            End If
        End If
        Me.tablePONTO = CType(MyBase.Tables("PONTO"),PONTODataTable)
        If (initTable = true) Then
            If (Not (Me.tablePONTO) Is Nothing) Then
                Me.tablePONTO.InitVars
            End If
        End If
        Me.tablePONTO_TEMP = CType(MyBase.Tables("PONTO_TEMP"),PONTO_TEMPDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePONTO_TEMP) Is Nothing) Then
                Me.tablePONTO_TEMP.InitVars
            End If
        End If
        Me.tablePONTO_Vazio = CType(MyBase.Tables("PONTO_Vazio"),PONTO_VazioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePONTO_Vazio) Is Nothing) Then
                Me.tablePONTO_Vazio.InitVars
            End If
        End If
        Me.tableRES_CARGA = CType(MyBase.Tables("RES_CARGA"),RES_CARGADataTable)
        If (initTable = true) Then
            If (Not (Me.tableRES_CARGA) Is Nothing) Then
                Me.tableRES_CARGA.InitVars
            End If
        End If
        Me.tableRES_CARGA_TEMP = CType(MyBase.Tables("RES_CARGA_TEMP"),RES_CARGA_TEMPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRES_CARGA_TEMP) Is Nothing) Then
                Me.tableRES_CARGA_TEMP.InitVars
            End If
        End If
        Me.tableRES_CARGA_Vazio = CType(MyBase.Tables("RES_CARGA_Vazio"),RES_CARGA_VazioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRES_CARGA_Vazio) Is Nothing) Then
                Me.tableRES_CARGA_Vazio.InitVars
            End If
        End If
        Me.tableRES_DESCARGA = CType(MyBase.Tables("RES_DESCARGA"),RES_DESCARGADataTable)
        If (initTable = true) Then
            If (Not (Me.tableRES_DESCARGA) Is Nothing) Then
                Me.tableRES_DESCARGA.InitVars
            End If
        End If
        Me.tableRES_DESCARGA_TEMP = CType(MyBase.Tables("RES_DESCARGA_TEMP"),RES_DESCARGA_TEMPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRES_DESCARGA_TEMP) Is Nothing) Then
                Me.tableRES_DESCARGA_TEMP.InitVars
            End If
        End If
        Me.tableRES_DESCARGA_Vazio = CType(MyBase.Tables("RES_DESCARGA_Vazio"),RES_DESCARGA_VazioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRES_DESCARGA_Vazio) Is Nothing) Then
                Me.tableRES_DESCARGA_Vazio.InitVars
            End If
        End If
        Me.tableRES_SAIDA = CType(MyBase.Tables("RES_SAIDA"),RES_SAIDADataTable)
        If (initTable = true) Then
            If (Not (Me.tableRES_SAIDA) Is Nothing) Then
                Me.tableRES_SAIDA.InitVars
            End If
        End If
        Me.tableRES_TEMP = CType(MyBase.Tables("RES_TEMP"),RES_TEMPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRES_TEMP) Is Nothing) Then
                Me.tableRES_TEMP.InitVars
            End If
        End If
        Me.tableRES_TEMP_Vazio = CType(MyBase.Tables("RES_TEMP_Vazio"),RES_TEMP_VazioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRES_TEMP_Vazio) Is Nothing) Then
                Me.tableRES_TEMP_Vazio.InitVars
            End If
        End If
        Me.tableRUA_Temp = CType(MyBase.Tables("RUA_Temp"),RUA_TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRUA_Temp) Is Nothing) Then
                Me.tableRUA_Temp.InitVars
            End If
        End If
        Me.tableSerial = CType(MyBase.Tables("Serial"),SerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSerial) Is Nothing) Then
                Me.tableSerial.InitVars
            End If
        End If
        Me.tableTabelasPalmPC = CType(MyBase.Tables("TabelasPalmPC"),TabelasPalmPCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabelasPalmPC) Is Nothing) Then
                Me.tableTabelasPalmPC.InitVars
            End If
        End If
        Me.tableTabelasPCPalm = CType(MyBase.Tables("TabelasPCPalm"),TabelasPCPalmDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabelasPCPalm) Is Nothing) Then
                Me.tableTabelasPCPalm.InitVars
            End If
        End If
        Me.tableUSUARIO_Temp = CType(MyBase.Tables("USUARIO_Temp"),USUARIO_TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUSUARIO_Temp) Is Nothing) Then
                Me.tableUSUARIO_Temp.InitVars
            End If
        End If
        Me.tableVEICULO_Temp = CType(MyBase.Tables("VEICULO_Temp"),VEICULO_TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVEICULO_Temp) Is Nothing) Then
                Me.tableVEICULO_Temp.InitVars
            End If
        End If
        Me.tableCargaEDescarga = CType(MyBase.Tables("CargaEDescarga"),CargaEDescargaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCargaEDescarga) Is Nothing) Then
                Me.tableCargaEDescarga.InitVars
            End If
        End If
        Me.tableConsDescargasSemCarga = CType(MyBase.Tables("ConsDescargasSemCarga"),ConsDescargasSemCargaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConsDescargasSemCarga) Is Nothing) Then
                Me.tableConsDescargasSemCarga.InitVars
            End If
        End If
        Me.tableConsObservacoes = CType(MyBase.Tables("ConsObservacoes"),ConsObservacoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConsObservacoes) Is Nothing) Then
                Me.tableConsObservacoes.InitVars
            End If
        End If
        Me.tableDESCARGASEMCARGA = CType(MyBase.Tables("DESCARGASEMCARGA"),DESCARGASEMCARGADataTable)
        If (initTable = true) Then
            If (Not (Me.tableDESCARGASEMCARGA) Is Nothing) Then
                Me.tableDESCARGASEMCARGA.InitVars
            End If
        End If
        Me.tableIDDESCARGASSEMJAZIDA = CType(MyBase.Tables("IDDESCARGASSEMJAZIDA"),IDDESCARGASSEMJAZIDADataTable)
        If (initTable = true) Then
            If (Not (Me.tableIDDESCARGASSEMJAZIDA) Is Nothing) Then
                Me.tableIDDESCARGASSEMJAZIDA.InitVars
            End If
        End If
        Me.tableOBRASPENDENTES = CType(MyBase.Tables("OBRASPENDENTES"),OBRASPENDENTESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOBRASPENDENTES) Is Nothing) Then
                Me.tableOBRASPENDENTES.InitVars
            End If
        End If
        Me.tableTOTALPENDENCIASCARGA = CType(MyBase.Tables("TOTALPENDENCIASCARGA"),TOTALPENDENCIASCARGADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTOTALPENDENCIASCARGA) Is Nothing) Then
                Me.tableTOTALPENDENCIASCARGA.InitVars
            End If
        End If
        Me.tableTOTALPENDENCIASDESCARGA = CType(MyBase.Tables("TOTALPENDENCIASDESCARGA"),TOTALPENDENCIASDESCARGADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTOTALPENDENCIASDESCARGA) Is Nothing) Then
                Me.tableTOTALPENDENCIASDESCARGA.InitVars
            End If
        End If
        Me.tableTOTALRELACIONAMENTOS = CType(MyBase.Tables("TOTALRELACIONAMENTOS"),TOTALRELACIONAMENTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTOTALRELACIONAMENTOS) Is Nothing) Then
                Me.tableTOTALRELACIONAMENTOS.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CargaDescDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CargaDescDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCARGAS = New CARGASDataTable()
        MyBase.Tables.Add(Me.tableCARGAS)
        Me.tableDESCARGAS = New DESCARGASDataTable()
        MyBase.Tables.Add(Me.tableDESCARGAS)
        Me.tablePendenciasCarga = New PendenciasCargaDataTable()
        MyBase.Tables.Add(Me.tablePendenciasCarga)
        Me.tablePendenciasDescarga = New PendenciasDescargaDataTable()
        MyBase.Tables.Add(Me.tablePendenciasDescarga)
        Me.tablePLACAS = New PLACASDataTable()
        MyBase.Tables.Add(Me.tablePLACAS)
        Me.tablePLACAS_PENDENCIAS = New PLACAS_PENDENCIASDataTable()
        MyBase.Tables.Add(Me.tablePLACAS_PENDENCIAS)
        Me.tableDETALHAMENTOCARGA = New DETALHAMENTOCARGADataTable()
        MyBase.Tables.Add(Me.tableDETALHAMENTOCARGA)
        Me.tableDETALHAMENTODESCARGA = New DETALHAMENTODESCARGADataTable()
        MyBase.Tables.Add(Me.tableDETALHAMENTODESCARGA)
        Me.tableDESCARGASSEMJAZIDA = New DESCARGASSEMJAZIDADataTable()
        MyBase.Tables.Add(Me.tableDESCARGASSEMJAZIDA)
        Me.tableCAMADA = New CAMADADataTable()
        MyBase.Tables.Add(Me.tableCAMADA)
        Me.tableJAZ_OBRA = New JAZ_OBRADataTable()
        MyBase.Tables.Add(Me.tableJAZ_OBRA)
        Me.tableJAZIDA = New JAZIDADataTable()
        MyBase.Tables.Add(Me.tableJAZIDA)
        Me.tableMATERIAL = New MATERIALDataTable()
        MyBase.Tables.Add(Me.tableMATERIAL)
        Me.tableMOTORISTA = New MOTORISTADataTable()
        MyBase.Tables.Add(Me.tableMOTORISTA)
        Me.tableOBRA = New OBRADataTable()
        MyBase.Tables.Add(Me.tableOBRA)
        Me.tableRUA = New RUADataTable()
        MyBase.Tables.Add(Me.tableRUA)
        Me.tableUSUARIO = New USUARIODataTable()
        MyBase.Tables.Add(Me.tableUSUARIO)
        Me.tableVEICULO = New VEICULODataTable()
        MyBase.Tables.Add(Me.tableVEICULO)
        Me.tableRELDESCARGASPENDENTES = New RELDESCARGASPENDENTESDataTable()
        MyBase.Tables.Add(Me.tableRELDESCARGASPENDENTES)
        Me.tableRELOBRASPENDENTES = New RELOBRASPENDENTESDataTable()
        MyBase.Tables.Add(Me.tableRELOBRASPENDENTES)
        Me.tableUsuarios = New UsuariosDataTable()
        MyBase.Tables.Add(Me.tableUsuarios)
        Me.tableCAM_MAT = New CAM_MATDataTable()
        MyBase.Tables.Add(Me.tableCAM_MAT)
        Me.tableCAM_MAT_Temp = New CAM_MAT_TempDataTable()
        MyBase.Tables.Add(Me.tableCAM_MAT_Temp)
        Me.tableCAM_ORD = New CAM_ORDDataTable()
        MyBase.Tables.Add(Me.tableCAM_ORD)
        Me.tableCAM_ORD_Temp = New CAM_ORD_TempDataTable()
        MyBase.Tables.Add(Me.tableCAM_ORD_Temp)
        Me.tableCAMADA_Temp = New CAMADA_TempDataTable()
        MyBase.Tables.Add(Me.tableCAMADA_Temp)
        Me.tableCARGA_DESCARGA = New CARGA_DESCARGADataTable()
        MyBase.Tables.Add(Me.tableCARGA_DESCARGA)
        Me.tableCREDITO = New CREDITODataTable()
        MyBase.Tables.Add(Me.tableCREDITO)
        Me.tableCREDITO_Vazio = New CREDITO_VazioDataTable()
        MyBase.Tables.Add(Me.tableCREDITO_Vazio)
        Me.tableDATAS = New DATASDataTable()
        MyBase.Tables.Add(Me.tableDATAS)
        Me.tableEnderecos = New EnderecosDataTable()
        MyBase.Tables.Add(Me.tableEnderecos)
        Me.tableESTACA = New ESTACADataTable()
        MyBase.Tables.Add(Me.tableESTACA)
        Me.tableESTACA_Temp = New ESTACA_TempDataTable()
        MyBase.Tables.Add(Me.tableESTACA_Temp)
        Me.tableHABILITA = New HABILITADataTable()
        MyBase.Tables.Add(Me.tableHABILITA)
        Me.tableJAZ_OBRA_Temp = New JAZ_OBRA_TempDataTable()
        MyBase.Tables.Add(Me.tableJAZ_OBRA_Temp)
        Me.tableJAZIDA_Temp = New JAZIDA_TempDataTable()
        MyBase.Tables.Add(Me.tableJAZIDA_Temp)
        Me.tableMATERIAL_Temp = New MATERIAL_TempDataTable()
        MyBase.Tables.Add(Me.tableMATERIAL_Temp)
        Me.tableMOTORISTA_Temp = New MOTORISTA_TempDataTable()
        MyBase.Tables.Add(Me.tableMOTORISTA_Temp)
        Me.tableOBRA_Temp = New OBRA_TempDataTable()
        MyBase.Tables.Add(Me.tableOBRA_Temp)
        Me.tablePONTO = New PONTODataTable()
        MyBase.Tables.Add(Me.tablePONTO)
        Me.tablePONTO_TEMP = New PONTO_TEMPDataTable()
        MyBase.Tables.Add(Me.tablePONTO_TEMP)
        Me.tablePONTO_Vazio = New PONTO_VazioDataTable()
        MyBase.Tables.Add(Me.tablePONTO_Vazio)
        Me.tableRES_CARGA = New RES_CARGADataTable()
        MyBase.Tables.Add(Me.tableRES_CARGA)
        Me.tableRES_CARGA_TEMP = New RES_CARGA_TEMPDataTable()
        MyBase.Tables.Add(Me.tableRES_CARGA_TEMP)
        Me.tableRES_CARGA_Vazio = New RES_CARGA_VazioDataTable()
        MyBase.Tables.Add(Me.tableRES_CARGA_Vazio)
        Me.tableRES_DESCARGA = New RES_DESCARGADataTable()
        MyBase.Tables.Add(Me.tableRES_DESCARGA)
        Me.tableRES_DESCARGA_TEMP = New RES_DESCARGA_TEMPDataTable()
        MyBase.Tables.Add(Me.tableRES_DESCARGA_TEMP)
        Me.tableRES_DESCARGA_Vazio = New RES_DESCARGA_VazioDataTable()
        MyBase.Tables.Add(Me.tableRES_DESCARGA_Vazio)
        Me.tableRES_SAIDA = New RES_SAIDADataTable()
        MyBase.Tables.Add(Me.tableRES_SAIDA)
        Me.tableRES_TEMP = New RES_TEMPDataTable()
        MyBase.Tables.Add(Me.tableRES_TEMP)
        Me.tableRES_TEMP_Vazio = New RES_TEMP_VazioDataTable()
        MyBase.Tables.Add(Me.tableRES_TEMP_Vazio)
        Me.tableRUA_Temp = New RUA_TempDataTable()
        MyBase.Tables.Add(Me.tableRUA_Temp)
        Me.tableSerial = New SerialDataTable()
        MyBase.Tables.Add(Me.tableSerial)
        Me.tableTabelasPalmPC = New TabelasPalmPCDataTable()
        MyBase.Tables.Add(Me.tableTabelasPalmPC)
        Me.tableTabelasPCPalm = New TabelasPCPalmDataTable()
        MyBase.Tables.Add(Me.tableTabelasPCPalm)
        Me.tableUSUARIO_Temp = New USUARIO_TempDataTable()
        MyBase.Tables.Add(Me.tableUSUARIO_Temp)
        Me.tableVEICULO_Temp = New VEICULO_TempDataTable()
        MyBase.Tables.Add(Me.tableVEICULO_Temp)
        Me.tableCargaEDescarga = New CargaEDescargaDataTable()
        MyBase.Tables.Add(Me.tableCargaEDescarga)
        Me.tableConsDescargasSemCarga = New ConsDescargasSemCargaDataTable()
        MyBase.Tables.Add(Me.tableConsDescargasSemCarga)
        Me.tableConsObservacoes = New ConsObservacoesDataTable()
        MyBase.Tables.Add(Me.tableConsObservacoes)
        Me.tableDESCARGASEMCARGA = New DESCARGASEMCARGADataTable()
        MyBase.Tables.Add(Me.tableDESCARGASEMCARGA)
        Me.tableIDDESCARGASSEMJAZIDA = New IDDESCARGASSEMJAZIDADataTable()
        MyBase.Tables.Add(Me.tableIDDESCARGASSEMJAZIDA)
        Me.tableOBRASPENDENTES = New OBRASPENDENTESDataTable()
        MyBase.Tables.Add(Me.tableOBRASPENDENTES)
        Me.tableTOTALPENDENCIASCARGA = New TOTALPENDENCIASCARGADataTable()
        MyBase.Tables.Add(Me.tableTOTALPENDENCIASCARGA)
        Me.tableTOTALPENDENCIASDESCARGA = New TOTALPENDENCIASDESCARGADataTable()
        MyBase.Tables.Add(Me.tableTOTALPENDENCIASDESCARGA)
        Me.tableTOTALRELACIONAMENTOS = New TOTALRELACIONAMENTOSDataTable()
        MyBase.Tables.Add(Me.tableTOTALRELACIONAMENTOS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCARGAS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDESCARGAS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePendenciasCarga() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePendenciasDescarga() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePLACAS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePLACAS_PENDENCIAS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDETALHAMENTOCARGA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDETALHAMENTODESCARGA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDESCARGASSEMJAZIDA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCAMADA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJAZ_OBRA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJAZIDA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMATERIAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMOTORISTA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOBRA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRUA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUSUARIO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVEICULO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRELDESCARGASPENDENTES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRELOBRASPENDENTES() As Boolean
        Return false
    End Function
    
End Class
