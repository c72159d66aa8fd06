' GeraSerial and TestaSerial on this machine's disk: TestaSerial takes the drive serial text and a code.
Public Class ClsSerialHDMainTests
    ''' <summary>
    ''' The tests read the serial of drive C:, so they need a machine with that drive.
    ''' </summary>
    Private Const Unidade As String = "C:\"

    <Fact>
    Public Sub TestaSerialAcceptsTheCodeGeraSerialMadeForTheSameDisk()
        Dim controle As New ClsSerialHDMain
        Dim serialHD As String = New ClasseSerialHD().DriveSerial(Unidade)

        ' A code made for a disk must pass for that disk's own serial text.
        Assert.True(controle.TestaSerial(serialHD, controle.GeraSerial(Unidade)))
    End Sub

    <Fact>
    Public Sub TestaSerialRefusesAnEmptyCodeOneNotStartingWithADigitAndAChangedOne()
        Dim controle As New ClsSerialHDMain
        Dim serialHD As String = New ClasseSerialHD().DriveSerial(Unidade)
        Dim codigo As String = controle.GeraSerial(Unidade)
        ' Raises the last digit by one modulo 10, so a code ending in 9 ends in 0. CInt throws if
        ' the code does not end in a digit.
        Dim alterado As String = Left(codigo, Len(codigo) - 1) & (CInt(Right(codigo, 1)) + 1) Mod 10

        Assert.False(controle.TestaSerial(serialHD, ""))
        Assert.False(controle.TestaSerial(serialHD, "A" & codigo.Substring(1)))
        Assert.False(controle.TestaSerial(serialHD, alterado))
    End Sub
End Class
