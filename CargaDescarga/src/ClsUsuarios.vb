''' <summary>
''' Loads one Usuarios row, matched by login, into a DadosUsuario value as soon as the object is
''' constructed, and exposes it read-only through usuario. When no row matches, the string fields
''' stay Nothing and both flags stay False.
''' </summary>
Public Class ClsUsuarios

    Structure DadosUsuario
        Public Usuario As String
        Public Nome As String
        Public Senha As String
        Public Administrador As Boolean
        Public Supervidor As Boolean
    End Structure

    Dim PropUsuario As New DadosUsuario

    Public Sub New(ByVal UsuarioDoSistema As String)
        CarregaUsuario(UsuarioDoSistema)
    End Sub

    ReadOnly Property usuario() As DadosUsuario
        Get
            Return PropUsuario
        End Get
    End Property

    Sub CarregaUsuario(ByVal UsuarioDoSistema As String)
        Dim BD As New ClsBD

        BD.abreBD()
        Try
            BD.ComandoSql = "select Usuario, Nome, Senha, Administrador, Supervidor from Usuarios where Usuario = '" & Replace(UsuarioDoSistema, "'", "''") & "'"
            BD.SQL(ClsBD.TipoConsulta.DataReader, False)
            ' If several rows share the login, the last one read overwrites the earlier values.
            ' The Finally below closes the connection even if a read throws.
            While BD.DataReader.Read()
                PropUsuario.Usuario = BD.DataReader(0)
                PropUsuario.Nome = BD.DataReader(1)
                PropUsuario.Senha = BD.DataReader(2)
                PropUsuario.Administrador = BD.DataReader(3)
                PropUsuario.Supervidor = BD.DataReader(4)
            End While
        Finally
            BD.Finaliza()
        End Try
        BD = Nothing
    End Sub

End Class
