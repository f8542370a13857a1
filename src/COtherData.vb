''' <summary>
''' The raw record of the starters' numbers (12 bytes) or pictures (24 bytes), edited in place.
''' </summary>
Public Class COtherData
    Public buff() As Byte

    Public Sub push(ByVal buff() As Byte)
        Me.buff = buff
    End Sub
End Class
