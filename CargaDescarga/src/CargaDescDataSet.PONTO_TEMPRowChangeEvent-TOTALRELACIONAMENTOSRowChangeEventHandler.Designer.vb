Partial Public Class CargaDescDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Partial Public Class PONTO_TEMPRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PONTO_TEMPRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PONTO_VazioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PONTO_VazioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PONTO_VazioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PONTO_VazioRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RES_CARGARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RES_CARGARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RES_CARGARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RES_CARGARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RES_CARGA_TEMPRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RES_CARGA_TEMPRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RES_CARGA_TEMPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RES_CARGA_TEMPRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RES_CARGA_VazioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RES_CARGA_VazioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RES_CARGA_VazioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RES_CARGA_VazioRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RES_DESCARGARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RES_DESCARGARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RES_DESCARGARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RES_DESCARGARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RES_DESCARGA_TEMPRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RES_DESCARGA_TEMPRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RES_DESCARGA_TEMPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RES_DESCARGA_TEMPRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RES_DESCARGA_VazioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RES_DESCARGA_VazioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RES_DESCARGA_VazioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RES_DESCARGA_VazioRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RES_SAIDARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RES_SAIDARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RES_SAIDARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RES_SAIDARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RES_TEMPRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RES_TEMPRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RES_TEMPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RES_TEMPRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RES_TEMP_VazioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RES_TEMP_VazioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RES_TEMP_VazioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RES_TEMP_VazioRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RUA_TempRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RUA_TempRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RUA_TempRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RUA_TempRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SerialRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SerialRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SerialRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SerialRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabelasPalmPCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TabelasPalmPCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TabelasPalmPCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TabelasPalmPCRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabelasPCPalmRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TabelasPCPalmRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TabelasPCPalmRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TabelasPCPalmRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class USUARIO_TempRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As USUARIO_TempRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As USUARIO_TempRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As USUARIO_TempRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VEICULO_TempRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VEICULO_TempRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VEICULO_TempRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VEICULO_TempRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CargaEDescargaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CargaEDescargaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CargaEDescargaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CargaEDescargaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ConsDescargasSemCargaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ConsDescargasSemCargaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ConsDescargasSemCargaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ConsDescargasSemCargaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ConsObservacoesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ConsObservacoesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ConsObservacoesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ConsObservacoesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DESCARGASEMCARGARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DESCARGASEMCARGARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DESCARGASEMCARGARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DESCARGASEMCARGARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IDDESCARGASSEMJAZIDARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IDDESCARGASSEMJAZIDARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IDDESCARGASSEMJAZIDARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IDDESCARGASSEMJAZIDARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OBRASPENDENTESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OBRASPENDENTESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OBRASPENDENTESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OBRASPENDENTESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TOTALPENDENCIASCARGARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TOTALPENDENCIASCARGARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TOTALPENDENCIASCARGARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TOTALPENDENCIASCARGARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TOTALPENDENCIASDESCARGARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TOTALPENDENCIASDESCARGARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TOTALPENDENCIASDESCARGARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TOTALPENDENCIASDESCARGARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TOTALRELACIONAMENTOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TOTALRELACIONAMENTOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TOTALRELACIONAMENTOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TOTALRELACIONAMENTOSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the method that handles the <see cref="CAMADARowChanging"/>, <see cref="CAMADARowDeleting"/>, or <see cref="CAMADARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub CAMADARowChangeEventHandler(ByVal sender As Object, ByVal e As CAMADARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="CAMADA_TempRowChanging"/>, <see cref="CAMADA_TempRowDeleting"/>, or <see cref="CAMADA_TempRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub CAMADA_TempRowChangeEventHandler(ByVal sender As Object, ByVal e As CAMADA_TempRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="CAM_MATRowChanging"/>, <see cref="CAM_MATRowDeleting"/>, or <see cref="CAM_MATRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub CAM_MATRowChangeEventHandler(ByVal sender As Object, ByVal e As CAM_MATRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="CAM_MAT_TempRowChanging"/>, <see cref="CAM_MAT_TempRowDeleting"/>, or <see cref="CAM_MAT_TempRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub CAM_MAT_TempRowChangeEventHandler(ByVal sender As Object, ByVal e As CAM_MAT_TempRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="CAM_ORDRowChanging"/>, <see cref="CAM_ORDRowDeleting"/>, or <see cref="CAM_ORDRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub CAM_ORDRowChangeEventHandler(ByVal sender As Object, ByVal e As CAM_ORDRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="CAM_ORD_TempRowChanging"/>, <see cref="CAM_ORD_TempRowDeleting"/>, or <see cref="CAM_ORD_TempRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub CAM_ORD_TempRowChangeEventHandler(ByVal sender As Object, ByVal e As CAM_ORD_TempRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="CARGASRowChanging"/>, <see cref="CARGASRowDeleting"/>, or <see cref="CARGASRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub CARGASRowChangeEventHandler(ByVal sender As Object, ByVal e As CARGASRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="CARGA_DESCARGARowChanging"/>, <see cref="CARGA_DESCARGARowDeleting"/>, or <see cref="CARGA_DESCARGARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub CARGA_DESCARGARowChangeEventHandler(ByVal sender As Object, ByVal e As CARGA_DESCARGARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="CREDITORowChanging"/>, <see cref="CREDITORowDeleting"/>, or <see cref="CREDITORowDeleted"/> event.
    '''</summary>
    Public Delegate Sub CREDITORowChangeEventHandler(ByVal sender As Object, ByVal e As CREDITORowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="CREDITO_VazioRowChanging"/>, <see cref="CREDITO_VazioRowDeleting"/>, or <see cref="CREDITO_VazioRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub CREDITO_VazioRowChangeEventHandler(ByVal sender As Object, ByVal e As CREDITO_VazioRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="CargaEDescargaRowChanging"/>, <see cref="CargaEDescargaRowDeleting"/>, or <see cref="CargaEDescargaRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub CargaEDescargaRowChangeEventHandler(ByVal sender As Object, ByVal e As CargaEDescargaRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="ConsDescargasSemCargaRowChanging"/>, <see cref="ConsDescargasSemCargaRowDeleting"/>, or <see cref="ConsDescargasSemCargaRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub ConsDescargasSemCargaRowChangeEventHandler(ByVal sender As Object, ByVal e As ConsDescargasSemCargaRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="ConsObservacoesRowChanging"/>, <see cref="ConsObservacoesRowDeleting"/>, or <see cref="ConsObservacoesRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub ConsObservacoesRowChangeEventHandler(ByVal sender As Object, ByVal e As ConsObservacoesRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="DATASRowChanging"/>, <see cref="DATASRowDeleting"/>, or <see cref="DATASRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub DATASRowChangeEventHandler(ByVal sender As Object, ByVal e As DATASRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="DESCARGASEMCARGARowChanging"/>, <see cref="DESCARGASEMCARGARowDeleting"/>, or <see cref="DESCARGASEMCARGARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub DESCARGASEMCARGARowChangeEventHandler(ByVal sender As Object, ByVal e As DESCARGASEMCARGARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="DESCARGASRowChanging"/>, <see cref="DESCARGASRowDeleting"/>, or <see cref="DESCARGASRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub DESCARGASRowChangeEventHandler(ByVal sender As Object, ByVal e As DESCARGASRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="DESCARGASSEMJAZIDARowChanging"/>, <see cref="DESCARGASSEMJAZIDARowDeleting"/>, or <see cref="DESCARGASSEMJAZIDARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub DESCARGASSEMJAZIDARowChangeEventHandler(ByVal sender As Object, ByVal e As DESCARGASSEMJAZIDARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="DETALHAMENTOCARGARowChanging"/>, <see cref="DETALHAMENTOCARGARowDeleting"/>, or <see cref="DETALHAMENTOCARGARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub DETALHAMENTOCARGARowChangeEventHandler(ByVal sender As Object, ByVal e As DETALHAMENTOCARGARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="DETALHAMENTODESCARGARowChanging"/>, <see cref="DETALHAMENTODESCARGARowDeleting"/>, or <see cref="DETALHAMENTODESCARGARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub DETALHAMENTODESCARGARowChangeEventHandler(ByVal sender As Object, ByVal e As DETALHAMENTODESCARGARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="ESTACARowChanging"/>, <see cref="ESTACARowDeleting"/>, or <see cref="ESTACARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub ESTACARowChangeEventHandler(ByVal sender As Object, ByVal e As ESTACARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="ESTACA_TempRowChanging"/>, <see cref="ESTACA_TempRowDeleting"/>, or <see cref="ESTACA_TempRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub ESTACA_TempRowChangeEventHandler(ByVal sender As Object, ByVal e As ESTACA_TempRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="EnderecosRowChanging"/>, <see cref="EnderecosRowDeleting"/>, or <see cref="EnderecosRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub EnderecosRowChangeEventHandler(ByVal sender As Object, ByVal e As EnderecosRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="HABILITARowChanging"/>, <see cref="HABILITARowDeleting"/>, or <see cref="HABILITARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub HABILITARowChangeEventHandler(ByVal sender As Object, ByVal e As HABILITARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="IDDESCARGASSEMJAZIDARowChanging"/>, <see cref="IDDESCARGASSEMJAZIDARowDeleting"/>, or <see cref="IDDESCARGASSEMJAZIDARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub IDDESCARGASSEMJAZIDARowChangeEventHandler(ByVal sender As Object, ByVal e As IDDESCARGASSEMJAZIDARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="JAZIDARowChanging"/>, <see cref="JAZIDARowDeleting"/>, or <see cref="JAZIDARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub JAZIDARowChangeEventHandler(ByVal sender As Object, ByVal e As JAZIDARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="JAZIDA_TempRowChanging"/>, <see cref="JAZIDA_TempRowDeleting"/>, or <see cref="JAZIDA_TempRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub JAZIDA_TempRowChangeEventHandler(ByVal sender As Object, ByVal e As JAZIDA_TempRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="JAZ_OBRARowChanging"/>, <see cref="JAZ_OBRARowDeleting"/>, or <see cref="JAZ_OBRARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub JAZ_OBRARowChangeEventHandler(ByVal sender As Object, ByVal e As JAZ_OBRARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="JAZ_OBRA_TempRowChanging"/>, <see cref="JAZ_OBRA_TempRowDeleting"/>, or <see cref="JAZ_OBRA_TempRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub JAZ_OBRA_TempRowChangeEventHandler(ByVal sender As Object, ByVal e As JAZ_OBRA_TempRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="MATERIALRowChanging"/>, <see cref="MATERIALRowDeleting"/>, or <see cref="MATERIALRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub MATERIALRowChangeEventHandler(ByVal sender As Object, ByVal e As MATERIALRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="MATERIAL_TempRowChanging"/>, <see cref="MATERIAL_TempRowDeleting"/>, or <see cref="MATERIAL_TempRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub MATERIAL_TempRowChangeEventHandler(ByVal sender As Object, ByVal e As MATERIAL_TempRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="MOTORISTARowChanging"/>, <see cref="MOTORISTARowDeleting"/>, or <see cref="MOTORISTARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub MOTORISTARowChangeEventHandler(ByVal sender As Object, ByVal e As MOTORISTARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="MOTORISTA_TempRowChanging"/>, <see cref="MOTORISTA_TempRowDeleting"/>, or <see cref="MOTORISTA_TempRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub MOTORISTA_TempRowChangeEventHandler(ByVal sender As Object, ByVal e As MOTORISTA_TempRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="OBRARowChanging"/>, <see cref="OBRARowDeleting"/>, or <see cref="OBRARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub OBRARowChangeEventHandler(ByVal sender As Object, ByVal e As OBRARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="OBRASPENDENTESRowChanging"/>, <see cref="OBRASPENDENTESRowDeleting"/>, or <see cref="OBRASPENDENTESRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub OBRASPENDENTESRowChangeEventHandler(ByVal sender As Object, ByVal e As OBRASPENDENTESRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="OBRA_TempRowChanging"/>, <see cref="OBRA_TempRowDeleting"/>, or <see cref="OBRA_TempRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub OBRA_TempRowChangeEventHandler(ByVal sender As Object, ByVal e As OBRA_TempRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="PLACASRowChanging"/>, <see cref="PLACASRowDeleting"/>, or <see cref="PLACASRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub PLACASRowChangeEventHandler(ByVal sender As Object, ByVal e As PLACASRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="PLACAS_PENDENCIASRowChanging"/>, <see cref="PLACAS_PENDENCIASRowDeleting"/>, or <see cref="PLACAS_PENDENCIASRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub PLACAS_PENDENCIASRowChangeEventHandler(ByVal sender As Object, ByVal e As PLACAS_PENDENCIASRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="PONTORowChanging"/>, <see cref="PONTORowDeleting"/>, or <see cref="PONTORowDeleted"/> event.
    '''</summary>
    Public Delegate Sub PONTORowChangeEventHandler(ByVal sender As Object, ByVal e As PONTORowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="PONTO_TEMPRowChanging"/>, <see cref="PONTO_TEMPRowDeleting"/>, or <see cref="PONTO_TEMPRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub PONTO_TEMPRowChangeEventHandler(ByVal sender As Object, ByVal e As PONTO_TEMPRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="PONTO_VazioRowChanging"/>, <see cref="PONTO_VazioRowDeleting"/>, or <see cref="PONTO_VazioRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub PONTO_VazioRowChangeEventHandler(ByVal sender As Object, ByVal e As PONTO_VazioRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="PendenciasCargaRowChanging"/>, <see cref="PendenciasCargaRowDeleting"/>, or <see cref="PendenciasCargaRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub PendenciasCargaRowChangeEventHandler(ByVal sender As Object, ByVal e As PendenciasCargaRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="PendenciasDescargaRowChanging"/>, <see cref="PendenciasDescargaRowDeleting"/>, or <see cref="PendenciasDescargaRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub PendenciasDescargaRowChangeEventHandler(ByVal sender As Object, ByVal e As PendenciasDescargaRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="RELDESCARGASPENDENTESRowChanging"/>, <see cref="RELDESCARGASPENDENTESRowDeleting"/>, or <see cref="RELDESCARGASPENDENTESRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub RELDESCARGASPENDENTESRowChangeEventHandler(ByVal sender As Object, ByVal e As RELDESCARGASPENDENTESRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="RELOBRASPENDENTESRowChanging"/>, <see cref="RELOBRASPENDENTESRowDeleting"/>, or <see cref="RELOBRASPENDENTESRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub RELOBRASPENDENTESRowChangeEventHandler(ByVal sender As Object, ByVal e As RELOBRASPENDENTESRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="RES_CARGARowChanging"/>, <see cref="RES_CARGARowDeleting"/>, or <see cref="RES_CARGARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub RES_CARGARowChangeEventHandler(ByVal sender As Object, ByVal e As RES_CARGARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="RES_CARGA_TEMPRowChanging"/>, <see cref="RES_CARGA_TEMPRowDeleting"/>, or <see cref="RES_CARGA_TEMPRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub RES_CARGA_TEMPRowChangeEventHandler(ByVal sender As Object, ByVal e As RES_CARGA_TEMPRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="RES_CARGA_VazioRowChanging"/>, <see cref="RES_CARGA_VazioRowDeleting"/>, or <see cref="RES_CARGA_VazioRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub RES_CARGA_VazioRowChangeEventHandler(ByVal sender As Object, ByVal e As RES_CARGA_VazioRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="RES_DESCARGARowChanging"/>, <see cref="RES_DESCARGARowDeleting"/>, or <see cref="RES_DESCARGARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub RES_DESCARGARowChangeEventHandler(ByVal sender As Object, ByVal e As RES_DESCARGARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="RES_DESCARGA_TEMPRowChanging"/>, <see cref="RES_DESCARGA_TEMPRowDeleting"/>, or <see cref="RES_DESCARGA_TEMPRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub RES_DESCARGA_TEMPRowChangeEventHandler(ByVal sender As Object, ByVal e As RES_DESCARGA_TEMPRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="RES_DESCARGA_VazioRowChanging"/>, <see cref="RES_DESCARGA_VazioRowDeleting"/>, or <see cref="RES_DESCARGA_VazioRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub RES_DESCARGA_VazioRowChangeEventHandler(ByVal sender As Object, ByVal e As RES_DESCARGA_VazioRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="RES_SAIDARowChanging"/>, <see cref="RES_SAIDARowDeleting"/>, or <see cref="RES_SAIDARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub RES_SAIDARowChangeEventHandler(ByVal sender As Object, ByVal e As RES_SAIDARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="RES_TEMPRowChanging"/>, <see cref="RES_TEMPRowDeleting"/>, or <see cref="RES_TEMPRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub RES_TEMPRowChangeEventHandler(ByVal sender As Object, ByVal e As RES_TEMPRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="RES_TEMP_VazioRowChanging"/>, <see cref="RES_TEMP_VazioRowDeleting"/>, or <see cref="RES_TEMP_VazioRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub RES_TEMP_VazioRowChangeEventHandler(ByVal sender As Object, ByVal e As RES_TEMP_VazioRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="RUARowChanging"/>, <see cref="RUARowDeleting"/>, or <see cref="RUARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub RUARowChangeEventHandler(ByVal sender As Object, ByVal e As RUARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="RUA_TempRowChanging"/>, <see cref="RUA_TempRowDeleting"/>, or <see cref="RUA_TempRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub RUA_TempRowChangeEventHandler(ByVal sender As Object, ByVal e As RUA_TempRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="SerialRowChanging"/>, <see cref="SerialRowDeleting"/>, or <see cref="SerialRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub SerialRowChangeEventHandler(ByVal sender As Object, ByVal e As SerialRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="TOTALPENDENCIASCARGARowChanging"/>, <see cref="TOTALPENDENCIASCARGARowDeleting"/>, or <see cref="TOTALPENDENCIASCARGARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub TOTALPENDENCIASCARGARowChangeEventHandler(ByVal sender As Object, ByVal e As TOTALPENDENCIASCARGARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="TOTALPENDENCIASDESCARGARowChanging"/>, <see cref="TOTALPENDENCIASDESCARGARowDeleting"/>, or <see cref="TOTALPENDENCIASDESCARGARowDeleted"/> event.
    '''</summary>
    Public Delegate Sub TOTALPENDENCIASDESCARGARowChangeEventHandler(ByVal sender As Object, ByVal e As TOTALPENDENCIASDESCARGARowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="TOTALRELACIONAMENTOSRowChanging"/>, <see cref="TOTALRELACIONAMENTOSRowDeleting"/>, or <see cref="TOTALRELACIONAMENTOSRowDeleted"/> event.
    '''</summary>
    Public Delegate Sub TOTALRELACIONAMENTOSRowChangeEventHandler(ByVal sender As Object, ByVal e As TOTALRELACIONAMENTOSRowChangeEvent)
    
End Class
