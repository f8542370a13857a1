' Handles the editor form's tab pages for evolution, skill, item, fruit and miscellaneous data.
' Choosing an entry in a list reads a record from the ROM and puts it on the controls. Change
' events on those controls write edits back into form-level arrays (uData, sData, iData, fData,
' odata, pData) at the current index. Each page has its own initializing flag that the writing
' handlers check first, so values pushed onto the controls while loading are not written back as
' edits. Name lists come from embedded resource tables, where list position i holds id i+1 (fruits
' start at item id 149). ReloadCurrentPage re-runs the load for whichever tab is selected.
Imports System.Text
Imports System.Resources

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "全局变量"

#End Region

#Region "进化数据"
    ''' <summary>
    ''' 进化前提设定
    ''' </summary>
    ''' <param name="type">进化条件</param>
    ''' <returns>0：不需要改变 | =1，ComboBox | =2，LivedTime变化</returns>
    ''' <remarks></remarks>
    Private Function ChangeCondition(ByVal type As Integer, _
                                     ByRef labMsg As Label, ByRef cbList As ComboBox, ByRef txtUp As NumericUpDown) As Byte

        ' Maps an evolution type index to the editor that appears. Types 4, 13 and 14 show a level
        ' box capped at 100, type 15 a box capped at 255, types 6, 7 and 16 to 19 an item list,
        ' type 20 a skill list and type 21 a PM list; every other listed type hides all three
        ' controls. The return code tells the caller how to show the stored condition: 1 as a list
        ' position, 2 as a number, 0 not at all. A type outside 0 to 26 also returns 0 and leaves
        ' visibility as it was.
        Dim rType As Byte = 0

        ' The number box is moved onto the list's position, so whichever of the two is shown
        ' occupies the same spot.
        txtUp.Location = cbList.Location

        Select Case type
            Case 0
                labMsg.Visible = False   '普通
                cbList.Visible = False
                txtUp.Visible = False

            Case 1
                labMsg.Visible = False   '战斗3回
                cbList.Visible = False
                txtUp.Visible = False

            Case 2
                labMsg.Visible = False   '战斗10回
                cbList.Visible = False
                txtUp.Visible = False

            Case 3
                labMsg.Visible = False   '战斗100回
                cbList.Visible = False
                txtUp.Visible = False

            Case 4
                labMsg.Visible = True
                labMsg.Text = "进化等级：" '升级
                cbList.Visible = False
                txtUp.Visible = True
                ' Value is zeroed here; the caller then restores the stored condition, clamped to
                ' the Maximum set on the next line.
                txtUp.Value = 0
                txtUp.Maximum = 100
                rType = 2

            Case 5
                labMsg.Visible = False   '一定时间
                cbList.Visible = False
                txtUp.Visible = False

            Case 6
                labMsg.Visible = True
                labMsg.Text = "携带道具："
                cbList.Visible = True
                txtUp.Visible = False
                ' Each list case refills the list from scratch; argument 0 loads item names, so
                ' the stored condition is an item id.
                SetUpgradeConditionList(0, cbList)
                rType = 1

            Case 7
                labMsg.Visible = True
                labMsg.Text = "使用道具："
                cbList.Visible = True
                txtUp.Visible = False
                SetUpgradeConditionList(0, cbList)
                rType = 1

            Case 8
                labMsg.Visible = False   '分支
                cbList.Visible = False
                txtUp.Visible = False

            Case 9
                labMsg.Visible = False   '分支
                cbList.Visible = False
                txtUp.Visible = False

            Case 10
                labMsg.Visible = False   '分支
                cbList.Visible = False
                txtUp.Visible = False

            Case 11
                labMsg.Visible = False   '分支
                cbList.Visible = False
                txtUp.Visible = False

            Case 12
                labMsg.Visible = False   '分支
                cbList.Visible = False
                txtUp.Visible = False

            Case 13
                labMsg.Visible = True    '分支，升级的情况
                labMsg.Text = "进化等级："
                cbList.Visible = False
                txtUp.Visible = True
                txtUp.Value = 0
                txtUp.Maximum = 100
                rType = 2


            Case 14
                labMsg.Visible = True
                labMsg.Text = "进化等级："
                cbList.Visible = False
                txtUp.Visible = True
                txtUp.Value = 0
                txtUp.Maximum = 100
                rType = 2


            Case 15
                labMsg.Visible = True
                labMsg.Text = "  美丽度："
                cbList.Visible = False
                txtUp.Visible = True
                txtUp.Value = 0
                txtUp.Maximum = 255
                rType = 2

            Case 16
                labMsg.Visible = True
                labMsg.Text = "携带道具："
                cbList.Visible = True
                txtUp.Visible = False
                SetUpgradeConditionList(0, cbList)
                rType = 1

            Case 17
                labMsg.Visible = True
                labMsg.Text = "携带道具："
                cbList.Visible = True
                txtUp.Visible = False
                SetUpgradeConditionList(0, cbList)
                rType = 1

            Case 18
                labMsg.Visible = True
                labMsg.Text = "携带道具："
                cbList.Visible = True
                txtUp.Visible = False
                SetUpgradeConditionList(0, cbList)
                rType = 1


            Case 19
                labMsg.Visible = True
                labMsg.Text = "携带道具："
                cbList.Visible = True
                txtUp.Visible = False
                SetUpgradeConditionList(0, cbList)
                rType = 1

            Case 20
                labMsg.Visible = True
                labMsg.Text = "习得技能："
                cbList.Visible = True
                txtUp.Visible = False
                ' Argument 1 loads skill names, so the stored condition is a skill id.
                SetUpgradeConditionList(1, cbList)
                rType = 1

            Case 21
                labMsg.Visible = True
                labMsg.Text = "携带PM："
                cbList.Visible = True
                txtUp.Visible = False
                ' Argument 2 loads PM names, so the stored condition is a PM id.
                SetUpgradeConditionList(2, cbList)
                rType = 1

            Case 22 '现实时间

                labMsg.Visible = False
                cbList.Visible = False
                txtUp.Visible = False

            Case 23 '现实时间

                labMsg.Visible = False
                cbList.Visible = False
                txtUp.Visible = False

            Case 24 '现实时间

                labMsg.Visible = False
                cbList.Visible = False
                txtUp.Visible = False

            Case 25 '现实时间

                labMsg.Visible = False
                cbList.Visible = False
                txtUp.Visible = False

            Case 26 '现实时间

                labMsg.Visible = False
                cbList.Visible = False
                txtUp.Visible = False

        End Select

        ' The target-PM picker is hidden only for type 0; any other type shows it.
        If type = 0 Then
            labUpgrade_ToPM.Visible = False
            cmbUpgrade_To.Visible = False
        Else
            labUpgrade_ToPM.Visible = True
            cmbUpgrade_To.Visible = True
        End If

        Return rType

    End Function
    ''' <summary>
    ''' 设置进化条件下列表内容
    ''' </summary>
    ''' <param name="type">0：道具 | 1：技能 | 2：PM名称</param>
    ''' <param name="cbList"></param>
    ''' <remarks></remarks>
    Private Sub SetUpgradeConditionList(ByVal type As Integer, ByRef cbList As ComboBox)
        ' Fills the list so that position i holds the name for id i+1, which matches the handlers
        ' storing Condition as SelectedIndex + 1. Items use the JName keys 1 to 464, skills the
        ' keys 1 to 467 and PMs the keys 1 to 493; an unknown type leaves the list empty.
        cbList.Items.Clear()
        Select Case type
            Case 0
                Dim res As New ResourceManager("ROMEditor.Editor", System.Reflection.Assembly.GetExecutingAssembly)
                Dim index As Integer

                cbList.Items.Clear()

                For index = 1 To 464
                    cbList.Items.Add(res.GetString("Items_JName_" & index.ToString))
                Next
            Case 1
                Dim res As New ResourceManager("ROMEditor.Skill", System.Reflection.Assembly.GetExecutingAssembly)
                Dim index As Integer
                Dim hName As String = ""
                cbList.Items.Clear()

                ' Skill names follow the language chosen in cbPMList: index 0 takes the CName keys
                ' and any other index the JName keys.
                Select Case cbPMList.SelectedIndex
                    Case 0
                        hName = "CName"
                    Case Else
                        hName = "JName"
                End Select

                For index = 1 To 467
                    cbList.Items.Add(res.GetString("Skill_" & hName & "_" & index.ToString))
                Next
            Case 2
                '将指定PM的名称设置到列表中
                Dim res As New ResourceManager("ROMEditor.Editor", System.Reflection.Assembly.GetExecutingAssembly)
                Dim index As Integer

                For index = 1 To 493
                    ' Each entry joins three name resources. For example, id 25 gives "No.25 "
                    ' followed by its CName, JName and EName, separated by slashes.
                    cbList.Items.Add(("No." & index.ToString & " ") + res.GetObject("PM_CName_" & index.ToString) + "/" + res.GetObject("PM_JName_" & index.ToString) + "/" + res.GetObject("PM_EName_" & index.ToString))
                Next
        End Select

    End Sub
    ''' <summary>
    ''' 进化的类型发生变化
    ''' </summary>
    ''' <remarks>
    ''' 改变进化条件，进化前提
    ''' </remarks>
    Private Sub cmbUpgrade_Type_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUpgrade_Type.SelectedIndexChanged
        '改变面板上显示内容
        '使用不同的控件，重新显示可用的条件
        Dim result As Byte

        ' The guard makes the handler ignore calls made while another load is in progress.
        If uIniting Then Exit Sub
        ' uIniting is held across ChangeCondition so that its list refill and its Value and
        ' Maximum changes do not reach the condition handlers, which would otherwise overwrite
        ' Condition.
        uIniting = True
        result = ChangeCondition(cmbUpgrade_Type.SelectedIndex, labUpgrade_Condition, cmbUpgrade_Condition, txtUpgrade_Condition)
        uIniting = False
        '改变数据
        uData(uIndex).items(cmbUpgrade_Way.SelectedIndex).uType = cmbUpgrade_Type.SelectedIndex
        '设置显示值
        Select Case result
            Case 1
                ' Condition is 1-based, and an id beyond the list is clamped to the last entry.
                ' Because uIniting is already False, setting SelectedIndex runs
                ' cmbUpgrade_Condition_SelectedIndexChanged, which stores the clamped id back:
                ' Condition 500 on the 464-item list becomes 464.
                If uData(uIndex).items(cmbUpgrade_Way.SelectedIndex).Condition - 1 < cmbUpgrade_Condition.Items.Count Then
                    cmbUpgrade_Condition.SelectedIndex = uData(uIndex).items(cmbUpgrade_Way.SelectedIndex).Condition - 1
                Else
                    cmbUpgrade_Condition.SelectedIndex = cmbUpgrade_Condition.Items.Count - 1
                End If
            Case 2 '可用Value显示数据
                ' Numeric conditions are clamped the same way. With Maximum 100, a stored 150
                ' shows as 100, and the ValueChanged handler then writes 100 into Condition.
                If uData(uIndex).items(cmbUpgrade_Way.SelectedIndex).Condition <= txtUpgrade_Condition.Maximum Then
                    txtUpgrade_Condition.Value = uData(uIndex).items(cmbUpgrade_Way.SelectedIndex).Condition
                Else
                    txtUpgrade_Condition.Value = txtUpgrade_Condition.Maximum
                End If

        End Select
    End Sub

    Private Sub cmbUpgrade_Condition_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUpgrade_Condition.SelectedIndexChanged
        '进化条件发生变化
        If uIniting Then Exit Sub

        ' The list position is converted back to the 1-based id.
        uData(uIndex).items(cmbUpgrade_Way.SelectedIndex).Condition = cmbUpgrade_Condition.SelectedIndex + 1


    End Sub

    Private Sub txtUpgrade_Condition_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUpgrade_Condition.ValueChanged
        If uIniting Then Exit Sub

        ' The number is stored directly, since numeric conditions are not offset the way list ids
        ' are.
        uData(uIndex).items(cmbUpgrade_Way.SelectedIndex).Condition = txtUpgrade_Condition.Value

    End Sub

    Private Sub cmbUpgrade_To_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUpgrade_To.SelectedIndexChanged
        '进化目标发生变化
        Dim old As Integer

        If uIniting Then Exit Sub        'PM变化的时候会产生自动激发的事件
        ' old keeps the previous target as a list position, so it can be put straight back into
        ' SelectedIndex.
        old = uData(uIndex).items(cmbUpgrade_Way.SelectedIndex).toPM - 1  '记录原值
        uData(uIndex).items(cmbUpgrade_Way.SelectedIndex).toPM = cmbUpgrade_To.SelectedIndex + 1

        ' CheckCircle is called with this PM's 1-based number and the updated data to test whether
        ' the new target closes a loop in the evolution chain.
        If CUpgradeData.CheckCircle(uIndex + 1, uData, rom, Nothing) Then
            MsgBox("进化路径产生死循环，请重新选择", MsgBoxStyle.Critical, "路径错误")
            ' Restoring the selection re-enters this handler with uIniting False. That call writes
            ' the old target back into toPM and runs the check again before control returns here.
            cmbUpgrade_To.SelectedIndex = old
            Exit Sub
        End If

        ' On success the panel is redrawn from the updated record.
        ParseUpgradeDataTControl(uIndex + 1, uData(uIndex))
    End Sub

    Private Sub cmbUpgrade_Way_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUpgrade_Way.SelectedIndexChanged
        '选择不同的进化目标
        If uIniting Then Exit Sub
        ' Switching the evolution slot redraws the panel for the newly chosen slot of the current
        ' PM.
        ParseUpgradeDataTControl(uIndex + 1, uData(uIndex))

    End Sub


