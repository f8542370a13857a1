Imports System.IO

''' <summary>
''' Jobs 1, 3, 4 and 6 through the program's windows, as a user drives them, and the file rules every
''' Save method shares.
''' </summary>
Public Class WriteTests
    Inherits RomTest

    <Fact>
    Public Sub SavingBacksUpTheRomOrCopiesItAndAnUnknownRomSavesNothing()
        Dim file As String = NewRom()
        Dim rom As CROM = Open(file)
        Dim s As New CSkillData With {.Power = 90}
        Assert.True(rom.SaveSkillData(New CSkillData() {s}))
        ' SaveFile differs from the source here, so the save writes a copy that keeps the source's
        ' first 112 bytes and its length.
        Assert.Equal(Bytes(file, 0, 112), Bytes(rom.SaveFile, 0, 112))
        Assert.Equal(New FileInfo(file).Length, New FileInfo(rom.SaveFile).Length)

        ' Pointing SaveFile at the source makes the save write in place, and exactly one backup
        ' named after the file with a .bak ending must appear in Dir.
        rom.SaveFile = file
        s.Power = 95
        Assert.True(rom.SaveSkillData(New CSkillData() {s}))
        Dim backup As String = Assert.Single(Directory.GetFiles(Dir, Path.GetFileName(file) & ".*.bak"))
        Dim before As CSkillData = Nothing, after As CSkillData = Nothing
        Open(backup).GetSkillData(1, before)
        rom.GetSkillData(1, after)
        ' The backup still holds Power 0 from before this save, while the file itself now holds
        ' 95.
        Assert.Equal({0, 95}, {before.Power, after.Power})

        Dim unknown As New CROM(NewRom(68, 80))
        ' This header is not recognized after GetRomInfo, so Save must return False and create no
        ' file.
        unknown.GetRomInfo()
        unknown.SaveFile = Path.Combine(Dir, "never.nds")
        Assert.False(unknown.SavePMData(New CPMData() {New CPMData}))
        Assert.False(IO.File.Exists(unknown.SaveFile))
    End Sub

    <Fact>
    Public Sub SplashCountsDownThenHandsOn()
        Dim splash As New frmSplash
        splash.Show()
        ' btnChange only shows after the splash's countdown, so Pump waits for it; the click must
        ' dispose the splash.
        Pump(Function() splash.btnChange.Visible)
        splash.btnChange.PerformClick()
        Assert.True(splash.IsDisposed)
    End Sub

    <Fact>
    Public Sub WriteSavesEveryTableOrTheCurrentPage()
        Dim main As frmMain = OpenInEditor(NewRom())
        main.lstPMs.SelectedIndex = 0
        ' Creature 1's HP is changed on the first page, then item 464's price on page 4.
        main.txtZZHP.Value = 99
        main.tcMain.SelectedIndex = 4
        main.lstItems.SelectedIndex = main.lstItems.Items.Count - 1
        main.txtItem_Price.Value = 1234
        ' Creature 1's HP and item 464's price as written to file.
        Dim written = Function(file As String) As Integer()
                          Dim p As CPMData = Nothing, item As CItemData = Nothing
                          Dim saved As CROM = Open(file)
                          saved.GetPMData(1, p)
                          saved.GetItemData(464, item)
                          Return {p.ZZHP, item.price}
                      End Function
        main.txtSavePath.Text = Path.Combine(Dir, "all.nds")
        ' Write is only enabled some time after opening, so the test waits for it.
        Pump(Function() main.btnWrite.Enabled)
        main.btnWrite.PerformClick()
        Assert.Equal({99, 1234}, written(main.txtSavePath.Text))

        ' With rbBuffer checked only the current page, the item page, is written, so HP stays 0
        ' while the price is 1234.
        main.rbBuffer.Checked = True
        main.txtSavePath.Text = Path.Combine(Dir, "page.nds")
        main.btnWrite.PerformClick()
        Assert.Equal({0, 1234}, written(main.txtSavePath.Text))
        main.Dispose()
    End Sub

    <Fact>
    Public Sub CloseDropsEveryCachedTable()
        Dim main As frmMain = OpenInEditor(NewRom())
        main.lstPMs.SelectedIndex = 2
        main.tcMain.SelectedIndex = 4
        main.lstItems.SelectedIndex = 0
        ' Visiting a creature and an item fills pData(2) and iData(0); Close must set both back to
        ' Nothing.
        Assert.NotNull(main.pData(2))
        Assert.NotNull(main.iData(0))
        Pump(Function() main.btnClose.Enabled)
        main.btnClose.PerformClick()
        Assert.Null(main.pData(2))
        Assert.Null(main.iData(0))
        Pump(Function() main.btnOpen.Enabled)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub AreaEditsReachTheAreaAndLeaveTheCreaturePageGuarded()
        Dim main As frmMain = OpenInEditor(NewRom())
        main.tcMain.SelectedIndex = 1
        main.lstRoad.SelectedIndex = 0
        main.txtRoad_Grass_App.Value = 30
        main.txtRoadHigh_Level1.Value = 12
        ' Area edits land straight in roadData(0) without any save.
        Assert.Equal({30, 12}, {main.roadData(0).grass.AppPer, main.roadData(0).grass.Level(0)})
        ' No creature is picked, so a change on the creature page writes nowhere.
        main.tcMain.SelectedIndex = 0
        ' With no creature picked, changing an attribute must run without an error.
        main.cbAttrib1.SelectedIndex = 3
        main.Dispose()
    End Sub

    <Fact>
    Public Sub AreaSearchByNameFromTheKeyboardOffersEachMatchAndNothingForNone()
        Dim main As frmMain = OpenInEditor(NewRom())
        main.tcMain.SelectedIndex = 1
        main.lstRoad.SelectedIndex = 0
        ' The tab control must be enabled again before the slot click can open the search.
        Pump(Function() main.tcMain.Enabled)
        ' A click on a slot opens the search; the mouse never moves over the search button.
        GetType(Windows.Forms.Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.pbRoadHigh_ID1, {EventArgs.Empty})
        main.rbRoad_CName.Checked = True
        main.txtRoad_CName.Text = "PM_CName_49"
        main.btnRoad_Search.PerformClick()
        ' The name search must offer five entries; picking the fifth selects index 492 in the
        ' area's creature list.
        Assert.Equal(5, main.cmMenu.Items.Count)
        main.cmMenu.Items(4).PerformClick()
        Assert.Equal(492, main.lstRoad_PMs.SelectedIndex)
        main.txtRoad_CName.Text = "none"
        main.btnRoad_Search.PerformClick()
        ' With no match no menu shows, and the search button is enabled again.
        Assert.False(main.cmMenu.Visible)
        Assert.True(main.btnRoad_Search.Enabled)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub MachineDialogSetsTheCreaturesFlagsEachTimeItOpens()
        Dim main As frmMain = OpenInEditor(NewRom())
        main.lstPMs.SelectedIndex = 0
        For Each flag As Boolean In {True, False}
            ' Runs inside the dialog's modal loop: tick or untick TM10, then OK.
            main.BeginInvoke(New Action(Sub()
                                            Dim dialog As frmMachine = Windows.Forms.Application.OpenForms.OfType(Of frmMachine)().Single()
                                            Assert.Equal(100, dialog.lstMachine.Items.Count)
                                            dialog.lstMachine.SetItemChecked(9, flag)
                                            dialog.btnOK.PerformClick()
                                        End Sub))
            main.rbMachine.PerformClick()
            ' After OK, creature 1's ninth-index machine flag must follow the box, both when
            ' ticked and when unticked.
            Assert.Equal(flag, main.pData(0).pMachine(9))
        Next
        main.Dispose()
    End Sub

    ''' <summary>
    ''' The main window with file open, as a user opens it: path typed, Open pressed.
    ''' </summary>
    Private Function OpenInEditor(ByVal file As String) As frmMain
        Dim main As New frmMain
        main.Show()
        main.txtROMPath.Text = file
        main.btnOpen.PerformClick()
        ' Every editor test needs the opened file to be recognized as type 1.
        Assert.Equal(1, main.rom.ROMType)
        Return main
    End Function

    ''' <summary>
    ''' Lets the window's timers run until done is True, for at most ten seconds.
    ''' </summary>
    Private Shared Sub Pump(ByVal done As Func(Of Boolean))
        Dim until As Date = Date.Now.AddSeconds(10)
        ' DoEvents lets timer ticks and other queued messages run, and the sleep keeps the loop
        ' from spinning.
        While Not done() And Date.Now < until
            Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        ' Checked once more after the loop, so running out of time fails the test.
        Assert.True(done())
    End Sub
End Class
