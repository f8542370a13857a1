''' <summary>
''' Jobs 8 to 13: each table read with its CROM.Get method, edited, written with the matching Save
''' method and read back with a fresh CROM on the saved file.
''' </summary>
Public Class TableTests
    Inherits RomTest

    ''' <summary>
    ''' File offset where the two move-list tests write raw level-learn lists, which GetPMSkillData
    ''' then reads back.
    ''' </summary>
    Private Const Level_Offset As Integer = &H1C7D7E0

    <Fact>
    Public Sub EncounterAreaRoundTrip()
        Dim rom As CROM = Open(NewRom())
        Dim r As CRoadData = Nothing
        ' Get counts areas from 1 while Save takes a zero-based array, so area 2 is read here and
        ' saved below as element 1.
        rom.GetRoadData(2, r)
        r.grass.AppPer = 25
        r.grass.Level(3) = 17
        r.grass.ID(3) = 399
        r.surf.uLevel(4) = 40
        r.surf.lLevel(4) = 20
        r.fish_good.ID(0) = 130
        ' Element 0 is Nothing and must be passed over without failing Save; r sits at index 1,
        ' the slot that area 2 reads back from.
        Assert.True(rom.SaveRoadData(New CRoadData() {Nothing, r}))

        Dim back As CRoadData = Nothing
        Open(rom.SaveFile).GetRoadData(2, back)
        Assert.Equal(25, back.grass.AppPer)
        Assert.Equal(17, back.grass.Level(3))
        Assert.Equal(399, back.grass.ID(3))
        Assert.Equal(40, back.surf.uLevel(4))
        Assert.Equal(20, back.surf.lLevel(4))
        Assert.Equal(130, back.fish_good.ID(0))
        ' The surf ID of slot 4 was never edited, so it must still read 0 after that slot's level
        ' pair changed.
        Assert.Equal(0, back.surf.ID(4))
    End Sub

    <Fact>
    Public Sub EvolutionsRoundTripWithEmptiedEntriesMovedUp()
        Dim rom As CROM = Open(NewRom())
        ' New CUpgradeData already holds its items, so they can be filled without creating them
        ' first.
        Dim u As New CUpgradeData
        ' Entry 0 has type 0, which counts as empty: saved as (0,9,9), (4,16,2), (1,220,3), it
        ' reads back as (4,16,2), (1,0,3), (0,0,0), with the later entries moved up one place.
        u.items(0).uType = 0 : u.items(0).Condition = 9 : u.items(0).toPM = 9
        u.items(1).uType = 4 : u.items(1).Condition = 16 : u.items(1).toPM = 2
        u.items(2).uType = 1 : u.items(2).Condition = 220 : u.items(2).toPM = 3
        Assert.True(rom.SaveUpgradeData(New CUpgradeData() {u}))

        Dim back As CUpgradeData = Nothing
        ' The saved array holds creature 1 at index 0, so Get with number 1 reads it.
        Open(rom.SaveFile).GetUpgradeData(1, back)
        Assert.Equal({4, 16, 2}, {back.items(0).uType, back.items(0).Condition, back.items(0).toPM})
        ' Type 1 has no use for a condition, so FixData cleared it.
        Assert.Equal({1, 0, 3}, {back.items(1).uType, back.items(1).Condition, back.items(1).toPM})
        Assert.Equal({0, 0, 0}, {back.items(2).uType, back.items(2).Condition, back.items(2).toPM})
    End Sub

    <Fact>
    Public Sub CheckCircleFindsALoopAndNoneInAChain()
        Dim rom As CROM = Open(NewRom())
        ' Indices 0 to 492 give 493 slots; only the first three are built and the rest stay
        ' Nothing.
        Dim chain(492) As CUpgradeData
        For i As Integer = 0 To 2
            chain(i) = New CUpgradeData
        Next
        ' chain(i) is creature i + 1, so this builds the straight chain 1 to 2 to 3.
        chain(0).items(0).toPM = 2
        chain(1).items(0).toPM = 3
        ' The search starts from creature 1; a chain with no way back must give False.
        Assert.False(CUpgradeData.CheckCircle(1, chain, rom))
        ' Two ways to one creature are no loop.
        chain(0).items(1).toPM = 2
        Assert.False(CUpgradeData.CheckCircle(1, chain, rom))
        ' The loop closes on creature 1, whose second way goes elsewhere.
        chain(0).items(1).toPM = 3
        ' Now 1 goes to 2 and 2 goes back to 1, closing the loop.
        chain(1).items(0).toPM = 1
        Assert.True(CUpgradeData.CheckCircle(1, chain, rom))
        ' The visited mark must be cleared again once the search returns, so a later check on the
        ' same array starts unmarked.
        Assert.False(chain(0).items(0).bSearched)
    End Sub

    <Fact>
    Public Sub MoveListsKeepTheirLengthWhenThePointsBalance()
        Const Egg_Offset As Integer = &H168248
        Dim file As String = NewRom()
        ' Species 1 learns (1, 33), (5, 300), (9, 45), (13, 7), species 2 (1, 10); each word is
        ' level * 512 + move, a list ends with 65535 and is padded to 4 bytes.
        Dim levels() As Integer = {512 + 33, 2560 + 300, 4608 + 45, 6656 + 7, 65535, 0, 512 + 10, 65535}
        ' 20001 and 20002 head the egg lists of species 1 and 2, and 65535 ends the table, as the
        ' read-back of {45, 300} and {12} requires.
        Dim eggs() As Integer = {20001, 45, 300, 20002, 12, 65535}
        Put(file, Level_Offset, Words(levels))
        Put(file, Egg_Offset, Words(eggs))
        Dim rom As CROM = Open(file)
        ' Two slots each, one for each species written above.
        Dim lev(1) As CPMSkills, inh(1) As CPMSkills
        rom.GetPMSkillData(lev)
        rom.GetPMInheritData(inh)
        ' Level holds bytes, so they are turned into Integers before comparing.
        Assert.Equal({1, 5, 9, 13}, lev(0).Level.Select(Function(b) CInt(b)))
        Assert.Equal({33, 300, 45, 7}, lev(0).SkillID)
        Assert.Equal({45, 300}, inh(0).SkillID)

        ' Dropping entry 1 (level 5, move 300) and pushing move 256 at level 2 keeps four entries,
        ' and the read-back shows the list is kept sorted by level.
        Assert.Equal(2, lev(0).drop(1, True))
        Assert.Equal(2, lev(0).push(2, 256, True))
        ' In the egg-list form the pushed move goes to the end, so the list reads back as 300 then
        ' 120.
        Assert.Equal(1, inh(0).drop(0, False))
        Assert.Equal(1, inh(0).push(0, 120, False))
        Assert.True(rom.SavePMSkillData(lev))
        Assert.True(rom.SavePMInheritData(inh))

        Dim saved As CROM = Open(rom.SaveFile)
        saved.GetPMSkillData(lev)
        saved.GetPMInheritData(inh)
        Assert.Equal({1, 2, 9, 13}, lev(0).Level.Select(Function(b) CInt(b)))
        Assert.Equal({33, 256, 45, 7}, lev(0).SkillID)
        Assert.Equal({10}, lev(1).SkillID)
        Assert.Equal({300, 120}, inh(0).SkillID)
        Assert.Equal({12}, inh(1).SkillID)
        ' Species 1's four words plus the 65535 end take 10 bytes, padded to 12, so species 2 must
        ' still start 12 bytes in.
        Assert.Equal(Words({512 + 10, 65535}), Bytes(rom.SaveFile, Level_Offset + 12, 4))
        ' The egg list of species 1 is a head word plus two moves, 6 bytes with no padding, so
        ' species 2's head stays at offset 6.
        Assert.Equal(Words({20002, 12, 65535}), Bytes(rom.SaveFile, Egg_Offset + 6, 6))
    End Sub

    <Fact>
    Public Sub LevelListsThatShrinkAndGrowLeaveTheNextListWhole()
        Dim file As String = NewRom()
        ' Species 1 learns four moves, species 2 and 3 one each.
        Put(file, Level_Offset, Words({512 + 33, 2560 + 300, 4608 + 45, 6656 + 7, 65535, 0, 512 + 10, 65535, 512 + 20, 65535}))
        Dim rom As CROM = Open(file)
        Dim lev(2) As CPMSkills
        rom.GetPMSkillData(lev)
        ' Species 1 shrinks from 12 padded bytes to 8 and species 2 grows from 4 to 8; species 3
        ' must still read back as its single move 20.
        Assert.Equal(2, lev(0).drop(3, True))
        Assert.Equal(2, lev(1).push(7, 45, True))
        Assert.True(rom.SavePMSkillData(lev))

        Open(rom.SaveFile).GetPMSkillData(lev)
        Assert.Equal({33, 300, 45}, lev(0).SkillID)
        Assert.Equal({10, 45}, lev(1).SkillID)
        Assert.Equal({20}, lev(2).SkillID)
    End Sub

    ''' <summary>
    ''' Packs each value into two bytes with CTranslator.DBYTE, in array order; it builds both the
    ''' raw tables and the expected byte runs.
    ''' </summary>
    Private Shared Function Words(ByVal values() As Integer) As Byte()
        Dim data(values.Length * 2 - 1) As Byte
        For i As Integer = 0 To values.Length - 1
            CTranslator.DBYTE(values(i), data(i * 2), data(i * 2 + 1))
        Next
        Return data
    End Function

    <Fact>
    Public Sub MovesRoundTripWithANegativePriority()
        Dim rom As CROM = Open(NewRom())
        Dim s As New CSkillData With {.Affect = 276, .sType = 2, .Power = 120, .sAttribute = 17, .Hit = 85, .PP = 5, .HitPer = 30, .Target = 8, .Flag = 129, .ContestAffect = 23, .ContestType = 4}
        ' Priority is stored as a byte, so -6 goes in through ToByte and comes back through
        ' ToSByte to show the sign survives.
        s.First = CTranslator.ToByte(-6)
        ' s sits at index 2 and is read back as move 3.
        Assert.True(rom.SaveSkillData(New CSkillData() {Nothing, Nothing, s}))

        Dim back As CSkillData = Nothing
        Open(rom.SaveFile).GetSkillData(3, back)
        Assert.Equal(-6, CTranslator.ToSByte(back.First))
        Assert.Equal({276, 2, 120, 17, 85, 5, 30, 8, 129, 23, 4}, {back.Affect, back.sType, back.Power, back.sAttribute, back.Hit, back.PP, back.HitPer, back.Target, back.Flag, back.ContestAffect, back.ContestType})
    End Sub

    <Fact>
    Public Sub ItemPriceAndAffectRoundTripAndTheRestStays()
        Const Item_Offset As Integer = &H2085028
        Dim file As String = NewRom()
        ' The record is filled with 10 to 45, so any byte that moves or changes is easy to spot
        ' after saving.
        Dim record(35) As Byte
        For i As Integer = 0 To 35
            record(i) = CByte(i + 10)
        Next
        ' Written as the second 36-byte record, which GetItemData reads as item 2.
        Put(file, Item_Offset + 36, record)
        Dim rom As CROM = Open(file)
        Dim item As CItemData = Nothing
        rom.GetItemData(2, item)
        ' The price comes from the record's first two bytes, 10 and 11.
        Assert.Equal(CTranslator.DOWRD(10, 11), item.price)
        item.price = 65535
        item.affect = 300
        Assert.True(rom.SaveItemData(New CItemData() {Nothing, item}))

        Dim back As CItemData = Nothing
        Open(rom.SaveFile).GetItemData(2, back)
        Assert.Equal(65535, back.price)
        Assert.Equal(300, back.affect)
        ' Bytes 4 to 35 (values 14 to 45) must come back unchanged, so saving price and affect
        ' rewrites nothing past the first four bytes.
        Assert.Equal(record.Skip(4), Bytes(rom.SaveFile, Item_Offset + 36 + 4, 32))
    End Sub

    <Fact>
    Public Sub BerryRoundTrip()
        Dim rom As CROM = Open(NewRom())
        ' Only index 19 is set, read back as berry 20; the other nineteen stay Nothing.
        Dim berries(19) As CFriutData
        berries(19) = New CFriutData With {.size = 1200, .hard = 3, .count = 4, .time = 8, .dry = 7, .hot = 10, .acerbity = 20, .sweet = 30, .bitter = 40, .acid = 50, .velvet = 60}
        Assert.True(rom.SaveFriutData(berries))

        Dim back As CFriutData = Nothing
        Open(rom.SaveFile).GetFriutData(20, back)
        Assert.Equal({1200, 3, 4, 8, 7, 10, 20, 30, 40, 50, 60}, {back.size, back.hard, back.count, back.time, back.dry, back.hot, back.acerbity, back.sweet, back.bitter, back.acid, back.velvet})
    End Sub

    <Fact>
    Public Sub StartersAndTheirPicturesRoundTrip()
        Dim rom As CROM = Open(NewRom())
        Dim numbers As COtherData = Nothing, pictures As COtherData = Nothing
        rom.GetOtherData(1, numbers, 0)
        rom.GetOtherData(1, pictures, 1)
        ' Table 0 holds 12 bytes and table 1 holds 24, so bytes 8-9 and 16-17 below lie inside
        ' them.
        Assert.Equal(12, numbers.buff.Length)
        Assert.Equal(24, pictures.buff.Length)
        CTranslator.DBYTE(387, numbers.buff(8), numbers.buff(9))
        CTranslator.DBYTE(493, pictures.buff(16), pictures.buff(17))
        Assert.True(rom.SaveOtherData(New COtherData() {numbers}, 0))
        Assert.True(rom.SaveOtherData(New COtherData() {pictures}, 1))

        Dim saved As CROM = Open(rom.SaveFile)
        saved.GetOtherData(1, numbers, 0)
        saved.GetOtherData(1, pictures, 1)
        Assert.Equal(387, CTranslator.DOWRD(numbers.buff(8), numbers.buff(9)))
        Assert.Equal(493, CTranslator.DOWRD(pictures.buff(16), pictures.buff(17)))
    End Sub

    <Fact>
    Public Sub StartersAreNotWrittenToAnEnglishEdition()
        Dim file As String = NewRom(68, 69)
        Dim rom As CROM = Open(file)
        Dim numbers As New COtherData
        numbers.push(Enumerable.Repeat(CByte(7), 12).ToArray())
        Assert.True(rom.SaveOtherData(New COtherData() {numbers}, 0))
        ' Save still reports True for this edition, yet the first 112 bytes of the saved file must
        ' match the source.
        Assert.Equal(Bytes(file, 0, 112), Bytes(rom.SaveFile, 0, 112))
    End Sub
End Class
