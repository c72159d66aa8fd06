' Stand-in for TransferenciaPalm.exe, the handheld's sync program: it reads comandos.txt next to
' itself ("0-" receive or "1-" send, then entries "file;SMS0;dll;0;0;0" separated by "-") and copies
' each listed .mdb between its PC path and the folder Palm next to itself, which stands for the handheld.
Module Programa
    Function Main() As Integer
        ' The program starts it by a Windows path ("...\TransferenciaPalm.exe"), which Mono (MONO_IOMAP)
        ' opens but does not split into folder and name: the folder is taken from the path itself.
        Dim Pasta As String = Path.GetDirectoryName(Reflection.Assembly.GetEntryAssembly().Location.Replace("\", "/"))
        Dim Palm As String = Path.Combine(Pasta, "Palm")
        Dim Comandos As String = File.ReadAllText(Path.Combine(Pasta, "comandos.txt")).Trim()
        Dim Recebe As Boolean = Comandos.StartsWith("0-")
        Directory.CreateDirectory(Palm)
        For Each Entrada As Match In Regex.Matches(Comandos.Substring(2), "-?([^;]+);[^;]*;[^;]*;\d+;\d+;\d+")
            Dim NoPc As String = Entrada.Groups(1).Value.Replace("\", "/")
            Dim NoPalm As String = Path.Combine(Palm, Path.GetFileName(NoPc))
            Try
                If Recebe Then File.Copy(NoPalm, NoPc, True) Else File.Copy(NoPc, NoPalm, True)
                Console.WriteLine(If(Recebe, "recebido: ", "enviado: ") & NoPc)
            Catch ex As IOException
                Console.Error.WriteLine(ex.Message)
                Return 1
            End Try
        Next
        Return 0
    End Function
End Module
