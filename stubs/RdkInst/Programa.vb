' Stand-in for RdkInst.exe, the handheld's installer: there is no handheld here, so it only records
' in RdkInst.log, next to itself, that it ran and with which arguments, and exits.
Module Programa
    Sub Main(ByVal Argumentos() As String)
        File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RdkInst.log"), Date.Now.ToString("s") & " " & String.Join(" ", Argumentos) & Environment.NewLine)
    End Sub
End Module