#End Region
    ''' <summary>
    ''' Calls the selected tab's list handler directly with Nothing arguments, which works because
    ''' those handlers read only the list's SelectedIndex. Nothing happens when the list has no
    ''' selection, and tabs 0 and 2 share the PM list.
    ''' </summary>
    Private Sub ReloadCurrentPage()
        '重新激发当前页面的选择内容
        Select Case tcMain.SelectedIndex
            Case 0, 2  'PM数据

                If lstPMs.SelectedIndex > -1 Then
                    lstPMs_SelectedIndexChanged(Nothing, Nothing)
                End If

                Exit Sub
            Case 1
                If lstRoad.SelectedIndex > -1 Then
                    lstRoad_SelectedIndexChanged(Nothing, Nothing)
                End If
                Exit Sub
            Case 3 '技能
                If lstSkills.SelectedIndex > -1 Then
                    lstSkills_SelectedIndexChanged(Nothing, Nothing)
                End If
                Exit Sub
            Case 4 '道具
                If lstItems.SelectedIndex > -1 Then
                    lstItems_SelectedIndexChanged(Nothing, Nothing)
                End If
            Case 5 '果实
                If lstFriut.SelectedIndex > -1 Then
                    lstFriut_SelectedIndexChanged(Nothing, Nothing)
                End If
            Case 6 '杂项
                ' ROM types 3 and 4 are turned away from the miscellaneous tab. The view switches
                ' to tab 0 and the method calls itself once to load the PM page.
                If rom.ROMType = 3 Or rom.ROMType = 4 Then
                    MsgBox("此模块不支持英文版ROM", vbExclamation, "不支持")
                    tcMain.SelectedIndex = 0
                    ReloadCurrentPage()
                Else
                    ' Both miscellaneous records are read before ParseOtherDataTControl puts them
                    ' on the controls.
                    GetOtherDataFromROM(0, odata(0))
                    GetOtherDataFromROM(1, odata(1))
                    ParseOtherDataTControl()
                    ' Adding the shared reset button to TabPage14 takes it out of its previous
                    ' container. It then appears on this tab at a fixed spot, in front of the
                    ' other controls.
                    TabPage14.Controls.Add(btnPMDataReset)
                    btnPMDataReset.Location = New Point(22, 113)
                    btnPMDataReset.BringToFront()
                End If
        End Select
    End Sub

#Region "技能模块"

    ''' <summary>
    ''' The selected display language index is passed to ShowSkillList to rename the skill list.
    ''' </summary>
    Private Sub cmbSkill_Name_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSkill_Name.SelectedIndexChanged
        '显示技能名称
        ShowSkillList(cmbSkill_Name.SelectedIndex)
    End Sub

    Private Sub rbPMData_Skill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPMData_Skill.Click
        '显示可习得技能的PM列表
        Dim mFrm As New frmPMSkills

        ' The dialog gets a reference to this form and runs modally.
        mFrm.frmParent = Me
        mFrm.ShowDialog()
        ' Unchecking afterwards makes the radio button act as a push button that can be clicked
        ' again.
        rbPMData_Skill.Checked = False

    End Sub

    Private Sub cmbSkill_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSkill_Attribute.SelectedIndexChanged, cmbSkill_AffectType.SelectedIndexChanged, cmbSkill_Target.SelectedIndexChanged, cmbSkill_Contex_Affect.SelectedIndexChanged, cmbSkill_Contex_Type.SelectedIndexChanged, cmbSkill_Affect.SelectedIndexChanged
        '技能ComboBox控件发生变化
        Dim tb As ComboBox
        ' Writes the changed combo into the current skill record; it is skipped while a skill is
        ' being loaded.
        If sIniting Then Exit Sub

        tb = sender

        If tb Is cmbSkill_AffectType Then
            sData(sIndex).sType = cmbSkill_AffectType.SelectedIndex
        ElseIf tb Is cmbSkill_Target Then
            ' Target is stored as a single bit chosen by list position, with position 0 meaning no
            ' bits: position 0 gives 0, 1 gives 2 and 3 gives 8.
            sData(sIndex).Target = (2 ^ cmbSkill_Target.SelectedIndex) * IIf(cmbSkill_Target.SelectedIndex = 0, 0, 1)
        ElseIf tb Is cmbSkill_Contex_Type Then
            sData(sIndex).ContestType = cmbSkill_Contex_Type.SelectedIndex
        ElseIf tb Is cmbSkill_Contex_Affect Then
            ' ContestAffect is stored 1-based, while the other fields keep the plain list
            ' position.
            sData(sIndex).ContestAffect = cmbSkill_Contex_Affect.SelectedIndex + 1
        ElseIf tb Is cmbSkill_Attribute Then
            sData(sIndex).sAttribute = cmbSkill_Attribute.SelectedIndex
        ElseIf tb Is cmbSkill_Affect Then
            sData(sIndex).Affect = cmbSkill_Affect.SelectedIndex

        End If

    End Sub

    Private Sub txtSkill_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSkill_Power.ValueChanged, txtSkill_PP.ValueChanged, txtSkill_HitPer.ValueChanged, txtSkill_Hit.ValueChanged, txtSkill_First.ValueChanged
        Dim tb As NumericUpDown
        If sIniting Then Exit Sub
        tb = sender
        If tb Is txtSkill_Power Then
            sData(sIndex).Power = txtSkill_Power.Value
        ElseIf tb Is txtSkill_PP Then
            sData(sIndex).PP = txtSkill_PP.Value
        ElseIf tb Is txtSkill_HitPer Then
            sData(sIndex).HitPer = txtSkill_HitPer.Value
        ElseIf tb Is txtSkill_Hit Then
            sData(sIndex).Hit = txtSkill_Hit.Value
        ElseIf tb Is txtSkill_First Then
            ' The priority box allows negative values. CSByte reads it as a signed byte, so it
            ' must lie between -128 and 127, and the result of CTranslator.ToByte is stored in
            ' First.
            sData(sIndex).First = CTranslator.ToByte(CSByte(txtSkill_First.Value))
        End If
    End Sub
    Private Sub chkSkill_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSkill_Flag1.CheckedChanged, chkSkill_Flag2.CheckedChanged, chkSkill_Flag3.CheckedChanged, chkSkill_Flag4.CheckedChanged, chkSkill_Flag5.CheckedChanged, chkSkill_Flag6.CheckedChanged, chkSkill_Flag7.CheckedChanged, chkSkill_Flag8.CheckedChanged
        Dim tb As CheckBox
        Dim fV As Integer

        If sIniting Then Exit Sub
        tb = sender
        ' Each box stands for one bit of Flag, from 1 for the first box up to 128 for the eighth.
        fV = 0
        If tb Is chkSkill_Flag1 Then
            fV = 1
        ElseIf tb Is chkSkill_Flag2 Then
            fV = 2
        ElseIf tb Is chkSkill_Flag3 Then
            fV = 4
        ElseIf tb Is chkSkill_Flag4 Then
            fV = 8
        ElseIf tb Is chkSkill_Flag5 Then
            fV = 16
        ElseIf tb Is chkSkill_Flag6 Then
            fV = 32
        ElseIf tb Is chkSkill_Flag7 Then
            fV = 64
        ElseIf tb Is chkSkill_Flag8 Then
            fV = 128
        End If
        ' The bit is added on check and subtracted on uncheck rather than set or cleared, so Flag
        ' stays correct only while each box matched its bit before the change. For example, Flag 5
        ' with box 2 checked becomes 7, and unchecking box 1 then gives 6.
        sData(sIndex).Flag = sData(sIndex).Flag + (IIf(tb.Checked, 1, -1) * fV)
    End Sub

