''' <summary>
''' One creature's base record; a new instance is zero, with 104 cleared machine flags.
''' </summary>
Public Class CPMData
    Public ZZHP As Byte
    Public ZZAttack As Byte
    Public ZZDefence As Byte
    Public ZZSpeed As Byte
    Public ZZSAttack As Byte
    Public ZZSDefence As Byte
    Public pmType(1) As Byte
    Public CatchPer As Byte
    Public BasicExp As Byte
    Public pmNL As Integer
    Public Item50 As Integer
    Public Item5 As Integer
    Public Sex As Byte
    Public EggCount As Byte
    Public Familiarity As Byte
    Public ExpType As Byte
    Public EggGroup(1) As Byte
    Public Identity(1) As Byte
    Public Escape As Byte
    Public pMachine As BitArray

    Public Sub New()
        pMachine = New BitArray(104)
    End Sub

    ''' <summary>
    ''' Six digits "0".."3" for HP, Attack, Defence, Speed, SAttack and SDefence, two bits each of
    ''' pmNL from the lowest up: pmNL = 6 (binary 01 10) gives "210000".
    ''' </summary>
    Public Function GetNL() As String
        Dim s As String = ""
        For i As Integer = 0 To 5
            s = s & ((pmNL >> (i * 2)) And 3).ToString
        Next
        Return s
    End Function

    ''' <summary>
    ''' Inverse of GetNL; the bits of pmNL above bit 11 are kept as they are.
    ''' </summary>
    Public Function UnGetNL(ByVal s As String) As Integer
        Dim data As Integer = pmNL And Not &HFFF
        For i As Integer = 0 To 5
            data = data Or (CInt(Val(Mid(s, i + 1, 1))) << (i * 2))
        Next
        Return data
    End Function
End Class
