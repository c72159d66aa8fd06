<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIMain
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
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.RelacionamentosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GerarRelacionamentosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RelacionamentosToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PendenciasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimirPendênciasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportarTXTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LimparRelacionamentosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DescargasSemJazidaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PalmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfiguraçõesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CadastroDeUsuáriosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PastasDoSistemaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InstalaçãoDoPalmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MostrarDadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RelatoriosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.CargaEDescargaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ControleSequêncialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RelacionamentosToolStripMenuItem, Me.PalmToolStripMenuItem, Me.ConfiguraçõesToolStripMenuItem, Me.MostrarDadosToolStripMenuItem, Me.RelatoriosToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(632, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'RelacionamentosToolStripMenuItem
        '
        Me.RelacionamentosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GerarRelacionamentosToolStripMenuItem, Me.RelacionamentosToolStripMenuItem1, Me.PendenciasToolStripMenuItem, Me.ImprimirPendênciasToolStripMenuItem, Me.ExportarTXTToolStripMenuItem, Me.LimparRelacionamentosToolStripMenuItem, Me.DescargasSemJazidaToolStripMenuItem})
        Me.RelacionamentosToolStripMenuItem.Name = "RelacionamentosToolStripMenuItem"
        Me.RelacionamentosToolStripMenuItem.Size = New System.Drawing.Size(103, 20)
        Me.RelacionamentosToolStripMenuItem.Text = "C&arga e descarga"
        '
        'GerarRelacionamentosToolStripMenuItem
        '
        Me.GerarRelacionamentosToolStripMenuItem.Name = "GerarRelacionamentosToolStripMenuItem"
        Me.GerarRelacionamentosToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GerarRelacionamentosToolStripMenuItem.Text = "&Gerar relacionamentos"
        '
        'RelacionamentosToolStripMenuItem1
        '
        Me.RelacionamentosToolStripMenuItem1.Name = "RelacionamentosToolStripMenuItem1"
        Me.RelacionamentosToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.RelacionamentosToolStripMenuItem1.Text = "&Relacionamentos"
        '
        'PendenciasToolStripMenuItem
        '
        Me.PendenciasToolStripMenuItem.Name = "PendenciasToolStripMenuItem"
        Me.PendenciasToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.PendenciasToolStripMenuItem.Text = "&Pendências"
        '
        'ImprimirPendênciasToolStripMenuItem
        '
        Me.ImprimirPendênciasToolStripMenuItem.Name = "ImprimirPendênciasToolStripMenuItem"
        Me.ImprimirPendênciasToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ImprimirPendênciasToolStripMenuItem.Text = "&Imprimir Pendências"
        '
        'ExportarTXTToolStripMenuItem
        '
        Me.ExportarTXTToolStripMenuItem.Name = "ExportarTXTToolStripMenuItem"
        Me.ExportarTXTToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ExportarTXTToolStripMenuItem.Text = "&Exportar TXT"
        '
        'LimparRelacionamentosToolStripMenuItem
        '
        Me.LimparRelacionamentosToolStripMenuItem.Name = "LimparRelacionamentosToolStripMenuItem"
        Me.LimparRelacionamentosToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.LimparRelacionamentosToolStripMenuItem.Text = "&Limpar Relacionamentos"
        '
        'DescargasSemJazidaToolStripMenuItem
        '
        Me.DescargasSemJazidaToolStripMenuItem.Name = "DescargasSemJazidaToolStripMenuItem"
        Me.DescargasSemJazidaToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.DescargasSemJazidaToolStripMenuItem.Text = "Descargas &Sem Carga"
        '
        'PalmToolStripMenuItem
        '
        Me.PalmToolStripMenuItem.Name = "PalmToolStripMenuItem"
        Me.PalmToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.PalmToolStripMenuItem.Text = "&Palm"
        '
        'ConfiguraçõesToolStripMenuItem
        '
        Me.ConfiguraçõesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastroDeUsuáriosToolStripMenuItem, Me.PastasDoSistemaToolStripMenuItem, Me.InstalaçãoDoPalmToolStripMenuItem})
        Me.ConfiguraçõesToolStripMenuItem.Name = "ConfiguraçõesToolStripMenuItem"
        Me.ConfiguraçõesToolStripMenuItem.Size = New System.Drawing.Size(87, 20)
        Me.ConfiguraçõesToolStripMenuItem.Text = "C&onfigurações"
        '
        'CadastroDeUsuáriosToolStripMenuItem
        '
        Me.CadastroDeUsuáriosToolStripMenuItem.Name = "CadastroDeUsuáriosToolStripMenuItem"
        Me.CadastroDeUsuáriosToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.CadastroDeUsuáriosToolStripMenuItem.Text = "&Cadastro de usuários"
        '
        'PastasDoSistemaToolStripMenuItem
        '
        Me.PastasDoSistemaToolStripMenuItem.Name = "PastasDoSistemaToolStripMenuItem"
        Me.PastasDoSistemaToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.PastasDoSistemaToolStripMenuItem.Text = "&Pastas do sistema"
        '
        'InstalaçãoDoPalmToolStripMenuItem
        '
        Me.InstalaçãoDoPalmToolStripMenuItem.Name = "InstalaçãoDoPalmToolStripMenuItem"
        Me.InstalaçãoDoPalmToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.InstalaçãoDoPalmToolStripMenuItem.Text = "&Instalação do Palm"
        '
        'MostrarDadosToolStripMenuItem
        '
        Me.MostrarDadosToolStripMenuItem.Name = "MostrarDadosToolStripMenuItem"
        Me.MostrarDadosToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.MostrarDadosToolStripMenuItem.Text = "&Mostrar dados"
        '
        'RelatoriosToolStripMenuItem
        '
        Me.RelatoriosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GerToolStripMenuItem, Me.CargaEDescargaToolStripMenuItem, Me.ControleSequêncialToolStripMenuItem})
        Me.RelatoriosToolStripMenuItem.Name = "RelatoriosToolStripMenuItem"
        Me.RelatoriosToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.RelatoriosToolStripMenuItem.Text = "Relatorios"
        '
        'GerToolStripMenuItem
        '
        Me.GerToolStripMenuItem.Name = "GerToolStripMenuItem"
        Me.GerToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.GerToolStripMenuItem.Text = "Geral por Veículo"
        '
        'CargaEDescargaToolStripMenuItem
        '
        Me.CargaEDescargaToolStripMenuItem.Name = "CargaEDescargaToolStripMenuItem"
        Me.CargaEDescargaToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.CargaEDescargaToolStripMenuItem.Text = "Carga e Descarga"
        '
        'ControleSequêncialToolStripMenuItem
        '
        Me.ControleSequêncialToolStripMenuItem.Name = "ControleSequêncialToolStripMenuItem"
        Me.ControleSequêncialToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ControleSequêncialToolStripMenuItem.Text = "Controle Sequêncial"
        '
        'MDIMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 453)
        Me.Controls.Add(Me.MenuStrip)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDIMain"
        Me.Text = "MINOVAN Consultoria - Servidor dos Palms - Versão 0.9S R.1.2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents RelacionamentosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RelacionamentosToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PendenciasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PalmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfiguraçõesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportarTXTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GerarRelacionamentosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LimparRelacionamentosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimirPendênciasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DescargasSemJazidaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MostrarDadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastroDeUsuáriosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PastasDoSistemaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstalaçãoDoPalmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RelatoriosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CargaEDescargaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControleSequêncialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