#End Region

#Region "道具"
    Private Sub lstItems_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstItems.SelectedIndexChanged
        Dim index As Integer
        Dim item As CItemData

        ' The list position becomes the 1-based item id for the ROM read, while iIndex keeps the
        ' 0-based position used by the edit handlers.
        index = lstItems.SelectedIndex + 1

        iIndex = index - 1
        item = New CItemData
        ' A fresh record is read from the ROM and then put on the controls.
        GetItemDataFromROM(index, item)           '读取道具数据

        ParseItemDataTControl(index, item)        '将数据放置到界面上

    End Sub
    Private Sub cmbItem_Name_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbItem_Name.SelectedIndexChanged
        ' Changing the name language renames both the item list and the fruit list.
        ShowItemList(cmbItem_Name.SelectedIndex)
        ShowFriutList(cmbItem_Name.SelectedIndex)
    End Sub
    Private Sub txtItem_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItem_Price.ValueChanged, txtItem_Affect.ValueChanged
        Dim tb As NumericUpDown
        ' Price and effect edits go into the record at iIndex unless the item page is loading.
        If iIniting Then Exit Sub
        tb = sender
        If tb Is txtItem_Price Then
            iData(iIndex).price = txtItem_Price.Value
        ElseIf tb Is txtItem_Affect Then
            iData(iIndex).affect = txtItem_Affect.Value
        End If

    End Sub
    Private Sub ShowItemList(Optional ByVal type As Integer = 0)
        ' Rebuilds the item list in the chosen language: 1 is JName, 2 is EName and any other
        ' value is CName.
        Dim res As New ResourceManager("ROMEditor.Editor", System.Reflection.Assembly.GetExecutingAssembly)
        Dim i As Integer
        Dim hName As String = ""
        Select Case type
            Case 1
                hName = "JName"
            Case 2
                hName = "EName"
            Case Else
                hName = "CName"
        End Select
        With lstItems
            ' A list that is already filled is overwritten entry by entry, keeping its 464 entries
            ' with id i at position i - 1. An empty list is filled for the first time.
            If .Items.Count > 0 Then
                For i = 1 To 464
                    .Items(i - 1) = res.GetObject("Items_" & hName & "_" & i.ToString)
                Next
            Else
                For i = 1 To 464
                    .Items.Add(res.GetObject("Items_" & hName & "_" & i.ToString))
                Next
            End If
        End With
    End Sub
