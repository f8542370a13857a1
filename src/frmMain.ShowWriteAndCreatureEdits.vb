' Fills editor controls from loaded record objects for several tabs (road, upgrade, skill, item,
' fruit and other data). It writes edits on the basic-record tab back into pData(pIndex), reloads
' and repaints the current tab's record from rom on reset, and drives the write button and the
' open/close controls. Each Parse routine sets its tab's Initing flag, fills the controls and
' clears the flag. Handlers such as ComboBox_SelectedIndexChanged check pIniting, so filling
' controls for display is not written back into the data. The per-tab index fields (pIndex,
' rIndex, uIndex and the rest) are 0-based array positions, while rom and the Parse routines
' receive the 1-based record number.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "精灵资料"
#Region "道路资料"
    Private Sub ParseRoadDataTControl(ByRef index As Integer, ByRef rData As CRoadData)
        ' rIniting stays True until the last control is filled at the end of this routine,
        ' following the same guard pattern that pIniting shows in the handlers below.
        rIniting = True
        ' The editor resource set supplies each picture, keyed "PM_" plus the ID passed through
        ' CTranslator.ExpandStr with "0" and 3.
        Dim rs As New Resources.ResourceManager("ROMEditor.Editor", System.Reflection.Assembly.GetExecutingAssembly)

        ' Each of the five encounter groups has its own rate value, shown here before the per-slot
        ' details.
        txtRoad_Grass_App.Value = rData.grass.AppPer
        txtRoad_Surf_App.Value = rData.surf.AppPer
        txtRoad_Bad_App.Value = rData.fish_pool.AppPer
        txtRoad_Good_App.Value = rData.fish_normal.AppPer
        txtRoad_Best_App.Value = rData.fish_good.AppPer
        '
        txtRoadHigh_Level1.Value = rData.grass.Level(0)
        txtRoadHigh_Level2.Value = rData.grass.Level(1)
        txtRoadHigh_Level3.Value = rData.grass.Level(2)
        pbRoadHigh_ID1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.grass.ID(0).ToString, "0", 3)), Image)
        pbRoadHigh_ID2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.grass.ID(1).ToString, "0", 3)), Image)
        pbRoadHigh_ID3.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.grass.ID(2).ToString, "0", 3)), Image)
        '
        txtRoadNormal_Level1.Value = rData.grass.Level(3)
        txtRoadNormal_Level2.Value = rData.grass.Level(4)
        txtRoadNormal_Level3.Value = rData.grass.Level(5)
        pbRoadNormal_ID1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.grass.ID(3).ToString, "0", 3)), Image)
        pbRoadNormal_ID2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.grass.ID(4).ToString, "0", 3)), Image)
        pbRoadNormal_ID3.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.grass.ID(5).ToString, "0", 3)), Image)
        '
        txtRoadLess_Level1.Value = rData.grass.Level(6)
        txtRoadLess_Level2.Value = rData.grass.Level(7)
        txtRoadLess_Level3.Value = rData.grass.Level(8)
        pbRoadLess_ID1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.grass.ID(6).ToString, "0", 3)), Image)
        pbRoadLess_ID2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.grass.ID(7).ToString, "0", 3)), Image)
        pbRoadLess_ID3.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.grass.ID(8).ToString, "0", 3)), Image)
        '
        txtRoadNone_Level1.Value = rData.grass.Level(9)
        txtRoadNone_Level2.Value = rData.grass.Level(10)
        txtRoadNone_Level3.Value = rData.grass.Level(11)
        pbRoadNone_ID1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.grass.ID(9).ToString, "0", 3)), Image)
        pbRoadNone_ID2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.grass.ID(10).ToString, "0", 3)), Image)
        pbRoadNone_ID3.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.grass.ID(11).ToString, "0", 3)), Image)
        '
        pbRoad_Many1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup1.ID(0).ToString, "0", 3)), Image)
        pbRoad_Many2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup1.ID(1).ToString, "0", 3)), Image)
        pbRoad_Morning1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup1.ID(2).ToString, "0", 3)), Image)
        pbRoad_Morning2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup1.ID(3).ToString, "0", 3)), Image)
        pbRoad_Night1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup1.ID(4).ToString, "0", 3)), Image)
        pbRoad_Night2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup1.ID(5).ToString, "0", 3)), Image)
        pbRoad_Poke1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup1.ID(6).ToString, "0", 3)), Image)
        pbRoad_Poke2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup1.ID(7).ToString, "0", 3)), Image)
        pbRoad_PokeR1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup1.ID(8).ToString, "0", 3)), Image)
        pbRoad_PokeR2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup1.ID(9).ToString, "0", 3)), Image)
        '
        pbRoad_Ruby1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup2.ID(0).ToString, "0", 3)), Image)
        pbRoad_Ruby2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup2.ID(1).ToString, "0", 3)), Image)
        pbRoad_Sapphire1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup2.ID(2).ToString, "0", 3)), Image)
        pbRoad_Sapphire2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup2.ID(3).ToString, "0", 3)), Image)
        pbRoad_Emerald1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup2.ID(4).ToString, "0", 3)), Image)
        pbRoad_Emerald2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup2.ID(5).ToString, "0", 3)), Image)
        pbRoad_FR1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup2.ID(6).ToString, "0", 3)), Image)
        pbRoad_FR2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup2.ID(7).ToString, "0", 3)), Image)
        pbRoad_LG1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup2.ID(8).ToString, "0", 3)), Image)
        pbRoad_LG2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.backup2.ID(9).ToString, "0", 3)), Image)
        '
        txtRoad_SLevelL1.Value = rData.surf.lLevel(0)
        txtRoad_SLevelL2.Value = rData.surf.lLevel(1)
        txtRoad_SLevelL3.Value = rData.surf.lLevel(2)
        txtRoad_SLevelL4.Value = rData.surf.lLevel(3)
        txtRoad_SLevelL5.Value = rData.surf.lLevel(4)
        txtRoad_SLevelH1.Value = rData.surf.uLevel(0)
        txtRoad_SLevelH2.Value = rData.surf.uLevel(1)
        txtRoad_SLevelH3.Value = rData.surf.uLevel(2)
        txtRoad_SLevelH4.Value = rData.surf.uLevel(3)
        txtRoad_SLevelH5.Value = rData.surf.uLevel(4)
        pbRoad_Suf1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.surf.ID(0).ToString, "0", 3)), Image)
        pbRoad_Suf2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.surf.ID(1).ToString, "0", 3)), Image)
        pbRoad_Suf3.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.surf.ID(2).ToString, "0", 3)), Image)
        pbRoad_Suf4.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.surf.ID(3).ToString, "0", 3)), Image)
        pbRoad_Suf5.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.surf.ID(4).ToString, "0", 3)), Image)
        '
        txtRoad_BLevelL1.Value = rData.fish_pool.lLevel(0)
        txtRoad_BLevelL2.Value = rData.fish_pool.lLevel(1)
        txtRoad_BLevelL3.Value = rData.fish_pool.lLevel(2)
        txtRoad_BLevelL4.Value = rData.fish_pool.lLevel(3)
        txtRoad_BLevelL5.Value = rData.fish_pool.lLevel(4)
        txtRoad_BLevelH1.Value = rData.fish_pool.uLevel(0)
        txtRoad_BLevelH2.Value = rData.fish_pool.uLevel(1)
        txtRoad_BLevelH3.Value = rData.fish_pool.uLevel(2)
        txtRoad_BLevelH4.Value = rData.fish_pool.uLevel(3)
        txtRoad_BLevelH5.Value = rData.fish_pool.uLevel(4)
        pbRoad_Pool1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.fish_pool.ID(0).ToString, "0", 3)), Image)
        pbRoad_Pool2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.fish_pool.ID(1).ToString, "0", 3)), Image)
        pbRoad_Pool3.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.fish_pool.ID(2).ToString, "0", 3)), Image)
        pbRoad_Pool4.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.fish_pool.ID(3).ToString, "0", 3)), Image)
        pbRoad_Pool5.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.fish_pool.ID(4).ToString, "0", 3)), Image)
        '
        txtRoad_GLevelL1.Value = rData.fish_normal.lLevel(0)
        txtRoad_GLevelL2.Value = rData.fish_normal.lLevel(1)
        txtRoad_GLevelL3.Value = rData.fish_normal.lLevel(2)
        txtRoad_GLevelL4.Value = rData.fish_normal.lLevel(3)
        txtRoad_GLevelL5.Value = rData.fish_normal.lLevel(4)
        txtRoad_GLevelH1.Value = rData.fish_normal.uLevel(0)
        txtRoad_GLevelH2.Value = rData.fish_normal.uLevel(1)
        txtRoad_GLevelH3.Value = rData.fish_normal.uLevel(2)
        txtRoad_GLevelH4.Value = rData.fish_normal.uLevel(3)
        txtRoad_GLevelH5.Value = rData.fish_normal.uLevel(4)
        pbRoad_Good1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.fish_normal.ID(0).ToString, "0", 3)), Image)
        pbRoad_Good2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.fish_normal.ID(1).ToString, "0", 3)), Image)
        pbRoad_Good3.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.fish_normal.ID(2).ToString, "0", 3)), Image)
        pbRoad_Good4.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.fish_normal.ID(3).ToString, "0", 3)), Image)
        pbRoad_Good5.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.fish_normal.ID(4).ToString, "0", 3)), Image)
        '
        txtRoad_ELevelL1.Value = rData.fish_good.lLevel(0)
        txtRoad_ELevelL2.Value = rData.fish_good.lLevel(1)
        txtRoad_ELevelL3.Value = rData.fish_good.lLevel(2)
        txtRoad_ELevelL4.Value = rData.fish_good.lLevel(3)
        txtRoad_ELevelL5.Value = rData.fish_good.lLevel(4)
        txtRoad_ELevelH1.Value = rData.fish_good.uLevel(0)
        txtRoad_ELevelH2.Value = rData.fish_good.uLevel(1)
        txtRoad_ELevelH3.Value = rData.fish_good.uLevel(2)
        txtRoad_ELevelH4.Value = rData.fish_good.uLevel(3)
        txtRoad_ELevelH5.Value = rData.fish_good.uLevel(4)
        pbRoad_Best1.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.fish_good.ID(0).ToString, "0", 3)), Image)
        pbRoad_Best2.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.fish_good.ID(1).ToString, "0", 3)), Image)
        pbRoad_Best3.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.fish_good.ID(2).ToString, "0", 3)), Image)
        pbRoad_Best4.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.fish_good.ID(3).ToString, "0", 3)), Image)
        pbRoad_Best5.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(rData.fish_good.ID(4).ToString, "0", 3)), Image)
        rIniting = False
    End Sub
