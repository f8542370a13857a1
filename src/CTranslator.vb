''' <summary>
''' Stateless shared helpers that turn hex text into numbers, split and join two-byte values, pad
''' strings on the left, and map bytes between the unsigned and signed ranges.
''' </summary>
Public Class CTranslator
    Public Shared Function HexToLong(ByVal str As String) As Long
        Return Convert.ToInt64(str, 16)
    End Function

    ''' <summary>
    ''' Joins a low and a high byte into one value, so L=52 and H=18 give 18*256+52=4660.
    ''' </summary>
    Public Shared Function DOWRD(ByVal L As Byte, ByVal H As Byte) As Integer
        Return Convert.ToInt32(H) * 256 + Convert.ToInt32(L)
    End Function

    Public Shared Sub DBYTE(ByVal val As Integer, ByRef L As Byte, ByRef H As Byte)
        ' Int truncates the quotient, so 4660 splits back into H=18 and L=52.
        H = Int(val / 256)
        L = CType(val Mod 256, Byte)
    End Sub

    Public Shared Function ExpandStr(ByVal str As String, ByVal stradd As String, ByVal addcount As Integer) As String
        Dim rstr As String = str
        ' Adds stradd once for each character str is short of addcount, so ExpandStr("7","0",3)
        ' gives "007".
        For i As Integer = Len(str) To addcount - 1
            rstr = stradd + rstr
        Next i
        Return rstr
    End Function

    Public Shared Function ToSByte(ByVal value As Byte) As SByte
        Dim rvalue As SByte = 0
        If value >= 128 Then
            ' Maps 128 to 255 onto -128 to -1 without a direct cast, so 200 gives -55-1=-56.
            rvalue = (-1) * (255 - value) - 1
        Else
            rvalue = CType(value, SByte)
        End If

        Return rvalue
    End Function

    Public Shared Function ToByte(ByVal value As SByte) As Byte
        Dim rvalue As Byte = 0
        If value < 0 Then
            ' This is the inverse of ToSByte, so -56 gives 255-56+1=200.
            rvalue = 255 + value + 1
        Else
            rvalue = CType(value, Byte)
        End If

        Return rvalue
    End Function
End Class
