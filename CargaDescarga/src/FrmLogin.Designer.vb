<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblUsuario = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LblSenha = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TxtUsuario = New System.Windows.Forms.TextBox()
        Me.TxtSenha = New System.Windows.Forms.TextBox()
        Me.CmdEntrar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.CmdSair = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.SuspendLayout()
        '
        'LblUsuario
        '
        Me.LblUsuario.Location = New System.Drawing.Point(12, 15)
        Me.LblUsuario.Name = "LblUsuario"
        Me.LblUsuario.TabIndex = 0
        Me.LblUsuario.Values.Text = "Usuário"
        '
        'LblSenha
        '
        Me.LblSenha.Location = New System.Drawing.Point(12, 45)
        Me.LblSenha.Name = "LblSenha"
        Me.LblSenha.TabIndex = 2
        Me.LblSenha.Values.Text = "Senha"
        '
        'TxtUsuario
        '
        Me.TxtUsuario.Location = New System.Drawing.Point(80, 12)
        Me.TxtUsuario.MaxLength = 20
        Me.TxtUsuario.Name = "TxtUsuario"
        Me.TxtUsuario.Size = New System.Drawing.Size(160, 20)
        Me.TxtUsuario.TabIndex = 1
        '
        'TxtSenha
        '
        Me.TxtSenha.Location = New System.Drawing.Point(80, 42)
        Me.TxtSenha.MaxLength = 10
        Me.TxtSenha.Name = "TxtSenha"
        Me.TxtSenha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtSenha.Size = New System.Drawing.Size(160, 20)
        Me.TxtSenha.TabIndex = 3
        '
        'CmdEntrar
        '
        Me.CmdEntrar.Location = New System.Drawing.Point(80, 75)
        Me.CmdEntrar.Name = "CmdEntrar"
        Me.CmdEntrar.Size = New System.Drawing.Size(75, 25)
        Me.CmdEntrar.TabIndex = 4
        Me.CmdEntrar.Values.Text = "Entrar"
        '
        'CmdSair
        '
        Me.CmdSair.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CmdSair.Location = New System.Drawing.Point(165, 75)
        Me.CmdSair.Name = "CmdSair"
        Me.CmdSair.Size = New System.Drawing.Size(75, 25)
        Me.CmdSair.TabIndex = 5
        Me.CmdSair.Values.Text = "Sair"
        '
        'FrmLogin
        '
        Me.AcceptButton = Me.CmdEntrar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CmdSair
        Me.ClientSize = New System.Drawing.Size(254, 112)
        Me.Controls.Add(Me.CmdSair)
        Me.Controls.Add(Me.CmdEntrar)
        Me.Controls.Add(Me.TxtSenha)
        Me.Controls.Add(Me.TxtUsuario)
        Me.Controls.Add(Me.LblSenha)
        Me.Controls.Add(Me.LblUsuario)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmLogin"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblUsuario As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LblSenha As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TxtUsuario As System.Windows.Forms.TextBox
    Friend WithEvents TxtSenha As System.Windows.Forms.TextBox
    Friend WithEvents CmdEntrar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CmdSair As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