#End Region

#Region "升级进化数据"
    Private Sub ParseUpgradeDataTControl(ByRef index As Integer, ByRef upData As CUpgradeData)
        ' uIniting covers the whole routine, including the SelectedIndex assignments below, whose
        ' change events would otherwise arrive while the controls hold a mix of old and new
        ' values.
        uIniting = True
        Dim i As Integer
        Dim rs As New Resources.ResourceManager("ROMEditor.Editor", System.Reflection.Assembly.GetExecutingAssembly)

        ' The header shows the picture and the three name strings for the 1-based index, so it
        ' changes with the selected record and not with the chosen item.
        pbPMPic.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr(index.ToString, "0", 3)), Image)
        labNo.Text = "No." + CTranslator.ExpandStr(index.ToString, "0", 3)
        labCName.Text = "中文名：" + rs.GetObject("PM_CName_" + index.ToString)
        labJName.Text = "日文名：" + rs.GetObject("PM_JName_" + index.ToString)
        labEName.Text = "英文名：" + rs.GetObject("PM_EName_" + index.ToString)
        ' cmbUpgrade_Way picks which entry of upData.items is shown; with nothing selected it
        ' falls back to entry 0 and selects that entry in the combo, so the combo and the data
        ' stay in step.
        i = cmbUpgrade_Way.SelectedIndex
        If i < 0 Then
            i = 0
            cmbUpgrade_Way.SelectedIndex = 0
        End If
        ' The track list is cleared before GenerateUpdateTrack refills it for this index, so it
        ' never keeps rows from the record shown before.
        lstTrack.Items.Clear()
        GenerateUpdateTrack(index, "")

        cmbUpgrade_Type.SelectedIndex = upData.items(i).uType
        ' ChangeCondition receives the type and the three condition controls; its return value
        ' selects which control receives Condition.
        Dim ivalue As Byte = ChangeCondition(upData.items(i).uType, labUpgrade_Condition, cmbUpgrade_Condition, txtUpgrade_Condition)
        Select Case ivalue
            Case 1
                ' Here Condition is 1-based against the combo items, so a stored 3 selects the
                ' third item (index 2).
                cmbUpgrade_Condition.SelectedIndex = upData.items(i).Condition - 1
            Case 2
                txtUpgrade_Condition.Value = upData.items(i).Condition
            Case Else
                ' For other types Condition is shown only when the form title contains "Alpha", as
                ' text appended to GroupBox19.
                If InStr(Me.Text, "Alpha") > 0 Then
                    GroupBox19.Text = "进化轨迹" + upData.items(i).Condition.ToString
                End If
        End Select
        ' toPM is also 1-based against the combo; the target controls are then hidden when uType
        ' is 0 and shown for any other type.
        cmbUpgrade_To.SelectedIndex = upData.items(i).toPM - 1
        If upData.items(i).uType = 0 Then
            labUpgrade_ToPM.Visible = False
            cmbUpgrade_To.Visible = False
        Else
            labUpgrade_ToPM.Visible = True
            cmbUpgrade_To.Visible = True
        End If
        uIniting = False
    End Sub
