''' <summary>
''' Provides a form for editing each Pokémon's level-up skills and inherited skills, held in the
''' parent form's pData_Lev and pData_Inh arrays, against a budget of remaining points. Changing the
''' name-language combo rebuilds the Pokémon and skill lists under the pIniting flag, and picking a
''' Pokémon rebuilds both skill ListViews from the parent's data. Add and Edit buttons write a mode
''' string into gbEdit.Tag, and btnApply parses it to know which array, which Pokémon and which
''' entry to change. Timer1 repeatedly re-evaluates which buttons are enabled, and closing is
''' blocked while either group's Tag still holds unspent points.
''' </summary>
Public Class frmPMSkills
    ''' <summary>
    ''' While True, lstPMs_SelectedIndexChanged returns at once, so list rebuilds and form setup do
    ''' not trigger a skill-list reload.
    ''' </summary>
    Dim pIniting As Boolean = True
    Public frmParent As frmMain

    '读取PM列表
    Private Sub ShowPMList(Optional ByVal type As Integer = 0)
        Dim ls As New System.Resources.ResourceManager("ROMEditor.Editor", System.Reflection.Assembly.GetExecutingAssembly())
        Dim rs As New System.Resources.ResourceManager("ROMEditor.Skill", System.Reflection.Assembly.GetExecutingAssembly())
        ' If no Pokémon is selected, the flag is forced on so that index changes caused by
        ' rewriting items are ignored; the saved value is restored only if the selection is still
        ' empty afterwards.
        Dim value As Boolean = pIniting
        If Me.lstPMs.SelectedIndex = -1 Then pIniting = True
        Dim tstr As String = ""
        Select Case type
            Case 1 : tstr = "JName"
            Case 2 : tstr = "EName"
            Case Else : tstr = "CName"
        End Select
        Dim id As Integer = Me.lstPMs.SelectedIndex
        With Me.lstPMs
            ' The first call adds the 493 entries, and later calls overwrite them in place so
            ' indices and selection stay aligned; for example, entry 4 becomes "No.5 " plus the
            ' resource text for key "PM_CName_5".
            If .Items.Count > 0 Then
                For i As Integer = 1 To 493
                    .Items(i - 1) = ("No." & i.ToString & " ") + ls.GetObject("PM_" & tstr & "_" & i.ToString)
                Next
            Else
                For i As Integer = 1 To 493
                    .Items.Add(("No." & i.ToString & " ") + ls.GetObject("PM_" & tstr & "_" & i.ToString))
                Next
            End If
        End With
        Me.lstPMs.SelectedIndex = id
        If Me.lstPMs.SelectedIndex = -1 Then pIniting = value
    End Sub

    '读取技能列表
    Private Sub ShowSkillList(Optional ByVal type As Integer = 0)
        Dim ss As New System.Resources.ResourceManager("ROMEditor.Skill", System.Reflection.Assembly.GetExecutingAssembly())
        Dim tstr As String = ""
        Select Case type
            Case 1 : tstr = "JName"
            Case 2 : tstr = "JName"
            Case Else : tstr = "CName"
        End Select
        Dim id As Integer = Me.lstSkill.SelectedIndex
        With Me.lstSkill
            If .Items.Count > 0 Then
                ' Item index i-1 holds skill ID i; btnEdit_Click and btnApply_Click rely on this
                ' offset of one to convert between list index and skill ID.
                For i As Integer = 1 To 467
                    .Items(i - 1) = ss.GetObject("Skill_" & tstr & "_" & i.ToString)
                Next
            Else
                For i As Integer = 1 To 467
                    .Items.Add(ss.GetObject("Skill_" & tstr & "_" & i.ToString))
                Next
            End If
        End With
        Me.lstSkill.SelectedIndex = id

        ' The skill-name column of both skill ListViews is renamed from each item's Tag, which
        ' holds the skill ID, and the selected row is saved and reselected around the rename.
        If Me.lstLevel.SelectedItems.Count > 0 Then
            id = Me.lstLevel.SelectedItems(0).Index
        Else
            id = -1
        End If
        With Me.lstLevel
            If .Items.Count > 0 Then
                For i As Integer = 0 To .Items.Count - 1
                    .Items(i).SubItems(1).Text = ss.GetObject("Skill_" & tstr & "_" & Trim(.Items(i).Tag))
                Next
            End If
        End With
        If id > -1 Then Me.lstLevel.Items(id).Selected = True
        If Me.lstInherit.SelectedItems.Count > 0 Then
            id = Me.lstInherit.SelectedItems(0).Index
        Else
            id = -1
        End If
        With Me.lstInherit
            If .Items.Count > 0 Then
                For i As Integer = 0 To .Items.Count - 1
                    .Items(i).SubItems(1).Text = ss.GetObject("Skill_" & tstr & "_" & Trim(.Items(i).Tag))
                Next
            End If
        End With
        If id > -1 Then Me.lstInherit.Items(id).Selected = True
    End Sub

    '初始化
    Private Sub Initializement()
        Me.cbPMList.Items.Clear()
        Me.cbPMList.Items.Add("中文")
        Me.cbPMList.Items.Add("日文")
        Me.cbPMList.Items.Add("英文")
        ' Selecting index 0 raises cbPMList_SelectedIndexChanged, which fills both lists and
        ' clears pIniting, so the later selection of the first Pokémon does load its skills.
        Me.cbPMList.SelectedIndex = 0
        ' The parent's arrays are read from the ROM only when the first slot is still empty, so
        ' edits made in an earlier session of this form are kept.
        If Me.frmParent.pData_Lev(0) Is Nothing Then
            Me.frmParent.rom.GetPMSkillData(Me.frmParent.pData_Lev)
        End If
        If Me.frmParent.pData_Inh(0) Is Nothing Then
            Me.frmParent.rom.GetPMInheritData(Me.frmParent.pData_Inh)
        End If
        Me.lstPMs.SelectedIndex = 0
    End Sub

    '名称显示方式选择列表发生变化
    Private Sub cbPMList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPMList.SelectedIndexChanged
        pIniting = True
        ShowPMList(Me.cbPMList.SelectedIndex)
        ShowSkillList(Me.cbPMList.SelectedIndex)
        pIniting = False
    End Sub

    '窗体正在关闭
    Private Sub frmPMSkills_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Each group's Tag holds its unspent points, so any leftover in either group cancels the
        ' close.
        If Val(Me.gbLevel.Tag) + Val(Me.gbInherit.Tag) > 0 Then
            MsgBox("仍有剩余点数未分配！" + vbCrLf + "请分配完毕后再关闭此窗体！", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "阻止关闭")
            e.Cancel = True
            Exit Sub
        Else
            Me.Timer1.Enabled = False
        End If
    End Sub

    '窗体加载完毕
    Private Sub frmPMSkills_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call Initializement()
    End Sub

    '复位
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' Reloads both arrays from the ROM, drops any pending edit, rebuilds the skill lists and
        ' sets both budgets to zero.
        frmParent.rom.GetPMSkillData(frmParent.pData_Lev)
        frmParent.rom.GetPMInheritData(frmParent.pData_Inh)
        Call btnCancel_Click(Nothing, Nothing)
        Call lstPMs_SelectedIndexChanged(Nothing, Nothing)
        Me.gbLevel.Tag = "0"
        Me.gbInherit.Tag = "0"
        RefreshPoint(gbLevel)
        RefreshPoint(gbInherit)
    End Sub

    '选择PM改变
    Private Sub lstPMs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPMs.SelectedIndexChanged
        If pIniting Then Exit Sub
        ' A count of -1 means the Pokémon has no inherited skills, so any stale inherit selection
        ' is cleared before the lists are emptied.
        If Me.lstInherit.SelectedIndices.Count > 0 And frmParent.pData_Inh(Me.lstPMs.SelectedIndex).no = -1 Then Me.lstInherit.Items(Me.lstInherit.SelectedIndices(0)).Selected = False
        Me.lstLevel.Items.Clear()
        Me.lstInherit.Items.Clear()
        Dim rs As New System.Resources.ResourceManager("ROMEditor.Skill", System.Reflection.Assembly.GetExecutingAssembly())
        Dim tstr As String = ""
        Select Case Me.cbPMList.SelectedIndex
            Case 1 : tstr = "JName"
            Case 2 : tstr = "JName"
            Case Else : tstr = "CName"
        End Select
        ' The count field is the index of the last entry, so the loop runs from 0 to it inclusive
        ' and runs zero times when it is -1; each row shows the level, keeps the skill ID in Tag,
        ' and shows the skill name as a subitem.
        For i As Integer = 0 To frmParent.pData_Lev(Me.lstPMs.SelectedIndex).no
            Dim tlst As New ListViewItem
            tlst.Text = frmParent.pData_Lev(Me.lstPMs.SelectedIndex).Level(i).ToString
            tlst.Tag = frmParent.pData_Lev(Me.lstPMs.SelectedIndex).SkillID(i)
            tlst.SubItems.Add(rs.GetObject("Skill_" & tstr & "_" & frmParent.pData_Lev(Me.lstPMs.SelectedIndex).SkillID(i).ToString))
            Me.lstLevel.Items.Add(tlst)
        Next
        For i As Integer = 0 To frmParent.pData_Inh(Me.lstPMs.SelectedIndex).no
            Dim tlst As New ListViewItem
            tlst.Text = frmParent.pData_Inh(Me.lstPMs.SelectedIndex).Level(i).ToString
            tlst.Tag = frmParent.pData_Inh(Me.lstPMs.SelectedIndex).SkillID(i)
            tlst.SubItems.Add(rs.GetObject("Skill_" & tstr & "_" & frmParent.pData_Inh(Me.lstPMs.SelectedIndex).SkillID(i).ToString))
            Me.lstInherit.Items.Add(tlst)
        Next
        ' Restarts the polling that updates which buttons are enabled for the newly shown lists.
        Me.Timer1.Enabled = True
    End Sub

    '删除某技能
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Inh.Click, btnDelete_Lev.Click
        Dim btn As Button = CType(sender, Button)
        Dim lst As ListView = Nothing
        Dim gb As GroupBox = Nothing
        Dim data() As CPMSkills = Nothing
        '传递有关参数
        If btn Is Me.btnDelete_Lev Then
            ' The level-up list must keep at least one entry, so deleting its last row is refused.
            If Me.lstLevel.Items.Count = 1 Then
                MsgBox("升级技能应至少保留一个！", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "删除错误")
                Exit Sub
            End If
            lst = Me.lstLevel
            gb = Me.gbLevel
            data = frmParent.pData_Lev
        ElseIf btn Is Me.btnDelete_Inh Then
            lst = Me.lstInherit
            data = frmParent.pData_Inh
            gb = gbInherit
        End If
        '再次确认
        If Not lst Is Nothing Then
            If MsgBox("你确信删除[" + lst.SelectedItems(0).SubItems(1).Text + "]？", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "删除确定") = MsgBoxResult.Yes Then
                ' The value returned by drop is added back to that group's remaining points, and
                ' the lists are then rebuilt from the changed array.
                gb.Tag = Val(gb.Tag) + data(Me.lstPMs.SelectedIndex).drop(lst.SelectedIndices(0), lst Is Me.lstLevel)
                RefreshPoint(gb)
                Call lstPMs_SelectedIndexChanged(Nothing, Nothing)
            End If
        End If
    End Sub

    '添加一个技能
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd_Lev.Click, btnAdd_Inh.Click
        Dim btn As Button = CType(sender, Button)
        If btn Is Me.btnAdd_Lev Then
            If Val(gbLevel.Tag) = 0 Then
                MsgBox("升级改造点数不够！", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "添加错误")
                Exit Sub
            End If
            ' gbEdit.Tag holds a seven-character mode plus the Pokémon index, for example
            ' "LEV_ADD12"; btnApply_Click parses this string.
            Me.gbEdit.Tag = "LEV_ADD" + lstPMs.SelectedIndex.ToString
            Me.gbEdit.Text = "升级技能添加"
            Me.gbEdit.Enabled = True
            ' The minimum is lowered before the value and maximum are set, so each assignment
            ' stays inside the current range of the NumericUpDown; the range ends up as 1 to 100
            ' with the value 1.
            Me.txtLevel.Minimum = 0
            Me.txtLevel.Maximum = 100
            Me.txtLevel.Value = 1
            Me.txtLevel.Minimum = 1
        ElseIf btn Is Me.btnAdd_Inh Then
            If Val(gbInherit.Tag) = 0 Then
                MsgBox("遗传改造点数不够！", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "添加错误")
                Exit Sub
            End If
            ' Adding the first inherited skill to a Pokémon that has none needs 2 points, and each
            ' later one needs 1; Timer1_Tick applies the same rule to the Add button.
            If Val(gbInherit.Tag) < 2 And frmParent.pData_Inh(Me.lstPMs.SelectedIndex).no = -1 Then
                MsgBox("遗传改造点数不够！" + vbCrLf + "Hint：给不存在遗传技能的PM增加一个遗传技能需要2点，此后就需要1点", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "添加错误")
                Exit Sub
            End If
            Me.gbEdit.Tag = "INH_ADD" + lstPMs.SelectedIndex.ToString
            Me.gbEdit.Text = "遗传技能添加"
            Me.gbEdit.Enabled = True
            ' Inherited entries are fixed at level 0, so the range collapses to 0..0.
            Me.txtLevel.Minimum = 0
            Me.txtLevel.Value = 0
            Me.txtLevel.Maximum = 0
        End If
    End Sub

    Private Sub RefreshPoint(ByVal gbTarget As GroupBox)
        If Not gbTarget Is Nothing Then
            ' Keeps the caption up to the end of the five-character remaining-points label,
            ' because InStr gives the 1-based start and +4 reaches its last character, and then
            ' appends the Tag count and a closing bracket.
            gbTarget.Text = Mid(gbTarget.Text, 1, InStr(gbTarget.Text, "剩余点数：") + 4) & Trim(gbTarget.Tag) & "）"
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer stops itself while it updates the controls and re-enables itself at the end,
        ' so each tick finishes before the next can run.
        Me.Timer1.Enabled = False
        ' While an add or edit is pending in gbEdit, both skill groups are locked.
        Me.gbLevel.Enabled = Not Me.gbEdit.Enabled
        Me.gbInherit.Enabled = Not Me.gbEdit.Enabled

        Me.btnDelete_Inh.Enabled = Me.lstInherit.SelectedIndices.Count > 0 And frmParent.pData_Inh(Me.lstPMs.SelectedIndex).no > -1
        Me.btnEdit_Inh.Enabled = Me.lstInherit.SelectedIndices.Count > 0 And frmParent.pData_Inh(Me.lstPMs.SelectedIndex).no > -1
        Me.btnAdd_Inh.Enabled = (Val(gbInherit.Tag) > 0 And frmParent.pData_Inh(Me.lstPMs.SelectedIndex).no > -1) Or (Val(gbInherit.Tag) >= 2 And frmParent.pData_Inh(Me.lstPMs.SelectedIndex).no = -1)
        Me.btnDelete_Lev.Enabled = Me.lstLevel.SelectedIndices.Count > 0
        Me.btnEdit_Lev.Enabled = Me.lstLevel.SelectedIndices.Count > 0
        Me.btnAdd_Lev.Enabled = Val(Me.gbLevel.Tag) > 0
        ' An empty Tag, as left by btnCancel_Click, is seven characters or fewer, so the Apply
        ' state is only worked out while a mode string is present.
        If Trim(Me.gbEdit.Tag).Length > 7 Then
            If Mid(Trim(gbEdit.Tag), 1, 3) = "LEV" Then
                Me.txtLevel.Enabled = True
                Me.btnApply.Enabled = Me.lstSkill.SelectedIndex > -1
            Else
                Me.txtLevel.Enabled = False
                ' Inherited skills may not repeat; the chosen skill's name is compared with each
                ' name already in the inherit list, and Apply stays disabled on any match.
                If Me.lstSkill.SelectedIndex > -1 Then
                    Dim tinh As Boolean = True
                    For i As Integer = 0 To Me.lstInherit.Items.Count - 1
                        If Trim(Me.lstSkill.SelectedItem) = Trim(Me.lstInherit.Items(i).SubItems(1).Text) Then
                            tinh = False : Exit For
                        End If
                    Next
                    Me.btnApply.Enabled = tinh
                Else
                    Me.btnApply.Enabled = False
                End If
            End If
        End If
        Me.Timer1.Enabled = True
    End Sub

    '编辑某个技能
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_Lev.Click, btnEdit_Inh.Click
        Dim btn As Button = CType(sender, Button)
        Dim Des As ListView = Nothing
        If btn Is Me.btnEdit_Lev Then
            ' Edit modes add "SKILL" and the row index, for example "LEV_EDT12SKILL3".
            Me.gbEdit.Tag = "LEV_EDT" & lstPMs.SelectedIndex.ToString & "SKILL" & Me.lstLevel.SelectedItems(0).Index.ToString
            Me.gbEdit.Text = "升级技能修改"
            Me.gbEdit.Enabled = True
            Des = Me.lstLevel
        ElseIf btn Is Me.btnEdit_Inh Then
            Me.gbEdit.Tag = "INH_EDT" & lstPMs.SelectedIndex.ToString & "SKILL" & Me.lstInherit.SelectedItems(0).Index.ToString
            Me.gbEdit.Text = "遗传技能修改"
            Me.gbEdit.Enabled = True
            Des = Me.lstInherit
        End If
        If Not Des Is Nothing Then
            ' The row's Tag is a skill ID, so subtracting 1 gives its index in lstSkill.
            Me.lstSkill.SelectedIndex = Val(Des.SelectedItems(0).Tag) - 1
            Me.txtLevel.Minimum = 0
            Me.txtLevel.Maximum = 100
            Me.txtLevel.Value = Val(Des.SelectedItems(0).Text)
            ' A nonzero level converts to True, giving a range of 1 to 100; a level of 0 gives a
            ' range of 0 to 0.
            Me.txtLevel.Minimum = IIf(Me.txtLevel.Value, 1, 0)
            Me.txtLevel.Maximum = IIf(Me.txtLevel.Value, 100, 0)
        End If
    End Sub

    '选择技能的修改项目中点取消
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.gbEdit.Tag = ""
        Me.gbEdit.Enabled = False
    End Sub

    '选择技能的修改项目中点确定
    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        ' Val reads digits only until the first letter, so "LEV_EDT12SKILL3" yields 12 from
        ' position 8.
        Dim iCount As Integer = Val(Mid(Trim(Me.gbEdit.Tag), 8))
        ' The number after "SKILL" is the entry index, 3 in the example above; add modes have no
        ' "SKILL" part and get -1.
        Dim iNum As Integer = IIf(InStr(Trim(Me.gbEdit.Tag), "SKILL") > 0, Val(Mid(Trim(Me.gbEdit.Tag), InStr(Trim(Me.gbEdit.Tag), "SKILL") + 5)), -1)
        ' The first seven characters split on "_" give the list ("LEV" or "INH") and the action
        ' ("EDT" or "ADD").
        Dim arrTemp() As String = Split(Mid(Trim(Me.gbEdit.Tag), 1, 7), "_")
        If arrTemp(0) = "LEV" Then
            If arrTemp(1) = "EDT" Then
                frmParent.pData_Lev(iCount).Level(iNum) = Me.txtLevel.Value
                frmParent.pData_Lev(iCount).SkillID(iNum) = Me.lstSkill.SelectedIndex + 1
                ' After a level change the entries are re-sorted, so the row index used for this
                ' edit may no longer point to the same skill.
                frmParent.pData_Lev(iCount).DoSort()
            Else
                ' The value returned by push is subtracted from the level-up budget.
                Me.gbLevel.Tag = Val(Me.gbLevel.Tag) - frmParent.pData_Lev(iCount).push(Me.txtLevel.Value, Me.lstSkill.SelectedIndex + 1, True)
                RefreshPoint(Me.gbLevel)
            End If
        Else
            If arrTemp(1) = "EDT" Then
                frmParent.pData_Inh(iCount).Level(iNum) = Me.txtLevel.Value
                frmParent.pData_Inh(iCount).SkillID(iNum) = Me.lstSkill.SelectedIndex + 1
            Else
                Me.gbInherit.Tag = Val(Me.gbInherit.Tag) - frmParent.pData_Inh(iCount).push(Me.txtLevel.Value, Me.lstSkill.SelectedIndex + 1, False)
                RefreshPoint(Me.gbInherit)
            End If
        End If
        ' Clears the pending mode and rebuilds the lists so they show the changed data.
        Call btnCancel_Click(Nothing, Nothing)
        Call lstPMs_SelectedIndexChanged(Nothing, Nothing)
    End Sub

End Class
