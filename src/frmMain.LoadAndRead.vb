' Fills the form's lists from embedded string resources, rewrites their names in a chosen
' language, and loads records from rom on demand before pushing them into the editing controls.
' The Load handler runs Initializement once. Each list-selection handler turns the zero-based
' selection into a one-based record number and stores it in an index field. It then fetches the
' record through a Get...FromROM method and hands it to a Parse...TControl method. Each Get method
' reads a record only while its cache slot in pData, roadData, uData, sData, iData, fData or odata
' is still Nothing, so later selections return the same object and any edits made to it. The
' pIniting and uIniting flags are raised while lists or controls are rewritten and are lowered or
' restored afterwards.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Declare"

#End Region

#Region "Test"

    '导出中日文
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Copies every entry of Editor.resx into Editor1.resx, then adds one Skill_JName_ entry
        ' per line of Skill.txt.
        Dim writer As Resources.ResXResourceWriter = New Resources.ResXResourceWriter("Editor1.resx")
        Dim reader As Resources.ResXResourceReader = New Resources.ResXResourceReader("Editor.resx")
        Dim resuenm As IDictionaryEnumerator = reader.GetEnumerator
        While resuenm.MoveNext
            writer.AddResource(resuenm.Key, resuenm.Value)
        End While
        reader.Close()
        ' Each line is split on single spaces: field 0 gives the number and field 3, trimmed,
        ' gives the name. A line with fewer than four fields throws, and the Finally block still
        ' closes file handle 1 and the writer.
        FileOpen(1, "Skill.txt", OpenMode.Input)
        Dim str() As String
        Try
            While Not EOF(1)
                str = Split(LineInput(1), " ")
                ' Val reads only the leading number, so a first field of "007" yields the key
                ' Skill_JName_7.
                writer.AddResource("Skill_JName_" & Val(str(0)).ToString, Trim(str(3)))
            End While
            writer.Generate()
        Finally
            FileClose(1)
            writer.Close()
        End Try
    End Sub

    '行列式测试
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Reads a fixed file in 44-byte blocks from a fixed hexadecimal offset until Read returns
        ' 0, counting blocks in no. Nothing that is read is kept.
        Dim filer As New IO.FileStream("F:\插件资料\0577_-_Pokemon_Diamond_JPN_NDS-WRG.zip\wrg-pmd.nds", IO.FileMode.Open)
        ' buff holds 45 bytes (indices 0 to 44), but each Read asks for 44.
        Dim buff(44) As Byte
        ' Convert.ToInt64 with base 16 turns the hex text into the byte position to seek to.
        filer.Seek(Convert.ToInt64("1C6FA08", 16), IO.SeekOrigin.Begin)
        Dim no As Integer = 0
        Do
            no += 1
            ' A short last block returns between 1 and 43 bytes and still counts. Only a zero
            ' return ends the loop.
            If filer.Read(buff, 0, 44) = 0 Then Exit Do
            If no = 386 Then
                no = 386
            End If
        Loop
        filer.Close()
    End Sub

    '图片加载测试
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' GetObject returns Nothing for a missing key, which would clear the picture box. PM_001
        ' must therefore be an image resource.
        Dim rm As Resources.ResourceManager = New Resources.ResourceManager("ROMEditor.Editor", Reflection.Assembly.GetExecutingAssembly)

        pbPMPic.Image = rm.GetObject("PM_001")

    End Sub

#End Region