#End Region

#Region "招数资料"
    Private Sub ParseSkillDataTControl(ByRef index As Integer, ByRef sData As CSkillData)
        sIniting = True
        Dim rs1 As New Resources.ResourceManager("ROMEditor.Editor", System.Reflection.Assembly.GetExecutingAssembly)
        Dim rs As New Resources.ResourceManager("ROMEditor.Skill", System.Reflection.Assembly.GetExecutingAssembly)
        Dim chk() As CheckBox
        Dim i As Integer

        cmbSkill_AffectType.SelectedIndex = sData.sType
        cmbSkill_Attribute.SelectedIndex = sData.sAttribute
        txtSkill_Power.Value = sData.Power
        txtSkill_PP.Value = sData.PP
        txtSkill_Hit.Value = sData.Hit
        txtSkill_HitPer.Value = sData.HitPer
        ' First goes through CTranslator.ToSByte before widening to Int32, and that Int32 is what
        ' the numeric box shows.
        txtSkill_First.Value = Convert.ToInt32(CTranslator.ToSByte(sData.First))
        '
        ReDim chk(7)
        ' Each of the eight Flag bits drives one checkbox, from bit 0 (Flag1) to bit 7 (Flag8);
        ' for example, Flag = 5 checks Flag1 and Flag3 only.
        chkSkill_Flag1.Checked = CBool(sData.Flag And 1)
        chkSkill_Flag2.Checked = CBool(sData.Flag And 2)
        chkSkill_Flag3.Checked = CBool(sData.Flag And 4)
        chkSkill_Flag4.Checked = CBool(sData.Flag And 8)
        chkSkill_Flag5.Checked = CBool(sData.Flag And 16)
        chkSkill_Flag6.Checked = CBool(sData.Flag And 32)
        chkSkill_Flag7.Checked = CBool(sData.Flag And 64)
        chkSkill_Flag8.Checked = CBool(sData.Flag And 128)
        ' The loop finds the 1-based position of the lowest set bit of Target. With Target = 4: i
        ' becomes 1 and t becomes 2, then i becomes 2 and t becomes 1, then i becomes 3 and the
        ' loop exits, so item 3 is selected. Target = 1 selects item 1, and Target = 0 skips the
        ' loop and selects item 0. t is always even when halved, so CInt(t / 2) is exact.
        Dim t As Integer = sData.Target
        Do While t > 0
            i = i + 1
            If t Mod 2 = 1 Then Exit Do
            t = CInt(t / 2)
        Loop
        cmbSkill_Target.SelectedIndex = i
        cmbSkill_Affect.SelectedIndex = sData.Affect
        ' ContestAffect is 1-based against the combo, while ContestType maps directly.
        cmbSkill_Contex_Affect.SelectedIndex = sData.ContestAffect - 1
        cmbSkill_Contex_Type.SelectedIndex = sData.ContestType
        sIniting = False
    End Sub

