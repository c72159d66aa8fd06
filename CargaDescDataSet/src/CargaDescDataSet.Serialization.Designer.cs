namespace CargaDescarga {
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class CargaDescDataSet : global::System.Data.DataSet {

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void ReadXmlSerializable(global::System.Xml.XmlReader reader) {
            if ((this.DetermineSchemaSerializationMode(reader) == global::System.Data.SchemaSerializationMode.IncludeSchema)) {
                this.Reset();
                global::System.Data.DataSet ds = new global::System.Data.DataSet();
                ds.ReadXml(reader);
                if ((ds.Tables["CAM_MAT"] != null)) {
                    base.Tables.Add(new CAM_MATDataTable(ds.Tables["CAM_MAT"]));
                }
                if ((ds.Tables["CAM_MAT_Temp"] != null)) {
                    base.Tables.Add(new CAM_MAT_TempDataTable(ds.Tables["CAM_MAT_Temp"]));
                }
                if ((ds.Tables["CAM_ORD"] != null)) {
                    base.Tables.Add(new CAM_ORDDataTable(ds.Tables["CAM_ORD"]));
                }
                if ((ds.Tables["CAM_ORD_Temp"] != null)) {
                    base.Tables.Add(new CAM_ORD_TempDataTable(ds.Tables["CAM_ORD_Temp"]));
                }
                if ((ds.Tables["CAMADA"] != null)) {
                    base.Tables.Add(new CAMADADataTable(ds.Tables["CAMADA"]));
                }
                if ((ds.Tables["CAMADA_Temp"] != null)) {
                    base.Tables.Add(new CAMADA_TempDataTable(ds.Tables["CAMADA_Temp"]));
                }
                if ((ds.Tables["CARGA_DESCARGA"] != null)) {
                    base.Tables.Add(new CARGA_DESCARGADataTable(ds.Tables["CARGA_DESCARGA"]));
                }
                if ((ds.Tables["CREDITO"] != null)) {
                    base.Tables.Add(new CREDITODataTable(ds.Tables["CREDITO"]));
                }
                if ((ds.Tables["CREDITO_Vazio"] != null)) {
                    base.Tables.Add(new CREDITO_VazioDataTable(ds.Tables["CREDITO_Vazio"]));
                }
                if ((ds.Tables["DATAS"] != null)) {
                    base.Tables.Add(new DATASDataTable(ds.Tables["DATAS"]));
                }
                if ((ds.Tables["Enderecos"] != null)) {
                    base.Tables.Add(new EnderecosDataTable(ds.Tables["Enderecos"]));
                }
                if ((ds.Tables["ESTACA"] != null)) {
                    base.Tables.Add(new ESTACADataTable(ds.Tables["ESTACA"]));
                }
                if ((ds.Tables["ESTACA_Temp"] != null)) {
                    base.Tables.Add(new ESTACA_TempDataTable(ds.Tables["ESTACA_Temp"]));
                }
                if ((ds.Tables["HABILITA"] != null)) {
                    base.Tables.Add(new HABILITADataTable(ds.Tables["HABILITA"]));
                }
                if ((ds.Tables["JAZ_OBRA"] != null)) {
                    base.Tables.Add(new JAZ_OBRADataTable(ds.Tables["JAZ_OBRA"]));
                }
                if ((ds.Tables["JAZ_OBRA_Temp"] != null)) {
                    base.Tables.Add(new JAZ_OBRA_TempDataTable(ds.Tables["JAZ_OBRA_Temp"]));
                }
                if ((ds.Tables["JAZIDA"] != null)) {
                    base.Tables.Add(new JAZIDADataTable(ds.Tables["JAZIDA"]));
                }
                if ((ds.Tables["JAZIDA_Temp"] != null)) {
                    base.Tables.Add(new JAZIDA_TempDataTable(ds.Tables["JAZIDA_Temp"]));
                }
                if ((ds.Tables["MATERIAL"] != null)) {
                    base.Tables.Add(new MATERIALDataTable(ds.Tables["MATERIAL"]));
                }
                if ((ds.Tables["MATERIAL_Temp"] != null)) {
                    base.Tables.Add(new MATERIAL_TempDataTable(ds.Tables["MATERIAL_Temp"]));
                }
                if ((ds.Tables["MOTORISTA"] != null)) {
                    base.Tables.Add(new MOTORISTADataTable(ds.Tables["MOTORISTA"]));
                }
                if ((ds.Tables["MOTORISTA_Temp"] != null)) {
                    base.Tables.Add(new MOTORISTA_TempDataTable(ds.Tables["MOTORISTA_Temp"]));
                }
                if ((ds.Tables["OBRA"] != null)) {
                    base.Tables.Add(new OBRADataTable(ds.Tables["OBRA"]));
                }
                if ((ds.Tables["OBRA_Temp"] != null)) {
                    base.Tables.Add(new OBRA_TempDataTable(ds.Tables["OBRA_Temp"]));
                }
                if ((ds.Tables["PONTO"] != null)) {
                    base.Tables.Add(new PONTODataTable(ds.Tables["PONTO"]));
                }
                if ((ds.Tables["PONTO_TEMP"] != null)) {
                    base.Tables.Add(new PONTO_TEMPDataTable(ds.Tables["PONTO_TEMP"]));
                }
                if ((ds.Tables["PONTO_Vazio"] != null)) {
                    base.Tables.Add(new PONTO_VazioDataTable(ds.Tables["PONTO_Vazio"]));
                }
                if ((ds.Tables["RES_CARGA"] != null)) {
                    base.Tables.Add(new RES_CARGADataTable(ds.Tables["RES_CARGA"]));
                }
                if ((ds.Tables["RES_CARGA_TEMP"] != null)) {
                    base.Tables.Add(new RES_CARGA_TEMPDataTable(ds.Tables["RES_CARGA_TEMP"]));
                }
                if ((ds.Tables["RES_CARGA_Vazio"] != null)) {
                    base.Tables.Add(new RES_CARGA_VazioDataTable(ds.Tables["RES_CARGA_Vazio"]));
                }
                if ((ds.Tables["RES_DESCARGA"] != null)) {
                    base.Tables.Add(new RES_DESCARGADataTable(ds.Tables["RES_DESCARGA"]));
                }
                if ((ds.Tables["RES_DESCARGA_TEMP"] != null)) {
                    base.Tables.Add(new RES_DESCARGA_TEMPDataTable(ds.Tables["RES_DESCARGA_TEMP"]));
                }
                if ((ds.Tables["RES_DESCARGA_Vazio"] != null)) {
                    base.Tables.Add(new RES_DESCARGA_VazioDataTable(ds.Tables["RES_DESCARGA_Vazio"]));
                }
                if ((ds.Tables["RES_SAIDA"] != null)) {
                    base.Tables.Add(new RES_SAIDADataTable(ds.Tables["RES_SAIDA"]));
                }
                if ((ds.Tables["RES_TEMP"] != null)) {
                    base.Tables.Add(new RES_TEMPDataTable(ds.Tables["RES_TEMP"]));
                }
                if ((ds.Tables["RES_TEMP_Vazio"] != null)) {
                    base.Tables.Add(new RES_TEMP_VazioDataTable(ds.Tables["RES_TEMP_Vazio"]));
                }
                if ((ds.Tables["RUA"] != null)) {
                    base.Tables.Add(new RUADataTable(ds.Tables["RUA"]));
                }
                if ((ds.Tables["RUA_Temp"] != null)) {
                    base.Tables.Add(new RUA_TempDataTable(ds.Tables["RUA_Temp"]));
                }
                if ((ds.Tables["Serial"] != null)) {
                    base.Tables.Add(new SerialDataTable(ds.Tables["Serial"]));
                }
                if ((ds.Tables["TabelasPalmPC"] != null)) {
                    base.Tables.Add(new TabelasPalmPCDataTable(ds.Tables["TabelasPalmPC"]));
                }
                if ((ds.Tables["TabelasPCPalm"] != null)) {
                    base.Tables.Add(new TabelasPCPalmDataTable(ds.Tables["TabelasPCPalm"]));
                }
                if ((ds.Tables["USUARIO"] != null)) {
                    base.Tables.Add(new USUARIODataTable(ds.Tables["USUARIO"]));
                }
                if ((ds.Tables["USUARIO_Temp"] != null)) {
                    base.Tables.Add(new USUARIO_TempDataTable(ds.Tables["USUARIO_Temp"]));
                }
                if ((ds.Tables["Usuarios"] != null)) {
                    base.Tables.Add(new UsuariosDataTable(ds.Tables["Usuarios"]));
                }
                if ((ds.Tables["VEICULO"] != null)) {
                    base.Tables.Add(new VEICULODataTable(ds.Tables["VEICULO"]));
                }
                if ((ds.Tables["VEICULO_Temp"] != null)) {
                    base.Tables.Add(new VEICULO_TempDataTable(ds.Tables["VEICULO_Temp"]));
                }
                if ((ds.Tables["CargaEDescarga"] != null)) {
                    base.Tables.Add(new CargaEDescargaDataTable(ds.Tables["CargaEDescarga"]));
                }
                if ((ds.Tables["CARGAS"] != null)) {
                    base.Tables.Add(new CARGASDataTable(ds.Tables["CARGAS"]));
                }
                if ((ds.Tables["ConsDescargasSemCarga"] != null)) {
                    base.Tables.Add(new ConsDescargasSemCargaDataTable(ds.Tables["ConsDescargasSemCarga"]));
                }
                if ((ds.Tables["ConsObservacoes"] != null)) {
                    base.Tables.Add(new ConsObservacoesDataTable(ds.Tables["ConsObservacoes"]));
                }
                if ((ds.Tables["DESCARGAS"] != null)) {
                    base.Tables.Add(new DESCARGASDataTable(ds.Tables["DESCARGAS"]));
                }
                if ((ds.Tables["DESCARGASEMCARGA"] != null)) {
                    base.Tables.Add(new DESCARGASEMCARGADataTable(ds.Tables["DESCARGASEMCARGA"]));
                }
                if ((ds.Tables["DESCARGASSEMJAZIDA"] != null)) {
                    base.Tables.Add(new DESCARGASSEMJAZIDADataTable(ds.Tables["DESCARGASSEMJAZIDA"]));
                }
                if ((ds.Tables["DETALHAMENTOCARGA"] != null)) {
                    base.Tables.Add(new DETALHAMENTOCARGADataTable(ds.Tables["DETALHAMENTOCARGA"]));
                }
                if ((ds.Tables["DETALHAMENTODESCARGA"] != null)) {
                    base.Tables.Add(new DETALHAMENTODESCARGADataTable(ds.Tables["DETALHAMENTODESCARGA"]));
                }
                if ((ds.Tables["IDDESCARGASSEMJAZIDA"] != null)) {
                    base.Tables.Add(new IDDESCARGASSEMJAZIDADataTable(ds.Tables["IDDESCARGASSEMJAZIDA"]));
                }
                if ((ds.Tables["OBRASPENDENTES"] != null)) {
                    base.Tables.Add(new OBRASPENDENTESDataTable(ds.Tables["OBRASPENDENTES"]));
                }
                if ((ds.Tables["PendenciasCarga"] != null)) {
                    base.Tables.Add(new PendenciasCargaDataTable(ds.Tables["PendenciasCarga"]));
                }
                if ((ds.Tables["PendenciasDescarga"] != null)) {
                    base.Tables.Add(new PendenciasDescargaDataTable(ds.Tables["PendenciasDescarga"]));
                }
                if ((ds.Tables["PLACAS"] != null)) {
                    base.Tables.Add(new PLACASDataTable(ds.Tables["PLACAS"]));
                }
                if ((ds.Tables["PLACAS_PENDENCIAS"] != null)) {
                    base.Tables.Add(new PLACAS_PENDENCIASDataTable(ds.Tables["PLACAS_PENDENCIAS"]));
                }
                if ((ds.Tables["RELDESCARGASPENDENTES"] != null)) {
                    base.Tables.Add(new RELDESCARGASPENDENTESDataTable(ds.Tables["RELDESCARGASPENDENTES"]));
                }
                if ((ds.Tables["RELOBRASPENDENTES"] != null)) {
                    base.Tables.Add(new RELOBRASPENDENTESDataTable(ds.Tables["RELOBRASPENDENTES"]));
                }
                if ((ds.Tables["TOTALPENDENCIASCARGA"] != null)) {
                    base.Tables.Add(new TOTALPENDENCIASCARGADataTable(ds.Tables["TOTALPENDENCIASCARGA"]));
                }
                if ((ds.Tables["TOTALPENDENCIASDESCARGA"] != null)) {
                    base.Tables.Add(new TOTALPENDENCIASDESCARGADataTable(ds.Tables["TOTALPENDENCIASDESCARGA"]));
                }
                if ((ds.Tables["TOTALRELACIONAMENTOS"] != null)) {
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
            else {
                this.ReadXml(reader);
                this.InitVars();
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override global::System.Xml.Schema.XmlSchema GetSchemaSerializable() {
            global::System.IO.MemoryStream stream = new global::System.IO.MemoryStream();
            this.WriteXmlSchema(new global::System.Xml.XmlTextWriter(stream, null));
            stream.Position = 0;
            return global::System.Xml.Schema.XmlSchema.Read(new global::System.Xml.XmlTextReader(stream), null);
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        internal void InitVars() {
            this.InitVars(true);
        }

    }
}
#pragma warning restore 1591