#Region "窗口主要函数"

    '窗口加载
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Initializement()
    End Sub

    '窗口initial函数
    Private Sub Initializement()
        cbPMList.Items.Clear()
        cbPMList.Items.Add("中文")
        cbPMList.Items.Add("日文")
        cbPMList.Items.Add("英文")
        ' Setting the index from -1 to 0 raises cbPMList_SelectedIndexChanged, so ShowPMList(0)
        ' runs here and fills lstPMs and cmbUpgrade_To. If tab 0 is showing, it also adds identity
        ' and item entries, which the Clear calls below discard before rebuilding them.
        cbPMList.SelectedIndex = 0

        cmbSkill_Name.Items.Clear()
        cmbSkill_Name.Items.Add("中文")
        cmbSkill_Name.Items.Add("日文")
        cmbSkill_Name.Items.Add("英文")
        cmbSkill_Name.SelectedIndex = 0

        cmbItem_Name.Items.Clear()
        cmbItem_Name.Items.Add("中文")
        cmbItem_Name.Items.Add("日文")
        cmbItem_Name.Items.Add("英文")
        cmbItem_Name.SelectedIndex = 0

        ' rmMain reads Editor, rmRoad reads Road and rmSkill reads Skill. Every entry below is
        ' fetched by a key built from a prefix and the loop number.
        Dim rmMain As New Resources.ResourceManager("ROMEditor.Editor", Reflection.Assembly.GetExecutingAssembly)
        Dim rmRoad As New Resources.ResourceManager("ROMEditor.Road", Reflection.Assembly.GetExecutingAssembly)
        Dim rmSkill As New Resources.ResourceManager("ROMEditor.Skill", Reflection.Assembly.GetExecutingAssembly)
        Dim tmp As String

        cbAttrib1.Items.Clear()
        cbAttrib2.Items.Clear()
        ' Attr_0 to Attr_17 give 18 entries, so a combo index equals the attribute number. That
        ' number is what ParsePMDataTControl assigns from pmType.
        For i As Integer = 0 To 17
            tmp = rmMain.GetObject("Attr_" & i.ToString)
            cbAttrib1.Items.Add(tmp)
            cbAttrib2.Items.Add(tmp)
            cmbSkill_Attribute.Items.Add(tmp)
        Next
        cbAttrib1.SelectedIndex = 0
        cbAttrib2.SelectedIndex = 0

        cbNLHP.Items.Clear()
        cbNLAttack.Items.Clear()
        cbNLDefence.Items.Clear()
        cbNLSpeed.Items.Clear()
        cbNLSAttack.Items.Clear()
        cbNLSDefence.Items.Clear()
        ' Choices 0 to 3 are added as text. ParsePMDataTControl sets these boxes through Text, one
        ' character of GetNL each, not through SelectedIndex.
        For i As Integer = 0 To 3
            cbNLHP.Items.Add(i.ToString)
            cbNLAttack.Items.Add(i.ToString)
            cbNLDefence.Items.Add(i.ToString)
            cbNLSpeed.Items.Add(i.ToString)
            cbNLSAttack.Items.Add(i.ToString)
            cbNLSDefence.Items.Add(i.ToString)
        Next

        ' The order of these six entries matters, because ParsePMDataTControl selects by
        ' pData.ExpType.
        cbExpGroup.Items.Clear()
        cbExpGroup.Items.Add("1,000,000")
        cbExpGroup.Items.Add("600,000 ")
        cbExpGroup.Items.Add("1,640,000")
        cbExpGroup.Items.Add("1,059,860")
        cbExpGroup.Items.Add("800,000")
        cbExpGroup.Items.Add("1,250,000")

        cbIdentity1.Items.Clear()
        cbIdentity2.Items.Clear()
        ' Keys 0 to 123 give 124 entries, the same range ShowPMList later rewrites in place. Here
        ' the keys always use CName.
        For i As Integer = 0 To 123
            cbIdentity1.Items.Add(rmMain.GetObject("Identity_CName_" & i.ToString))
            cbIdentity2.Items.Add(rmMain.GetObject("Identity_CName_" & i.ToString))
        Next

        cbEggGroup1.Items.Clear()
        cbEggGroup2.Items.Clear()
        For i As Integer = 0 To 15
            cbEggGroup1.Items.Add(rmMain.GetObject("EggGroup_" & i.ToString))
            cbEggGroup2.Items.Add(rmMain.GetObject("EggGroup_" & i.ToString))
        Next

        ' Index 0 is the no-item placeholder, so item n sits at index n for n from 1 to 464.
        ' lstItems has no placeholder, so there item n is at index n-1.
        cbItem50.Items.Clear()
        cbItem5.Items.Clear()
        cbItem50.Items.Add("无")
        cbItem5.Items.Add("无")
        lstItems.Items.Clear()
        For i As Integer = 1 To 464
            cbItem50.Items.Add(rmMain.GetString("Items_CName_" & i.ToString))
            cbItem5.Items.Add(rmMain.GetString("Items_CName_" & i.ToString))
            lstItems.Items.Add(rmMain.GetString("Items_CName_" & i.ToString))
        Next

        lstRoad_PMs.Items.Clear()
        With lstRoad_PMs
            ' Each line joins three names. For 25 it reads "No.25 " followed by the CName, JName
            ' and EName entries, separated by slashes.
            For i As Integer = 1 To 493
                .Items.Add("No." + i.ToString + " " + rmMain.GetObject("PM_CName_" & i.ToString) + "/" + rmMain.GetObject("PM_JName_" & i.ToString) + "/" + rmMain.GetObject("PM_EName_" & i.ToString))
            Next
        End With

        lstRoad.Items.Clear()
        ' 183 entries, matching GetRoadDataFromROM's accepted range of 1 to 183. List index k maps
        ' to record k+1.
        For i As Integer = 1 To 183
            lstRoad.Items.Add(rmRoad.GetObject("Road_JName_" & i.ToString))
        Next

        cmbUpgrade_Type.Items.Clear()
        ' Upgrade_0 to Upgrade_26 give 27 entries. ShowPMList treats index 20 specially and
        ' reloads cmbUpgrade_Condition with skill names.
        For i As Integer = 0 To 26
            cmbUpgrade_Type.Items.Add(rmMain.GetObject("Upgrade_" & i.ToString))
        Next

        cmbSkill_AffectType.Items.Add("普通")
        cmbSkill_AffectType.Items.Add("特殊")
        cmbSkill_AffectType.Items.Add("变化")

        For i As Integer = 0 To 11
            cmbSkill_Target.Items.Add(rmSkill.GetString("Target_" & i.ToString))
        Next

        For i As Integer = 0 To 4
            cmbSkill_Contex_Type.Items.Add(rmSkill.GetString("Type_" & i.ToString))
        Next

        For i As Integer = 1 To 23
            cmbSkill_Contex_Affect.Items.Add(rmSkill.GetString("Contest_" & i.ToString))
        Next

        ' The prefix is "000" plus the hex number, cut from position L, where L is the hex length.
        ' This always leaves four characters: i = 26 gives "0001A" from position 2, which is
        ' "001A". i = 276 gives "000114" from position 3, which is "0114".
        For i As Integer = 0 To 276
            cmbSkill_Affect.Items.Add(Mid("000" & Convert.ToString(i, 16).ToUpper, Convert.ToString(i, 16).Length) & ". " & rmSkill.GetString("Affect_" & i.ToString))
        Next

        lstFriut.Items.Clear()
        ' Items 149 to 212 are 64 entries, matching GetFriutDataFromROM's range of 1 to 64. List
        ' index k corresponds to item 149+k.
        For i As Integer = 149 To 212
            lstFriut.Items.Add(rmMain.GetString("Items_CName_" & i.ToString))
        Next

    End Sub

    '宝可梦名单列表初始化
    Private Sub ShowPMList(Optional ByVal type As Integer = 0)
        ' type picks the name keys and the no-item text. 1 gives JName and なし, 2 gives EName and
        ' N/A, and any other value gives CName and 无.
        Dim rm As Resources.ResourceManager = New Resources.ResourceManager("ROMEditor.Editor", Reflection.Assembly.GetExecutingAssembly)
        Dim rmSkill As Resources.ResourceManager = New Resources.ResourceManager("ROMEditor.Skill", Reflection.Assembly.GetExecutingAssembly)
        ' The flags are saved and forced to True only while lstPMs has no selection. The same test
        ' at the end restores them.
        Dim tmp As Boolean = pIniting
        Dim tmp1 As Boolean = uIniting
        Dim suffix As String
        If lstPMs.SelectedIndex = -1 Then
            pIniting = True
            uIniting = True
        End If

        suffix = ""
        Dim noitem As String = ""

        Select Case type
            Case 1
                suffix = "JName"
                noitem = "なし"
            Case 2
                suffix = "EName"
                noitem = "N/A"
            Case Else
                suffix = "CName"
                noitem = "无"
        End Select

        With lstPMs
            ' A filled list is overwritten in place, so the current selection index survives. This
            ' assumes lstPMs and cmbUpgrade_To both already hold the 493 entries that the Add
            ' branch creates.
            If .Items.Count > 0 Then
                For i As Integer = 1 To 493
                    .Items(i - 1) = "No." + i.ToString + " " + rm.GetObject("PM_" & suffix & "_" & i.ToString)
                    cmbUpgrade_To.Items(i - 1) = "No." + i.ToString + " " + rm.GetObject("PM_" & suffix & "_" & i.ToString)
                Next
            Else
                For i As Integer = 1 To 493
                    .Items.Add("No." + i.ToString + " " + rm.GetObject("PM_" & suffix & "_" & i.ToString))
                    cmbUpgrade_To.Items.Add("No." + i.ToString + " " + rm.GetObject("PM_" & suffix & "_" & i.ToString))
                Next
            End If
        End With

        ' Only the visible tab decides which other lists get renamed. Tab 0 refreshes identities
        ' and held items. Tab 2 refreshes the condition list, but only when the upgrade type is
        ' 20.
        If tcMain.SelectedIndex = 0 Then
            If cbIdentity1.Items.Count > 0 Then
                For i As Integer = 0 To 123
                    cbIdentity1.Items(i) = rm.GetObject("Identity_" & suffix & "_" & i.ToString)
                    cbIdentity2.Items(i) = rm.GetObject("Identity_" & suffix & "_" & i.ToString)
                Next
            Else
                For i As Integer = 0 To 123
                    cbIdentity1.Items.Add(rm.GetObject("Identity_" & suffix & "_" & i.ToString))
                    cbIdentity2.Items.Add(rm.GetObject("Identity_" & suffix & "_" & i.ToString))
                Next
            End If

            ' Items 1 to 464 go to the same indices, and then the index-0 placeholder text is
            ' replaced.
            If cbItem50.Items.Count > 0 Then
                For i As Integer = 1 To 464
                    cbItem50.Items(i) = rm.GetObject("Items_" & suffix & "_" & i.ToString)
                    cbItem5.Items(i) = rm.GetObject("Items_" & suffix & "_" & i.ToString)
                Next
                cbItem50.Items(0) = noitem
                cbItem5.Items(0) = noitem
            Else
                cbItem50.Items.Add(noitem)
                cbItem5.Items.Add(noitem)
                For i As Integer = 1 To 464
                    cbItem50.Items.Add(rm.GetObject("Items_" & suffix & "_" & i.ToString))
                    cbItem5.Items.Add(rm.GetObject("Items_" & suffix & "_" & i.ToString))
                Next
            End If
        ElseIf tcMain.SelectedIndex = 2 And cmbUpgrade_Type.SelectedIndex = 20 Then
            Dim sName As String = ""
            ' Only CName and JName skill keys are used here, so English (2) falls back to JName.
            ' The list must already hold 467 entries, because items are assigned by index.
            Select Case cbPMList.SelectedIndex
                Case 0
                    sName = "CName"
                Case Else
                    sName = "JName"
            End Select
            For i As Integer = 1 To 467
                cmbUpgrade_Condition.Items(i - 1) = rmSkill.GetString("Skill_" & sName & "_" & i.ToString)
            Next
        End If
        If lstPMs.SelectedIndex = -1 Then
            pIniting = tmp
            uIniting = tmp1
        End If
    End Sub

    '技能名单列表初始化
    Private Sub ShowSkillList(Optional ByVal type As Integer = 0)
        ' Both 1 and 2 choose JName. A filled list is overwritten in place, which keeps the
        ' selection. The 467 entries match GetSkillDataFromROM's range.
        Dim rm As Resources.ResourceManager = New Resources.ResourceManager("ROMEditor.Skill", Reflection.Assembly.GetExecutingAssembly)
        Dim suffix As String
        suffix = ""

        Select Case type
            Case 1
                suffix = "JName"
            Case 2
                suffix = "JName"
            Case Else
                suffix = "CName"
        End Select

        With lstSkills
            If .Items.Count > 0 Then
                For i As Integer = 1 To 467
                    .Items(i - 1) = rm.GetObject("Skill_" & suffix & "_" & i.ToString)
                Next
            Else
                For i As Integer = 1 To 467
                    .Items.Add(rm.GetObject("Skill_" & suffix & "_" & i.ToString))
                Next
            End If
        End With
    End Sub

