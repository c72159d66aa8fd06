Option Strict Off
Option Explicit On

Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DETALHAMENTOCARGADataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DETALHAMENTOCARGARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DETALHAMENTOCARGARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DETALHAMENTOCARGARowChanged(Me, New DETALHAMENTOCARGARowChangeEvent(CType(e.Row,DETALHAMENTOCARGARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DETALHAMENTOCARGARowChanging(Me, New DETALHAMENTOCARGARowChangeEvent(CType(e.Row,DETALHAMENTOCARGARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DETALHAMENTOCARGARowDeleted(Me, New DETALHAMENTOCARGARowChangeEvent(CType(e.Row,DETALHAMENTOCARGARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DETALHAMENTOCARGARowDeleting(Me, New DETALHAMENTOCARGARowChangeEvent(CType(e.Row,DETALHAMENTOCARGARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDETALHAMENTOCARGARow(ByVal row As DETALHAMENTOCARGARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CargaDescDataSet = New CargaDescDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DETALHAMENTOCARGADataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DETALHAMENTODESCARGADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSEQ_ID As Global.System.Data.DataColumn
        
        Private columnNOME_OBRA As Global.System.Data.DataColumn
        
        Private columnDATA As Global.System.Data.DataColumn
        
        Private columnHORAINI_DE As Global.System.Data.DataColumn
        
        Private columnHORAFIM_DE As Global.System.Data.DataColumn
        
        Private columnNOME_JAZ As Global.System.Data.DataColumn
        
        Private columnCOD_FORN As Global.System.Data.DataColumn
        
        Private columnPLACA As Global.System.Data.DataColumn
        
        Private columnCOD_PROP As Global.System.Data.DataColumn
        
        Private columnCOD_LOCADO As Global.System.Data.DataColumn
        
        Private columnMOTORISTA As Global.System.Data.DataColumn
        
        Private columnCPF_MOT As Global.System.Data.DataColumn
        
        Private columnCOD_MOT As Global.System.Data.DataColumn
        
        Private columnCOD_RUA As Global.System.Data.DataColumn
        
        Private columnEST_REF As Global.System.Data.DataColumn
        
        Private columnEST_DESCAR As Global.System.Data.DataColumn
        
        Private columnCAMADA As Global.System.Data.DataColumn
        
        Private columnNUM_CAMADA As Global.System.Data.DataColumn
        
        Private columnMATERIAL As Global.System.Data.DataColumn
        
        Private columnVOLUME As Global.System.Data.DataColumn
        
        Private columnDM_FIXO As Global.System.Data.DataColumn
        
        Private columnDM As Global.System.Data.DataColumn
        
        Private columnDIST_MIN As Global.System.Data.DataColumn
        
        Private columnDIST_REAL As Global.System.Data.DataColumn
        
        Private columnVFRETE As Global.System.Data.DataColumn
        
        Private columnTOT_FRETE As Global.System.Data.DataColumn
        
        Private columnOBS As Global.System.Data.DataColumn
        
        Private columnSEQUENCIA As Global.System.Data.DataColumn
        
        Private columnCOD_USU As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DETALHAMENTODESCARGA"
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
        Public ReadOnly Property SEQ_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQ_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOME_OBRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOME_OBRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA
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
        Public ReadOnly Property NOME_JAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOME_JAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_FORNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_FORN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PLACAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACA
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
        Public ReadOnly Property MOTORISTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOTORISTA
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
        Public ReadOnly Property NUM_CAMADAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_CAMADA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MATERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATERIAL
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
        Public ReadOnly Property DMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIST_MINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIST_MIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIST_REALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIST_REAL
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
        Public ReadOnly Property SEQUENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQUENCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COD_USUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_USU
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DETALHAMENTODESCARGARow
            Get
                Return CType(Me.Rows(index),DETALHAMENTODESCARGARow)
            End Get
        End Property
        
        Public Event DETALHAMENTODESCARGARowChanging As DETALHAMENTODESCARGARowChangeEventHandler
        
        Public Event DETALHAMENTODESCARGARowChanged As DETALHAMENTODESCARGARowChangeEventHandler
        
        Public Event DETALHAMENTODESCARGARowDeleting As DETALHAMENTODESCARGARowChangeEventHandler
        
        Public Event DETALHAMENTODESCARGARowDeleted As DETALHAMENTODESCARGARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDETALHAMENTODESCARGARow(ByVal row As DETALHAMENTODESCARGARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDETALHAMENTODESCARGARow(ByVal SEQ_ID As String, ByVal NOME_OBRA As String, ByVal DATA As Date, ByVal HORAINI_DE As Date, ByVal HORAFIM_DE As Date, ByVal NOME_JAZ As String, ByVal COD_FORN As String, ByVal PLACA As String, ByVal COD_PROP As String, ByVal COD_LOCADO As String, ByVal MOTORISTA As String, ByVal CPF_MOT As String, ByVal COD_MOT As Integer, ByVal COD_RUA As String, ByVal EST_REF As String, ByVal EST_DESCAR As String, ByVal CAMADA As String, ByVal NUM_CAMADA As String, ByVal MATERIAL As String, ByVal VOLUME As String, ByVal DM_FIXO As String, ByVal DM As String, ByVal DIST_MIN As String, ByVal DIST_REAL As String, ByVal VFRETE As Double, ByVal TOT_FRETE As Double, ByVal OBS As String, ByVal SEQUENCIA As Integer, ByVal COD_USU As String) As DETALHAMENTODESCARGARow
            Dim rowDETALHAMENTODESCARGARow As DETALHAMENTODESCARGARow = CType(Me.NewRow,DETALHAMENTODESCARGARow)
            Dim columnValuesArray() As Object = New Object() {SEQ_ID, NOME_OBRA, DATA, HORAINI_DE, HORAFIM_DE, NOME_JAZ, COD_FORN, PLACA, COD_PROP, COD_LOCADO, MOTORISTA, CPF_MOT, COD_MOT, COD_RUA, EST_REF, EST_DESCAR, CAMADA, NUM_CAMADA, MATERIAL, VOLUME, DM_FIXO, DM, DIST_MIN, DIST_REAL, VFRETE, TOT_FRETE, OBS, SEQUENCIA, COD_USU}
            rowDETALHAMENTODESCARGARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDETALHAMENTODESCARGARow)
            Return rowDETALHAMENTODESCARGARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DETALHAMENTODESCARGADataTable = CType(MyBase.Clone,DETALHAMENTODESCARGADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DETALHAMENTODESCARGADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSEQ_ID = MyBase.Columns("SEQ_ID")
            Me.columnNOME_OBRA = MyBase.Columns("NOME_OBRA")
            Me.columnDATA = MyBase.Columns("DATA")
            Me.columnHORAINI_DE = MyBase.Columns("HORAINI_DE")
            Me.columnHORAFIM_DE = MyBase.Columns("HORAFIM_DE")
            Me.columnNOME_JAZ = MyBase.Columns("NOME_JAZ")
            Me.columnCOD_FORN = MyBase.Columns("COD_FORN")
            Me.columnPLACA = MyBase.Columns("PLACA")
            Me.columnCOD_PROP = MyBase.Columns("COD_PROP")
            Me.columnCOD_LOCADO = MyBase.Columns("COD_LOCADO")
            Me.columnMOTORISTA = MyBase.Columns("MOTORISTA")
            Me.columnCPF_MOT = MyBase.Columns("CPF_MOT")
            Me.columnCOD_MOT = MyBase.Columns("COD_MOT")
            Me.columnCOD_RUA = MyBase.Columns("COD_RUA")
            Me.columnEST_REF = MyBase.Columns("EST_REF")
            Me.columnEST_DESCAR = MyBase.Columns("EST_DESCAR")
            Me.columnCAMADA = MyBase.Columns("CAMADA")
            Me.columnNUM_CAMADA = MyBase.Columns("NUM_CAMADA")
            Me.columnMATERIAL = MyBase.Columns("MATERIAL")
            Me.columnVOLUME = MyBase.Columns("VOLUME")
            Me.columnDM_FIXO = MyBase.Columns("DM_FIXO")
            Me.columnDM = MyBase.Columns("DM")
            Me.columnDIST_MIN = MyBase.Columns("DIST_MIN")
            Me.columnDIST_REAL = MyBase.Columns("DIST_REAL")
            Me.columnVFRETE = MyBase.Columns("VFRETE")
            Me.columnTOT_FRETE = MyBase.Columns("TOT_FRETE")
            Me.columnOBS = MyBase.Columns("OBS")
            Me.columnSEQUENCIA = MyBase.Columns("SEQUENCIA")
            Me.columnCOD_USU = MyBase.Columns("COD_USU")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSEQ_ID = New Global.System.Data.DataColumn("SEQ_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQ_ID)
            Me.columnNOME_OBRA = New Global.System.Data.DataColumn("NOME_OBRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOME_OBRA)
            Me.columnDATA = New Global.System.Data.DataColumn("DATA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA)
            Me.columnHORAINI_DE = New Global.System.Data.DataColumn("HORAINI_DE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHORAINI_DE)
            Me.columnHORAFIM_DE = New Global.System.Data.DataColumn("HORAFIM_DE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHORAFIM_DE)
            Me.columnNOME_JAZ = New Global.System.Data.DataColumn("NOME_JAZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOME_JAZ)
            Me.columnCOD_FORN = New Global.System.Data.DataColumn("COD_FORN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_FORN)
            Me.columnPLACA = New Global.System.Data.DataColumn("PLACA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACA)
            Me.columnCOD_PROP = New Global.System.Data.DataColumn("COD_PROP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_PROP)
            Me.columnCOD_LOCADO = New Global.System.Data.DataColumn("COD_LOCADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_LOCADO)
            Me.columnMOTORISTA = New Global.System.Data.DataColumn("MOTORISTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOTORISTA)
            Me.columnCPF_MOT = New Global.System.Data.DataColumn("CPF_MOT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPF_MOT)
            Me.columnCOD_MOT = New Global.System.Data.DataColumn("COD_MOT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_MOT)
            Me.columnCOD_RUA = New Global.System.Data.DataColumn("COD_RUA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_RUA)
            Me.columnEST_REF = New Global.System.Data.DataColumn("EST_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEST_REF)
            Me.columnEST_DESCAR = New Global.System.Data.DataColumn("EST_DESCAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEST_DESCAR)
            Me.columnCAMADA = New Global.System.Data.DataColumn("CAMADA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAMADA)
            Me.columnNUM_CAMADA = New Global.System.Data.DataColumn("NUM_CAMADA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_CAMADA)
            Me.columnMATERIAL = New Global.System.Data.DataColumn("MATERIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMATERIAL)
            Me.columnVOLUME = New Global.System.Data.DataColumn("VOLUME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOLUME)
            Me.columnDM_FIXO = New Global.System.Data.DataColumn("DM_FIXO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDM_FIXO)
            Me.columnDM = New Global.System.Data.DataColumn("DM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDM)
            Me.columnDIST_MIN = New Global.System.Data.DataColumn("DIST_MIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIST_MIN)
            Me.columnDIST_REAL = New Global.System.Data.DataColumn("DIST_REAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIST_REAL)
            Me.columnVFRETE = New Global.System.Data.DataColumn("VFRETE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVFRETE)
            Me.columnTOT_FRETE = New Global.System.Data.DataColumn("TOT_FRETE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOT_FRETE)
            Me.columnOBS = New Global.System.Data.DataColumn("OBS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBS)
            Me.columnSEQUENCIA = New Global.System.Data.DataColumn("SEQUENCIA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQUENCIA)
            Me.columnCOD_USU = New Global.System.Data.DataColumn("COD_USU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_USU)
            Me.columnSEQ_ID.Caption = "ID"
            Me.columnSEQ_ID.MaxLength = 20
            Me.columnNOME_OBRA.Caption = "OBRA"
            Me.columnNOME_OBRA.MaxLength = 40
            Me.columnHORAINI_DE.Caption = "INÍCIO DESCARGA"
            Me.columnHORAFIM_DE.Caption = "FIM DESCARGA"
            Me.columnNOME_JAZ.Caption = "JAZIDA"
            Me.columnNOME_JAZ.MaxLength = 50
            Me.columnCOD_FORN.Caption = "CÓD. FORNECEDOR"
            Me.columnCOD_FORN.MaxLength = 10
            Me.columnPLACA.MaxLength = 10
            Me.columnCOD_PROP.Caption = "CÓD. PROPRIETÁRIO"
            Me.columnCOD_PROP.MaxLength = 10
            Me.columnCOD_LOCADO.Caption = "CÓD. LOCADORA"
            Me.columnCOD_LOCADO.MaxLength = 10
            Me.columnMOTORISTA.MaxLength = 50
            Me.columnCPF_MOT.Caption = "CPF"
            Me.columnCPF_MOT.MaxLength = 15
            Me.columnCOD_MOT.Caption = "CÓD. MOTORISTA"
            Me.columnCOD_RUA.Caption = "RUA"
            Me.columnCOD_RUA.MaxLength = 10
            Me.columnEST_REF.Caption = "ESTACA DE REFERÊNCIA"
            Me.columnEST_REF.MaxLength = 5
            Me.columnEST_DESCAR.Caption = "ESTACA DE DESCARGA"
            Me.columnEST_DESCAR.MaxLength = 5
            Me.columnCAMADA.MaxLength = 20
            Me.columnNUM_CAMADA.Caption = "NÚMERO DA CAMADA"
            Me.columnNUM_CAMADA.MaxLength = 2
            Me.columnMATERIAL.MaxLength = 40
            Me.columnVOLUME.MaxLength = 5
            Me.columnDM_FIXO.Caption = "DMT/FIXO"
            Me.columnDM_FIXO.MaxLength = 4
            Me.columnDM.Caption = "DISTÂNCIA MORTA"
            Me.columnDM.MaxLength = 8
            Me.columnDIST_MIN.Caption = "DISTÂNCIA MÍNIMA"
            Me.columnDIST_MIN.MaxLength = 5
            Me.columnDIST_REAL.Caption = "DISTÂNCIA REAL"
            Me.columnDIST_REAL.MaxLength = 5
            Me.columnVFRETE.Caption = "VALOR FRETE"
            Me.columnTOT_FRETE.Caption = "TOTAL FRETE"
            Me.columnOBS.Caption = "OBSERVAÇÃO"
            Me.columnOBS.MaxLength = 50
            Me.columnSEQUENCIA.Caption = "SEQÜÊNCIA"
            Me.columnCOD_USU.Caption = "CÓD. USUÁRIO"
            Me.columnCOD_USU.MaxLength = 10
        End Sub
        
    End Class
    
End Class