#End Region

#Region "道具资料"
    Private Sub ParseItemDataTControl(ByRef index As Integer, ByRef iData As CItemData)
        ' iIniting brackets the two assignments in the same way the other Parse routines use their
        ' flags.
        iIniting = True
        txtItem_Price.Value = iData.price
        txtItem_Affect.Value = iData.affect
        iIniting = False
    End Sub
#End Region

#Region "树果数据"
    Private Sub ParseFriutDataTControl(ByRef index As Integer, ByRef fData As CFriutData)
        ' fIniting brackets the fill; each of the eleven boxes takes one field of fData directly,
        ' with no conversion.
        fIniting = True
        txtFriut_Size.Value = fData.size
        txtFriut_Count.Value = fData.count
        txtFriut_Time.Value = fData.time
        txtFriut_Dry.Value = fData.dry
        txtFriut_Hard.Value = fData.hard
        txtFriut_Hot.Value = fData.hot
        txtFriut_Acerbity.Value = fData.acerbity
        txtFriut_Sweet.Value = fData.sweet
        txtFriut_Bitter.Value = fData.bitter
        txtFriut_Acid.Value = fData.acid
        txtFriut_Velvet.Value = fData.velvet
        fIniting = False
    End Sub
#End Region

#Region "其他数据"
    Private Sub ParseOtherDataTControl()
        ' This routine has no index parameter and reads the two shared odata entries directly.
        oIniting = True
        ' Each value combines two adjacent buffer bytes through CTranslator.DOWRD. In odata(0) the
        ' pairs start at offsets 0, 4 and 8 (stride 4), and in odata(1) at 0, 8 and 16 (stride 8).
        txtOther_NO1.Value = CTranslator.DOWRD(odata(0).buff(0), odata(0).buff(1))
        txtOther_NO2.Value = CTranslator.DOWRD(odata(0).buff(4), odata(0).buff(5))
        txtOther_NO3.Value = CTranslator.DOWRD(odata(0).buff(8), odata(0).buff(9))
        txtOther_PIC1.Value = CTranslator.DOWRD(odata(1).buff(0), odata(1).buff(1))
        txtOther_PIC2.Value = CTranslator.DOWRD(odata(1).buff(8), odata(1).buff(9))
        txtOther_PIC3.Value = CTranslator.DOWRD(odata(1).buff(16), odata(1).buff(17))
        oIniting = False
    End Sub

