''' <summary>
''' Holds one skill's values as public fields; the empty constructor sets nothing, so each field
''' starts at zero.
''' </summary>
Public Class CSkillData
    Public Affect As Integer
    Public sType As Byte
    Public Power As Byte
    Public sAttribute As Byte
    Public Hit As Byte
    Public PP As Byte
    Public HitPer As Byte
    Public Target As Integer
    Public First As Byte
    Public Flag As Byte
    Public ContestAffect As Byte
    Public ContestType As Byte

    Public Sub New()

    End Sub
End Class