#End Region

#Region "获取ROM数据"

    '获取宝可梦数据
    Private Sub GetPMDataFromROM(ByVal No As Integer, ByRef pmdata As CPMData)
        ' A number outside 1 to 493 leaves pmdata as the caller passed it. Otherwise slot No-1 is
        ' returned, read from rom only on first use, so edits to that object persist across
        ' selections.
        If No > 0 And No < 494 Then
            If pData(No - 1) Is Nothing Then
                pData(No - 1) = New CPMData
                rom.GetPMData(No, pData(No - 1))
            End If
            pmdata = pData(No - 1)
        End If
    End Sub

    '获取道路数据
    Private Sub GetRoadDataFromROM(ByVal No As Integer, ByRef rdata As CRoadData)
        ' Same lazy cache, for road numbers 1 to 183.
        If No > 0 And No < 184 Then
            If roadData(No - 1) Is Nothing Then
                roadData(No - 1) = New CRoadData
                rom.GetRoadData(No, roadData(No - 1))
            End If
            rdata = roadData(No - 1)
        End If
    End Sub

    '获取升级方法数据
    Private Sub GetUpgradeDataFromROM(ByVal No As Integer, ByRef updata As CUpgradeData)
        ' Every nonzero toPM target in the record's seven slots is loaded recursively, so the
        ' whole chain from No onward is in uData before GenerateUpdateTrack walks it. The
        ' recursive calls also write updata, but the last assignment sets it back to record No.
        If No > 0 And No < 494 Then
            If uData(No - 1) Is Nothing Then
                uData(No - 1) = New CUpgradeData
                rom.GetUpgradeData(No, uData(No - 1))
            End If
            For i As Integer = 0 To 6
                If uData(No - 1).items(i).toPM > 0 Then
                    GetUpgradeDataFromROM(uData(No - 1).items(i).toPM, updata)
                End If
            Next
            updata = uData(No - 1)
        End If
    End Sub

    '获取技能数据
    Private Sub GetSkillDataFromROM(ByVal No As Integer, ByRef skilldata As CSkillData)
        ' Same lazy cache, for skill numbers 1 to 467.
        If No > 0 And No < 468 Then
            If sData(No - 1) Is Nothing Then
                sData(No - 1) = New CSkillData
                rom.GetSkillData(No, sData(No - 1))
            End If
            skilldata = sData(No - 1)
        End If
    End Sub

    '获取道具数据
    Private Sub GetItemDataFromROM(ByVal No As Integer, ByRef itemdata As CItemData)
        ' Same lazy cache, for item numbers 1 to 464.
        If No > 0 And No < 465 Then
            If iData(No - 1) Is Nothing Then
                iData(No - 1) = New CItemData
                rom.GetItemData(No, iData(No - 1))
            End If
            itemdata = iData(No - 1)
        End If
    End Sub

    '获取果实数据
    Private Sub GetFriutDataFromROM(ByVal No As Integer, ByRef friutdata As CFriutData)
        ' Same lazy cache, for numbers 1 to 64. These map to list entries for items 149 to 212.
        If No > 0 And No < 65 Then
            If fData(No - 1) Is Nothing Then
                fData(No - 1) = New CFriutData
                rom.GetFriutData(No, fData(No - 1))
            End If
            friutdata = fData(No - 1)
        End If
    End Sub

    '获取其他数据
    Private Sub GetOtherDataFromROM(ByVal type As Integer, ByRef otherdata As COtherData)
        ' Only types 0 and 1 are cached. The rom call always passes 1 as its first argument and
        ' the type as its third.
        If type >= 0 And type <= 1 Then
            If odata(type) Is Nothing Then
                odata(type) = New COtherData
                rom.GetOtherData(1, odata(type), type)
            End If
            otherdata = odata(type)
        End If
    End Sub

