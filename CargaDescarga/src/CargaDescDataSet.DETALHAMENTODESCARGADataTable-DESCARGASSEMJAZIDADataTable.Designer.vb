Option Strict Off
Option Explicit On

Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DETALHAMENTODESCARGADataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDETALHAMENTODESCARGARow() As DETALHAMENTODESCARGARow
            Return CType(Me.NewRow,DETALHAMENTODESCARGARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DETALHAMENTODESCARGARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DETALHAMENTODESCARGARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DETALHAMENTODESCARGARowChanged(Me, New DETALHAMENTODESCARGARowChangeEvent(CType(e.Row,DETALHAMENTODESCARGARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DETALHAMENTODESCARGARowChanging(Me, New DETALHAMENTODESCARGARowChangeEvent(CType(e.Row,DETALHAMENTODESCARGARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DETALHAMENTODESCARGARowDeleted(Me, New DETALHAMENTODESCARGARowChangeEvent(CType(e.Row,DETALHAMENTODESCARGARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DETALHAMENTODESCARGARowDeleting(Me, New DETALHAMENTODESCARGARowChangeEvent(CType(e.Row,DETALHAMENTODESCARGARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDETALHAMENTODESCARGARow(ByVal row As DETALHAMENTODESCARGARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CargaDescDataSet = New CargaDescDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DETALHAMENTODESCARGADataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DESCARGASSEMJAZIDADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDATA As Global.System.Data.DataColumn
        
        Private columnNOME_OBRA As Global.System.Data.DataColumn
        
        Private columnSEQUENCIA As Global.System.Data.DataColumn
        
        Private columnCOD_PROP As Global.System.Data.DataColumn
        
        Private columnCOD_LOCADO As Global.System.Data.DataColumn
        
        Private columnCOD_RUA As Global.System.Data.DataColumn
        
        Private columnEST_REF As Global.System.Data.DataColumn
        
        Private columnEST_DESCAR As Global.System.Data.DataColumn
        
        Private columnCAMADA As Global.System.Data.DataColumn
        
        Private columnMATERIAL As Global.System.Data.DataColumn
        
        Private columnDM As Global.System.Data.DataColumn
        
        Private columnVFRETE As Global.System.Data.DataColumn
        
        Private columnTOT_FRETE As Global.System.Data.DataColumn
        
        Private columnOBS As Global.System.Data.DataColumn
        
        Private columnCOD_USU As Global.System.Data.DataColumn
        
        Private columnDIST_MIN As Global.System.Data.DataColumn
        
        Private columnHORAINI_DE As Global.System.Data.DataColumn
        
        Private columnHORAFIM_DE As Global.System.Data.DataColumn
        
        Private columnVOLUME As Global.System.Data.DataColumn
        
        Private columnDM_FIXO As Global.System.Data.DataColumn
        
        Private columnNUM_CAMADA As Global.System.Data.DataColumn
        
        Private columnCPF_MOT As Global.System.Data.DataColumn
        
        Private columnCOD_MOT As Global.System.Data.DataColumn
        
        Private columnPLACA As Global.System.Data.DataColumn
        
        Private columnMOTORISTA As Global.System.Data.DataColumn
        
        Private columnTIPO As Global.System.Data.DataColumn
        
        Private columnDIST_REAL As Global.System.Data.DataColumn
        
        Private columnSEQ_ID As Global.System.Data.DataColumn
        
        Private columnNOME_JAZ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DESCARGASSEMJAZIDA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOME_OBRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOME_OBRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEQUENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQUENCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_PROPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_PROP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_LOCADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_LOCADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_RUAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_RUA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EST_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEST_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EST_DESCARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEST_DESCAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAMADAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAMADA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MATERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATERIAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VFRETEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVFRETE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOT_FRETEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOT_FRETE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_USUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_USU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIST_MINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIST_MIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HORAINI_DEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHORAINI_DE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HORAFIM_DEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHORAFIM_DE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VOLUMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOLUME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DM_FIXOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDM_FIXO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM_CAMADAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_CAMADA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPF_MOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPF_MOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_MOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_MOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PLACAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOTORISTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOTORISTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIST_REALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIST_REAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEQ_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQ_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOME_JAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOME_JAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DESCARGASSEMJAZIDARow
            Get
                Return CType(Me.Rows(index),DESCARGASSEMJAZIDARow)
            End Get
        End Property
        
        Public Event DESCARGASSEMJAZIDARowChanging As DESCARGASSEMJAZIDARowChangeEventHandler
        
        Public Event DESCARGASSEMJAZIDARowChanged As DESCARGASSEMJAZIDARowChangeEventHandler
        
        Public Event DESCARGASSEMJAZIDARowDeleting As DESCARGASSEMJAZIDARowChangeEventHandler
        
        Public Event DESCARGASSEMJAZIDARowDeleted As DESCARGASSEMJAZIDARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDESCARGASSEMJAZIDARow(ByVal row As DESCARGASSEMJAZIDARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDESCARGASSEMJAZIDARow( _
                    ByVal DATA As Date,  _
                    ByVal NOME_OBRA As String,  _
                    ByVal SEQUENCIA As Integer,  _
                    ByVal COD_PROP As String,  _
                    ByVal COD_LOCADO As String,  _
                    ByVal COD_RUA As String,  _
                    ByVal EST_REF As String,  _
                    ByVal EST_DESCAR As String,  _
                    ByVal CAMADA As String,  _
                    ByVal MATERIAL As String,  _
                    ByVal DM As String,  _
                    ByVal VFRETE As Double,  _
                    ByVal TOT_FRETE As Double,  _
                    ByVal OBS As String,  _
                    ByVal COD_USU As String,  _
                    ByVal DIST_MIN As String,  _
                    ByVal HORAINI_DE As Date,  _
                    ByVal HORAFIM_DE As Date,  _
                    ByVal VOLUME As String,  _
                    ByVal DM_FIXO As String,  _
                    ByVal NUM_CAMADA As String,  _
                    ByVal CPF_MOT As String,  _
                    ByVal COD_MOT As Integer,  _
                    ByVal PLACA As String,  _
                    ByVal MOTORISTA As String,  _
                    ByVal TIPO As String,  _
                    ByVal DIST_REAL As String,  _
                    ByVal SEQ_ID As String,  _
                    ByVal NOME_JAZ As String) As DESCARGASSEMJAZIDARow
            Dim rowDESCARGASSEMJAZIDARow As DESCARGASSEMJAZIDARow = CType(Me.NewRow,DESCARGASSEMJAZIDARow)
            Dim columnValuesArray() As Object = New Object() {DATA, NOME_OBRA, SEQUENCIA, COD_PROP, COD_LOCADO, COD_RUA, EST_REF, EST_DESCAR, CAMADA, MATERIAL, DM, VFRETE, TOT_FRETE, OBS, COD_USU, DIST_MIN, HORAINI_DE, HORAFIM_DE, VOLUME, DM_FIXO, NUM_CAMADA, CPF_MOT, COD_MOT, PLACA, MOTORISTA, TIPO, DIST_REAL, SEQ_ID, NOME_JAZ}
            rowDESCARGASSEMJAZIDARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDESCARGASSEMJAZIDARow)
            Return rowDESCARGASSEMJAZIDARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DESCARGASSEMJAZIDADataTable = CType(MyBase.Clone,DESCARGASSEMJAZIDADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DESCARGASSEMJAZIDADataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDATA = MyBase.Columns("DATA")
            Me.columnNOME_OBRA = MyBase.Columns("NOME_OBRA")
            Me.columnSEQUENCIA = MyBase.Columns("SEQUENCIA")
            Me.columnCOD_PROP = MyBase.Columns("COD_PROP")
            Me.columnCOD_LOCADO = MyBase.Columns("COD_LOCADO")
            Me.columnCOD_RUA = MyBase.Columns("COD_RUA")
            Me.columnEST_REF = MyBase.Columns("EST_REF")
            Me.columnEST_DESCAR = MyBase.Columns("EST_DESCAR")
            Me.columnCAMADA = MyBase.Columns("CAMADA")
            Me.columnMATERIAL = MyBase.Columns("MATERIAL")
            Me.columnDM = MyBase.Columns("DM")
            Me.columnVFRETE = MyBase.Columns("VFRETE")
            Me.columnTOT_FRETE = MyBase.Columns("TOT_FRETE")
            Me.columnOBS = MyBase.Columns("OBS")
            Me.columnCOD_USU = MyBase.Columns("COD_USU")
            Me.columnDIST_MIN = MyBase.Columns("DIST_MIN")
            Me.columnHORAINI_DE = MyBase.Columns("HORAINI_DE")
            Me.columnHORAFIM_DE = MyBase.Columns("HORAFIM_DE")
            Me.columnVOLUME = MyBase.Columns("VOLUME")
            Me.columnDM_FIXO = MyBase.Columns("DM_FIXO")
            Me.columnNUM_CAMADA = MyBase.Columns("NUM_CAMADA")
            Me.columnCPF_MOT = MyBase.Columns("CPF_MOT")
            Me.columnCOD_MOT = MyBase.Columns("COD_MOT")
            Me.columnPLACA = MyBase.Columns("PLACA")
            Me.columnMOTORISTA = MyBase.Columns("MOTORISTA")
            Me.columnTIPO = MyBase.Columns("TIPO")
            Me.columnDIST_REAL = MyBase.Columns("DIST_REAL")
            Me.columnSEQ_ID = MyBase.Columns("SEQ_ID")
            Me.columnNOME_JAZ = MyBase.Columns("NOME_JAZ")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDATA = New Global.System.Data.DataColumn("DATA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA)
            Me.columnNOME_OBRA = New Global.System.Data.DataColumn("NOME_OBRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOME_OBRA)
            Me.columnSEQUENCIA = New Global.System.Data.DataColumn("SEQUENCIA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQUENCIA)
            Me.columnCOD_PROP = New Global.System.Data.DataColumn("COD_PROP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_PROP)
            Me.columnCOD_LOCADO = New Global.System.Data.DataColumn("COD_LOCADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_LOCADO)
            Me.columnCOD_RUA = New Global.System.Data.DataColumn("COD_RUA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_RUA)
            Me.columnEST_REF = New Global.System.Data.DataColumn("EST_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEST_REF)
            Me.columnEST_DESCAR = New Global.System.Data.DataColumn("EST_DESCAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEST_DESCAR)
            Me.columnCAMADA = New Global.System.Data.DataColumn("CAMADA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAMADA)
            Me.columnMATERIAL = New Global.System.Data.DataColumn("MATERIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMATERIAL)
            Me.columnDM = New Global.System.Data.DataColumn("DM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDM)
            Me.columnVFRETE = New Global.System.Data.DataColumn("VFRETE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVFRETE)
            Me.columnTOT_FRETE = New Global.System.Data.DataColumn("TOT_FRETE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOT_FRETE)
            Me.columnOBS = New Global.System.Data.DataColumn("OBS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBS)
            Me.columnCOD_USU = New Global.System.Data.DataColumn("COD_USU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_USU)
            Me.columnDIST_MIN = New Global.System.Data.DataColumn("DIST_MIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIST_MIN)
            Me.columnHORAINI_DE = New Global.System.Data.DataColumn("HORAINI_DE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHORAINI_DE)
            Me.columnHORAFIM_DE = New Global.System.Data.DataColumn("HORAFIM_DE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHORAFIM_DE)
            Me.columnVOLUME = New Global.System.Data.DataColumn("VOLUME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOLUME)
            Me.columnDM_FIXO = New Global.System.Data.DataColumn("DM_FIXO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDM_FIXO)
            Me.columnNUM_CAMADA = New Global.System.Data.DataColumn("NUM_CAMADA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_CAMADA)
            Me.columnCPF_MOT = New Global.System.Data.DataColumn("CPF_MOT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPF_MOT)
            Me.columnCOD_MOT = New Global.System.Data.DataColumn("COD_MOT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_MOT)
            Me.columnPLACA = New Global.System.Data.DataColumn("PLACA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACA)
            Me.columnMOTORISTA = New Global.System.Data.DataColumn("MOTORISTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOTORISTA)
            Me.columnTIPO = New Global.System.Data.DataColumn("TIPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO)
            Me.columnDIST_REAL = New Global.System.Data.DataColumn("DIST_REAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIST_REAL)
            Me.columnSEQ_ID = New Global.System.Data.DataColumn("SEQ_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQ_ID)
            Me.columnNOME_JAZ = New Global.System.Data.DataColumn("NOME_JAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOME_JAZ)
            Me.columnNOME_OBRA.MaxLength = 40
            Me.columnCOD_PROP.MaxLength = 10
            Me.columnCOD_LOCADO.MaxLength = 10
            Me.columnCOD_RUA.MaxLength = 10
            Me.columnEST_REF.MaxLength = 5
            Me.columnEST_DESCAR.MaxLength = 5
            Me.columnCAMADA.MaxLength = 20
            Me.columnMATERIAL.MaxLength = 40
            Me.columnDM.MaxLength = 8
            Me.columnOBS.MaxLength = 50
            Me.columnCOD_USU.MaxLength = 10
            Me.columnDIST_MIN.MaxLength = 5
            Me.columnVOLUME.MaxLength = 5
            Me.columnDM_FIXO.MaxLength = 4
            Me.columnNUM_CAMADA.MaxLength = 2
            Me.columnCPF_MOT.MaxLength = 15
            Me.columnPLACA.MaxLength = 10
            Me.columnMOTORISTA.MaxLength = 50
            Me.columnTIPO.MaxLength = 1
            Me.columnDIST_REAL.MaxLength = 5
            Me.columnSEQ_ID.MaxLength = 20
            Me.columnNOME_JAZ.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDESCARGASSEMJAZIDARow() As DESCARGASSEMJAZIDARow
            Return CType(Me.NewRow,DESCARGASSEMJAZIDARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DESCARGASSEMJAZIDARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DESCARGASSEMJAZIDARow)
        End Function
        
    End Class
    
End Class