#End Region
    Private Sub txtEggCount_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEggCount.ValueChanged
        ' The read-only box shows 256 times the count; for example, 20 shows as 5120. It runs even
        ' while pIniting is set, so it also updates when a record is loaded.
        ' NumericUpDown_ValueChanged handles the same event and stores the count.
        txtEggCountActual.Text = CStr(256 * txtEggCount.Value)
    End Sub
#End Region

#Region "烧写"
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer re-derives the enabled state of the main controls from bOpen on every tick.
        ' With a ROM open, only editing, closing and writing are enabled; with none open, only the
        ' path box and the open buttons are.
        tcMain.Enabled = bOpen
        txtROMPath.Enabled = Not bOpen
        btnOpenROM.Enabled = Not bOpen
        btnOpen.Enabled = Not bOpen
        btnClose.Enabled = bOpen
        ' Writing also needs a save path that is not blank after trimming spaces.
        btnWrite.Enabled = bOpen And Trim(txtSavePath.Text) <> ""
    End Sub
    Private Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite.Click
        If Not bOpen Then Exit Sub
        ' The save path is copied into rom before the dialog opens, so the process form works with
        ' the current text box value.
        rom.SaveFile = txtSavePath.Text
        Dim f As New frmProcess
        f.mainFrm = Me
        ' With rbBuffer checked, procID is the current tab index plus 1 (tab 0 gives 1, tab 6
        ' gives 7); otherwise it is 0.
        If rbBuffer.Checked Then
            f.procID = tcMain.SelectedIndex + 1
        Else
            f.procID = 0
        End If
        f.fJump = bJump
        ' ShowDialog blocks until the process form closes. bJump is passed in before the dialog
        ' and set True afterwards, so only the first write of a session can pass a value other
        ' than True.
        f.ShowDialog()
        bJump = True
    End Sub
#End Region

