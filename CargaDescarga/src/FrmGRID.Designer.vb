<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGRID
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
        Me.CmbTabelas = New System.Windows.Forms.ComboBox
        Me.SERVICOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CargaDescDataSet1 = New CargaDescarga.CargaDescDataSet1
        Me.LblTotal = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.LblEnunciado = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.CmdPesquisar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.SERVICOTableAdapter = New CargaDescarga.CargaDescDataSet1TableAdapters.SERVICOTableAdapter
        Me.btSalvar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.MATERIALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CargaDescDataSet = New CargaDescarga.CargaDescDataSet
        Me.CAMADABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CAMADATableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.CAMADATableAdapter
        Me.MOTORISTABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MOTORISTATableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.MOTORISTATableAdapter
        Me.JAZIDABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JAZIDATableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.JAZIDATableAdapter
        Me.JAZOBRABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JAZ_OBRATableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.JAZ_OBRATableAdapter
        Me.VEICULOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VEICULOTableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.VEICULOTableAdapter
        Me.USUARIOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.USUARIOTableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.USUARIOTableAdapter
        Me.RUABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RUATableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.RUATableAdapter
        Me.OBRABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OBRATableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.OBRATableAdapter
        Me.MATERIALTableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.MATERIALTableAdapter
        Me.GRID = New System.Windows.Forms.DataGridView
        CType(Me.SERVICOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CargaDescDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblEnunciado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdPesquisar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btSalvar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MATERIALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CargaDescDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CAMADABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOTORISTABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JAZIDABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JAZOBRABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VEICULOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.USUARIOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RUABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OBRABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GRID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'CmbTabelas
        Me.CmbTabelas.FormattingEnabled = True
        Me.CmbTabelas.Items.AddRange(New Object() {"CAMADA", "JAZIDA", "JAZIDA/OBRA", "MATERIAL", "MOTORISTA", "OBRA", "RUA", "SERVIÇO", "USUÁRIO", "VEÍCULO"})
        Me.CmbTabelas.Location = New System.Drawing.Point(135, 15)
        Me.CmbTabelas.Name = "CmbTabelas"
        Me.CmbTabelas.Size = New System.Drawing.Size(163, 21)
        Me.CmbTabelas.Sorted = True
        Me.CmbTabelas.TabIndex = 0
        'SERVICOBindingSource
        Me.SERVICOBindingSource.DataMember = "SERVICO"
        Me.SERVICOBindingSource.DataSource = Me.CargaDescDataSet1
        'CargaDescDataSet1
        Me.CargaDescDataSet1.DataSetName = "CargaDescDataSet1"
        Me.CargaDescDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'LblTotal
        Me.LblTotal.DirtyPaletteCounter = 23
        Me.LblTotal.Location = New System.Drawing.Point(12, 587)
        Me.LblTotal.Name = "LblTotal"
        Me.LblTotal.Size = New System.Drawing.Size(6, 2)
        Me.LblTotal.TabIndex = 23
        Me.LblTotal.Values.ExtraText = ""
        Me.LblTotal.Values.Image = Nothing
        Me.LblTotal.Values.Text = ""
        'LblEnunciado
        Me.LblEnunciado.DirtyPaletteCounter = 12
        Me.LblEnunciado.Location = New System.Drawing.Point(10, 17)
        Me.LblEnunciado.Name = "LblEnunciado"
        Me.LblEnunciado.Size = New System.Drawing.Size(117, 19)
        Me.LblEnunciado.TabIndex = 24
        Me.LblEnunciado.Text = "Selecione uma tabela"
        Me.LblEnunciado.Values.ExtraText = ""
        Me.LblEnunciado.Values.Image = Nothing
        Me.LblEnunciado.Values.Text = "Selecione uma tabela"
        'CmdPesquisar
        Me.CmdPesquisar.DirtyPaletteCounter = 34
        Me.CmdPesquisar.Location = New System.Drawing.Point(304, 12)
        Me.CmdPesquisar.Name = "CmdPesquisar"
        Me.CmdPesquisar.Size = New System.Drawing.Size(60, 26)
        Me.CmdPesquisar.TabIndex = 25
        Me.CmdPesquisar.Text = "Buscar"
        Me.CmdPesquisar.Values.ExtraText = ""
        Me.CmdPesquisar.Values.Image = Nothing
        Me.CmdPesquisar.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CmdPesquisar.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CmdPesquisar.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CmdPesquisar.Values.Text = "Buscar"
        'SERVICOTableAdapter
        Me.SERVICOTableAdapter.ClearBeforeFill = True
        'btSalvar
        Me.btSalvar.DirtyPaletteCounter = 35
        Me.btSalvar.Location = New System.Drawing.Point(401, 12)
        Me.btSalvar.Name = "btSalvar"
        Me.btSalvar.Size = New System.Drawing.Size(192, 26)
        Me.btSalvar.TabIndex = 26
        Me.btSalvar.Text = "Salvar"
        Me.btSalvar.Values.ExtraText = ""
        Me.btSalvar.Values.Image = Nothing
        Me.btSalvar.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btSalvar.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btSalvar.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btSalvar.Values.Text = "Salvar"
        'MATERIALBindingSource
        Me.MATERIALBindingSource.DataMember = "MATERIAL"
        Me.MATERIALBindingSource.DataSource = Me.CargaDescDataSet
        'CargaDescDataSet
        Me.CargaDescDataSet.DataSetName = "CargaDescDataSet"
        Me.CargaDescDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'CAMADABindingSource
        Me.CAMADABindingSource.DataMember = "CAMADA"
        Me.CAMADABindingSource.DataSource = Me.CargaDescDataSet
        'CAMADATableAdapter
        Me.CAMADATableAdapter.ClearBeforeFill = True
        'MOTORISTABindingSource
        Me.MOTORISTABindingSource.DataMember = "MOTORISTA"
        Me.MOTORISTABindingSource.DataSource = Me.CargaDescDataSet
        'MOTORISTATableAdapter
        Me.MOTORISTATableAdapter.ClearBeforeFill = True
        'JAZIDABindingSource
        Me.JAZIDABindingSource.DataMember = "JAZIDA"
        Me.JAZIDABindingSource.DataSource = Me.CargaDescDataSet
        'JAZIDATableAdapter
        Me.JAZIDATableAdapter.ClearBeforeFill = True
        'JAZOBRABindingSource
        Me.JAZOBRABindingSource.DataMember = "JAZ_OBRA"
        Me.JAZOBRABindingSource.DataSource = Me.CargaDescDataSet
        'JAZ_OBRATableAdapter
        Me.JAZ_OBRATableAdapter.ClearBeforeFill = True
        'VEICULOBindingSource
        Me.VEICULOBindingSource.DataMember = "VEICULO"
        Me.VEICULOBindingSource.DataSource = Me.CargaDescDataSet
        'VEICULOTableAdapter
        Me.VEICULOTableAdapter.ClearBeforeFill = True
        'USUARIOBindingSource
        Me.USUARIOBindingSource.DataMember = "USUARIO"
        Me.USUARIOBindingSource.DataSource = Me.CargaDescDataSet
        'USUARIOTableAdapter
        Me.USUARIOTableAdapter.ClearBeforeFill = True
        'RUABindingSource
        Me.RUABindingSource.DataMember = "RUA"
        Me.RUABindingSource.DataSource = Me.CargaDescDataSet
        'RUATableAdapter
        Me.RUATableAdapter.ClearBeforeFill = True
        'OBRABindingSource
        Me.OBRABindingSource.DataMember = "OBRA"
        Me.OBRABindingSource.DataSource = Me.CargaDescDataSet
        'OBRATableAdapter
        Me.OBRATableAdapter.ClearBeforeFill = True
        'MATERIALTableAdapter
        Me.MATERIALTableAdapter.ClearBeforeFill = True
        'GRID
        Me.GRID.AllowUserToOrderColumns = True
        Me.GRID.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GRID.Location = New System.Drawing.Point(10, 42)
        Me.GRID.Name = "GRID"
        Me.GRID.Size = New System.Drawing.Size(992, 537)
        Me.GRID.TabIndex = 1
        'FrmGRID
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 609)
        Me.Controls.Add(Me.btSalvar)
        Me.Controls.Add(Me.CmdPesquisar)
        Me.Controls.Add(Me.LblEnunciado)
        Me.Controls.Add(Me.LblTotal)
        Me.Controls.Add(Me.GRID)
        Me.Controls.Add(Me.CmbTabelas)
        Me.Name = "FrmGRID"
        Me.Text = "Informações"
        CType(Me.SERVICOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CargaDescDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblEnunciado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdPesquisar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btSalvar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MATERIALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CargaDescDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CAMADABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOTORISTABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JAZIDABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JAZOBRABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VEICULOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.USUARIOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RUABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OBRABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GRID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmbTabelas As System.Windows.Forms.ComboBox
    Friend WithEvents LblTotal As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LblEnunciado As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents CargaDescDataSet As CargaDescarga.CargaDescDataSet
    Friend WithEvents CAMADABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CAMADATableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.CAMADATableAdapter
    Friend WithEvents MOTORISTABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MOTORISTATableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.MOTORISTATableAdapter
    Friend WithEvents CmdPesquisar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents JAZIDABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JAZIDATableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.JAZIDATableAdapter
    Friend WithEvents JAZOBRABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JAZ_OBRATableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.JAZ_OBRATableAdapter
    Friend WithEvents VEICULOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VEICULOTableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.VEICULOTableAdapter
    Friend WithEvents USUARIOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents USUARIOTableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.USUARIOTableAdapter
    Friend WithEvents RUABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RUATableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.RUATableAdapter
    Friend WithEvents OBRABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OBRATableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.OBRATableAdapter
    Friend WithEvents MATERIALBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MATERIALTableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.MATERIALTableAdapter
    Friend WithEvents CargaDescDataSet1 As CargaDescarga.CargaDescDataSet1
    Friend WithEvents SERVICOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SERVICOTableAdapter As CargaDescarga.CargaDescDataSet1TableAdapters.SERVICOTableAdapter
    Friend WithEvents btSalvar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GRID As System.Windows.Forms.DataGridView
End Class
