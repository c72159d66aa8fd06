''' <summary>
''' Builds and checks keys tied to a drive serial. GeraSerial encodes a drive serial with a random
''' multiplier, and TestaSerial rebuilds the key from a serial string and must get the same text.
''' Both use the same recipe, so a change to one must be made in the other.
''' </summary>
Public Class ClsSerialHDMain
    Private HDSerial As New ClasseSerialHD

    Public Function GeraSerial(ByVal unidade As String) As String
        Dim partCod2 As String
        Dim posCaracter, i, random As Integer
        Dim partCod1, tmp As String
        Dim str1, str2 As String
        Dim str2f As String = ""
        Dim serial2 As String = 0
        Dim tmp2 As String = ""
        Dim serialNum As Integer

        Randomize()
        ' The multiplier is 1 to 8; it starts the key, and its double ends it.
        random = Int((8 * Rnd()) + 1)

        tmp = HDSerial.DriveSerial(unidade)
        If tmp = "" Then Return tmp2

        ' The serial text needs at least eight characters or Substring throws. For example,
        ' "12345678" splits into "1234" and "5678".
        str1 = tmp.Substring(0, 4)
        str2 = tmp.Substring(4, 4)

        posCaracter = 0
        ' Joins characters from the same position in each half and puts each pair in front, so
        ' "1234" and "5678" give "48372615".
        For i = 0 To 3
            partCod2 = str1(posCaracter).ToString() + str2(posCaracter).ToString()
            str2f = partCod2 + str2f
            posCaracter = posCaracter + 1
        Next

        serialNum = ExtraiNumeros(tmp)
        serialNum = serialNum * random

        ' With digit sum 36 and multiplier 3 this gives "3" + "108" + "48372615" + "6".
        tmp2 = CStr(random) + CStr(serialNum) + str2f + CStr(random * 2)
        Return tmp2
    End Function

    Private Function ExtraiNumeros(ByVal SerialHd As String) As Integer
        Dim soma As Integer = 0

        If Not SerialHd = "" Then
            ' Adds only decimal digits and skips a minus sign; empty input gives 0.
            For Each c As Char In SerialHd
                If (IsNumeric(c)) Then
                    soma = soma + Val(c)
                End If
            Next
            Return soma
        Else
            Return soma
        End If
    End Function

    Public Function TestaSerial(ByVal SerialHD As String, ByVal senha As String) As Boolean
        Dim secret, posCaracter, i As Integer
        Dim partCod2, partCod1 As String
        Dim str1s, str2s As String
        Dim str2f As String = ""
        Dim serial2 As String = 0
        Dim tmp2 As String = ""
        Dim serialNum As Integer

        If senha = "" OrElse Not IsNumeric(senha.Substring(0, 1)) Then
            Return False
        End If
        ' Reads back the multiplier that GeraSerial wrote as the first character.
        secret = CInt(senha.Substring(0, 1))

        If SerialHD = "" Then
            Return False
        End If

        str1s = SerialHD.Substring(0, 4)
        str2s = SerialHD.Substring(4, 4)

        posCaracter = 0
        For i = 0 To 3
            partCod2 = str1s(posCaracter).ToString() + str2s(posCaracter).ToString()
            str2f = partCod2 + str2f
            posCaracter = posCaracter + 1
        Next

        serialNum = ExtraiNumeros(SerialHD)
        serialNum = serialNum * secret

        tmp2 = CStr(secret) + CStr(serialNum) + str2f + CStr(secret * 2)

        ' Matches only if SerialHD is the same serial text the key was generated from.
        If tmp2 = senha Then
            Return True
        Else
            Return False
        End If

    End Function
End Class