#Region "精灵资料"
#Region "基础资料"
    Private Sub cbNLHP_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    cbNLHP.SelectedIndexChanged, _
    cbNLAttack.SelectedIndexChanged, _
    cbNLDefence.SelectedIndexChanged, _
    cbNLSpeed.SelectedIndexChanged, _
    cbNLSAttack.SelectedIndexChanged, _
    cbNLSDefence.SelectedIndexChanged
        ' The six combo texts are joined in a fixed order (HP, Attack, Defence, Speed, SAttack,
        ' SDefence) into one string for UnGetNL, so reordering these lines changes the string it
        ' receives.
        Dim s As String = ""
        Dim data As Integer

        If Not pIniting Then
            s = s + cbNLHP.Text
            s = s + cbNLAttack.Text
            s = s + cbNLDefence.Text
            s = s + cbNLSpeed.Text
            s = s + cbNLSAttack.Text
            s = s + cbNLSDefence.Text
            data = pData(pIndex).UnGetNL(s)
            ' pmNL is assigned only when the decoded value differs from the stored one.
            If pData(pIndex).pmNL <> data Then
                pData(pIndex).pmNL = data
            End If
        End If
    End Sub
    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    cbAttrib1.SelectedIndexChanged, _
    cbAttrib2.SelectedIndexChanged, _
    cbExpGroup.SelectedIndexChanged, _
    cbEggGroup1.SelectedIndexChanged, _
    cbEggGroup2.SelectedIndexChanged, _
    cbIdentity1.SelectedIndexChanged, _
    cbIdentity2.SelectedIndexChanged, _
    cbItem5.SelectedIndexChanged, _
    cbItem50.SelectedIndexChanged
        ' One handler serves nine combos: the sender's identity picks the field, and the selected
        ' index is stored as the value.
        If pIniting Then Exit Sub
        Dim temp As ComboBox = CType(sender, ComboBox)
        If temp Is cbAttrib1 Then
            pData(pIndex).pmType(0) = CByte(temp.SelectedIndex)
        ElseIf temp Is cbAttrib2 Then
            pData(pIndex).pmType(1) = CByte(temp.SelectedIndex)
        ElseIf temp Is cbItem50 Then
            ' Item50 and Item5 take SelectedIndex as it is, while the other fields go through
            ' CByte.
            pData(pIndex).Item50 = temp.SelectedIndex
        ElseIf temp Is cbItem5 Then
            pData(pIndex).Item5 = temp.SelectedIndex
        ElseIf temp Is cbExpGroup Then
            pData(pIndex).ExpType = CByte(temp.SelectedIndex)
        ElseIf temp Is cbEggGroup1 Then
            pData(pIndex).EggGroup(0) = CByte(temp.SelectedIndex)
        ElseIf temp Is cbEggGroup2 Then
            pData(pIndex).EggGroup(1) = CByte(temp.SelectedIndex)
        ElseIf temp Is cbIdentity1 Then
            pData(pIndex).Identity(0) = CByte(temp.SelectedIndex)
        ElseIf temp Is cbIdentity2 Then
            pData(pIndex).Identity(1) = CByte(temp.SelectedIndex)
        End If
    End Sub
    Private Sub NumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    txtZZHP.ValueChanged, txtZZAttack.ValueChanged, txtZZDefence.ValueChanged, txtZZSpeed.ValueChanged, txtZZSAttack.ValueChanged, txtZZSDefence.ValueChanged, _
    txtCatchPer.ValueChanged, txtBasicExp.ValueChanged, txtFemale.ValueChanged, txtEggCount.ValueChanged, txtFamiliarity.ValueChanged, txtEscape.ValueChanged
        ' The sender decides which field of pData(pIndex) is written; Convert.ToByte rounds the
        ' box's Decimal value to a whole number before it is stored.
        If pIniting Then Exit Sub
        Dim nud As NumericUpDown = CType(sender, NumericUpDown)
        If nud Is txtZZHP Then
            pData(pIndex).ZZHP = Convert.ToByte(nud.Value)
        ElseIf nud Is txtZZAttack Then
            pData(pIndex).ZZAttack = Convert.ToByte(nud.Value)
        ElseIf nud Is txtZZDefence Then
            pData(pIndex).ZZDefence = Convert.ToByte(nud.Value)
        ElseIf nud Is txtZZSpeed Then
            pData(pIndex).ZZSpeed = Convert.ToByte(nud.Value)
        ElseIf nud Is txtZZSAttack Then
            pData(pIndex).ZZSAttack = Convert.ToByte(nud.Value)
        ElseIf nud Is txtZZSDefence Then
            pData(pIndex).ZZSDefence = Convert.ToByte(nud.Value)
        ElseIf nud Is txtCatchPer Then
            pData(pIndex).CatchPer = Convert.ToByte(nud.Value)
        ElseIf nud Is txtBasicExp Then
            pData(pIndex).BasicExp = Convert.ToByte(nud.Value)
        ElseIf nud Is txtFemale Then
            pData(pIndex).Sex = Convert.ToByte(nud.Value)
        ElseIf nud Is txtEggCount Then
            ' The egg count is stored as the raw box value; the 256 multiple appears only in the
            ' display box.
            pData(pIndex).EggCount = Convert.ToByte(nud.Value)
        ElseIf nud Is txtFamiliarity Then
            pData(pIndex).Familiarity = Convert.ToByte(nud.Value)
        ElseIf nud Is txtEscape Then
            pData(pIndex).Escape = Convert.ToByte(nud.Value)
        End If
    End Sub
    Private Sub btnPMDataReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPMDataReset.Click
        Dim temp As Integer
        ' The reset acts only on the record of the current tab: it reloads that record from rom
        ' into its array slot and repaints it through the matching Parse routine. An index of -1
        ' means nothing is selected, and the reset then does nothing.
        Select Case tcMain.SelectedIndex
            Case 0 'Pokemon
                If pIndex > -1 Then
                    ' rom uses 1-based record numbers while the arrays are 0-based, hence pIndex +
                    ' 1. temp carries the same number into the Parse routine's ByRef index
                    ' parameter.
                    rom.GetPMData(pIndex + 1, pData(pIndex))
                    temp = pIndex + 1
                    ParsePMDataTControl(temp, pData(pIndex))
                End If
            Case 1 'road
                If rIndex > -1 Then
                    rom.GetRoadData(rIndex + 1, roadData(rIndex))
                    temp = rIndex + 1
                    ParseRoadDataTControl(temp, roadData(rIndex))
                End If
            Case 2 'upgrade
                If uIndex > -1 Then
                    rom.GetUpgradeData(uIndex + 1, uData(uIndex))
                    temp = uIndex + 1
                    ParseUpgradeDataTControl(temp, uData(uIndex))
                End If
            Case 3 'Skill
                If sIndex > -1 Then
                    rom.GetSkillData(sIndex + 1, sData(sIndex))
                    temp = sIndex + 1
                    ParseSkillDataTControl(temp, sData(sIndex))
                End If
            Case 4 'item
                If iIndex > -1 Then
                    rom.GetItemData(iIndex + 1, iData(iIndex))
                    temp = iIndex + 1
                    ParseItemDataTControl(temp, iData(iIndex))
                End If
            Case 5 'tree
                If fIndex > -1 Then
                    rom.GetFriutData(fIndex + 1, fData(fIndex))
                    temp = fIndex + 1
                    ParseFriutDataTControl(temp, fData(fIndex))
                End If
            Case 6 'other
                ' The other tab has no selection: both odata entries are reloaded with the last
                ' argument 0 and 1, then repainted together.
                rom.GetOtherData(1, odata(0), 0)
                rom.GetOtherData(1, odata(1), 1)
                ParseOtherDataTControl()
        End Select
    End Sub
