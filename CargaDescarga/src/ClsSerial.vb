''' <summary>
''' Reads and writes the serial table: the lookup returns Chave for the row whose HD equals the
''' argument (Nothing if none), and the insert stores a Chave and HD pair.
''' </summary>
Public Class ClsSerial

    Public Shared Function SerialCadastradaBD(ByVal Chave As String) As String
        SerialCadastradaBD = ""
        SerialCadastradaBD = "select Chave from serial where chave = '" & Chave & "'"
        SerialCadastradaBD = ClsBD.RetornaPrimeira("select Chave from serial where HD = '" & Replace(Chave, "'", "''") & "'")
    End Function

    Public Shared Function CadastroSerial(ByVal SerialHD As String, ByVal SerialPrograma As String) As Boolean
        Return ClsBD.SemRetorno("insert into serial(Chave, HD) values ('" & Replace(SerialPrograma, "'", "''") & "', '" & Replace(SerialHD, "'", "''") & "')")
    End Function
End Class
