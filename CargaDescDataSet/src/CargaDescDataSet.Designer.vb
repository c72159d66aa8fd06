'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CargaDescDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCARGAS As CARGASDataTable
    
    Private tableDESCARGAS As DESCARGASDataTable
    
    Private tablePendenciasCarga As PendenciasCargaDataTable
    
    Private tablePendenciasDescarga As PendenciasDescargaDataTable
    
    Private tablePLACAS As PLACASDataTable
    
    Private tablePLACAS_PENDENCIAS As PLACAS_PENDENCIASDataTable
    
    Private tableDETALHAMENTOCARGA As DETALHAMENTOCARGADataTable
    
    Private tableDETALHAMENTODESCARGA As DETALHAMENTODESCARGADataTable
    
    Private tableDESCARGASSEMJAZIDA As DESCARGASSEMJAZIDADataTable
    
    Private tableCAMADA As CAMADADataTable
    
    Private tableJAZ_OBRA As JAZ_OBRADataTable
    
    Private tableJAZIDA As JAZIDADataTable
    
    Private tableMATERIAL As MATERIALDataTable
    
    Private tableMOTORISTA As MOTORISTADataTable
    
    Private tableOBRA As OBRADataTable
    
    Private tableRUA As RUADataTable
    
    Private tableUSUARIO As USUARIODataTable
    
    Private tableVEICULO As VEICULODataTable
    
    Private tableRELDESCARGASPENDENTES As RELDESCARGASPENDENTESDataTable
    
    Private tableRELOBRASPENDENTES As RELOBRASPENDENTESDataTable
    
    Private tableUsuarios As UsuariosDataTable
    
    Private tableCAM_MAT As CAM_MATDataTable
    
    Private tableCAM_MAT_Temp As CAM_MAT_TempDataTable
    
    Private tableCAM_ORD As CAM_ORDDataTable
    
    Private tableCAM_ORD_Temp As CAM_ORD_TempDataTable
    
    Private tableCAMADA_Temp As CAMADA_TempDataTable
    
    Private tableCARGA_DESCARGA As CARGA_DESCARGADataTable
    
    Private tableCREDITO As CREDITODataTable
    
    Private tableCREDITO_Vazio As CREDITO_VazioDataTable
    
    Private tableDATAS As DATASDataTable
    
    Private tableEnderecos As EnderecosDataTable
    
    Private tableESTACA As ESTACADataTable
    
    Private tableESTACA_Temp As ESTACA_TempDataTable
    
    Private tableHABILITA As HABILITADataTable
    
    Private tableJAZ_OBRA_Temp As JAZ_OBRA_TempDataTable
    
    Private tableJAZIDA_Temp As JAZIDA_TempDataTable
    
    Private tableMATERIAL_Temp As MATERIAL_TempDataTable
    
    Private tableMOTORISTA_Temp As MOTORISTA_TempDataTable
    
    Private tableOBRA_Temp As OBRA_TempDataTable
    
    Private tablePONTO As PONTODataTable
    
    Private tablePONTO_TEMP As PONTO_TEMPDataTable
    
    Private tablePONTO_Vazio As PONTO_VazioDataTable
    
    Private tableRES_CARGA As RES_CARGADataTable
    
    Private tableRES_CARGA_TEMP As RES_CARGA_TEMPDataTable
    
    Private tableRES_CARGA_Vazio As RES_CARGA_VazioDataTable
    
    Private tableRES_DESCARGA As RES_DESCARGADataTable
    
    Private tableRES_DESCARGA_TEMP As RES_DESCARGA_TEMPDataTable
    
    Private tableRES_DESCARGA_Vazio As RES_DESCARGA_VazioDataTable
    
    Private tableRES_SAIDA As RES_SAIDADataTable
    
    Private tableRES_TEMP As RES_TEMPDataTable
    
    Private tableRES_TEMP_Vazio As RES_TEMP_VazioDataTable
    
    Private tableRUA_Temp As RUA_TempDataTable
    
    Private tableSerial As SerialDataTable
    
    Private tableTabelasPalmPC As TabelasPalmPCDataTable
    
    Private tableTabelasPCPalm As TabelasPCPalmDataTable
    
    Private tableUSUARIO_Temp As USUARIO_TempDataTable
    
    Private tableVEICULO_Temp As VEICULO_TempDataTable
    
    Private tableCargaEDescarga As CargaEDescargaDataTable
    
    Private tableConsDescargasSemCarga As ConsDescargasSemCargaDataTable
    
    Private tableConsObservacoes As ConsObservacoesDataTable
    
    Private tableDESCARGASEMCARGA As DESCARGASEMCARGADataTable
    
    Private tableIDDESCARGASSEMJAZIDA As IDDESCARGASSEMJAZIDADataTable
    
    Private tableOBRASPENDENTES As OBRASPENDENTESDataTable
    
    Private tableTOTALPENDENCIASCARGA As TOTALPENDENCIASCARGADataTable
    
    Private tableTOTALPENDENCIASDESCARGA As TOTALPENDENCIASDESCARGADataTable
    
    Private tableTOTALRELACIONAMENTOS As TOTALRELACIONAMENTOSDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("CARGAS")) Is Nothing) Then
                MyBase.Tables.Add(New CARGASDataTable(ds.Tables("CARGAS")))
            End If
            If (Not (ds.Tables("DESCARGAS")) Is Nothing) Then
                MyBase.Tables.Add(New DESCARGASDataTable(ds.Tables("DESCARGAS")))
            End If
            If (Not (ds.Tables("PendenciasCarga")) Is Nothing) Then
                MyBase.Tables.Add(New PendenciasCargaDataTable(ds.Tables("PendenciasCarga")))
            End If
            If (Not (ds.Tables("PendenciasDescarga")) Is Nothing) Then
                MyBase.Tables.Add(New PendenciasDescargaDataTable(ds.Tables("PendenciasDescarga")))
            End If
            If (Not (ds.Tables("PLACAS")) Is Nothing) Then
                MyBase.Tables.Add(New PLACASDataTable(ds.Tables("PLACAS")))
            End If
            If (Not (ds.Tables("PLACAS_PENDENCIAS")) Is Nothing) Then
                MyBase.Tables.Add(New PLACAS_PENDENCIASDataTable(ds.Tables("PLACAS_PENDENCIAS")))
            End If
            If (Not (ds.Tables("DETALHAMENTOCARGA")) Is Nothing) Then
                MyBase.Tables.Add(New DETALHAMENTOCARGADataTable(ds.Tables("DETALHAMENTOCARGA")))
            End If
            If (Not (ds.Tables("DETALHAMENTODESCARGA")) Is Nothing) Then
                MyBase.Tables.Add(New DETALHAMENTODESCARGADataTable(ds.Tables("DETALHAMENTODESCARGA")))
            End If
            If (Not (ds.Tables("DESCARGASSEMJAZIDA")) Is Nothing) Then
                MyBase.Tables.Add(New DESCARGASSEMJAZIDADataTable(ds.Tables("DESCARGASSEMJAZIDA")))
            End If
            If (Not (ds.Tables("CAMADA")) Is Nothing) Then
                MyBase.Tables.Add(New CAMADADataTable(ds.Tables("CAMADA")))
            End If
            If (Not (ds.Tables("JAZ_OBRA")) Is Nothing) Then
                MyBase.Tables.Add(New JAZ_OBRADataTable(ds.Tables("JAZ_OBRA")))
            End If
            If (Not (ds.Tables("JAZIDA")) Is Nothing) Then
                MyBase.Tables.Add(New JAZIDADataTable(ds.Tables("JAZIDA")))
            End If
            If (Not (ds.Tables("MATERIAL")) Is Nothing) Then
                MyBase.Tables.Add(New MATERIALDataTable(ds.Tables("MATERIAL")))
            End If
            If (Not (ds.Tables("MOTORISTA")) Is Nothing) Then
                MyBase.Tables.Add(New MOTORISTADataTable(ds.Tables("MOTORISTA")))
            End If
            If (Not (ds.Tables("OBRA")) Is Nothing) Then
                MyBase.Tables.Add(New OBRADataTable(ds.Tables("OBRA")))
            End If
            If (Not (ds.Tables("RUA")) Is Nothing) Then
                MyBase.Tables.Add(New RUADataTable(ds.Tables("RUA")))
            End If
            If (Not (ds.Tables("USUARIO")) Is Nothing) Then
                MyBase.Tables.Add(New USUARIODataTable(ds.Tables("USUARIO")))
            End If
            If (Not (ds.Tables("VEICULO")) Is Nothing) Then
                MyBase.Tables.Add(New VEICULODataTable(ds.Tables("VEICULO")))
            End If
            If (Not (ds.Tables("RELDESCARGASPENDENTES")) Is Nothing) Then
                MyBase.Tables.Add(New RELDESCARGASPENDENTESDataTable(ds.Tables("RELDESCARGASPENDENTES")))
            End If
            If (Not (ds.Tables("RELOBRASPENDENTES")) Is Nothing) Then
                MyBase.Tables.Add(New RELOBRASPENDENTESDataTable(ds.Tables("RELOBRASPENDENTES")))
            End If
            If (Not (ds.Tables("Usuarios")) Is Nothing) Then
                MyBase.Tables.Add(New UsuariosDataTable(ds.Tables("Usuarios")))
            End If
            If (Not (ds.Tables("CAM_MAT")) Is Nothing) Then
                MyBase.Tables.Add(New CAM_MATDataTable(ds.Tables("CAM_MAT")))
            End If
            If (Not (ds.Tables("CAM_MAT_Temp")) Is Nothing) Then
                MyBase.Tables.Add(New CAM_MAT_TempDataTable(ds.Tables("CAM_MAT_Temp")))
            End If
            If (Not (ds.Tables("CAM_ORD")) Is Nothing) Then
                MyBase.Tables.Add(New CAM_ORDDataTable(ds.Tables("CAM_ORD")))
            End If
            If (Not (ds.Tables("CAM_ORD_Temp")) Is Nothing) Then
                MyBase.Tables.Add(New CAM_ORD_TempDataTable(ds.Tables("CAM_ORD_Temp")))
            End If
            If (Not (ds.Tables("CAMADA_Temp")) Is Nothing) Then
                MyBase.Tables.Add(New CAMADA_TempDataTable(ds.Tables("CAMADA_Temp")))
            End If
            If (Not (ds.Tables("CARGA_DESCARGA")) Is Nothing) Then
                MyBase.Tables.Add(New CARGA_DESCARGADataTable(ds.Tables("CARGA_DESCARGA")))
            End If
            If (Not (ds.Tables("CREDITO")) Is Nothing) Then
                MyBase.Tables.Add(New CREDITODataTable(ds.Tables("CREDITO")))
            End If
            If (Not (ds.Tables("CREDITO_Vazio")) Is Nothing) Then
                MyBase.Tables.Add(New CREDITO_VazioDataTable(ds.Tables("CREDITO_Vazio")))
            End If
            If (Not (ds.Tables("DATAS")) Is Nothing) Then
                MyBase.Tables.Add(New DATASDataTable(ds.Tables("DATAS")))
            End If
            If (Not (ds.Tables("Enderecos")) Is Nothing) Then
                MyBase.Tables.Add(New EnderecosDataTable(ds.Tables("Enderecos")))
            End If
            If (Not (ds.Tables("ESTACA")) Is Nothing) Then
                MyBase.Tables.Add(New ESTACADataTable(ds.Tables("ESTACA")))
            End If
            If (Not (ds.Tables("ESTACA_Temp")) Is Nothing) Then
                MyBase.Tables.Add(New ESTACA_TempDataTable(ds.Tables("ESTACA_Temp")))
            End If
            If (Not (ds.Tables("HABILITA")) Is Nothing) Then
                MyBase.Tables.Add(New HABILITADataTable(ds.Tables("HABILITA")))
            End If
            If (Not (ds.Tables("JAZ_OBRA_Temp")) Is Nothing) Then
                MyBase.Tables.Add(New JAZ_OBRA_TempDataTable(ds.Tables("JAZ_OBRA_Temp")))
            End If
            If (Not (ds.Tables("JAZIDA_Temp")) Is Nothing) Then
                MyBase.Tables.Add(New JAZIDA_TempDataTable(ds.Tables("JAZIDA_Temp")))
            End If
            If (Not (ds.Tables("MATERIAL_Temp")) Is Nothing) Then
                MyBase.Tables.Add(New MATERIAL_TempDataTable(ds.Tables("MATERIAL_Temp")))
            End If
            If (Not (ds.Tables("MOTORISTA_Temp")) Is Nothing) Then
                MyBase.Tables.Add(New MOTORISTA_TempDataTable(ds.Tables("MOTORISTA_Temp")))
            End If
            If (Not (ds.Tables("OBRA_Temp")) Is Nothing) Then
                MyBase.Tables.Add(New OBRA_TempDataTable(ds.Tables("OBRA_Temp")))
            End If
            If (Not (ds.Tables("PONTO")) Is Nothing) Then
                MyBase.Tables.Add(New PONTODataTable(ds.Tables("PONTO")))
            End If
            If (Not (ds.Tables("PONTO_TEMP")) Is Nothing) Then
                MyBase.Tables.Add(New PONTO_TEMPDataTable(ds.Tables("PONTO_TEMP")))
            End If
            If (Not (ds.Tables("PONTO_Vazio")) Is Nothing) Then
                MyBase.Tables.Add(New PONTO_VazioDataTable(ds.Tables("PONTO_Vazio")))
            End If
            If (Not (ds.Tables("RES_CARGA")) Is Nothing) Then
                MyBase.Tables.Add(New RES_CARGADataTable(ds.Tables("RES_CARGA")))
            End If
            If (Not (ds.Tables("RES_CARGA_TEMP")) Is Nothing) Then
                MyBase.Tables.Add(New RES_CARGA_TEMPDataTable(ds.Tables("RES_CARGA_TEMP")))
            End If
            If (Not (ds.Tables("RES_CARGA_Vazio")) Is Nothing) Then
                MyBase.Tables.Add(New RES_CARGA_VazioDataTable(ds.Tables("RES_CARGA_Vazio")))
            End If
            If (Not (ds.Tables("RES_DESCARGA")) Is Nothing) Then
                MyBase.Tables.Add(New RES_DESCARGADataTable(ds.Tables("RES_DESCARGA")))
            End If
            If (Not (ds.Tables("RES_DESCARGA_TEMP")) Is Nothing) Then
                MyBase.Tables.Add(New RES_DESCARGA_TEMPDataTable(ds.Tables("RES_DESCARGA_TEMP")))
            End If
            If (Not (ds.Tables("RES_DESCARGA_Vazio")) Is Nothing) Then
                MyBase.Tables.Add(New RES_DESCARGA_VazioDataTable(ds.Tables("RES_DESCARGA_Vazio")))
            End If
            If (Not (ds.Tables("RES_SAIDA")) Is Nothing) Then
                MyBase.Tables.Add(New RES_SAIDADataTable(ds.Tables("RES_SAIDA")))
            End If
            If (Not (ds.Tables("RES_TEMP")) Is Nothing) Then
                MyBase.Tables.Add(New RES_TEMPDataTable(ds.Tables("RES_TEMP")))
            End If
            If (Not (ds.Tables("RES_TEMP_Vazio")) Is Nothing) Then
                MyBase.Tables.Add(New RES_TEMP_VazioDataTable(ds.Tables("RES_TEMP_Vazio")))
            End If
            If (Not (ds.Tables("RUA_Temp")) Is Nothing) Then
                MyBase.Tables.Add(New RUA_TempDataTable(ds.Tables("RUA_Temp")))
            End If
            If (Not (ds.Tables("Serial")) Is Nothing) Then
                MyBase.Tables.Add(New SerialDataTable(ds.Tables("Serial")))
            End If
            If (Not (ds.Tables("TabelasPalmPC")) Is Nothing) Then
                MyBase.Tables.Add(New TabelasPalmPCDataTable(ds.Tables("TabelasPalmPC")))
            End If
            If (Not (ds.Tables("TabelasPCPalm")) Is Nothing) Then
                MyBase.Tables.Add(New TabelasPCPalmDataTable(ds.Tables("TabelasPCPalm")))
            End If
            If (Not (ds.Tables("USUARIO_Temp")) Is Nothing) Then
                MyBase.Tables.Add(New USUARIO_TempDataTable(ds.Tables("USUARIO_Temp")))
            End If
            If (Not (ds.Tables("VEICULO_Temp")) Is Nothing) Then
                MyBase.Tables.Add(New VEICULO_TempDataTable(ds.Tables("VEICULO_Temp")))
            End If
            If (Not (ds.Tables("CargaEDescarga")) Is Nothing) Then
                MyBase.Tables.Add(New CargaEDescargaDataTable(ds.Tables("CargaEDescarga")))
            End If
            If (Not (ds.Tables("ConsDescargasSemCarga")) Is Nothing) Then
                MyBase.Tables.Add(New ConsDescargasSemCargaDataTable(ds.Tables("ConsDescargasSemCarga")))
            End If
            If (Not (ds.Tables("ConsObservacoes")) Is Nothing) Then
                MyBase.Tables.Add(New ConsObservacoesDataTable(ds.Tables("ConsObservacoes")))
            End If
            If (Not (ds.Tables("DESCARGASEMCARGA")) Is Nothing) Then
                MyBase.Tables.Add(New DESCARGASEMCARGADataTable(ds.Tables("DESCARGASEMCARGA")))
            End If
            If (Not (ds.Tables("IDDESCARGASSEMJAZIDA")) Is Nothing) Then
                MyBase.Tables.Add(New IDDESCARGASSEMJAZIDADataTable(ds.Tables("IDDESCARGASSEMJAZIDA")))
            End If
            If (Not (ds.Tables("OBRASPENDENTES")) Is Nothing) Then
                MyBase.Tables.Add(New OBRASPENDENTESDataTable(ds.Tables("OBRASPENDENTES")))
            End If
            If (Not (ds.Tables("TOTALPENDENCIASCARGA")) Is Nothing) Then
                MyBase.Tables.Add(New TOTALPENDENCIASCARGADataTable(ds.Tables("TOTALPENDENCIASCARGA")))
            End If
            If (Not (ds.Tables("TOTALPENDENCIASDESCARGA")) Is Nothing) Then
                MyBase.Tables.Add(New TOTALPENDENCIASDESCARGADataTable(ds.Tables("TOTALPENDENCIASDESCARGA")))
            End If
            If (Not (ds.Tables("TOTALRELACIONAMENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New TOTALRELACIONAMENTOSDataTable(ds.Tables("TOTALRELACIONAMENTOS")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CARGAS() As CARGASDataTable
        Get
            Return Me.tableCARGAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DESCARGAS() As DESCARGASDataTable
        Get
            Return Me.tableDESCARGAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PendenciasCarga() As PendenciasCargaDataTable
        Get
            Return Me.tablePendenciasCarga
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PendenciasDescarga() As PendenciasDescargaDataTable
        Get
            Return Me.tablePendenciasDescarga
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PLACAS() As PLACASDataTable
        Get
            Return Me.tablePLACAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PLACAS_PENDENCIAS() As PLACAS_PENDENCIASDataTable
        Get
            Return Me.tablePLACAS_PENDENCIAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DETALHAMENTOCARGA() As DETALHAMENTOCARGADataTable
        Get
            Return Me.tableDETALHAMENTOCARGA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DETALHAMENTODESCARGA() As DETALHAMENTODESCARGADataTable
        Get
            Return Me.tableDETALHAMENTODESCARGA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DESCARGASSEMJAZIDA() As DESCARGASSEMJAZIDADataTable
        Get
            Return Me.tableDESCARGASSEMJAZIDA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CAMADA() As CAMADADataTable
        Get
            Return Me.tableCAMADA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JAZ_OBRA() As JAZ_OBRADataTable
        Get
            Return Me.tableJAZ_OBRA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JAZIDA() As JAZIDADataTable
        Get
            Return Me.tableJAZIDA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MATERIAL() As MATERIALDataTable
        Get
            Return Me.tableMATERIAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MOTORISTA() As MOTORISTADataTable
        Get
            Return Me.tableMOTORISTA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OBRA() As OBRADataTable
        Get
            Return Me.tableOBRA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RUA() As RUADataTable
        Get
            Return Me.tableRUA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property USUARIO() As USUARIODataTable
        Get
            Return Me.tableUSUARIO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VEICULO() As VEICULODataTable
        Get
            Return Me.tableVEICULO
        End Get
    End Property
    
End Class