#End Region

#Region "道路资料"
    Private Sub lstRoad_PMs_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstRoad_PMs.SelectedIndexChanged
        ' The tooltip repeats the selected text, which can be wider than the list box.
        ttTip.SetToolTip(lstRoad_PMs, lstRoad_PMs.SelectedItem.ToString)
        Dim rs As New Resources.ResourceManager("ROMEditor.Editor", System.Reflection.Assembly.GetExecutingAssembly)
        ' The preview picture uses the 1-based position of the selected row as the resource
        ' number.
        pbRoad_PMPic.Image = CType(rs.GetObject("PM_" + CTranslator.ExpandStr((lstRoad_PMs.SelectedIndex + 1).ToString, "0", 3)), Image)
    End Sub
    Private Sub rbRoad_RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    rbRoad_JName.CheckedChanged, rbRoad_ID.CheckedChanged, rbRoad_CName.CheckedChanged, rbRoad_EName.CheckedChanged
        ' CheckedChanged fires both for the button losing its check and for the one gaining it, so
        ' each text box follows only its own button's state, and the box of the previous choice is
        ' disabled.
        Dim rp As RadioButton = CType(sender, RadioButton)

        If rp Is rbRoad_ID Then
            txtRoad_ID.Enabled = rp.Checked
        ElseIf rp Is rbRoad_JName Then
            txtRoad_JName.Enabled = rp.Checked
        ElseIf rp Is rbRoad_CName Then
            txtRoad_CName.Enabled = rp.Checked
        ElseIf rp Is rbRoad_EName Then
            txtRoad_EName.Enabled = rp.Checked
        End If

    End Sub
#End Region

#End Region
End Class
