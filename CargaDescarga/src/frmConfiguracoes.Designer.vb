<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfiguracoes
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
        Me.LblPlaca = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TxtEntrada = New System.Windows.Forms.TextBox()
        Me.TxtSaida = New System.Windows.Forms.TextBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FolderSaida = New System.Windows.Forms.FolderBrowserDialog()
        Me.FolderEntrada = New System.Windows.Forms.FolderBrowserDialog()
        Me.CmdPesquisarEntrada = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.CmdPesquisarSaida = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        CType(Me.LblPlaca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdPesquisarEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdPesquisarSaida, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblPlaca
        '
        Me.LblPlaca.AutoSize = False
        Me.LblPlaca.DirtyPaletteCounter = 65
        Me.LblPlaca.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.LblPlaca.Location = New System.Drawing.Point(12, 38)
        Me.LblPlaca.Name = "LblPlaca"
        Me.LblPlaca.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.LblPlaca.Size = New System.Drawing.Size(164, 24)
        Me.LblPlaca.TabIndex = 0
        Me.LblPlaca.Text = "Pasta de Entrada"
        Me.LblPlaca.Values.ExtraText = ""
        Me.LblPlaca.Values.Image = Nothing
        Me.LblPlaca.Values.Text = "Pasta de Entrada"
        '
        'TxtEntrada
        '
        Me.TxtEntrada.Enabled = False
        Me.TxtEntrada.Location = New System.Drawing.Point(182, 40)
        Me.TxtEntrada.Name = "TxtEntrada"
        Me.TxtEntrada.Size = New System.Drawing.Size(338, 20)
        Me.TxtEntrada.TabIndex = 1
        '
        'TxtSaida
        '
        Me.TxtSaida.Enabled = False
        Me.TxtSaida.Location = New System.Drawing.Point(182, 87)
        Me.TxtSaida.Name = "TxtSaida"
        Me.TxtSaida.Size = New System.Drawing.Size(338, 20)
        Me.TxtSaida.TabIndex = 4
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.AutoSize = False
        Me.KryptonLabel1.DirtyPaletteCounter = 67
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel1.Location = New System.Drawing.Point(12, 85)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonLabel1.Size = New System.Drawing.Size(151, 24)
        Me.KryptonLabel1.TabIndex = 3
        Me.KryptonLabel1.Text = "Pasta de Saída"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Pasta de Saída"
        '
        'CmdPesquisarEntrada
        '
        Me.CmdPesquisarEntrada.DirtyPaletteCounter = 18
        Me.CmdPesquisarEntrada.Location = New System.Drawing.Point(526, 38)
        Me.CmdPesquisarEntrada.Name = "CmdPesquisarEntrada"
        Me.CmdPesquisarEntrada.Size = New System.Drawing.Size(60, 24)
        Me.CmdPesquisarEntrada.TabIndex = 2
        Me.CmdPesquisarEntrada.Text = "Buscar"
        Me.CmdPesquisarEntrada.Values.ExtraText = ""
        Me.CmdPesquisarEntrada.Values.Image = Nothing
        Me.CmdPesquisarEntrada.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CmdPesquisarEntrada.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CmdPesquisarEntrada.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CmdPesquisarEntrada.Values.Text = "Buscar"
        '
        'CmdPesquisarSaida
        '
        Me.CmdPesquisarSaida.DirtyPaletteCounter = 20
        Me.CmdPesquisarSaida.Location = New System.Drawing.Point(526, 85)
        Me.CmdPesquisarSaida.Name = "CmdPesquisarSaida"
        Me.CmdPesquisarSaida.Size = New System.Drawing.Size(60, 24)
        Me.CmdPesquisarSaida.TabIndex = 5
        Me.CmdPesquisarSaida.Text = "Buscar"
        Me.CmdPesquisarSaida.Values.ExtraText = ""
        Me.CmdPesquisarSaida.Values.Image = Nothing
        Me.CmdPesquisarSaida.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CmdPesquisarSaida.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CmdPesquisarSaida.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CmdPesquisarSaida.Values.Text = "Buscar"
        '
        'FrmConfiguracoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 266)
        Me.Controls.Add(Me.CmdPesquisarSaida)
        Me.Controls.Add(Me.CmdPesquisarEntrada)
        Me.Controls.Add(Me.TxtSaida)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.TxtEntrada)
        Me.Controls.Add(Me.LblPlaca)
        Me.Name = "FrmConfiguracoes"
        Me.Text = "Configurações"
        CType(Me.LblPlaca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdPesquisarEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmdPesquisarSaida, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblPlaca As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TxtEntrada As System.Windows.Forms.TextBox
    Friend WithEvents TxtSaida As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents FolderSaida As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents FolderEntrada As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents CmdPesquisarEntrada As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CmdPesquisarSaida As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
