''' <summary>
''' The folders the program works with. EnderecoEntrada and EnderecoSaida come from table Enderecos
''' (ClsBD.PegaEnderecos) and are saved there (ClsBD.AtualizaEnderecos); the two handheld folders sit
''' next to the program and end with a path separator, since file names are appended to them.
''' </summary>
Module ModEnderecos
    Public EnderecoEntrada As String = ""
    Public EnderecoSaida As String = ""
    Public EnderecoPalmPc As String = Application.StartupPath & "\PalmPC\"
    Public EnderecoPcPalm As String = Application.StartupPath & "\PCPalm\"
End Module