#End Region

#Region "果实"
    Private Sub txtFriut_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFriut_Hot.ValueChanged, txtFriut_Hard.ValueChanged, txtFriut_Dry.ValueChanged, txtFriut_Count.ValueChanged, txtFriut_Bitter.ValueChanged, txtFriut_Acid.ValueChanged, txtFriut_Acerbity.ValueChanged, txtFriut_Time.ValueChanged, txtFriut_Size.ValueChanged, txtFriut_Velvet.ValueChanged, txtFriut_Sweet.ValueChanged
        Dim tb As NumericUpDown
        ' Edits are stored only when the fruit page is not loading. The two derived fields below
        ' update in both cases, so they also follow values set by the loader.
        If Not fIniting Then
            tb = sender
            If tb Is txtFriut_Size Then
                fData(fIndex).size = tb.Value
            ElseIf tb Is txtFriut_Velvet Then
                fData(fIndex).velvet = tb.Value
            ElseIf tb Is txtFriut_Time Then
                fData(fIndex).time = tb.Value
            ElseIf tb Is txtFriut_Sweet Then
                fData(fIndex).sweet = tb.Value
            ElseIf tb Is txtFriut_Hot Then
                fData(fIndex).hot = tb.Value
            ElseIf tb Is txtFriut_Hard Then
                fData(fIndex).hard = tb.Value
            ElseIf tb Is txtFriut_Dry Then
                fData(fIndex).dry = tb.Value
            ElseIf tb Is txtFriut_Count Then
                fData(fIndex).count = tb.Value
            ElseIf tb Is txtFriut_Bitter Then
                fData(fIndex).bitter = tb.Value
            ElseIf tb Is txtFriut_Acid Then
                fData(fIndex).acid = tb.Value
            ElseIf tb Is txtFriut_Acerbity Then
                fData(fIndex).acerbity = tb.Value
            End If
        End If

        ' These are derived read-only values: time is shown in steps of 3 hours and count in steps
        ' of 5. For example, Time 4 shows 12小时 and Count 3 shows 15.
        txtFriut_ATime.Text = (txtFriut_Time.Value * 3).ToString & "小时"
        txtFriut_ACount.Text = txtFriut_Count.Value * 5
    End Sub

    Private Sub lstFriut_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstFriut.SelectedIndexChanged
        Dim index As Integer
        Dim h As CFriutData

        ' List position 0 is passed to the ROM read as fruit number 1, and fIndex keeps the
        ' 0-based position for the edit handler.
        index = lstFriut.SelectedIndex + 1
        fIndex = index - 1
        h = New CFriutData
        GetFriutDataFromROM(index, h)
        ParseFriutDataTControl(index, h)
    End Sub

    Private Sub ShowFriutList(Optional ByVal type As Integer = 0)
        Dim res As New ResourceManager("ROMEditor.Editor", System.Reflection.Assembly.GetExecutingAssembly)
        Dim i As Integer
        Dim hName As String = ""
        Select Case type
            Case 1
                hName = "JName"
            Case 2
                hName = "EName"
            Case Else
                hName = "CName"
        End Select
        With lstFriut
            If .Items.Count > 0 Then
                ' Fruit names are item ids 149 to 212, 64 entries, each placed at position id -
                ' 149. Id 149 is position 0 and id 212 is position 63.
                For i = 149 To 212
                    .Items(i - 149) = res.GetObject("Items_" & hName & "_" & i.ToString)
                Next
            Else
                For i = 149 To 212
                    .Items.Add(res.GetObject("Items_" & hName & "_" & i.ToString))
                Next
            End If
        End With
    End Sub
