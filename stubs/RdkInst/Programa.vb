' Stand-in for RdkInst.exe, the handheld's installer: there is no handheld here, so it only records
' in RdkInst.log, next to itself, that it ran and with which arguments, and exits.
Module Programa
    Sub Main(ByVal Argumentos() As String)
        ' Started by a Windows path ("...\RdkInst\RdkInst.exe"), which Mono (MONO_IOMAP) opens but does
        ' not split into folder and name: the folder is taken from the path itself.
        Dim Pasta As String = Path.GetDirectoryName(Reflection.Assembly.GetEntryAssembly().Location.Replace("\", "/"))
        File.AppendAllText(Path.Combine(Pasta, "RdkInst.log"), Date.Now.ToString("s") & " " & String.Join(" ", Argumentos) & Environment.NewLine)
    End Sub
End Module
