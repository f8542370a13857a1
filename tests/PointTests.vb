''' <summary>
''' Job 7's point pools: a point is one 2-byte word of the move tables as CROM writes them.
''' </summary>
Public Class PointTests
    <Fact>
    Public Sub LevelListPointsFollowThePaddedLength()
        Dim s As New CPMSkills
        Assert.Equal(0, s.push(20, 33, True))
        Assert.Equal(2, s.push(5, 300, True))
        Assert.Equal(0, s.push(12, 45, True))
        Assert.Equal({5, 12, 20}, s.Level.Select(Function(b) CInt(b)))
        Assert.Equal({300, 45, 33}, s.SkillID)
        Assert.Equal(0, s.drop(0, True))
        Assert.Equal(2, s.drop(0, True))
        Assert.Equal({33}, s.SkillID)
        Assert.Equal(0, s.no)
    End Sub

    <Fact>
    Public Sub EggListPointsCountTheSpeciesWord()
        Dim s As New CPMSkills
        Assert.Equal(2, s.push(0, 45, False))
        Assert.Equal(1, s.push(0, 12, False))
        Assert.Equal({45, 12}, s.SkillID)
        Assert.Equal(1, s.drop(0, False))
        Assert.Equal(2, s.drop(0, False))
        Assert.Equal(-1, s.no)
        Assert.Empty(s.SkillID)
        Assert.Empty(s.Level)
    End Sub
End Class
