' Prints the code GeraSerial makes for this machine's disk, and TestaSerial's answer for that code
' and for a changed one.
Module Program

    Sub Main()
        Dim controle As New ClsSerialHDMain
        Dim serialHD As String = New ClasseSerialHD().DriveSerial("C:\")
        Dim codigo As String = controle.GeraSerial("C:\")
        Dim alterado As String = Left(codigo, Len(codigo) - 1) & (CInt(Right(codigo, 1)) + 1) Mod 10

        Console.WriteLine("Disk serial:           " & serialHD)
        Console.WriteLine("GeraSerial:            " & codigo)
        Console.WriteLine("TestaSerial(code):     " & controle.TestaSerial(serialHD, codigo))
        Console.WriteLine("Changed code:          " & alterado)
        Console.WriteLine("TestaSerial(changed):  " & controle.TestaSerial(serialHD, alterado))
    End Sub
End Module
