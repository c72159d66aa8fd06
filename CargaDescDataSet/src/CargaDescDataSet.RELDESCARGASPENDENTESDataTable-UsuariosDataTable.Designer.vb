Option Strict Off
Option Explicit On

Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RELDESCARGASPENDENTESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            Me.columnCOD_OBRA = MyBase.Columns("COD_OBRA")
            Me.columnNOME_RUA = MyBase.Columns("NOME_RUA")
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
            Me.columnCOD_OBRA = New Global.System.Data.DataColumn("COD_OBRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_OBRA)
            Me.columnNOME_RUA = New Global.System.Data.DataColumn("NOME_RUA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOME_RUA)
            Me.columnSEQ_ID.MaxLength = 20
            Me.columnNOME_OBRA.MaxLength = 40
            Me.columnNOME_JAZ.MaxLength = 50
            Me.columnCOD_FORN.MaxLength = 10
            Me.columnPLACA.MaxLength = 10
            Me.columnCOD_PROP.MaxLength = 10
            Me.columnCOD_LOCADO.MaxLength = 10
            Me.columnMOTORISTA.MaxLength = 50
            Me.columnCPF_MOT.MaxLength = 15
            Me.columnCOD_RUA.MaxLength = 10
            Me.columnEST_REF.MaxLength = 5
            Me.columnEST_DESCAR.MaxLength = 5
            Me.columnCAMADA.MaxLength = 20
            Me.columnNUM_CAMADA.MaxLength = 2
            Me.columnMATERIAL.MaxLength = 40
            Me.columnVOLUME.MaxLength = 5
            Me.columnDM_FIXO.MaxLength = 4
            Me.columnDM.MaxLength = 8
            Me.columnDIST_MIN.MaxLength = 5
            Me.columnDIST_REAL.MaxLength = 5
            Me.columnOBS.MaxLength = 50
            Me.columnCOD_USU.MaxLength = 10
            Me.columnCOD_OBRA.MaxLength = 10
            Me.columnNOME_RUA.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRELDESCARGASPENDENTESRow() As CargaDescDataSet.RELDESCARGASPENDENTESRow
            Return CType(Me.NewRow,CargaDescDataSet.RELDESCARGASPENDENTESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RELDESCARGASPENDENTESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CargaDescDataSet.RELDESCARGASPENDENTESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RELDESCARGASPENDENTESRowChanged(Me, New RELDESCARGASPENDENTESRowChangeEvent(CType(e.Row,CargaDescDataSet.RELDESCARGASPENDENTESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RELDESCARGASPENDENTESRowChanging(Me, New RELDESCARGASPENDENTESRowChangeEvent(CType(e.Row,CargaDescDataSet.RELDESCARGASPENDENTESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RELDESCARGASPENDENTESRowDeleted(Me, New RELDESCARGASPENDENTESRowChangeEvent(CType(e.Row,CargaDescDataSet.RELDESCARGASPENDENTESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RELDESCARGASPENDENTESRowDeleting(Me, New RELDESCARGASPENDENTESRowChangeEvent(CType(e.Row,CargaDescDataSet.RELDESCARGASPENDENTESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRELDESCARGASPENDENTESRow(ByVal row As CargaDescDataSet.RELDESCARGASPENDENTESRow)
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
            attribute2.FixedValue = "RELDESCARGASPENDENTESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class RELOBRASPENDENTESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCOD_OBRA As Global.System.Data.DataColumn
        
        Private columnNOME_OBRA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RELOBRASPENDENTES"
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
        Public ReadOnly Property COD_OBRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_OBRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOME_OBRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOME_OBRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RELOBRASPENDENTESRow
            Get
                Return CType(Me.Rows(index),RELOBRASPENDENTESRow)
            End Get
        End Property
        
        Public Event RELOBRASPENDENTESRowChanging As RELOBRASPENDENTESRowChangeEventHandler
        
        Public Event RELOBRASPENDENTESRowChanged As RELOBRASPENDENTESRowChangeEventHandler
        
        Public Event RELOBRASPENDENTESRowDeleting As RELOBRASPENDENTESRowChangeEventHandler
        
        Public Event RELOBRASPENDENTESRowDeleted As RELOBRASPENDENTESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRELOBRASPENDENTESRow(ByVal row As RELOBRASPENDENTESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRELOBRASPENDENTESRow(ByVal COD_OBRA As String, ByVal NOME_OBRA As String) As RELOBRASPENDENTESRow
            Dim rowRELOBRASPENDENTESRow As RELOBRASPENDENTESRow = CType(Me.NewRow,RELOBRASPENDENTESRow)
            Dim columnValuesArray() As Object = New Object() {COD_OBRA, NOME_OBRA}
            rowRELOBRASPENDENTESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRELOBRASPENDENTESRow)
            Return rowRELOBRASPENDENTESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RELOBRASPENDENTESDataTable = CType(MyBase.Clone,RELOBRASPENDENTESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RELOBRASPENDENTESDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCOD_OBRA = MyBase.Columns("COD_OBRA")
            Me.columnNOME_OBRA = MyBase.Columns("NOME_OBRA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCOD_OBRA = New Global.System.Data.DataColumn("COD_OBRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_OBRA)
            Me.columnNOME_OBRA = New Global.System.Data.DataColumn("NOME_OBRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOME_OBRA)
            Me.columnCOD_OBRA.MaxLength = 10
            Me.columnNOME_OBRA.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRELOBRASPENDENTESRow() As RELOBRASPENDENTESRow
            Return CType(Me.NewRow,RELOBRASPENDENTESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RELOBRASPENDENTESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RELOBRASPENDENTESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RELOBRASPENDENTESRowChanged(Me, New RELOBRASPENDENTESRowChangeEvent(CType(e.Row,RELOBRASPENDENTESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RELOBRASPENDENTESRowChanging(Me, New RELOBRASPENDENTESRowChangeEvent(CType(e.Row,RELOBRASPENDENTESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RELOBRASPENDENTESRowDeleted(Me, New RELOBRASPENDENTESRowChangeEvent(CType(e.Row,RELOBRASPENDENTESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RELOBRASPENDENTESRowDeleting(Me, New RELOBRASPENDENTESRowChangeEvent(CType(e.Row,RELOBRASPENDENTESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRELOBRASPENDENTESRow(ByVal row As RELOBRASPENDENTESRow)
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
            attribute2.FixedValue = "RELOBRASPENDENTESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class UsuariosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUsuario As Global.System.Data.DataColumn
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnSenha As Global.System.Data.DataColumn
        
        Private columnAdministrador As Global.System.Data.DataColumn
        
        Private columnSupervidor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Usuarios"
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
        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property
        
        Public Event UsuariosRowChanging As UsuariosRowChangeEventHandler
        
        Public Event UsuariosRowChanged As UsuariosRowChangeEventHandler
        
        Public Event UsuariosRowDeleting As UsuariosRowChangeEventHandler
        
        Public Event UsuariosRowDeleted As UsuariosRowChangeEventHandler
        
    End Class
    
End Class
