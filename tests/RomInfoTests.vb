''' <summary>
''' Job 2: opening a ROM recognises its edition from the header.
''' </summary>
Public Class RomInfoTests
    Inherits RomTest

    ''' <summary>
    ''' Letter 68 or 80 with region 74 gives types 1 and 2 when word 108 is nonzero and 5 and 6 when
    ''' it is zero; region 69 gives 3 and 4.
    ''' </summary>
    <Theory>
    <InlineData(68, 74, 3500, 1)>
    <InlineData(80, 74, 42380, 2)>
    <InlineData(68, 69, 0, 3)>
    <InlineData(80, 69, 0, 4)>
    <InlineData(68, 74, 0, 5)>
    <InlineData(80, 74, 0, 6)>
    Public Sub RecognisesEachEdition(ByVal letter As Byte, ByVal region As Byte, ByVal word108 As Integer, ByVal type As Integer)
        Dim rom As New CROM(NewRom(letter, region, word108))
        Assert.True(rom.GetRomInfo())
        Assert.Equal(type, rom.ROMType)
    End Sub

    <Fact>
    Public Sub RefusesAnUnknownHeaderAndAMissingFile()
        ' Region 80 matches no edition, leaving type 0.
        Dim rom As New CROM(NewRom(68, 80))
        Assert.False(rom.GetRomInfo())
        Assert.Equal(0, rom.ROMType)
        Assert.Equal("未知", rom.ROMTypeDES)
        ' A missing file makes GetRomInfo return False.
        Assert.False(New CROM(IO.Path.Combine(Dir, "none.nds")).GetRomInfo())
    End Sub
End Class
