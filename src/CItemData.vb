''' <summary>
''' One item's 36-byte record: price and affect are the words at bytes 0-1 and 2-3, and the other
''' 32 bytes are kept as read.
''' </summary>
Public Class CItemData
    Public price As Integer
    Public affect As Integer
    Private record(35) As Byte

    Public Sub push(ByVal buff() As Byte)
        buff.CopyTo(record, 0)
        price = DOWRD(buff(0), buff(1))
        affect = DOWRD(buff(2), buff(3))
    End Sub

    Public Sub pop(ByVal buff() As Byte)
        record.CopyTo(buff, 0)
        DBYTE(price, buff(0), buff(1))
        DBYTE(affect, buff(2), buff(3))
    End Sub
End Class
