' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.FixedLengthString: a string of a fixed
' number of characters, as VB6's String * n, with the members ControleSerial uses.
Namespace VB6

    Public Class FixedLengthString
        Private m_Value As String

        Public Sub New(ByVal MaxChars As Integer)
            m_Value = New String(ChrW(0), MaxChars)
        End Sub

        Public ReadOnly Property Value() As String
            Get
                Return m_Value
            End Get
        End Property
    End Class
End Namespace
