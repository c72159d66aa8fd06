Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ConsDescargasSemCargaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_LOCADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.COD_LOCADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_LOCADO' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.COD_LOCADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_RUA() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.COD_RUAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_RUA' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.COD_RUAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EST_REF() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.EST_REFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EST_REF' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.EST_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EST_DESCAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.EST_DESCARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EST_DESCAR' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.EST_DESCARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAMADA() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.CAMADAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAMADA' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.CAMADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.MATERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATERIAL' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.MATERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.DMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DM' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.DMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VFRETE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.VFRETEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VFRETE' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.VFRETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOT_FRETE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.TOT_FRETEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOT_FRETE' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.TOT_FRETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBS() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.OBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBS' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.OBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_USU() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.COD_USUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_USU' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.COD_USUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIST_MIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.DIST_MINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIST_MIN' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.DIST_MINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HORAINI_DE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.HORAINI_DEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HORAINI_DE' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.HORAINI_DEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HORAFIM_DE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.HORAFIM_DEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HORAFIM_DE' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.HORAFIM_DEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOLUME() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.VOLUMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOLUME' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.VOLUMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DM_FIXO() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.DM_FIXOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DM_FIXO' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.DM_FIXOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_CAMADA() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.NUM_CAMADAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUM_CAMADA' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.NUM_CAMADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPF_MOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.CPF_MOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPF_MOT' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.CPF_MOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_MOT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.COD_MOTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_MOT' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.COD_MOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLACA() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.PLACAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACA' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.PLACAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOTORISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.MOTORISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOTORISTA' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.MOTORISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIST_REAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsDescargasSemCarga.DIST_REALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIST_REAL' in table 'ConsDescargasSemCarga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsDescargasSemCarga.DIST_REALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATANull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.DATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATANull()
            Me(Me.tableConsDescargasSemCarga.DATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_OBRANull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.COD_OBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_OBRANull()
            Me(Me.tableConsDescargasSemCarga.COD_OBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_FORNNull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.COD_FORNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_FORNNull()
            Me(Me.tableConsDescargasSemCarga.COD_FORNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOME_JAZNull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.NOME_JAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOME_JAZNull()
            Me(Me.tableConsDescargasSemCarga.NOME_JAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_PROPNull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.COD_PROPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_PROPNull()
            Me(Me.tableConsDescargasSemCarga.COD_PROPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_LOCADONull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.COD_LOCADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_LOCADONull()
            Me(Me.tableConsDescargasSemCarga.COD_LOCADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_RUANull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.COD_RUAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_RUANull()
            Me(Me.tableConsDescargasSemCarga.COD_RUAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEST_REFNull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.EST_REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEST_REFNull()
            Me(Me.tableConsDescargasSemCarga.EST_REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEST_DESCARNull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.EST_DESCARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEST_DESCARNull()
            Me(Me.tableConsDescargasSemCarga.EST_DESCARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAMADANull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.CAMADAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAMADANull()
            Me(Me.tableConsDescargasSemCarga.CAMADAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATERIALNull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.MATERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATERIALNull()
            Me(Me.tableConsDescargasSemCarga.MATERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMNull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.DMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMNull()
            Me(Me.tableConsDescargasSemCarga.DMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVFRETENull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.VFRETEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVFRETENull()
            Me(Me.tableConsDescargasSemCarga.VFRETEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOT_FRETENull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.TOT_FRETEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOT_FRETENull()
            Me(Me.tableConsDescargasSemCarga.TOT_FRETEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSNull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.OBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSNull()
            Me(Me.tableConsDescargasSemCarga.OBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_USUNull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.COD_USUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_USUNull()
            Me(Me.tableConsDescargasSemCarga.COD_USUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIST_MINNull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.DIST_MINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIST_MINNull()
            Me(Me.tableConsDescargasSemCarga.DIST_MINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHORAINI_DENull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.HORAINI_DEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHORAINI_DENull()
            Me(Me.tableConsDescargasSemCarga.HORAINI_DEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHORAFIM_DENull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.HORAFIM_DEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHORAFIM_DENull()
            Me(Me.tableConsDescargasSemCarga.HORAFIM_DEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVOLUMENull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.VOLUMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVOLUMENull()
            Me(Me.tableConsDescargasSemCarga.VOLUMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDM_FIXONull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.DM_FIXOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDM_FIXONull()
            Me(Me.tableConsDescargasSemCarga.DM_FIXOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM_CAMADANull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.NUM_CAMADAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM_CAMADANull()
            Me(Me.tableConsDescargasSemCarga.NUM_CAMADAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPF_MOTNull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.CPF_MOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPF_MOTNull()
            Me(Me.tableConsDescargasSemCarga.CPF_MOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_MOTNull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.COD_MOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_MOTNull()
            Me(Me.tableConsDescargasSemCarga.COD_MOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLACANull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.PLACAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLACANull()
            Me(Me.tableConsDescargasSemCarga.PLACAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOTORISTANull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.MOTORISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOTORISTANull()
            Me(Me.tableConsDescargasSemCarga.MOTORISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIST_REALNull() As Boolean
            Return Me.IsNull(Me.tableConsDescargasSemCarga.DIST_REALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIST_REALNull()
            Me(Me.tableConsDescargasSemCarga.DIST_REALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ConsObservacoesRow
        Inherits Global.System.Data.DataRow
        
        Private tableConsObservacoes As ConsObservacoesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConsObservacoes = CType(Me.Table,ConsObservacoesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQ_ID_CARGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsObservacoes.SEQ_ID_CARGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEQ_ID_CARGA' in table 'ConsObservacoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsObservacoes.SEQ_ID_CARGAColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
