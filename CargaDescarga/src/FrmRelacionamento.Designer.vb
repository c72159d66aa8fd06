<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelacionamento
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRelacionamento))
        Me.GRIDCARGA = New System.Windows.Forms.DataGridView
        Me.SEQIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HORADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JAZIDADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MATERIALDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PLACADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OBSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CARGASBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CargaDescDataSet = New CargaDescarga.CargaDescDataSet
        Me.GRIDDESCARGA = New System.Windows.Forms.DataGridView
        Me.SEQIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATADataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HORADataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JAZIDADataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MATERIALDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PLACADataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OBSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DESCARGASBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.CmdRemoverRelacionamento = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LblCarga = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.LblStatus = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.LblPlaca = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.CmbPlaca = New System.Windows.Forms.ComboBox
        Me.PLACASBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CmdPesquisar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CARGASTableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.CARGASTableAdapter
        Me.DESCARGASTableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.DESCARGASTableAdapter
        Me.PLACASTableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.PLACASTableAdapter
        Me.LblTotalRelacionamento = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.LblTotalPendenciasCarga = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.LblTotalPendenciasDescarga = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        CType(Me.GRIDCARGA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CARGASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CargaDescDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GRIDDESCARGA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DESCARGASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdRemoverRelacionamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblCarga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblPlaca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLACASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdPesquisar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblTotalRelacionamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblTotalPendenciasCarga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblTotalPendenciasDescarga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GRIDCARGA
        '
        Me.GRIDCARGA.AllowUserToAddRows = False
        Me.GRIDCARGA.AllowUserToDeleteRows = False
        Me.GRIDCARGA.AutoGenerateColumns = False
        Me.GRIDCARGA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GRIDCARGA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SEQIDDataGridViewTextBoxColumn, Me.DATADataGridViewTextBoxColumn, Me.HORADataGridViewTextBoxColumn, Me.JAZIDADataGridViewTextBoxColumn, Me.MATERIALDataGridViewTextBoxColumn, Me.PLACADataGridViewTextBoxColumn, Me.OBSDataGridViewTextBoxColumn})
        Me.GRIDCARGA.DataSource = Me.CARGASBindingSource
        Me.GRIDCARGA.Location = New System.Drawing.Point(5, 113)
        Me.GRIDCARGA.MultiSelect = False
        Me.GRIDCARGA.Name = "GRIDCARGA"
        Me.GRIDCARGA.ReadOnly = True
        Me.GRIDCARGA.Size = New System.Drawing.Size(487, 496)
        Me.GRIDCARGA.TabIndex = 5
        '
        'SEQIDDataGridViewTextBoxColumn
        '
        Me.SEQIDDataGridViewTextBoxColumn.DataPropertyName = "SEQ_ID"
        Me.SEQIDDataGridViewTextBoxColumn.HeaderText = "SEQ_ID"
        Me.SEQIDDataGridViewTextBoxColumn.Name = "SEQIDDataGridViewTextBoxColumn"
        Me.SEQIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.SEQIDDataGridViewTextBoxColumn.Visible = False
        Me.SEQIDDataGridViewTextBoxColumn.Width = 62
        '
        'DATADataGridViewTextBoxColumn
        '
        Me.DATADataGridViewTextBoxColumn.DataPropertyName = "DATA"
        Me.DATADataGridViewTextBoxColumn.HeaderText = "DATA"
        Me.DATADataGridViewTextBoxColumn.Name = "DATADataGridViewTextBoxColumn"
        Me.DATADataGridViewTextBoxColumn.ReadOnly = True
        Me.DATADataGridViewTextBoxColumn.Width = 62
        '
        'HORADataGridViewTextBoxColumn
        '
        Me.HORADataGridViewTextBoxColumn.DataPropertyName = "HORA"
        DataGridViewCellStyle3.Format = "t"
        Me.HORADataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.HORADataGridViewTextBoxColumn.HeaderText = "HORA"
        Me.HORADataGridViewTextBoxColumn.Name = "HORADataGridViewTextBoxColumn"
        Me.HORADataGridViewTextBoxColumn.ReadOnly = True
        Me.HORADataGridViewTextBoxColumn.Width = 62
        '
        'JAZIDADataGridViewTextBoxColumn
        '
        Me.JAZIDADataGridViewTextBoxColumn.DataPropertyName = "JAZIDA"
        Me.JAZIDADataGridViewTextBoxColumn.HeaderText = "JAZIDA"
        Me.JAZIDADataGridViewTextBoxColumn.Name = "JAZIDADataGridViewTextBoxColumn"
        Me.JAZIDADataGridViewTextBoxColumn.ReadOnly = True
        Me.JAZIDADataGridViewTextBoxColumn.Width = 95
        '
        'MATERIALDataGridViewTextBoxColumn
        '
        Me.MATERIALDataGridViewTextBoxColumn.DataPropertyName = "MATERIAL"
        Me.MATERIALDataGridViewTextBoxColumn.HeaderText = "MATERIAL"
        Me.MATERIALDataGridViewTextBoxColumn.Name = "MATERIALDataGridViewTextBoxColumn"
        Me.MATERIALDataGridViewTextBoxColumn.ReadOnly = True
        Me.MATERIALDataGridViewTextBoxColumn.Width = 95
        '
        'PLACADataGridViewTextBoxColumn
        '
        Me.PLACADataGridViewTextBoxColumn.DataPropertyName = "PLACA"
        Me.PLACADataGridViewTextBoxColumn.HeaderText = "PLACA"
        Me.PLACADataGridViewTextBoxColumn.Name = "PLACADataGridViewTextBoxColumn"
        Me.PLACADataGridViewTextBoxColumn.ReadOnly = True
        Me.PLACADataGridViewTextBoxColumn.Visible = False
        Me.PLACADataGridViewTextBoxColumn.Width = 62
        '
        'OBSDataGridViewTextBoxColumn
        '
        Me.OBSDataGridViewTextBoxColumn.DataPropertyName = "OBS"
        Me.OBSDataGridViewTextBoxColumn.HeaderText = "OBS"
        Me.OBSDataGridViewTextBoxColumn.Name = "OBSDataGridViewTextBoxColumn"
        Me.OBSDataGridViewTextBoxColumn.ReadOnly = True
        Me.OBSDataGridViewTextBoxColumn.Width = 80
        '
        'CARGASBindingSource
        '
        Me.CARGASBindingSource.DataMember = "CARGAS"
        Me.CARGASBindingSource.DataSource = Me.CargaDescDataSet
        '
        'CargaDescDataSet
        '
        Me.CargaDescDataSet.DataSetName = "CargaDescDataSet"
        Me.CargaDescDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GRIDDESCARGA
        '
        Me.GRIDDESCARGA.AllowUserToAddRows = False
        Me.GRIDDESCARGA.AllowUserToDeleteRows = False
        Me.GRIDDESCARGA.AutoGenerateColumns = False
        Me.GRIDDESCARGA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GRIDDESCARGA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SEQIDDataGridViewTextBoxColumn1, Me.DATADataGridViewTextBoxColumn1, Me.HORADataGridViewTextBoxColumn1, Me.JAZIDADataGridViewTextBoxColumn1, Me.MATERIALDataGridViewTextBoxColumn1, Me.PLACADataGridViewTextBoxColumn1, Me.OBSDataGridViewTextBoxColumn1})
        Me.GRIDDESCARGA.DataSource = Me.DESCARGASBindingSource
        Me.GRIDDESCARGA.Location = New System.Drawing.Point(526, 113)
        Me.GRIDDESCARGA.MultiSelect = False
        Me.GRIDDESCARGA.Name = "GRIDDESCARGA"
        Me.GRIDDESCARGA.ReadOnly = True
        Me.GRIDDESCARGA.Size = New System.Drawing.Size(487, 496)
        Me.GRIDDESCARGA.TabIndex = 7
        '
        'SEQIDDataGridViewTextBoxColumn1
        '
        Me.SEQIDDataGridViewTextBoxColumn1.DataPropertyName = "SEQ_ID"
        Me.SEQIDDataGridViewTextBoxColumn1.HeaderText = "SEQ_ID"
        Me.SEQIDDataGridViewTextBoxColumn1.Name = "SEQIDDataGridViewTextBoxColumn1"
        Me.SEQIDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SEQIDDataGridViewTextBoxColumn1.Visible = False
        '
        'DATADataGridViewTextBoxColumn1
        '
        Me.DATADataGridViewTextBoxColumn1.DataPropertyName = "DATA"
        Me.DATADataGridViewTextBoxColumn1.HeaderText = "DATA"
        Me.DATADataGridViewTextBoxColumn1.Name = "DATADataGridViewTextBoxColumn1"
        Me.DATADataGridViewTextBoxColumn1.ReadOnly = True
        Me.DATADataGridViewTextBoxColumn1.Width = 62
        '
        'HORADataGridViewTextBoxColumn1
        '
        Me.HORADataGridViewTextBoxColumn1.DataPropertyName = "HORA"
        DataGridViewCellStyle4.Format = "t"
        Me.HORADataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle4
        Me.HORADataGridViewTextBoxColumn1.HeaderText = "HORA"
        Me.HORADataGridViewTextBoxColumn1.Name = "HORADataGridViewTextBoxColumn1"
        Me.HORADataGridViewTextBoxColumn1.ReadOnly = True
        Me.HORADataGridViewTextBoxColumn1.Width = 62
        '
        'JAZIDADataGridViewTextBoxColumn1
        '
        Me.JAZIDADataGridViewTextBoxColumn1.DataPropertyName = "JAZIDA"
        Me.JAZIDADataGridViewTextBoxColumn1.HeaderText = "JAZIDA"
        Me.JAZIDADataGridViewTextBoxColumn1.Name = "JAZIDADataGridViewTextBoxColumn1"
        Me.JAZIDADataGridViewTextBoxColumn1.ReadOnly = True
        Me.JAZIDADataGridViewTextBoxColumn1.Width = 95
        '
        'MATERIALDataGridViewTextBoxColumn1
        '
        Me.MATERIALDataGridViewTextBoxColumn1.DataPropertyName = "MATERIAL"
        Me.MATERIALDataGridViewTextBoxColumn1.HeaderText = "MATERIAL"
        Me.MATERIALDataGridViewTextBoxColumn1.Name = "MATERIALDataGridViewTextBoxColumn1"
        Me.MATERIALDataGridViewTextBoxColumn1.ReadOnly = True
        Me.MATERIALDataGridViewTextBoxColumn1.Width = 95
        '
        'PLACADataGridViewTextBoxColumn1
        '
        Me.PLACADataGridViewTextBoxColumn1.DataPropertyName = "PLACA"
        Me.PLACADataGridViewTextBoxColumn1.HeaderText = "PLACA"
        Me.PLACADataGridViewTextBoxColumn1.Name = "PLACADataGridViewTextBoxColumn1"
        Me.PLACADataGridViewTextBoxColumn1.ReadOnly = True
        Me.PLACADataGridViewTextBoxColumn1.Visible = False
        '
        'OBSDataGridViewTextBoxColumn1
        '
        Me.OBSDataGridViewTextBoxColumn1.DataPropertyName = "OBS"
        Me.OBSDataGridViewTextBoxColumn1.HeaderText = "OBS"
        Me.OBSDataGridViewTextBoxColumn1.Name = "OBSDataGridViewTextBoxColumn1"
        Me.OBSDataGridViewTextBoxColumn1.ReadOnly = True
        Me.OBSDataGridViewTextBoxColumn1.Width = 80
        '
        'DESCARGASBindingSource
        '
        Me.DESCARGASBindingSource.DataMember = "DESCARGAS"
        Me.DESCARGASBindingSource.DataSource = Me.CargaDescDataSet
        '
        'ToolTip
        '
        Me.ToolTip.AutoPopDelay = 4000
        Me.ToolTip.InitialDelay = 500
        Me.ToolTip.ReshowDelay = 100
        '
        'CmdRemoverRelacionamento
        '
        Me.CmdRemoverRelacionamento.DirtyPaletteCounter = 36
        Me.CmdRemoverRelacionamento.Location = New System.Drawing.Point(494, 302)
        Me.CmdRemoverRelacionamento.Name = "CmdRemoverRelacionamento"
        Me.CmdRemoverRelacionamento.Size = New System.Drawing.Size(30, 30)
        Me.CmdRemoverRelacionamento.TabIndex = 1
        Me.ToolTip.SetToolTip(Me.CmdRemoverRelacionamento, "Remove o relacionamento do item selecionado")
        Me.CmdRemoverRelacionamento.Values.ExtraText = ""
        Me.CmdRemoverRelacionamento.Values.Image = CType(resources.GetObject("CmdRemoverRelacionamento.Values.Image"), System.Drawing.Image)
        Me.CmdRemoverRelacionamento.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CmdRemoverRelacionamento.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CmdRemoverRelacionamento.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CmdRemoverRelacionamento.Values.Text = ""
        '
        'LblCarga
        '
        Me.LblCarga.AutoSize = False
        Me.LblCarga.DirtyPaletteCounter = 65
        Me.LblCarga.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.LblCarga.Location = New System.Drawing.Point(5, 83)
        Me.LblCarga.Name = "LblCarga"
        Me.LblCarga.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.LblCarga.Size = New System.Drawing.Size(487, 24)
        Me.LblCarga.TabIndex = 4
        Me.LblCarga.Text = "CARGA"
        Me.LblCarga.Values.ExtraText = ""
        Me.LblCarga.Values.Image = Nothing
        Me.LblCarga.Values.Text = "CARGA"
        '
        'LblStatus
        '
        Me.LblStatus.AutoSize = False
        Me.LblStatus.DirtyPaletteCounter = 29
        Me.LblStatus.Location = New System.Drawing.Point(376, 627)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(266, 25)
        Me.LblStatus.TabIndex = 10
        Me.LblStatus.Values.ExtraText = ""
        Me.LblStatus.Values.Image = Nothing
        Me.LblStatus.Values.Text = ""
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.AutoSize = False
        Me.KryptonLabel1.DirtyPaletteCounter = 69
        Me.KryptonLabel1.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel1.Location = New System.Drawing.Point(526, 83)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonLabel1.Size = New System.Drawing.Size(485, 24)
        Me.KryptonLabel1.TabIndex = 11
        Me.KryptonLabel1.Text = "DESCARGA"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "DESCARGA"
        '
        'LblPlaca
        '
        Me.LblPlaca.AutoSize = False
        Me.LblPlaca.DirtyPaletteCounter = 67
        Me.LblPlaca.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.LblPlaca.Location = New System.Drawing.Point(12, 12)
        Me.LblPlaca.Name = "LblPlaca"
        Me.LblPlaca.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.LblPlaca.Size = New System.Drawing.Size(82, 24)
        Me.LblPlaca.TabIndex = 12
        Me.LblPlaca.Text = "PLACA:"
        Me.LblPlaca.Values.ExtraText = ""
        Me.LblPlaca.Values.Image = Nothing
        Me.LblPlaca.Values.Text = "PLACA:"
        '
        'CmbPlaca
        '
        Me.CmbPlaca.DataSource = Me.PLACASBindingSource
        Me.CmbPlaca.DisplayMember = "PLACA"
        Me.CmbPlaca.FormattingEnabled = True
        Me.CmbPlaca.Location = New System.Drawing.Point(99, 12)
        Me.CmbPlaca.Name = "CmbPlaca"
        Me.CmbPlaca.Size = New System.Drawing.Size(121, 21)
        Me.CmbPlaca.TabIndex = 13
        Me.CmbPlaca.ValueMember = "PLACA"
        '
        'PLACASBindingSource
        '
        Me.PLACASBindingSource.DataMember = "PLACAS"
        Me.PLACASBindingSource.DataSource = Me.CargaDescDataSet
        '
        'CmdPesquisar
        '
        Me.CmdPesquisar.DirtyPaletteCounter = 20
        Me.CmdPesquisar.Location = New System.Drawing.Point(226, 12)
        Me.CmdPesquisar.Name = "CmdPesquisar"
        Me.CmdPesquisar.Size = New System.Drawing.Size(60, 24)
        Me.CmdPesquisar.TabIndex = 14
        Me.CmdPesquisar.Text = "Buscar"
        Me.CmdPesquisar.Values.ExtraText = ""
        Me.CmdPesquisar.Values.Image = Nothing
        Me.CmdPesquisar.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CmdPesquisar.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CmdPesquisar.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CmdPesquisar.Values.Text = "Buscar"
        '
        'CARGASTableAdapter
        '
        Me.CARGASTableAdapter.ClearBeforeFill = True
        '
        'DESCARGASTableAdapter
        '
        Me.DESCARGASTableAdapter.ClearBeforeFill = True
        '
        'PLACASTableAdapter
        '
        Me.PLACASTableAdapter.ClearBeforeFill = True
        '
        'LblTotalRelacionamento
        '
        Me.LblTotalRelacionamento.AutoSize = False
        Me.LblTotalRelacionamento.DirtyPaletteCounter = 6
        Me.LblTotalRelacionamento.Location = New System.Drawing.Point(826, 12)
        Me.LblTotalRelacionamento.Name = "LblTotalRelacionamento"
        Me.LblTotalRelacionamento.Size = New System.Drawing.Size(178, 25)
        Me.LblTotalRelacionamento.TabIndex = 22
        Me.LblTotalRelacionamento.Values.ExtraText = ""
        Me.LblTotalRelacionamento.Values.Image = Nothing
        Me.LblTotalRelacionamento.Values.Text = ""
        '
        'LblTotalPendenciasCarga
        '
        Me.LblTotalPendenciasCarga.DirtyPaletteCounter = 7
        Me.LblTotalPendenciasCarga.Location = New System.Drawing.Point(5, 615)
        Me.LblTotalPendenciasCarga.Name = "LblTotalPendenciasCarga"
        Me.LblTotalPendenciasCarga.Size = New System.Drawing.Size(6, 2)
        Me.LblTotalPendenciasCarga.TabIndex = 23
        Me.LblTotalPendenciasCarga.Values.ExtraText = ""
        Me.LblTotalPendenciasCarga.Values.Image = Nothing
        Me.LblTotalPendenciasCarga.Values.Text = ""
        '
        'LblTotalPendenciasDescarga
        '
        Me.LblTotalPendenciasDescarga.DirtyPaletteCounter = 8
        Me.LblTotalPendenciasDescarga.Location = New System.Drawing.Point(737, 615)
        Me.LblTotalPendenciasDescarga.Name = "LblTotalPendenciasDescarga"
        Me.LblTotalPendenciasDescarga.Size = New System.Drawing.Size(6, 2)
        Me.LblTotalPendenciasDescarga.TabIndex = 24
        Me.LblTotalPendenciasDescarga.Values.ExtraText = ""
        Me.LblTotalPendenciasDescarga.Values.Image = Nothing
        Me.LblTotalPendenciasDescarga.Values.Text = ""
        '
        'FrmRelacionamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 652)
        Me.Controls.Add(Me.LblTotalPendenciasDescarga)
        Me.Controls.Add(Me.LblTotalPendenciasCarga)
        Me.Controls.Add(Me.LblTotalRelacionamento)
        Me.Controls.Add(Me.CmdPesquisar)
        Me.Controls.Add(Me.CmbPlaca)
        Me.Controls.Add(Me.LblPlaca)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.LblStatus)
        Me.Controls.Add(Me.LblCarga)
        Me.Controls.Add(Me.CmdRemoverRelacionamento)
        Me.Controls.Add(Me.GRIDDESCARGA)
        Me.Controls.Add(Me.GRIDCARGA)
        Me.Name = "FrmRelacionamento"
        Me.Text = "Relacionamento"
        CType(Me.GRIDCARGA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CARGASBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CargaDescDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GRIDDESCARGA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DESCARGASBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdRemoverRelacionamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblCarga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblPlaca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLACASBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdPesquisar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblTotalRelacionamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblTotalPendenciasCarga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblTotalPendenciasDescarga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GRIDCARGA As System.Windows.Forms.DataGridView
    Friend WithEvents GRIDDESCARGA As System.Windows.Forms.DataGridView
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents CmdRemoverRelacionamento As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LblCarga As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents CargaDescDataSet As CargaDescarga.CargaDescDataSet
    Friend WithEvents CARGASBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CARGASTableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.CARGASTableAdapter
    Friend WithEvents DESCARGASBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DESCARGASTableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.DESCARGASTableAdapter
    Friend WithEvents LblStatus As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OBRADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VOLUMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MOTORISTADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OBRADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VOLUMEDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MOTORISTADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LblPlaca As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents CmbPlaca As System.Windows.Forms.ComboBox
    Friend WithEvents CmdPesquisar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents PLACASBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PLACASTableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.PLACASTableAdapter
    Friend WithEvents SEQIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HORADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JAZIDADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MATERIALDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLACADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OBSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SEQIDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HORADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JAZIDADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MATERIALDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLACADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OBSDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblTotalRelacionamento As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LblTotalPendenciasCarga As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LblTotalPendenciasDescarga As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
