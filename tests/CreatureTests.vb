''' <summary>
''' Jobs 5 and 6: a creature's base record and its TM/HM flags.
''' </summary>
Public Class CreatureTests
    Inherits RomTest

    ''' <summary>
    ''' GetNL reads six 2-bit fields from the lowest bits up, so 1, 2 and 3 at bits 0, 2 and 10 give
    ''' "120003"; bits above 11 stay out of the string.
    ''' </summary>
    <Fact>
    Public Sub EffortValuesRoundTripKeepingTheHighBits()
        Dim p As New CPMData
        p.pmNL = &HA000 Or (3 << 10) Or (2 << 2) Or 1
        Assert.Equal("120003", p.GetNL())
        Assert.Equal(p.pmNL, p.UnGetNL(p.GetNL()))
        ' UnGetNL keeps the high bits of the current pmNL: "302000" sets 3 in bits 0-1 and 2 in
        ' bits 4-5 over the existing &HA000.
        Assert.Equal(&HA000 Or (2 << 4) Or 3, p.UnGetNL("302000"))
    End Sub

    <Fact>
    Public Sub EditsSurviveSavingAndTheNextRecordStays()
        Dim file As String = NewRom()
        ' Two different 44-byte records back to back, so a write past record 1 would show in the
        ' second.
        Dim first(43) As Byte, second(43) As Byte
        For i As Integer = 0 To 43
            first(i) = CByte(i + 1)
            second(i) = CByte(200 - i)
        Next
        Put(file, PM_Offset, first)
        Put(file, PM_Offset + 44, second)
        Dim rom As CROM = Open(file)
        Dim p As CPMData = Nothing
        rom.GetPMData(1, p)
        Assert.Equal(1, p.ZZHP)
        Assert.Equal(CTranslator.DOWRD(11, 12), p.pmNL)
        Assert.True(p.pMachine(0))
        p.ZZSpeed = 130
        ' Values above 255 show that these fields keep more than one byte.
        p.Item50 = 300
        p.Item5 = 464
        p.pmNL = p.UnGetNL("012300")
        p.pMachine(0) = False
        p.pMachine(9) = True
        p.pMachine(103) = True
        Assert.True(rom.SavePMData(New CPMData() {p, Nothing}))

        ' Reopening the saved file checks what reached disk.
        Dim saved As CROM = Open(rom.SaveFile)
        Dim q As CPMData = Nothing
        saved.GetPMData(1, q)
        Assert.Equal(130, q.ZZSpeed)
        Assert.Equal(300, q.Item50)
        Assert.Equal(464, q.Item5)
        Assert.Equal("012300", q.GetNL())
        Assert.Equal(p.pmNL, q.pmNL)
        Assert.False(q.pMachine(0))
        Assert.True(q.pMachine(9))
        Assert.True(q.pMachine(103))
        Assert.True(q.pMachine(2))
        ' Bytes 25-27 and 41-42 of record 1 must come through the save unchanged.
        Assert.Equal(New Byte() {26, 27, 28, 42, 43}, Bytes(rom.SaveFile, PM_Offset + 25, 3).Concat(Bytes(rom.SaveFile, PM_Offset + 41, 2)).ToArray())
        Assert.Equal(second, Bytes(rom.SaveFile, PM_Offset + 44, 44))
    End Sub
End Class
