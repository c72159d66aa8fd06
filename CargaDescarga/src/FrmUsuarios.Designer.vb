<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUsuarios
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
        Me.components = New System.ComponentModel.Container()
        Me.LblUsuario = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LblSenha = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TxtUsuario = New System.Windows.Forms.TextBox()
        Me.TxtSenha = New System.Windows.Forms.TextBox()
        Me.TxtNome = New System.Windows.Forms.TextBox()
        Me.CmdGravar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.CmdLimpar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.GRID = New System.Windows.Forms.DataGridView()
        Me.UsuarioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SenhaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdministradorDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SupervidorDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UsuariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CargaDescDataSet = New CargaDescarga.CargaDescDataSet()
        Me.UsuariosTableAdapter = New CargaDescarga.CargaDescDataSetTableAdapters.UsuariosTableAdapter()
        CType(Me.LblUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblSenha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdGravar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdLimpar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GRID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CargaDescDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblUsuario
        '
        Me.LblUsuario.DirtyPaletteCounter = 4
        Me.LblUsuario.Location = New System.Drawing.Point(61, 10)
        Me.LblUsuario.Name = "LblUsuario"
        Me.LblUsuario.Size = New System.Drawing.Size(65, 16)
        Me.LblUsuario.TabIndex = 0
        Me.LblUsuario.Text = "USUÁRIO:"
        Me.LblUsuario.Values.ExtraText = ""
        Me.LblUsuario.Values.Image = Nothing
        Me.LblUsuario.Values.Text = "USUÁRIO:"
        '
        'LblSenha
        '
        Me.LblSenha.DirtyPaletteCounter = 5
        Me.LblSenha.Location = New System.Drawing.Point(74, 36)
        Me.LblSenha.Name = "LblSenha"
        Me.LblSenha.Size = New System.Drawing.Size(52, 16)
        Me.LblSenha.TabIndex = 2
        Me.LblSenha.Text = "SENHA:"
        Me.LblSenha.Values.ExtraText = ""
        Me.LblSenha.Values.Image = Nothing
        Me.LblSenha.Values.Text = "SENHA:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.DirtyPaletteCounter = 6
        Me.KryptonLabel1.Location = New System.Drawing.Point(12, 62)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(114, 16)
        Me.KryptonLabel1.TabIndex = 4
        Me.KryptonLabel1.Text = "NOME COMPLETO:"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "NOME COMPLETO:"
        '
        'TxtUsuario
        '
        Me.TxtUsuario.Location = New System.Drawing.Point(132, 8)
        Me.TxtUsuario.MaxLength = 10
        Me.TxtUsuario.Name = "TxtUsuario"
        Me.TxtUsuario.Size = New System.Drawing.Size(100, 20)
        Me.TxtUsuario.TabIndex = 1
        '
        'TxtSenha
        '
        Me.TxtSenha.Location = New System.Drawing.Point(132, 34)
        Me.TxtSenha.MaxLength = 10
        Me.TxtSenha.Name = "TxtSenha"
        Me.TxtSenha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtSenha.Size = New System.Drawing.Size(100, 20)
        Me.TxtSenha.TabIndex = 3
        '
        'TxtNome
        '
        Me.TxtNome.Location = New System.Drawing.Point(132, 60)
        Me.TxtNome.Name = "TxtNome"
        Me.TxtNome.Size = New System.Drawing.Size(198, 20)
        Me.TxtNome.TabIndex = 5
        '
        'CmdGravar
        '
        Me.CmdGravar.DirtyPaletteCounter = 26
        Me.CmdGravar.Location = New System.Drawing.Point(132, 86)
        Me.CmdGravar.Name = "CmdGravar"
        Me.CmdGravar.Size = New System.Drawing.Size(60, 26)
        Me.CmdGravar.TabIndex = 6
        Me.CmdGravar.Text = "Gravar"
        Me.CmdGravar.Values.ExtraText = ""
        Me.CmdGravar.Values.Image = Nothing
        Me.CmdGravar.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CmdGravar.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CmdGravar.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CmdGravar.Values.Text = "Gravar"
        '
        'CmdLimpar
        '
        Me.CmdLimpar.DirtyPaletteCounter = 28
        Me.CmdLimpar.Location = New System.Drawing.Point(198, 86)
        Me.CmdLimpar.Name = "CmdLimpar"
        Me.CmdLimpar.Size = New System.Drawing.Size(60, 26)
        Me.CmdLimpar.TabIndex = 7
        Me.CmdLimpar.Text = "Limpar"
        Me.CmdLimpar.Values.ExtraText = ""
        Me.CmdLimpar.Values.Image = Nothing
        Me.CmdLimpar.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CmdLimpar.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CmdLimpar.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CmdLimpar.Values.Text = "Limpar"
        '
        'GRID
        '
        Me.GRID.AllowUserToAddRows = False
        Me.GRID.AllowUserToOrderColumns = True
        Me.GRID.AutoGenerateColumns = False
        Me.GRID.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GRID.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UsuarioDataGridViewTextBoxColumn, Me.NomeDataGridViewTextBoxColumn, Me.SenhaDataGridViewTextBoxColumn, Me.AdministradorDataGridViewCheckBoxColumn, Me.SupervidorDataGridViewCheckBoxColumn})
        Me.GRID.DataSource = Me.UsuariosBindingSource
        Me.GRID.Location = New System.Drawing.Point(132, 130)
        Me.GRID.Name = "GRID"
        Me.GRID.ReadOnly = True
        Me.GRID.Size = New System.Drawing.Size(466, 274)
        Me.GRID.TabIndex = 8
        '
        'UsuarioDataGridViewTextBoxColumn
        '
        Me.UsuarioDataGridViewTextBoxColumn.DataPropertyName = "Usuario"
        Me.UsuarioDataGridViewTextBoxColumn.HeaderText = "Usuario"
        Me.UsuarioDataGridViewTextBoxColumn.Name = "UsuarioDataGridViewTextBoxColumn"
        Me.UsuarioDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NomeDataGridViewTextBoxColumn
        '
        Me.NomeDataGridViewTextBoxColumn.DataPropertyName = "Nome"
        Me.NomeDataGridViewTextBoxColumn.HeaderText = "Nome"
        Me.NomeDataGridViewTextBoxColumn.Name = "NomeDataGridViewTextBoxColumn"
        Me.NomeDataGridViewTextBoxColumn.ReadOnly = True
        Me.NomeDataGridViewTextBoxColumn.Width = 300
        '
        'SenhaDataGridViewTextBoxColumn
        '
        Me.SenhaDataGridViewTextBoxColumn.DataPropertyName = "Senha"
        Me.SenhaDataGridViewTextBoxColumn.HeaderText = "Senha"
        Me.SenhaDataGridViewTextBoxColumn.Name = "SenhaDataGridViewTextBoxColumn"
        Me.SenhaDataGridViewTextBoxColumn.ReadOnly = True
        Me.SenhaDataGridViewTextBoxColumn.Visible = False
        '
        'AdministradorDataGridViewCheckBoxColumn
        '
        Me.AdministradorDataGridViewCheckBoxColumn.DataPropertyName = "Administrador"
        Me.AdministradorDataGridViewCheckBoxColumn.HeaderText = "Administrador"
        Me.AdministradorDataGridViewCheckBoxColumn.Name = "AdministradorDataGridViewCheckBoxColumn"
        Me.AdministradorDataGridViewCheckBoxColumn.ReadOnly = True
        Me.AdministradorDataGridViewCheckBoxColumn.Visible = False
        '
        'SupervidorDataGridViewCheckBoxColumn
        '
        Me.SupervidorDataGridViewCheckBoxColumn.DataPropertyName = "Supervidor"
        Me.SupervidorDataGridViewCheckBoxColumn.HeaderText = "Supervidor"
        Me.SupervidorDataGridViewCheckBoxColumn.Name = "SupervidorDataGridViewCheckBoxColumn"
        Me.SupervidorDataGridViewCheckBoxColumn.ReadOnly = True
        Me.SupervidorDataGridViewCheckBoxColumn.Visible = False
        '
        'UsuariosBindingSource
        '
        Me.UsuariosBindingSource.DataMember = "Usuarios"
        Me.UsuariosBindingSource.DataSource = Me.CargaDescDataSet
        '
        'CargaDescDataSet
        '
        Me.CargaDescDataSet.DataSetName = "CargaDescDataSet"
        Me.CargaDescDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsuariosTableAdapter
        '
        Me.UsuariosTableAdapter.ClearBeforeFill = True
        '
        'FrmUsuarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(747, 449)
        Me.Controls.Add(Me.GRID)
        Me.Controls.Add(Me.CmdLimpar)
        Me.Controls.Add(Me.CmdGravar)
        Me.Controls.Add(Me.TxtNome)
        Me.Controls.Add(Me.TxtSenha)
        Me.Controls.Add(Me.TxtUsuario)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.LblSenha)
        Me.Controls.Add(Me.LblUsuario)
        Me.Name = "FrmUsuarios"
        Me.Text = "Cadastro de usuários"
        CType(Me.LblUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblSenha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdGravar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdLimpar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GRID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CargaDescDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblUsuario As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LblSenha As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TxtUsuario As System.Windows.Forms.TextBox
    Friend WithEvents TxtSenha As System.Windows.Forms.TextBox
    Friend WithEvents TxtNome As System.Windows.Forms.TextBox
    Friend WithEvents CmdGravar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CmdLimpar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GRID As System.Windows.Forms.DataGridView
    Friend WithEvents CargaDescDataSet As CargaDescarga.CargaDescDataSet
    Friend WithEvents UsuariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsuariosTableAdapter As CargaDescarga.CargaDescDataSetTableAdapters.UsuariosTableAdapter
    Friend WithEvents UsuarioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SenhaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdministradorDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SupervidorDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