#End Region

#Region "气泡等数据"
    Private Sub txtOther_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOther_NO1.ValueChanged, txtOther_NO2.ValueChanged, txtOther_NO3.ValueChanged, txtOther_PIC1.ValueChanged, txtOther_PIC2.ValueChanged, txtOther_PIC3.ValueChanged
        Dim tp As NumericUpDown
        ' Each box passes its value to CTranslator.DBYTE together with a pair of consecutive bytes
        ' from a miscellaneous record. Nothing is written while oIniting is set.
        If oIniting Then Exit Sub
        tp = sender
        If tp Is txtOther_NO1 Then
            ' The NO boxes use odata(0) at offsets 0, 4 and 8, four bytes apart. The PIC boxes use
            ' odata(1) at offsets 0, 8 and 16, eight bytes apart.
            CTranslator.DBYTE(txtOther_NO1.Value, odata(0).buff(0), odata(0).buff(1))
        ElseIf tp Is txtOther_NO2 Then
            CTranslator.DBYTE(txtOther_NO2.Value, odata(0).buff(4), odata(0).buff(5))
        ElseIf tp Is txtOther_NO3 Then
            CTranslator.DBYTE(txtOther_NO3.Value, odata(0).buff(8), odata(0).buff(9))
        ElseIf tp Is txtOther_PIC1 Then
            CTranslator.DBYTE(txtOther_PIC1.Value, odata(1).buff(0), odata(1).buff(1))
        ElseIf tp Is txtOther_PIC2 Then
            CTranslator.DBYTE(txtOther_PIC2.Value, odata(1).buff(8), odata(1).buff(9))
        ElseIf tp Is txtOther_PIC3 Then
            CTranslator.DBYTE(txtOther_PIC3.Value, odata(1).buff(16), odata(1).buff(17))

        End If
    End Sub
#End Region

    Private Sub rbMachine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMachine.Click
        ' The machine dialog opens only when the PM page is not loading. It receives the current
        ' PM's pMachine value and a display name.
        If Not pIniting Then
            Dim mFrm As New frmMachine
            mFrm.ba = pData(pIndex).pMachine
            ' The name is the text after the full-width colon in labCName. If there is no colon,
            ' InStr returns 0 and Mid starts at 1, so the whole label is used.
            mFrm.PMName = Mid(labCName.Text, InStr(labCName.Text, "：") + 1)
            mFrm.ShowDialog()
        End If
        ' The radio button is unchecked in every case so that it can be clicked again.
        rbMachine.Checked = False

    End Sub

End Class
