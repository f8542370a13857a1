''' <summary>
''' One area's encounter table; a new instance has every block made and zero.
''' </summary>
Public Class CRoadData
    Public Class GrassData
        Public AppPer As Byte
        Public Level(11) As Byte
        Public ID(11) As Integer
    End Class

    Public Class BackupData
        Public ID(9) As Integer
    End Class

    ''' <summary>
    ''' Surf and the three rods: five slots, each with an upper and a lower level.
    ''' </summary>
    Public Class WaterData
        Public AppPer As Byte
        Public uLevel(4) As Byte
        Public lLevel(4) As Byte
        Public ID(4) As Integer
    End Class

    Public grass As New GrassData
    Public backup1 As New BackupData
    Public backup2 As New BackupData
    Public surf As New WaterData
    Public fish_pool As New WaterData
    Public fish_normal As New WaterData
    Public fish_good As New WaterData
End Class
