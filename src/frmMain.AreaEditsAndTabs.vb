' Event handlers on the main form for editing one area's encounter data, held in roadData(rIndex),
' plus tab switching and closing for the whole editor. Searching by number or name selects an
' entry in lstRoad_PMs. When there are several name matches, a context menu lets the user pick
' one, and the menu's pick also lands in lstRoad_PMs. Clicking a slot picture box parks it in
' gbPMSelect.Tag, and Select, Clear or Cancel then resolves that one pending slot, writing through
' ChangeRoadPM. The numeric boxes write rates and levels straight into roadData, and the tab
' handlers move shared controls onto whichever page is showing.
Imports System.Drawing.Imaging
Imports System.Resources

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "路线功能代码段"

    ''' <summary>
    ''' Finds entries by number or by Chinese, Japanese or English name. One hit selects it in
    ''' lstRoad_PMs directly. Several hits are offered as menu items near the cursor, and no hit
    ''' leaves the list unchanged.
    ''' </summary>
    Private Sub btnRoad_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoad_Search.Click
        Dim iFoundCount As Integer = 0
        ' Names are read from resources keyed as prefix plus number, e.g. "PM_CName_" & 7 gives
        ' "PM_CName_7".
        Dim rResMan As New ResourceManager("ROMEditor.Editor", System.Reflection.Assembly.GetExecutingAssembly())
        Dim iResult As Integer = -1

        ' Drops any items left from an earlier search so the menu holds only this search's hits.
        cmMenu.Items.Clear()
        ' Kept disabled during the search because Application.DoEvents inside the loops could
        ' otherwise let a second click start a nested search. Every exit path re-enables it.
        btnRoad_Search.Enabled = False

        If rbRoad_ID.Checked = True Then
            '按PM编号搜索

            If txtRoad_ID.Value = 0 Then
                '错误编号
                btnRoad_Search.Enabled = True
                Exit Sub
            End If

            ' Numbers are 1-based and list indices are 0-based, so number 25 selects index 24.
            iResult = txtRoad_ID.Value - 1

            lstRoad_PMs.SelectedIndex = iResult

            btnRoad_Search.Enabled = True
            Exit Sub
        ElseIf rbRoad_CName.Checked = True Then
            '按PM中文名搜索

            '查找
            For i As Integer = 1 To 493

                ' Lets the form repaint and process input while up to 493 resource lookups run.
                Application.DoEvents()

                ' Substring match, so searching a fragment hits every name containing it. iResult
                ' keeps the last hit, which is only used when there is exactly one.
                If InStr(rResMan.GetObject("PM_CName_" & i.ToString), txtRoad_CName.Text) > 0 Then
                    iResult = i - 1
                    iFoundCount = iFoundCount + 1

                    Dim cmMS As New ToolStripMenuItem("", Nothing, AddressOf cmMenu_Click)
                    cmMS.Text = Trim(rResMan.GetObject("PM_CName_" & i.ToString))
                    ' The 1-based number is kept on the item so cmMenu_Click can turn it back into
                    ' a list index.
                    cmMS.Tag = i
                    cmMenu.Items.Add(cmMS)
                End If

            Next
        ElseIf rbRoad_JName.Checked = True Then
            '按PM日文名搜寻

            '查找
            For i As Integer = 1 To 493

                Application.DoEvents()

                If InStr(rResMan.GetObject("PM_JName_" & i.ToString), txtRoad_JName.Text) > 0 Then
                    iResult = i - 1
                    iFoundCount = iFoundCount + 1

                    Dim cmMS As New ToolStripMenuItem("", Nothing, AddressOf cmMenu_Click)
                    cmMS.Text = Trim(rResMan.GetObject("PM_JName_" & i.ToString))
                    cmMS.Tag = i
                    cmMenu.Items.Add(cmMS)
                End If

            Next

        ElseIf rbRoad_EName.Checked = True Then
            '按PM英文名搜寻

            '查找
            For i As Integer = 1 To 493

                Application.DoEvents()

                ' Both sides are lower-cased, so the English search ignores case, e.g. "bulb"
                ' matches "Bulb...".
                If InStr(LCase(rResMan.GetObject("PM_EName_" & i.ToString)), LCase(txtRoad_EName.Text)) > 0 Then
                    iResult = i - 1
                    iFoundCount = iFoundCount + 1

                    Dim cmMS As New ToolStripMenuItem("", Nothing, AddressOf cmMenu_Click)
                    cmMS.Text = Trim(rResMan.GetObject("PM_EName_" & i.ToString))
                    cmMS.Tag = i
                    cmMenu.Items.Add(cmMS)
                End If

            Next

        End If

        ' Still -1 means no branch found anything, so nothing is selected and no menu is shown.
        If iResult <= -1 Then
            btnRoad_Search.Enabled = True
            Exit Sub
        End If

        '只找到一个，则转到列表中
        If iFoundCount = 1 Then

            ' With a single hit, iResult is that hit's index, so the list jumps straight to it.
            lstRoad_PMs.SelectedIndex = iResult

            btnRoad_Search.Enabled = True
            Exit Sub
        End If


        '找到多个精灵，显示菜单，由用户选择
        Dim pms() As String = Split(btnRoad_Search.Tag & "|", "|")

        ' Tag holds "x|y" from MouseMove. The appended "|" guarantees two fields, so an empty Tag
        ' gives ("","") and Val makes both 0. For example, "40|12" shows the menu at (45, 17)
        ' relative to the button.
        cmMenu.Show(btnRoad_Search, Val(pms(0)) + 5, Val(pms(1)) + 5)

        btnRoad_Search.Enabled = True

    End Sub

    ''' <summary>
    ''' Emptied on every close so stale items never appear beside the next search's results.
    ''' </summary>
    Private Sub cmMenu_Closed(ByVal sender As Object, ByVal e As ToolStripDropDownClosedEventArgs) Handles cmMenu.Closed
        cmMenu.Items.Clear()
    End Sub

    Private Sub cmMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mnuItem As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)

        ' Tag 25 selects list index 24, matching the number-to-index rule used by the search.
        lstRoad_PMs.SelectedIndex = Val(mnuItem.Tag) - 1
    End Sub

    Private Sub btnRoad_Search_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRoad_Search.MouseMove
        ' Remembers the last cursor position over the button as "x|y", which the search uses to
        ' place its menu.
        btnRoad_Search.Tag = e.Location.X.ToString & "|" & e.Location.Y.ToString
    End Sub

    ''' <summary>
    ''' Starts editing one encounter slot. The clicked box is parked in gbPMSelect.Tag and the
    ''' selection panels are enabled until Select, Clear or Cancel releases it.
    ''' </summary>
    Private Sub pbRoadHigh_ID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRoadHigh_ID1.Click, pbRoadHigh_ID2.Click, pbRoadHigh_ID3.Click, _
                pbRoadLess_ID1.Click, pbRoadLess_ID2.Click, pbRoadLess_ID3.Click, _
                pbRoadNone_ID1.Click, pbRoadNone_ID2.Click, pbRoadNone_ID3.Click, _
                pbRoadNormal_ID1.Click, pbRoadNormal_ID2.Click, pbRoadNormal_ID3.Click, _
                pbRoad_FR1.Click, pbRoad_FR2.Click, _
                pbRoad_LG1.Click, pbRoad_LG2.Click, _
                pbRoad_Emerald1.Click, pbRoad_Emerald2.Click, _
                pbRoad_Ruby1.Click, pbRoad_Ruby2.Click, _
                pbRoad_Sapphire1.Click, pbRoad_Sapphire2.Click, _
                pbRoad_Many1.Click, pbRoad_Many2.Click, _
                pbRoad_Morning1.Click, pbRoad_Morning2.Click, _
                pbRoad_Night1.Click, pbRoad_Night2.Click, _
                pbRoad_Poke1.Click, pbRoad_Poke2.Click, _
                pbRoad_PokeR1.Click, pbRoad_PokeR2.Click, _
                pbRoad_Suf1.Click, pbRoad_Suf2.Click, pbRoad_Suf3.Click, pbRoad_Suf4.Click, pbRoad_Suf5.Click, _
                pbRoad_Best1.Click, pbRoad_Best2.Click, pbRoad_Best3.Click, pbRoad_Best4.Click, pbRoad_Best5.Click, _
                pbRoad_Good1.Click, pbRoad_Good2.Click, pbRoad_Good3.Click, pbRoad_Good4.Click, pbRoad_Good5.Click, _
                pbRoad_Pool1.Click, pbRoad_Pool2.Click, pbRoad_Pool3.Click, pbRoad_Pool4.Click, pbRoad_Pool5.Click


        ' A non-empty Tag means a slot is already pending, so further clicks are ignored until it
        ' is resolved.
        If gbPMSelect.Tag Is Nothing Then
            If rIniting = False Then

                Dim pbSender As PictureBox = sender

                ' The sunken border marks which slot is being edited. Select, Clear and Cancel
                ' reset it to None.
                pbSender.BorderStyle = BorderStyle.Fixed3D

                gbPMSelect.Tag = pbSender

                gbScanPM.Enabled = True
                gbPMSelect.Enabled = True

            End If
        End If

    End Sub

    Private Sub btnRoad_Select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoad_Select.Click
        ' Needs both a pending slot and a list selection. Otherwise the click does nothing and the
        ' slot stays pending.
        If Not gbPMSelect.Tag Is Nothing And lstRoad_PMs.SelectedIndex > -1 Then
            Dim pbSender As PictureBox = gbPMSelect.Tag

            pbSender.Image = pbRoad_PMPic.Image

            ' Stored IDs are 1-based, so list index 0 writes ID 1. The slot's Tag string chooses
            ' which table and index ChangeRoadPM updates.
            ChangeRoadPM(pbSender.Tag, lstRoad_PMs.SelectedIndex + 1)

            pbSender.BorderStyle = BorderStyle.None

            gbScanPM.Enabled = False
            gbPMSelect.Enabled = False

            ' Clearing the Tag releases the lock, so slots can be clicked and tabs changed again.
            gbPMSelect.Tag = Nothing

        End If
    End Sub

    Private Sub btnRoad_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoad_Cancel.Click
        ' Undoes only the UI state. roadData is not touched, so the slot keeps its previous ID.
        Dim pbSender As PictureBox = gbPMSelect.Tag

        pbSender.BorderStyle = BorderStyle.None

        gbScanPM.Enabled = False
        gbPMSelect.Enabled = False

        gbPMSelect.Tag = Nothing
    End Sub

    Private Sub btnRoad_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoad_Clear.Click
        If Not gbPMSelect.Tag Is Nothing Then
            Dim pbSender As PictureBox = gbPMSelect.Tag

            pbSender.Image = Nothing
            pbSender.BorderStyle = BorderStyle.None

            ' ID 0 is written for an emptied slot, matching the blank image set above.
            ChangeRoadPM(pbSender.Tag, 0)

            gbScanPM.Enabled = False
            gbPMSelect.Enabled = False

            gbPMSelect.Tag = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Decodes a slot Tag into table plus 1-based position and writes toID there. For example,
    ''' "Suf3" sets surf.ID(2). A flag with no matching prefix changes nothing.
    ''' </summary>
    Private Sub ChangeRoadPM(ByVal flag As String, ByVal toID As Integer)
        If Mid(flag, 1, 3) = "Suf" Then
            roadData(rIndex).surf.ID(Val(Mid(flag, 4)) - 1) = toID

        ElseIf Mid(flag, 1, 4) = "Pool" Then
            roadData(rIndex).fish_pool.ID(Val(Mid(flag, 5)) - 1) = toID

        ElseIf Mid(flag, 1, 4) = "Good" Then
            ' Prefixes do not share names with fields: "Good" writes fish_normal and "Best" writes
            ' fish_good.
            roadData(rIndex).fish_normal.ID(Val(Mid(flag, 5)) - 1) = toID

        ElseIf Mid(flag, 1, 4) = "Best" Then
            roadData(rIndex).fish_good.ID(Val(Mid(flag, 5)) - 1) = toID

        ElseIf Mid(flag, 1, 5) = "Grass" Then
            ' The digits start after the 5-letter prefix, so "Grass12" sets grass.ID(11).
            roadData(rIndex).grass.ID(Val(Mid(flag, 6)) - 1) = toID

        ElseIf Mid(flag, 1, 7) = "BackupA" Then
            ' The digits start after the 7-letter prefix, so "BackupA2" sets backup1.ID(1), and
            ' "BackupB" goes to backup2.
            roadData(rIndex).backup1.ID(Val(Mid(flag, 8)) - 1) = toID

        ElseIf Mid(flag, 1, 7) = "BackupB" Then
            roadData(rIndex).backup2.ID(Val(Mid(flag, 8)) - 1) = toID

        End If
    End Sub

    Private Sub txtRoad_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRoad_Bad_App.ValueChanged, txtRoad_Best_App.ValueChanged, txtRoad_BLevelH1.ValueChanged, txtRoad_BLevelH2.ValueChanged, txtRoad_BLevelH3.ValueChanged, txtRoad_BLevelH4.ValueChanged, txtRoad_BLevelH5.ValueChanged, txtRoad_BLevelL1.ValueChanged, txtRoad_BLevelL2.ValueChanged, txtRoad_BLevelL3.ValueChanged, txtRoad_BLevelL4.ValueChanged, txtRoad_BLevelL5.ValueChanged, txtRoad_ELevelH1.ValueChanged, txtRoad_ELevelH2.ValueChanged, txtRoad_ELevelH3.ValueChanged, txtRoad_ELevelH4.ValueChanged, txtRoad_ELevelH5.ValueChanged, txtRoad_ELevelL1.ValueChanged, txtRoad_ELevelL2.ValueChanged, txtRoad_ELevelL3.ValueChanged, txtRoad_ELevelL4.ValueChanged, txtRoad_ELevelL5.ValueChanged, txtRoad_GLevelH1.ValueChanged, txtRoad_GLevelH2.ValueChanged, txtRoad_GLevelH3.ValueChanged, txtRoad_GLevelH4.ValueChanged, txtRoad_GLevelH5.ValueChanged, txtRoad_GLevelL1.ValueChanged, txtRoad_GLevelL2.ValueChanged, txtRoad_GLevelL3.ValueChanged, txtRoad_GLevelL4.ValueChanged, txtRoad_GLevelL5.ValueChanged, txtRoad_Good_App.ValueChanged, txtRoad_Grass_App.ValueChanged, txtRoad_SLevelH1.ValueChanged, txtRoad_SLevelH2.ValueChanged, txtRoad_SLevelH3.ValueChanged, txtRoad_SLevelH4.ValueChanged, txtRoad_SLevelH5.ValueChanged, txtRoad_SLevelL1.ValueChanged, txtRoad_SLevelL2.ValueChanged, txtRoad_SLevelL3.ValueChanged, txtRoad_SLevelL4.ValueChanged, txtRoad_SLevelL5.ValueChanged, txtRoad_Surf_App.ValueChanged, txtRoadHigh_Level1.ValueChanged, txtRoadHigh_Level2.ValueChanged, txtRoadHigh_Level3.ValueChanged, txtRoadLess_Level1.ValueChanged, txtRoadLess_Level2.ValueChanged, txtRoadLess_Level3.ValueChanged, txtRoadNone_Level1.ValueChanged, txtRoadNone_Level2.ValueChanged, txtRoadNone_Level3.ValueChanged, txtRoadNormal_Level1.ValueChanged, txtRoadNormal_Level2.ValueChanged, txtRoadNormal_Level3.ValueChanged
        ' Skipped while rIniting is set, so values loaded into the boxes are not written back as
        ' edits.
        If rIniting = True Then Exit Sub

        Dim nudSender As NumericUpDown = sender

        If nudSender Is txtRoad_Grass_App Then
            ' The five rate boxes map to tables: Grass to grass, Surf to surf, Bad to fish_pool,
            ' Good to fish_normal, Best to fish_good.
            roadData(rIndex).grass.AppPer = nudSender.Value
        ElseIf nudSender Is txtRoad_Surf_App Then
            roadData(rIndex).surf.AppPer = nudSender.Value
        ElseIf nudSender Is txtRoad_Bad_App Then
            roadData(rIndex).fish_pool.AppPer = nudSender.Value
        ElseIf nudSender Is txtRoad_Good_App Then
            roadData(rIndex).fish_normal.AppPer = nudSender.Value
        ElseIf nudSender Is txtRoad_Best_App Then
            roadData(rIndex).fish_good.AppPer = nudSender.Value

        ElseIf nudSender Is txtRoadHigh_Level1 Then
            ' grass.Level is one 12-entry array in groups of three: High 0–2, Normal 3–5, Less
            ' 6–8, None 9–11. For example, txtRoadLess_Level2 writes index 7.
            roadData(rIndex).grass.Level(0) = nudSender.Value
        ElseIf nudSender Is txtRoadHigh_Level2 Then
            roadData(rIndex).grass.Level(1) = nudSender.Value
        ElseIf nudSender Is txtRoadHigh_Level3 Then
            roadData(rIndex).grass.Level(2) = nudSender.Value

        ElseIf nudSender Is txtRoadNormal_Level1 Then
            roadData(rIndex).grass.Level(3) = nudSender.Value
        ElseIf nudSender Is txtRoadNormal_Level2 Then
            roadData(rIndex).grass.Level(4) = nudSender.Value
        ElseIf nudSender Is txtRoadNormal_Level3 Then
            roadData(rIndex).grass.Level(5) = nudSender.Value

        ElseIf nudSender Is txtRoadLess_Level1 Then
            roadData(rIndex).grass.Level(6) = nudSender.Value
        ElseIf nudSender Is txtRoadLess_Level2 Then
            roadData(rIndex).grass.Level(7) = nudSender.Value
        ElseIf nudSender Is txtRoadLess_Level3 Then
            roadData(rIndex).grass.Level(8) = nudSender.Value

        ElseIf nudSender Is txtRoadNone_Level1 Then
            roadData(rIndex).grass.Level(9) = nudSender.Value
        ElseIf nudSender Is txtRoadNone_Level2 Then
            roadData(rIndex).grass.Level(10) = nudSender.Value
        ElseIf nudSender Is txtRoadNone_Level3 Then
            roadData(rIndex).grass.Level(11) = nudSender.Value

        ElseIf nudSender Is txtRoad_SLevelL1 Then
            ' Surf and fishing slots each have a low bound in lLevel and a high bound in uLevel.
            ' The L1–L5 and H1–H5 boxes write indices 0–4.
            roadData(rIndex).surf.lLevel(0) = nudSender.Value
        ElseIf nudSender Is txtRoad_SLevelL2 Then
            roadData(rIndex).surf.lLevel(1) = nudSender.Value
        ElseIf nudSender Is txtRoad_SLevelL3 Then
            roadData(rIndex).surf.lLevel(2) = nudSender.Value
        ElseIf nudSender Is txtRoad_SLevelL4 Then
            roadData(rIndex).surf.lLevel(3) = nudSender.Value
        ElseIf nudSender Is txtRoad_SLevelL5 Then
            roadData(rIndex).surf.lLevel(4) = nudSender.Value

        ElseIf nudSender Is txtRoad_SLevelH1 Then
            roadData(rIndex).surf.uLevel(0) = nudSender.Value
        ElseIf nudSender Is txtRoad_SLevelH2 Then
            roadData(rIndex).surf.uLevel(1) = nudSender.Value
        ElseIf nudSender Is txtRoad_SLevelH3 Then
            roadData(rIndex).surf.uLevel(2) = nudSender.Value
        ElseIf nudSender Is txtRoad_SLevelH4 Then
            roadData(rIndex).surf.uLevel(3) = nudSender.Value
        ElseIf nudSender Is txtRoad_SLevelH5 Then
            roadData(rIndex).surf.uLevel(4) = nudSender.Value

        ElseIf nudSender Is txtRoad_BLevelL1 Then
            ' The B boxes write fish_pool, G writes fish_normal (below) and E writes fish_good.
            roadData(rIndex).fish_pool.lLevel(0) = nudSender.Value
        ElseIf nudSender Is txtRoad_BLevelL2 Then
            roadData(rIndex).fish_pool.lLevel(1) = nudSender.Value
        ElseIf nudSender Is txtRoad_BLevelL3 Then
            roadData(rIndex).fish_pool.lLevel(2) = nudSender.Value
        ElseIf nudSender Is txtRoad_BLevelL4 Then
            roadData(rIndex).fish_pool.lLevel(3) = nudSender.Value
        ElseIf nudSender Is txtRoad_BLevelL5 Then
            roadData(rIndex).fish_pool.lLevel(4) = nudSender.Value

        ElseIf nudSender Is txtRoad_BLevelH1 Then
            roadData(rIndex).fish_pool.uLevel(0) = nudSender.Value
        ElseIf nudSender Is txtRoad_BLevelH2 Then
            roadData(rIndex).fish_pool.uLevel(1) = nudSender.Value
        ElseIf nudSender Is txtRoad_BLevelH3 Then
            roadData(rIndex).fish_pool.uLevel(2) = nudSender.Value
        ElseIf nudSender Is txtRoad_BLevelH4 Then
            roadData(rIndex).fish_pool.uLevel(3) = nudSender.Value
        ElseIf nudSender Is txtRoad_BLevelH5 Then
            roadData(rIndex).fish_pool.uLevel(4) = nudSender.Value

        ElseIf nudSender Is txtRoad_GLevelL1 Then
            roadData(rIndex).fish_normal.lLevel(0) = nudSender.Value
        ElseIf nudSender Is txtRoad_GLevelL2 Then
            roadData(rIndex).fish_normal.lLevel(1) = nudSender.Value
        ElseIf nudSender Is txtRoad_GLevelL3 Then
            roadData(rIndex).fish_normal.lLevel(2) = nudSender.Value
        ElseIf nudSender Is txtRoad_GLevelL4 Then
            roadData(rIndex).fish_normal.lLevel(3) = nudSender.Value
        ElseIf nudSender Is txtRoad_GLevelL5 Then
            roadData(rIndex).fish_normal.lLevel(4) = nudSender.Value

        ElseIf nudSender Is txtRoad_GLevelH1 Then
            roadData(rIndex).fish_normal.uLevel(0) = nudSender.Value
        ElseIf nudSender Is txtRoad_GLevelH2 Then
            roadData(rIndex).fish_normal.uLevel(1) = nudSender.Value
        ElseIf nudSender Is txtRoad_GLevelH3 Then
            roadData(rIndex).fish_normal.uLevel(2) = nudSender.Value
        ElseIf nudSender Is txtRoad_GLevelH4 Then
            roadData(rIndex).fish_normal.uLevel(3) = nudSender.Value
        ElseIf nudSender Is txtRoad_GLevelH5 Then
            roadData(rIndex).fish_normal.uLevel(4) = nudSender.Value

        ElseIf nudSender Is txtRoad_ELevelL1 Then
            roadData(rIndex).fish_good.lLevel(0) = nudSender.Value
        ElseIf nudSender Is txtRoad_ELevelL2 Then
            roadData(rIndex).fish_good.lLevel(1) = nudSender.Value
        ElseIf nudSender Is txtRoad_ELevelL3 Then
            roadData(rIndex).fish_good.lLevel(2) = nudSender.Value
        ElseIf nudSender Is txtRoad_ELevelL4 Then
            roadData(rIndex).fish_good.lLevel(3) = nudSender.Value
        ElseIf nudSender Is txtRoad_ELevelL5 Then
            roadData(rIndex).fish_good.lLevel(4) = nudSender.Value

        ElseIf nudSender Is txtRoad_ELevelH1 Then
            roadData(rIndex).fish_good.uLevel(0) = nudSender.Value
        ElseIf nudSender Is txtRoad_ELevelH2 Then
            roadData(rIndex).fish_good.uLevel(1) = nudSender.Value
        ElseIf nudSender Is txtRoad_ELevelH3 Then
            roadData(rIndex).fish_good.uLevel(2) = nudSender.Value
        ElseIf nudSender Is txtRoad_ELevelH4 Then
            roadData(rIndex).fish_good.uLevel(3) = nudSender.Value
        ElseIf nudSender Is txtRoad_ELevelH5 Then
            roadData(rIndex).fish_good.uLevel(4) = nudSender.Value

        End If
    End Sub

    ''' <summary>
    ''' Moves the shared gbPMSelect and gbScanPM onto the newly shown page. tcRoad.Tag remembers the
    ''' page they sit on. While a slot is pending, the change is refused.
    ''' </summary>
    Private Sub tcRoad_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcRoad.SelectedIndexChanged

        If Val(tcRoad.Tag) <> tcRoad.SelectedIndex And gbPMSelect.Tag Is Nothing Then
            Dim tpSender As TabPage = tcRoad.SelectedTab


            ' Adding a control to another page's Controls removes it from its old parent, so one
            ' pair of panels serves every page.
            tpSender.Controls.Add(gbPMSelect)
            tpSender.Controls.Add(gbScanPM)

            tcRoad.Tag = tcRoad.SelectedIndex
        Else
            ' Reverting re-raises this event with the index equal to the Tag. That call takes this
            ' branch again and sets the same index, so the revert does not repeat.
            tcRoad.SelectedIndex = Val(tcRoad.Tag)
        End If
    End Sub

    ''' <summary>
    ''' Sets every element of each data cache to Nothing, sets tcMain.Tag to "0" and clears the open
    ''' and jump flags.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        '重置缓存数组
        For i As Integer = 0 To pData.Length - 1
            pData(i) = Nothing
        Next
        For i As Integer = 0 To roadData.Length - 1
            roadData(i) = Nothing
        Next
        For i As Integer = 0 To uData.Length - 1
            uData(i) = Nothing
        Next
        For i As Integer = 0 To pData_Lev.Length - 1
            pData_Lev(i) = Nothing
        Next
        For i As Integer = 0 To pData_Inh.Length - 1
            pData_Inh(i) = Nothing
        Next

        For i As Integer = 0 To sData.Length - 1
            sData(i) = Nothing
        Next

        For i As Integer = 0 To iData.Length - 1
            iData(i) = Nothing
        Next

        For i As Integer = 0 To fData.Length - 1
            fData(i) = Nothing
        Next

        For i As Integer = 0 To odata.Length - 1
            odata(i) = Nothing
        Next

        ' Resets the remembered main tab, which tcMain_SelectedIndexChanged uses as its fallback
        ' when a switch is refused.
        tcMain.Tag = "0"

        bOpen = False
        bJump = False
    End Sub

    ''' <summary>
    ''' Re-parents shared controls onto the newly shown main page and places the reset button for
    ''' that layout. Pages that are not allowed switch back to tcMain.Tag. The current page is then
    ''' remembered and reloaded.
    ''' </summary>
    Private Sub tcMain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcMain.SelectedIndexChanged
        Select Case tcMain.SelectedIndex
            Case 0
                '转到PM页
                TabPage1.Controls.Add(Label30)
                ' The same label, list, picture and name labels are shared by pages 0 and 2 and
                ' move between them here.
                TabPage1.Controls.Add(lstPMs)
                TabPage1.Controls.Add(cbPMList)
                TabPage1.Controls.Add(btnPMDataReset)
                TabPage1.Controls.Add(pbPMPic)
                TabPage1.Controls.Add(labNo)
                TabPage1.Controls.Add(labCName)
                TabPage1.Controls.Add(labEName)
                TabPage1.Controls.Add(labJName)

                ' The reset button sits at a different position on each page, so it is placed and
                ' brought in front of the page's own controls every time.
                btnPMDataReset.Location = New System.Drawing.Point(576, 63)
                btnPMDataReset.BringToFront()

            Case 1
                '转到道具页
                TabPage5.Controls.Add(btnPMDataReset)
                btnPMDataReset.Location = New System.Drawing.Point(37, 8)
                btnPMDataReset.BringToFront()

            Case 2
                '转到属性页
                TabPage2.Controls.Add(Label30)
                TabPage2.Controls.Add(lstPMs)
                TabPage2.Controls.Add(cbPMList)
                TabPage2.Controls.Add(btnPMDataReset)
                TabPage2.Controls.Add(pbPMPic)
                TabPage2.Controls.Add(labNo)
                TabPage2.Controls.Add(labCName)
                TabPage2.Controls.Add(labEName)
                TabPage2.Controls.Add(labJName)

                btnPMDataReset.Location = New System.Drawing.Point(576, 63)
                btnPMDataReset.BringToFront()

            Case 3
                '转到技能页
                TabPage3.Controls.Add(btnPMDataReset)
                btnPMDataReset.Location = New System.Drawing.Point(37, 8)
                btnPMDataReset.BringToFront()

            Case 4
                '转到漏洞页
                GroupBox26.Controls.Add(btnPMDataReset)
                ' The item name combo and its label are shared between pages 4 and 5.
                TabPage4.Controls.Add(cmbItem_Name)
                TabPage4.Controls.Add(Label83)
                btnPMDataReset.Location = New System.Drawing.Point(6, 84)
                btnPMDataReset.BringToFront()

            Case 5
                '转到战斗页
                GroupBox28.Controls.Add(btnPMDataReset)
                TabPage13.Controls.Add(cmbItem_Name)
                TabPage13.Controls.Add(Label83)
                btnPMDataReset.Location = New System.Drawing.Point(6, 334)
                btnPMDataReset.BringToFront()

            Case 6
                '转到其他页
                If rom.ROMType = 3 Or rom.ROMType = 4 Then
                    ' ROM types 3 and 4 are refused. Setting SelectedIndex back raises this
                    ' handler again for the previous page, which re-parents and reloads it before
                    ' the message box appears.
                    tcMain.SelectedIndex = Val(tcMain.Tag)
                    MsgBox("此模块不支持英文版ROM", MsgBoxStyle.Exclamation, "不支持")
                Else
                    ' Both other-data entries are read from the ROM before ParseOtherDataTControl
                    ' runs.
                    GetOtherDataFromROM(0, odata(0))
                    GetOtherDataFromROM(1, odata(1))

                    ParseOtherDataTControl()

                    TabPage14.Controls.Add(btnPMDataReset)

                    btnPMDataReset.Location = New System.Drawing.Point(22, 113)
                    btnPMDataReset.BringToFront()
                End If

            Case Else
                ' Every index above 6 is refused the same way, by falling back to the remembered
                ' page.
                tcMain.SelectedIndex = Val(tcMain.Tag)
                MsgBox("此为测试版本，暂时限制使用此功能", MsgBoxStyle.Exclamation, "拒绝访问")

        End Select

        ' Stored after any fallback, so the Tag always names the page actually selected.
        tcMain.Tag = tcMain.SelectedIndex

        ' Runs for every switch, including refused ones, which reload the page that stays
        ' selected.
        ReloadCurrentPage()

    End Sub

#End Region


End Class
