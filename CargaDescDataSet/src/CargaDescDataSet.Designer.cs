using System;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.Xml.Serialization;
using System.Runtime.Serialization;

namespace CargaDescarga
{

    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    [global::System.Serializable()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")]
    [global::System.Xml.Serialization.XmlRootAttribute("CargaDescDataSet")]
    [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
    public partial class CargaDescDataSet : global::System.Data.DataSet
    {
        
        private CAM_MATDataTable tableCAM_MAT;
        
        private CAM_MAT_TempDataTable tableCAM_MAT_Temp;
        
        private CAM_ORDDataTable tableCAM_ORD;
        
        private CAM_ORD_TempDataTable tableCAM_ORD_Temp;
        
        private CAMADADataTable tableCAMADA;
        
        private CAMADA_TempDataTable tableCAMADA_Temp;
        
        private CARGA_DESCARGADataTable tableCARGA_DESCARGA;
        
        private CREDITODataTable tableCREDITO;
        
        private CREDITO_VazioDataTable tableCREDITO_Vazio;
        
        private DATASDataTable tableDATAS;
        
        private EnderecosDataTable tableEnderecos;
        
        private ESTACADataTable tableESTACA;
        
        private ESTACA_TempDataTable tableESTACA_Temp;
        
        private HABILITADataTable tableHABILITA;
        
        private JAZ_OBRADataTable tableJAZ_OBRA;
        
        private JAZ_OBRA_TempDataTable tableJAZ_OBRA_Temp;
        
        private JAZIDADataTable tableJAZIDA;
        
        private JAZIDA_TempDataTable tableJAZIDA_Temp;
        
        private MATERIALDataTable tableMATERIAL;
        
        private MATERIAL_TempDataTable tableMATERIAL_Temp;
        
        private MOTORISTADataTable tableMOTORISTA;
        
        private MOTORISTA_TempDataTable tableMOTORISTA_Temp;
        
        private OBRADataTable tableOBRA;
        
        private OBRA_TempDataTable tableOBRA_Temp;
        
        private PONTODataTable tablePONTO;
        
        private PONTO_TEMPDataTable tablePONTO_TEMP;
        
        private PONTO_VazioDataTable tablePONTO_Vazio;
        
        private RES_CARGADataTable tableRES_CARGA;
        
        private RES_CARGA_TEMPDataTable tableRES_CARGA_TEMP;
        
        private RES_CARGA_VazioDataTable tableRES_CARGA_Vazio;
        
        private RES_DESCARGADataTable tableRES_DESCARGA;
        
        private RES_DESCARGA_TEMPDataTable tableRES_DESCARGA_TEMP;
        
        private RES_DESCARGA_VazioDataTable tableRES_DESCARGA_Vazio;
        
        private RES_SAIDADataTable tableRES_SAIDA;
        
        private RES_TEMPDataTable tableRES_TEMP;
        
        private RES_TEMP_VazioDataTable tableRES_TEMP_Vazio;
        
        private RUADataTable tableRUA;

        private RUA_TempDataTable tableRUA_Temp;

        private SerialDataTable tableSerial;
        
        private TabelasPalmPCDataTable tableTabelasPalmPC;
        
        private TabelasPCPalmDataTable tableTabelasPCPalm;
        
        private USUARIODataTable tableUSUARIO;
        
        private USUARIO_TempDataTable tableUSUARIO_Temp;
        
        private UsuariosDataTable tableUsuarios;
        
        private VEICULODataTable tableVEICULO;
        
        private VEICULO_TempDataTable tableVEICULO_Temp;
        
        private CargaEDescargaDataTable tableCargaEDescarga;
        
        private CARGASDataTable tableCARGAS;
        
        private ConsDescargasSemCargaDataTable tableConsDescargasSemCarga;
        
        private ConsObservacoesDataTable tableConsObservacoes;
        
        private DESCARGASDataTable tableDESCARGAS;
        
        private DESCARGASEMCARGADataTable tableDESCARGASEMCARGA;
        
        private DESCARGASSEMJAZIDADataTable tableDESCARGASSEMJAZIDA;
        
        private DETALHAMENTOCARGADataTable tableDETALHAMENTOCARGA;
        
        private DETALHAMENTODESCARGADataTable tableDETALHAMENTODESCARGA;
        
        private IDDESCARGASSEMJAZIDADataTable tableIDDESCARGASSEMJAZIDA;
        
        private OBRASPENDENTESDataTable tableOBRASPENDENTES;
        
        private PendenciasCargaDataTable tablePendenciasCarga;
        
        private PendenciasDescargaDataTable tablePendenciasDescarga;
        
        private PLACASDataTable tablePLACAS;
        
        private PLACAS_PENDENCIASDataTable tablePLACAS_PENDENCIAS;
        
        private RELDESCARGASPENDENTESDataTable tableRELDESCARGASPENDENTES;
        
        private RELOBRASPENDENTESDataTable tableRELOBRASPENDENTES;
        
        private TOTALPENDENCIASCARGADataTable tableTOTALPENDENCIASCARGA;
        
        private TOTALPENDENCIASDESCARGADataTable tableTOTALPENDENCIASDESCARGA;
        
        private TOTALRELACIONAMENTOSDataTable tableTOTALRELACIONAMENTOS;
        
        private global::System.Data.SchemaSerializationMode _schemaSerializationMode;

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public CargaDescDataSet()
        {
            this._schemaSerializationMode = global::System.Data.SchemaSerializationMode.IncludeSchema;
            this.BeginInit();
            this.InitClass();
            global::System.ComponentModel.CollectionChangeEventHandler schemaChangedHandler1 = new global::System.ComponentModel.CollectionChangeEventHandler(this.SchemaChanged);
            this.Tables.CollectionChanged += schemaChangedHandler1;
            this.Relations.CollectionChanged += schemaChangedHandler1;
            this.EndInit();
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected CargaDescDataSet(global::System.Runtime.Serialization.SerializationInfo info, global::System.Runtime.Serialization.StreamingContext context) : 
                base(info, context, false)
        {
            this._schemaSerializationMode = global::System.Data.SchemaSerializationMode.IncludeSchema;
            if ((this.IsBinarySerialized(info, context) == true))
            {
                this.InitVars(false);
                global::System.ComponentModel.CollectionChangeEventHandler schemaChangedHandler1 = new global::System.ComponentModel.CollectionChangeEventHandler(this.SchemaChanged);
                this.Tables.CollectionChanged += schemaChangedHandler1;
                this.Relations.CollectionChanged += schemaChangedHandler1;
                return;
            }
            string strSchema = ((string)(info.GetValue("XmlSchema", typeof(string))));
            if ((this.DetermineSchemaSerializationMode(info, context) == global::System.Data.SchemaSerializationMode.IncludeSchema))
            {
                global::System.Data.DataSet ds = new global::System.Data.DataSet();
                global::System.Xml.XmlTextReader dsSchemaReader = new global::System.Xml.XmlTextReader(new global::System.IO.StringReader(strSchema));
                dsSchemaReader.XmlResolver = null;
                ds.ReadXmlSchema(dsSchemaReader);
                if ((ds.Tables["CAM_MAT"] != null))
                {
                    base.Tables.Add(new CAM_MATDataTable(ds.Tables["CAM_MAT"]));
                }
                if ((ds.Tables["CAM_MAT_Temp"] != null))
                {
                    base.Tables.Add(new CAM_MAT_TempDataTable(ds.Tables["CAM_MAT_Temp"]));
                }
                if ((ds.Tables["CAM_ORD"] != null))
                {
                    base.Tables.Add(new CAM_ORDDataTable(ds.Tables["CAM_ORD"]));
                }
                if ((ds.Tables["CAM_ORD_Temp"] != null))
                {
                    base.Tables.Add(new CAM_ORD_TempDataTable(ds.Tables["CAM_ORD_Temp"]));
                }
                if ((ds.Tables["CAMADA"] != null))
                {
                    base.Tables.Add(new CAMADADataTable(ds.Tables["CAMADA"]));
                }
                if ((ds.Tables["CAMADA_Temp"] != null))
                {
                    base.Tables.Add(new CAMADA_TempDataTable(ds.Tables["CAMADA_Temp"]));
                }
                if ((ds.Tables["CARGA_DESCARGA"] != null))
                {
                    base.Tables.Add(new CARGA_DESCARGADataTable(ds.Tables["CARGA_DESCARGA"]));
                }
                if ((ds.Tables["CREDITO"] != null))
                {
                    base.Tables.Add(new CREDITODataTable(ds.Tables["CREDITO"]));
                }
                if ((ds.Tables["CREDITO_Vazio"] != null))
                {
                    base.Tables.Add(new CREDITO_VazioDataTable(ds.Tables["CREDITO_Vazio"]));
                }
                if ((ds.Tables["DATAS"] != null))
                {
                    base.Tables.Add(new DATASDataTable(ds.Tables["DATAS"]));
                }
                if ((ds.Tables["Enderecos"] != null))
                {
                    base.Tables.Add(new EnderecosDataTable(ds.Tables["Enderecos"]));
                }
                if ((ds.Tables["ESTACA"] != null))
                {
                    base.Tables.Add(new ESTACADataTable(ds.Tables["ESTACA"]));
                }
                if ((ds.Tables["ESTACA_Temp"] != null))
                {
                    base.Tables.Add(new ESTACA_TempDataTable(ds.Tables["ESTACA_Temp"]));
                }
                if ((ds.Tables["HABILITA"] != null))
                {
                    base.Tables.Add(new HABILITADataTable(ds.Tables["HABILITA"]));
                }
                if ((ds.Tables["JAZ_OBRA"] != null))
                {
                    base.Tables.Add(new JAZ_OBRADataTable(ds.Tables["JAZ_OBRA"]));
                }
                if ((ds.Tables["JAZ_OBRA_Temp"] != null))
                {
                    base.Tables.Add(new JAZ_OBRA_TempDataTable(ds.Tables["JAZ_OBRA_Temp"]));
                }
                if ((ds.Tables["JAZIDA"] != null))
                {
                    base.Tables.Add(new JAZIDADataTable(ds.Tables["JAZIDA"]));
                }
                if ((ds.Tables["JAZIDA_Temp"] != null))
                {
                    base.Tables.Add(new JAZIDA_TempDataTable(ds.Tables["JAZIDA_Temp"]));
                }
                if ((ds.Tables["MATERIAL"] != null))
                {
                    base.Tables.Add(new MATERIALDataTable(ds.Tables["MATERIAL"]));
                }
                if ((ds.Tables["MATERIAL_Temp"] != null))
                {
                    base.Tables.Add(new MATERIAL_TempDataTable(ds.Tables["MATERIAL_Temp"]));
                }
                if ((ds.Tables["MOTORISTA"] != null))
                {
                    base.Tables.Add(new MOTORISTADataTable(ds.Tables["MOTORISTA"]));
                }
                if ((ds.Tables["MOTORISTA_Temp"] != null))
                {
                    base.Tables.Add(new MOTORISTA_TempDataTable(ds.Tables["MOTORISTA_Temp"]));
                }
                if ((ds.Tables["OBRA"] != null))
                {
                    base.Tables.Add(new OBRADataTable(ds.Tables["OBRA"]));
                }
                if ((ds.Tables["OBRA_Temp"] != null))
                {
                    base.Tables.Add(new OBRA_TempDataTable(ds.Tables["OBRA_Temp"]));
                }
                if ((ds.Tables["PONTO"] != null))
                {
                    base.Tables.Add(new PONTODataTable(ds.Tables["PONTO"]));
                }
                if ((ds.Tables["PONTO_TEMP"] != null))
                {
                    base.Tables.Add(new PONTO_TEMPDataTable(ds.Tables["PONTO_TEMP"]));
                }
                if ((ds.Tables["PONTO_Vazio"] != null))
                {
                    base.Tables.Add(new PONTO_VazioDataTable(ds.Tables["PONTO_Vazio"]));
                }
                if ((ds.Tables["RES_CARGA"] != null))
                {
                    base.Tables.Add(new RES_CARGADataTable(ds.Tables["RES_CARGA"]));
                }
                if ((ds.Tables["RES_CARGA_TEMP"] != null))
                {
                    base.Tables.Add(new RES_CARGA_TEMPDataTable(ds.Tables["RES_CARGA_TEMP"]));
                }
                if ((ds.Tables["RES_CARGA_Vazio"] != null))
                {
                    base.Tables.Add(new RES_CARGA_VazioDataTable(ds.Tables["RES_CARGA_Vazio"]));
                }
                if ((ds.Tables["RES_DESCARGA"] != null))
                {
                    base.Tables.Add(new RES_DESCARGADataTable(ds.Tables["RES_DESCARGA"]));
                }
                if ((ds.Tables["RES_DESCARGA_TEMP"] != null))
                {
                    base.Tables.Add(new RES_DESCARGA_TEMPDataTable(ds.Tables["RES_DESCARGA_TEMP"]));
                }
                if ((ds.Tables["RES_DESCARGA_Vazio"] != null))
                {
                    base.Tables.Add(new RES_DESCARGA_VazioDataTable(ds.Tables["RES_DESCARGA_Vazio"]));
                }
                if ((ds.Tables["RES_SAIDA"] != null))
                {
                    base.Tables.Add(new RES_SAIDADataTable(ds.Tables["RES_SAIDA"]));
                }
                if ((ds.Tables["RES_TEMP"] != null))
                {
                    base.Tables.Add(new RES_TEMPDataTable(ds.Tables["RES_TEMP"]));
                }
                if ((ds.Tables["RES_TEMP_Vazio"] != null))
                {
                    base.Tables.Add(new RES_TEMP_VazioDataTable(ds.Tables["RES_TEMP_Vazio"]));
                }
                if ((ds.Tables["RUA"] != null))
                {
                    base.Tables.Add(new RUADataTable(ds.Tables["RUA"]));
                }
                if ((ds.Tables["RUA_Temp"] != null))
                {
                    base.Tables.Add(new RUA_TempDataTable(ds.Tables["RUA_Temp"]));
                }
                if ((ds.Tables["Serial"] != null))
                {
                    base.Tables.Add(new SerialDataTable(ds.Tables["Serial"]));
                }
                if ((ds.Tables["TabelasPalmPC"] != null))
                {
                    base.Tables.Add(new TabelasPalmPCDataTable(ds.Tables["TabelasPalmPC"]));
                }
                if ((ds.Tables["TabelasPCPalm"] != null))
                {
                    base.Tables.Add(new TabelasPCPalmDataTable(ds.Tables["TabelasPCPalm"]));
                }
                if ((ds.Tables["USUARIO"] != null))
                {
                    base.Tables.Add(new USUARIODataTable(ds.Tables["USUARIO"]));
                }
                if ((ds.Tables["USUARIO_Temp"] != null))
                {
                    base.Tables.Add(new USUARIO_TempDataTable(ds.Tables["USUARIO_Temp"]));
                }
                if ((ds.Tables["Usuarios"] != null))
                {
                    base.Tables.Add(new UsuariosDataTable(ds.Tables["Usuarios"]));
                }
                if ((ds.Tables["VEICULO"] != null))
                {
                    base.Tables.Add(new VEICULODataTable(ds.Tables["VEICULO"]));
                }
                if ((ds.Tables["VEICULO_Temp"] != null))
                {
                    base.Tables.Add(new VEICULO_TempDataTable(ds.Tables["VEICULO_Temp"]));
                }
                if ((ds.Tables["CargaEDescarga"] != null))
                {
                    base.Tables.Add(new CargaEDescargaDataTable(ds.Tables["CargaEDescarga"]));
                }
                if ((ds.Tables["CARGAS"] != null))
                {
                    base.Tables.Add(new CARGASDataTable(ds.Tables["CARGAS"]));
                }
                if ((ds.Tables["ConsDescargasSemCarga"] != null))
                {
                    base.Tables.Add(new ConsDescargasSemCargaDataTable(ds.Tables["ConsDescargasSemCarga"]));
                }
                if ((ds.Tables["ConsObservacoes"] != null))
                {
                    base.Tables.Add(new ConsObservacoesDataTable(ds.Tables["ConsObservacoes"]));
                }
                if ((ds.Tables["DESCARGAS"] != null))
                {
                    base.Tables.Add(new DESCARGASDataTable(ds.Tables["DESCARGAS"]));
                }
                if ((ds.Tables["DESCARGASEMCARGA"] != null))
                {
                    base.Tables.Add(new DESCARGASEMCARGADataTable(ds.Tables["DESCARGASEMCARGA"]));
                }
                if ((ds.Tables["DESCARGASSEMJAZIDA"] != null))
                {
                    base.Tables.Add(new DESCARGASSEMJAZIDADataTable(ds.Tables["DESCARGASSEMJAZIDA"]));
                }
                if ((ds.Tables["DETALHAMENTOCARGA"] != null))
                {
                    base.Tables.Add(new DETALHAMENTOCARGADataTable(ds.Tables["DETALHAMENTOCARGA"]));
                }
                if ((ds.Tables["DETALHAMENTODESCARGA"] != null))
                {
                    base.Tables.Add(new DETALHAMENTODESCARGADataTable(ds.Tables["DETALHAMENTODESCARGA"]));
                }
                if ((ds.Tables["IDDESCARGASSEMJAZIDA"] != null))
                {
                    base.Tables.Add(new IDDESCARGASSEMJAZIDADataTable(ds.Tables["IDDESCARGASSEMJAZIDA"]));
                }
                if ((ds.Tables["OBRASPENDENTES"] != null))
                {
                    base.Tables.Add(new OBRASPENDENTESDataTable(ds.Tables["OBRASPENDENTES"]));
                }
                if ((ds.Tables["PendenciasCarga"] != null))
                {
                    base.Tables.Add(new PendenciasCargaDataTable(ds.Tables["PendenciasCarga"]));
                }
                if ((ds.Tables["PendenciasDescarga"] != null))
                {
                    base.Tables.Add(new PendenciasDescargaDataTable(ds.Tables["PendenciasDescarga"]));
                }
                if ((ds.Tables["PLACAS"] != null))
                {
                    base.Tables.Add(new PLACASDataTable(ds.Tables["PLACAS"]));
                }
                if ((ds.Tables["PLACAS_PENDENCIAS"] != null))
                {
                    base.Tables.Add(new PLACAS_PENDENCIASDataTable(ds.Tables["PLACAS_PENDENCIAS"]));
                }
                if ((ds.Tables["RELDESCARGASPENDENTES"] != null))
                {
                    base.Tables.Add(new RELDESCARGASPENDENTESDataTable(ds.Tables["RELDESCARGASPENDENTES"]));
                }
                if ((ds.Tables["RELOBRASPENDENTES"] != null))
                {
                    base.Tables.Add(new RELOBRASPENDENTESDataTable(ds.Tables["RELOBRASPENDENTES"]));
                }
                if ((ds.Tables["TOTALPENDENCIASCARGA"] != null))
                {
                    base.Tables.Add(new TOTALPENDENCIASCARGADataTable(ds.Tables["TOTALPENDENCIASCARGA"]));
                }
                if ((ds.Tables["TOTALPENDENCIASDESCARGA"] != null))
                {
                    base.Tables.Add(new TOTALPENDENCIASDESCARGADataTable(ds.Tables["TOTALPENDENCIASDESCARGA"]));
                }
                if ((ds.Tables["TOTALRELACIONAMENTOS"] != null))
                {
                    base.Tables.Add(new TOTALRELACIONAMENTOSDataTable(ds.Tables["TOTALRELACIONAMENTOS"]));
                }
                this.DataSetName = ds.DataSetName;
                this.Prefix = ds.Prefix;
                this.Namespace = ds.Namespace;
                this.Locale = ds.Locale;
                this.CaseSensitive = ds.CaseSensitive;
                this.EnforceConstraints = ds.EnforceConstraints;
                this.Merge(ds, false, global::System.Data.MissingSchemaAction.Add);
                this.InitVars();
            }
            else
            {
                global::System.Xml.XmlTextReader schemaReader = new global::System.Xml.XmlTextReader(new global::System.IO.StringReader(strSchema));
                schemaReader.XmlResolver = null;
                this.ReadXmlSchema(schemaReader);
            }
            this.GetSerializationData(info, context);
            global::System.ComponentModel.CollectionChangeEventHandler schemaChangedHandler = new global::System.ComponentModel.CollectionChangeEventHandler(this.SchemaChanged);
            base.Tables.CollectionChanged += schemaChangedHandler;
            this.Relations.CollectionChanged += schemaChangedHandler;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public CAM_MATDataTable CAM_MAT
        {
            get
            {
                return this.tableCAM_MAT;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public CAM_MAT_TempDataTable CAM_MAT_Temp
        {
            get
            {
                return this.tableCAM_MAT_Temp;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public CAM_ORDDataTable CAM_ORD
        {
            get
            {
                return this.tableCAM_ORD;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public CAM_ORD_TempDataTable CAM_ORD_Temp
        {
            get
            {
                return this.tableCAM_ORD_Temp;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public CAMADADataTable CAMADA
        {
            get
            {
                return this.tableCAMADA;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public CAMADA_TempDataTable CAMADA_Temp
        {
            get
            {
                return this.tableCAMADA_Temp;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public CARGA_DESCARGADataTable CARGA_DESCARGA
        {
            get
            {
                return this.tableCARGA_DESCARGA;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public CREDITODataTable CREDITO
        {
            get
            {
                return this.tableCREDITO;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public CREDITO_VazioDataTable CREDITO_Vazio
        {
            get
            {
                return this.tableCREDITO_Vazio;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public DATASDataTable DATAS
        {
            get
            {
                return this.tableDATAS;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public EnderecosDataTable Enderecos
        {
            get
            {
                return this.tableEnderecos;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public ESTACADataTable ESTACA
        {
            get
            {
                return this.tableESTACA;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public ESTACA_TempDataTable ESTACA_Temp
        {
            get
            {
                return this.tableESTACA_Temp;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public HABILITADataTable HABILITA
        {
            get
            {
                return this.tableHABILITA;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public JAZ_OBRADataTable JAZ_OBRA
        {
            get
            {
                return this.tableJAZ_OBRA;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public JAZ_OBRA_TempDataTable JAZ_OBRA_Temp
        {
            get
            {
                return this.tableJAZ_OBRA_Temp;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public JAZIDADataTable JAZIDA
        {
            get
            {
                return this.tableJAZIDA;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public JAZIDA_TempDataTable JAZIDA_Temp
        {
            get
            {
                return this.tableJAZIDA_Temp;
            }
        }
    }
}