#End Region

#Region "控件事件"

    Private Sub cbPMList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbPMList.SelectedIndexChanged
        ' Index 0, 1 and 2 select CName, JName and EName keys in ShowPMList.
        ShowPMList(cbPMList.SelectedIndex)
    End Sub

    Private Sub lstPMs_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPMs.SelectedIndexChanged
        ' With no selection this gives 0. The Get methods reject 0, so the fresh empty record is
        ' what gets passed on. Tabs other than 0 and 2 do nothing.
        Dim index As Integer = lstPMs.SelectedIndex + 1
        Select Case tcMain.SelectedIndex
            Case 0
                pIndex = index - 1
                Dim pmdata As New CPMData
                GetPMDataFromROM(index, pmdata)
                ParsePMDataTControl(index, pmdata)
            Case 2
                uIndex = index - 1
                Dim updata As New CUpgradeData
                GetUpgradeDataFromROM(index, updata)
                ParseUpgradeDataTControl(index, updata)
        End Select
    End Sub

    Private Sub lstRoad_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstRoad.SelectedIndexChanged
        ' The tooltip repeats the selected road name.
        ttTip.SetToolTip(lstRoad, CStr(lstRoad.SelectedItem))
        Dim index As Integer
        Dim rdata As New CRoadData
        index = lstRoad.SelectedIndex + 1
        rIndex = index - 1
        GetRoadDataFromROM(index, rdata)
        ParseRoadDataTControl(index, rdata)
    End Sub

    Private Sub lstSkills_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSkills.SelectedIndexChanged
        Dim index As Integer = lstSkills.SelectedIndex + 1
        sIndex = index - 1
        Dim skilldata As New CSkillData
        GetSkillDataFromROM(index, skilldata)
        ParseSkillDataTControl(index, skilldata)
    End Sub

    '生成进化路线
    Private Function GenerateUpdateTrack(ByVal index As Integer, Optional ByVal str As String = "") As Object
        ' Appends " ---> name" for index and recurses into each nonzero toPM target. A slot with
        ' toPM 0, reached before any branch has returned True, adds the path to lstTrack and stops
        ' the loop. str is passed ByVal, so each branch extends its own text. Example: a chain 1 →
        ' 2 → 3, where 3 has no targets, adds a single line " ---> A ---> B ---> C". This relies
        ' on uData already being filled by GetUpgradeDataFromROM.
        If index > 0 Then
            Dim found As Boolean
            Dim rm As Resources.ResourceManager = New Resources.ResourceManager("ROMEditor.Editor", Reflection.Assembly.GetExecutingAssembly)
            Dim suffix As String = ""
            Select Case cbPMList.SelectedIndex
                Case 1
                    suffix = "JName"
                Case 2
                    suffix = "EName"
                Case Else
                    suffix = "CName"
            End Select
            str += " ---> " + rm.GetObject("PM_" & suffix & "_" & index.ToString)
            found = False
            For i As Integer = 0 To 6
                If uData(index - 1).items(i).toPM > 0 Then
                    found = CBool(GenerateUpdateTrack(uData(index - 1).items(i).toPM, str))
                ElseIf Not found Then
                    lstTrack.Items.Add(str)
                    found = True
                    Exit For
                End If
            Next
            Return found
        End If
        Return False
    End Function

#End Region

#Region "数据表格填充"

    '宝可梦基础数据
    Private Sub ParsePMDataTControl(ByRef index As Integer, ByRef pData As CPMData)
        ' pIniting is True while the controls below are being loaded and is set back to False at
        ' the end.
        pIniting = True
        Dim rm As Resources.ResourceManager = New Resources.ResourceManager("ROMEditor.Editor", Reflection.Assembly.GetExecutingAssembly)

        ' The image key is "PM_" plus the result of ExpandStr called with the number, "0" and 3.
        ' The same result prefixes labNo.
        pbPMPic.Image = rm.GetObject("PM_" & CTranslator.ExpandStr(index.ToString, "0", 3))
        labNo.Text = "No." & CTranslator.ExpandStr(index.ToString, "0", 3)
        labCName.Text = "中文名：" + rm.GetObject("PM_CName_" & index.ToString)
        labJName.Text = "日文名：" + rm.GetObject("PM_JName_" & index.ToString)
        labEName.Text = "英文名：" + rm.GetObject("PM_EName_" & index.ToString)

        txtZZHP.Value = pData.ZZHP
        txtZZAttack.Value = pData.ZZAttack
        txtZZDefence.Value = pData.ZZDefence
        txtZZSpeed.Value = pData.ZZSpeed
        txtZZSAttack.Value = pData.ZZSAttack
        txtZZSDefence.Value = pData.ZZSDefence

        cbAttrib1.SelectedIndex = pData.pmType(0)
        cbAttrib2.SelectedIndex = pData.pmType(1)

        ' GetNL is read as text with one character per stat, in the order HP, attack, defence,
        ' speed, special attack and special defence.
        Dim tmp As Object = pData.GetNL()
        cbNLHP.Text = Mid(tmp, 1, 1)
        cbNLAttack.Text = Mid(tmp, 2, 1)
        cbNLDefence.Text = Mid(tmp, 3, 1)
        cbNLSpeed.Text = Mid(tmp, 4, 1)
        cbNLSAttack.Text = Mid(tmp, 5, 1)
        cbNLSDefence.Text = Mid(tmp, 6, 1)

        txtCatchPer.Value = pData.CatchPer
        txtBasicExp.Value = pData.BasicExp
        txtFemale.Value = pData.Sex

        ' Item numbers serve directly as indices, because index 0 of these boxes is the no-item
        ' placeholder.
        cbItem50.SelectedIndex = pData.Item50
        cbItem5.SelectedIndex = pData.Item5
        txtEggCount.Value = pData.EggCount
        txtFamiliarity.Value = pData.Familiarity
        txtEscape.Value = pData.Escape

        cbExpGroup.SelectedIndex = pData.ExpType

        ' Identity and egg group values are used directly as indices, so they must lie within 0 to
        ' 123 and 0 to 15.
        cbIdentity1.SelectedIndex = pData.Identity(0)
        cbIdentity2.SelectedIndex = pData.Identity(1)
        cbEggGroup1.SelectedIndex = pData.EggGroup(0)
        cbEggGroup2.SelectedIndex = pData.EggGroup(1)

        pIniting = False
    End Sub

#End Region

End Class
