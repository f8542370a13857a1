Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txtEggCountActual
        '
        Me.txtEggCountActual.ReadOnly = True
        Me.txtEggCountActual.Size = New System.Drawing.Size(160, 21)
        Me.txtEggCountActual.TabIndex = 25
        Me.txtEggCountActual.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(384, 381)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(101, 12)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "蛋孵化步数实际值"
        '
        'txtEggCount
        '
        Me.txtEggCount.Location = New System.Drawing.Point(237, 379)
        Me.txtEggCount.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtEggCount.Name = "txtEggCount"
        Me.txtEggCount.Size = New System.Drawing.Size(124, 21)
        Me.txtEggCount.TabIndex = 32
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(130, 381)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(101, 12)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "蛋孵化步数基础值"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cbNLSDefence)
        Me.GroupBox3.Controls.Add(Me.cbNLDefence)
        Me.GroupBox3.Controls.Add(Me.cbNLSAttack)
        Me.GroupBox3.Controls.Add(Me.cbNLAttack)
        Me.GroupBox3.Controls.Add(Me.cbNLSpeed)
        Me.GroupBox3.Controls.Add(Me.cbNLHP)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Location = New System.Drawing.Point(130, 278)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(521, 86)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "努力上升值"
        '
        'cbNLSDefence
        '
        Me.cbNLSDefence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNLSDefence.FormattingEnabled = True
        Me.cbNLSDefence.Location = New System.Drawing.Point(383, 50)
        Me.cbNLSDefence.Name = "cbNLSDefence"
        Me.cbNLSDefence.Size = New System.Drawing.Size(132, 20)
        Me.cbNLSDefence.TabIndex = 31
        '
        'cbNLDefence
        '
        Me.cbNLDefence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNLDefence.FormattingEnabled = True
        Me.cbNLDefence.Location = New System.Drawing.Point(383, 19)
        Me.cbNLDefence.Name = "cbNLDefence"
        Me.cbNLDefence.Size = New System.Drawing.Size(132, 20)
        Me.cbNLDefence.TabIndex = 28
        '
        'cbNLSAttack
        '
        Me.cbNLSAttack.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNLSAttack.FormattingEnabled = True
        Me.cbNLSAttack.Location = New System.Drawing.Point(213, 50)
        Me.cbNLSAttack.Name = "cbNLSAttack"
        Me.cbNLSAttack.Size = New System.Drawing.Size(129, 20)
        Me.cbNLSAttack.TabIndex = 30
        '
        'cbNLAttack
        '
        Me.cbNLAttack.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNLAttack.FormattingEnabled = True
        Me.cbNLAttack.Location = New System.Drawing.Point(213, 19)
        Me.cbNLAttack.Name = "cbNLAttack"
        Me.cbNLAttack.Size = New System.Drawing.Size(129, 20)
        Me.cbNLAttack.TabIndex = 27
        '
        'cbNLSpeed
        '
        Me.cbNLSpeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNLSpeed.FormattingEnabled = True
        Me.cbNLSpeed.Location = New System.Drawing.Point(41, 50)
        Me.cbNLSpeed.Name = "cbNLSpeed"
        Me.cbNLSpeed.Size = New System.Drawing.Size(131, 20)
        Me.cbNLSpeed.TabIndex = 29
        '
        'cbNLHP
        '
        Me.cbNLHP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNLHP.FormattingEnabled = True
        Me.cbNLHP.Location = New System.Drawing.Point(41, 19)
        Me.cbNLHP.Name = "cbNLHP"
        Me.cbNLHP.Size = New System.Drawing.Size(131, 20)
        Me.cbNLHP.TabIndex = 26
        Me.cbNLHP.Tag = ""
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(348, 53)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 12)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "特防"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(178, 53)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 12)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "特攻"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 53)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 12)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "速度"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(348, 22)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 12)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "防御"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(178, 22)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 12)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "攻击"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(17, 12)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "HP"
        '
        'txtFemale
        '
        Me.txtFemale.Location = New System.Drawing.Point(201, 251)
        Me.txtFemale.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtFemale.Name = "txtFemale"
        Me.txtFemale.Size = New System.Drawing.Size(109, 21)
        Me.txtFemale.TabIndex = 23
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(130, 254)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 12)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "母体出现率"
        '
        'cbItem5
        '
        Me.cbItem5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbItem5.FormattingEnabled = True
        Me.cbItem5.Location = New System.Drawing.Point(429, 250)
        Me.cbItem5.Name = "cbItem5"
        Me.cbItem5.Size = New System.Drawing.Size(222, 20)
        Me.cbItem5.TabIndex = 25
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(322, 254)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(101, 12)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "5%几率携带的物品"
        '
        'cbItem50
        '
        Me.cbItem50.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbItem50.FormattingEnabled = True
        Me.cbItem50.Location = New System.Drawing.Point(429, 219)
        Me.cbItem50.Name = "cbItem50"
        Me.cbItem50.Size = New System.Drawing.Size(222, 20)
        Me.cbItem50.TabIndex = 24
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(316, 222)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(107, 12)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "50%几率携带的物品"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(130, 222)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "基础经验"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(489, 190)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 12)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "捕获度"
        '
        'cbAttrib2
        '
        Me.cbAttrib2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAttrib2.FormattingEnabled = True
        Me.cbAttrib2.Location = New System.Drawing.Point(362, 187)
        Me.cbAttrib2.Name = "cbAttrib2"
        Me.cbAttrib2.Size = New System.Drawing.Size(121, 20)
        Me.cbAttrib2.TabIndex = 20
        '
        'cmAttrib2
        '
        Me.cmAttrib2.AutoSize = True
        Me.cmAttrib2.Location = New System.Drawing.Point(316, 190)
        Me.cmAttrib2.Name = "cmAttrib2"
        Me.cmAttrib2.Size = New System.Drawing.Size(35, 12)
        Me.cmAttrib2.TabIndex = 9
        Me.cmAttrib2.Text = "属性2"
        '
        'cbAttrib1
        '
        Me.cbAttrib1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAttrib1.FormattingEnabled = True
        Me.cbAttrib1.Location = New System.Drawing.Point(189, 187)
        Me.cbAttrib1.Name = "cbAttrib1"
        Me.cbAttrib1.Size = New System.Drawing.Size(121, 20)
        Me.cbAttrib1.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(148, 190)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 12)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "属性1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtZZSDefence)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtZZSAttack)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtZZSpeed)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtZZDefence)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtZZAttack)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtZZHP)
        Me.GroupBox2.Location = New System.Drawing.Point(130, 92)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(521, 86)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "种族值"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(348, 53)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "特防"
        '
        'txtZZSDefence
        '
        Me.txtZZSDefence.Location = New System.Drawing.Point(383, 51)
        Me.txtZZSDefence.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtZZSDefence.Name = "txtZZSDefence"
        Me.txtZZSDefence.Size = New System.Drawing.Size(132, 21)
        Me.txtZZSDefence.TabIndex = 18
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(178, 53)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "特攻"
        '
        'txtZZSAttack
        '
        Me.txtZZSAttack.Location = New System.Drawing.Point(213, 51)
        Me.txtZZSAttack.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtZZSAttack.Name = "txtZZSAttack"
        Me.txtZZSAttack.Size = New System.Drawing.Size(129, 21)
        Me.txtZZSAttack.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "速度"
        '
        'txtZZSpeed
        '
        Me.txtZZSpeed.Location = New System.Drawing.Point(41, 51)
        Me.txtZZSpeed.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtZZSpeed.Name = "txtZZSpeed"
        Me.txtZZSpeed.Size = New System.Drawing.Size(131, 21)
        Me.txtZZSpeed.TabIndex = 16
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(348, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "防御"
        '
        'txtZZDefence
        '
        Me.txtZZDefence.Location = New System.Drawing.Point(383, 20)
        Me.txtZZDefence.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtZZDefence.Name = "txtZZDefence"
        Me.txtZZDefence.Size = New System.Drawing.Size(132, 21)
        Me.txtZZDefence.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(178, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "攻击"
        '
        'txtZZAttack
        '
        Me.txtZZAttack.Location = New System.Drawing.Point(213, 20)
        Me.txtZZAttack.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtZZAttack.Name = "txtZZAttack"
        Me.txtZZAttack.Size = New System.Drawing.Size(129, 21)
        Me.txtZZAttack.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "HP"
        '
        'txtZZHP
        '
        Me.txtZZHP.Location = New System.Drawing.Point(41, 20)
        Me.txtZZHP.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtZZHP.Name = "txtZZHP"
        Me.txtZZHP.Size = New System.Drawing.Size(131, 21)
        Me.txtZZHP.TabIndex = 13
        '
        'labEName
        '
        Me.labEName.AutoSize = True
        Me.labEName.Location = New System.Drawing.Point(221, 72)
        Me.labEName.Name = "labEName"
        Me.labEName.Size = New System.Drawing.Size(71, 12)
        Me.labEName.TabIndex = 5
        Me.labEName.Text = "英文名：N/A"
        '
        'labJName
        '
        Me.labJName.AutoSize = True
        Me.labJName.Location = New System.Drawing.Point(221, 50)
        Me.labJName.Name = "labJName"
        Me.labJName.Size = New System.Drawing.Size(71, 12)
        Me.labJName.TabIndex = 4
        Me.labJName.Text = "日文名：N/A"
        '
        'labCName
        '
        Me.labCName.AutoSize = True
        Me.labCName.Location = New System.Drawing.Point(221, 28)
        Me.labCName.Name = "labCName"
        Me.labCName.Size = New System.Drawing.Size(71, 12)
        Me.labCName.TabIndex = 3
        Me.labCName.Text = "中文名：N/A"
        '
        'labNo
        '
        Me.labNo.AutoSize = True
        Me.labNo.Location = New System.Drawing.Point(221, 6)
        Me.labNo.Name = "labNo"
        Me.labNo.Size = New System.Drawing.Size(41, 12)
        Me.labNo.TabIndex = 2
        Me.labNo.Text = "No.???"
        '
        'pbPMPic
        '
        Me.pbPMPic.Location = New System.Drawing.Point(130, 6)
        Me.pbPMPic.Name = "pbPMPic"
        Me.pbPMPic.Size = New System.Drawing.Size(80, 80)
        Me.pbPMPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbPMPic.TabIndex = 1
        Me.pbPMPic.TabStop = False
        '
        'lstPMs
        '
        Me.lstPMs.FormattingEnabled = True
        Me.lstPMs.ItemHeight = 12
        Me.lstPMs.Location = New System.Drawing.Point(4, 51)
        Me.lstPMs.Name = "lstPMs"
        Me.lstPMs.Size = New System.Drawing.Size(120, 496)
        Me.lstPMs.TabIndex = 11
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.lstRoad)
        Me.TabPage5.Controls.Add(Me.Label32)
        Me.TabPage5.Controls.Add(Me.tcRoad)
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(659, 557)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "分布"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'lstRoad
        '
        Me.lstRoad.FormattingEnabled = True
        Me.lstRoad.HorizontalScrollbar = True
        Me.lstRoad.ItemHeight = 12
        Me.lstRoad.Location = New System.Drawing.Point(4, 63)
        Me.lstRoad.Name = "lstRoad"
        Me.lstRoad.Size = New System.Drawing.Size(148, 484)
        Me.lstRoad.TabIndex = 2
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(47, 39)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(53, 12)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "地点选择"
        '
        'tcRoad
        '
        Me.tcRoad.Controls.Add(Me.TabPage6)
        Me.tcRoad.Controls.Add(Me.TabPage7)
        Me.tcRoad.Controls.Add(Me.TabPage8)
        Me.tcRoad.Controls.Add(Me.TabPage9)
        Me.tcRoad.Controls.Add(Me.TabPage10)
        Me.tcRoad.Controls.Add(Me.TabPage11)
        Me.tcRoad.Controls.Add(Me.TabPage12)
        Me.tcRoad.Location = New System.Drawing.Point(158, 3)
        Me.tcRoad.Name = "tcRoad"
        Me.tcRoad.SelectedIndex = 0
        Me.tcRoad.Size = New System.Drawing.Size(493, 547)
        Me.tcRoad.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.txtRoad_Grass_App)
        Me.TabPage6.Controls.Add(Me.Label33)
        Me.TabPage6.Controls.Add(Me.gbScanPM)
        Me.TabPage6.Controls.Add(Me.gbPMSelect)
        Me.TabPage6.Controls.Add(Me.GroupBox7)
        Me.TabPage6.Controls.Add(Me.GroupBox6)
        Me.TabPage6.Controls.Add(Me.GroupBox5)
        Me.TabPage6.Controls.Add(Me.GroupBox4)
        Me.TabPage6.Location = New System.Drawing.Point(4, 21)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(485, 522)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "草地"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'txtRoad_Grass_App
        '
        Me.txtRoad_Grass_App.Location = New System.Drawing.Point(66, 11)
        Me.txtRoad_Grass_App.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtRoad_Grass_App.Name = "txtRoad_Grass_App"
        Me.txtRoad_Grass_App.Size = New System.Drawing.Size(99, 21)
        Me.txtRoad_Grass_App.TabIndex = 7
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(7, 15)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 12)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "遭遇率："
        '
        'gbScanPM
        '
        Me.gbScanPM.Controls.Add(Me.btnRoad_Search)
        Me.gbScanPM.Controls.Add(Me.txtRoad_EName)
        Me.gbScanPM.Controls.Add(Me.txtRoad_JName)
        Me.gbScanPM.Controls.Add(Me.txtRoad_CName)
        Me.gbScanPM.Controls.Add(Me.rbRoad_EName)
        Me.gbScanPM.Controls.Add(Me.rbRoad_JName)
        Me.gbScanPM.Controls.Add(Me.rbRoad_CName)
        Me.gbScanPM.Controls.Add(Me.txtRoad_ID)
        Me.gbScanPM.Controls.Add(Me.rbRoad_ID)
        Me.gbScanPM.Enabled = False
        Me.gbScanPM.Location = New System.Drawing.Point(171, 6)
        Me.gbScanPM.Name = "gbScanPM"
        Me.gbScanPM.Size = New System.Drawing.Size(308, 236)
        Me.gbScanPM.TabIndex = 5
        Me.gbScanPM.TabStop = False
        Me.gbScanPM.Text = "搜索PM"
        '
        'btnRoad_Search
        '
        Me.btnRoad_Search.Location = New System.Drawing.Point(132, 193)
        Me.btnRoad_Search.Name = "btnRoad_Search"
        Me.btnRoad_Search.Size = New System.Drawing.Size(75, 23)
        Me.btnRoad_Search.TabIndex = 8
        Me.btnRoad_Search.Text = "搜索(&S)"
        Me.btnRoad_Search.UseVisualStyleBackColor = True
        '
        'txtRoad_EName
        '
        Me.txtRoad_EName.Enabled = False
        Me.txtRoad_EName.Location = New System.Drawing.Point(83, 155)
        Me.txtRoad_EName.Name = "txtRoad_EName"
        Me.txtRoad_EName.Size = New System.Drawing.Size(219, 21)
        Me.txtRoad_EName.TabIndex = 7
        '
        'txtRoad_JName
        '
        Me.txtRoad_JName.Enabled = False
        Me.txtRoad_JName.Location = New System.Drawing.Point(83, 110)
        Me.txtRoad_JName.Name = "txtRoad_JName"
        Me.txtRoad_JName.Size = New System.Drawing.Size(219, 21)
        Me.txtRoad_JName.TabIndex = 6
        '
        'txtRoad_CName
        '
        Me.txtRoad_CName.Enabled = False
        Me.txtRoad_CName.Location = New System.Drawing.Point(83, 67)
        Me.txtRoad_CName.Name = "txtRoad_CName"
        Me.txtRoad_CName.Size = New System.Drawing.Size(219, 21)
        Me.txtRoad_CName.TabIndex = 5
        '
        'rbRoad_EName
        '
        Me.rbRoad_EName.AutoSize = True
        Me.rbRoad_EName.Location = New System.Drawing.Point(6, 160)
        Me.rbRoad_EName.Name = "rbRoad_EName"
        Me.rbRoad_EName.Size = New System.Drawing.Size(71, 16)
        Me.rbRoad_EName.TabIndex = 4
        Me.rbRoad_EName.Text = "英文名："
        Me.rbRoad_EName.UseVisualStyleBackColor = True
        '
        'rbRoad_JName
        '
        Me.rbRoad_JName.AutoSize = True
        Me.rbRoad_JName.Location = New System.Drawing.Point(6, 115)
        Me.rbRoad_JName.Name = "rbRoad_JName"
        Me.rbRoad_JName.Size = New System.Drawing.Size(71, 16)
        Me.rbRoad_JName.TabIndex = 3
        Me.rbRoad_JName.Text = "日文名："
        Me.rbRoad_JName.UseVisualStyleBackColor = True
        '
        'rbRoad_CName
        '
        Me.rbRoad_CName.AutoSize = True
        Me.rbRoad_CName.Location = New System.Drawing.Point(6, 70)
        Me.rbRoad_CName.Name = "rbRoad_CName"
        Me.rbRoad_CName.Size = New System.Drawing.Size(71, 16)
        Me.rbRoad_CName.TabIndex = 2
        Me.rbRoad_CName.Text = "中文名："
        Me.rbRoad_CName.UseVisualStyleBackColor = True
        '
        'txtRoad_ID
        '
        Me.txtRoad_ID.Location = New System.Drawing.Point(83, 23)
        Me.txtRoad_ID.Name = "txtRoad_ID"
        Me.txtRoad_ID.Size = New System.Drawing.Size(219, 21)
        Me.txtRoad_ID.TabIndex = 1
        '
        'rbRoad_ID
        '
        Me.rbRoad_ID.AutoSize = True
        Me.rbRoad_ID.Checked = True
        Me.rbRoad_ID.Location = New System.Drawing.Point(6, 25)
        Me.rbRoad_ID.Name = "rbRoad_ID"
        Me.rbRoad_ID.Size = New System.Drawing.Size(59, 16)
        Me.rbRoad_ID.TabIndex = 0
        Me.rbRoad_ID.TabStop = True
        Me.rbRoad_ID.Text = "编号："
        Me.rbRoad_ID.UseVisualStyleBackColor = True
        '
        'gbPMSelect
        '
        Me.gbPMSelect.Controls.Add(Me.btnRoad_Clear)
        Me.gbPMSelect.Controls.Add(Me.btnRoad_Cancel)
        Me.gbPMSelect.Controls.Add(Me.btnRoad_Select)
        Me.gbPMSelect.Controls.Add(Me.pbRoad_PMPic)
        Me.gbPMSelect.Controls.Add(Me.lstRoad_PMs)
        Me.gbPMSelect.Enabled = False
        Me.gbPMSelect.Location = New System.Drawing.Point(171, 248)
        Me.gbPMSelect.Name = "gbPMSelect"
        Me.gbPMSelect.Size = New System.Drawing.Size(308, 268)
        Me.gbPMSelect.TabIndex = 4
        Me.gbPMSelect.TabStop = False
        Me.gbPMSelect.Text = "PM选择"
        '
        'btnRoad_Clear
        '
        Me.btnRoad_Clear.Location = New System.Drawing.Point(192, 234)
        Me.btnRoad_Clear.Name = "btnRoad_Clear"
        Me.btnRoad_Clear.Size = New System.Drawing.Size(75, 23)
        Me.btnRoad_Clear.TabIndex = 4
        Me.btnRoad_Clear.Text = "清除(&L)"
        Me.btnRoad_Clear.UseVisualStyleBackColor = True
        '
        'btnRoad_Cancel
        '
        Me.btnRoad_Cancel.Location = New System.Drawing.Point(192, 155)
        Me.btnRoad_Cancel.Name = "btnRoad_Cancel"
        Me.btnRoad_Cancel.Size = New System.Drawing.Size(75, 23)
        Me.btnRoad_Cancel.TabIndex = 3
        Me.btnRoad_Cancel.Text = "取消(&C)"
        Me.btnRoad_Cancel.UseVisualStyleBackColor = True
        '
        'btnRoad_Select
        '
        Me.btnRoad_Select.Location = New System.Drawing.Point(192, 126)
        Me.btnRoad_Select.Name = "btnRoad_Select"
        Me.btnRoad_Select.Size = New System.Drawing.Size(75, 23)
        Me.btnRoad_Select.TabIndex = 2
        Me.btnRoad_Select.Text = "选择(&S)"
        Me.btnRoad_Select.UseVisualStyleBackColor = True
        '
        'pbRoad_PMPic
        '
        Me.pbRoad_PMPic.Location = New System.Drawing.Point(179, 20)
        Me.pbRoad_PMPic.Name = "pbRoad_PMPic"
        Me.pbRoad_PMPic.Size = New System.Drawing.Size(100, 100)
        Me.pbRoad_PMPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_PMPic.TabIndex = 1
        Me.pbRoad_PMPic.TabStop = False
        '
        'lstRoad_PMs
        '
        Me.lstRoad_PMs.FormattingEnabled = True
        Me.lstRoad_PMs.HorizontalScrollbar = True
        Me.lstRoad_PMs.ItemHeight = 12
        Me.lstRoad_PMs.Location = New System.Drawing.Point(6, 20)
        Me.lstRoad_PMs.Name = "lstRoad_PMs"
        Me.lstRoad_PMs.Size = New System.Drawing.Size(142, 244)
        Me.lstRoad_PMs.TabIndex = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.pbRoadNone_ID3)
        Me.GroupBox7.Controls.Add(Me.txtRoadNone_Level3)
        Me.GroupBox7.Controls.Add(Me.pbRoadNone_ID2)
        Me.GroupBox7.Controls.Add(Me.txtRoadNone_Level2)
        Me.GroupBox7.Controls.Add(Me.pbRoadNone_ID1)
        Me.GroupBox7.Controls.Add(Me.txtRoadNone_Level1)
        Me.GroupBox7.Location = New System.Drawing.Point(9, 416)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(156, 99)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "很低出现率"
        '
        'pbRoadNone_ID3
        '
        Me.pbRoadNone_ID3.Location = New System.Drawing.Point(100, 47)
        Me.pbRoadNone_ID3.Name = "pbRoadNone_ID3"
        Me.pbRoadNone_ID3.Size = New System.Drawing.Size(41, 41)
        Me.pbRoadNone_ID3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoadNone_ID3.TabIndex = 5
        Me.pbRoadNone_ID3.TabStop = False
        Me.pbRoadNone_ID3.Tag = "Grass12"
        '
        'txtRoadNone_Level3
        '
        Me.txtRoadNone_Level3.Location = New System.Drawing.Point(100, 20)
        Me.txtRoadNone_Level3.Name = "txtRoadNone_Level3"
        Me.txtRoadNone_Level3.Size = New System.Drawing.Size(41, 21)
        Me.txtRoadNone_Level3.TabIndex = 4
        '
        'pbRoadNone_ID2
        '
        Me.pbRoadNone_ID2.Location = New System.Drawing.Point(53, 47)
        Me.pbRoadNone_ID2.Name = "pbRoadNone_ID2"
        Me.pbRoadNone_ID2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoadNone_ID2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoadNone_ID2.TabIndex = 3
        Me.pbRoadNone_ID2.TabStop = False
        Me.pbRoadNone_ID2.Tag = "Grass11"
        '
        'txtRoadNone_Level2
        '
        Me.txtRoadNone_Level2.Location = New System.Drawing.Point(53, 20)
        Me.txtRoadNone_Level2.Name = "txtRoadNone_Level2"
        Me.txtRoadNone_Level2.Size = New System.Drawing.Size(41, 21)
        Me.txtRoadNone_Level2.TabIndex = 2
        '
        'pbRoadNone_ID1
        '
        Me.pbRoadNone_ID1.Location = New System.Drawing.Point(6, 47)
        Me.pbRoadNone_ID1.Name = "pbRoadNone_ID1"
        Me.pbRoadNone_ID1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoadNone_ID1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoadNone_ID1.TabIndex = 1
        Me.pbRoadNone_ID1.TabStop = False
        Me.pbRoadNone_ID1.Tag = "Grass10"
        '
        'txtRoadNone_Level1
        '
        Me.txtRoadNone_Level1.Location = New System.Drawing.Point(6, 20)
        Me.txtRoadNone_Level1.Name = "txtRoadNone_Level1"
        Me.txtRoadNone_Level1.Size = New System.Drawing.Size(41, 21)
        Me.txtRoadNone_Level1.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.pbRoadLess_ID3)
        Me.GroupBox6.Controls.Add(Me.txtRoadLess_Level3)
        Me.GroupBox6.Controls.Add(Me.pbRoadLess_ID2)
        Me.GroupBox6.Controls.Add(Me.txtRoadLess_Level2)
        Me.GroupBox6.Controls.Add(Me.pbRoadLess_ID1)
        Me.GroupBox6.Controls.Add(Me.txtRoadLess_Level1)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 290)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(156, 99)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "较低出现率"
        '
        'pbRoadLess_ID3
        '
        Me.pbRoadLess_ID3.Location = New System.Drawing.Point(100, 47)
        Me.pbRoadLess_ID3.Name = "pbRoadLess_ID3"
        Me.pbRoadLess_ID3.Size = New System.Drawing.Size(41, 41)
        Me.pbRoadLess_ID3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoadLess_ID3.TabIndex = 5
        Me.pbRoadLess_ID3.TabStop = False
        Me.pbRoadLess_ID3.Tag = "Grass9"
        '
        'txtRoadLess_Level3
        '
        Me.txtRoadLess_Level3.Location = New System.Drawing.Point(100, 20)
        Me.txtRoadLess_Level3.Name = "txtRoadLess_Level3"
        Me.txtRoadLess_Level3.Size = New System.Drawing.Size(41, 21)
        Me.txtRoadLess_Level3.TabIndex = 4
        '
        'pbRoadLess_ID2
        '
        Me.pbRoadLess_ID2.Location = New System.Drawing.Point(53, 47)
        Me.pbRoadLess_ID2.Name = "pbRoadLess_ID2"
        Me.pbRoadLess_ID2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoadLess_ID2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoadLess_ID2.TabIndex = 3
        Me.pbRoadLess_ID2.TabStop = False
        Me.pbRoadLess_ID2.Tag = "Grass8"
        '
        'txtRoadLess_Level2
        '
        Me.txtRoadLess_Level2.Location = New System.Drawing.Point(53, 20)
        Me.txtRoadLess_Level2.Name = "txtRoadLess_Level2"
        Me.txtRoadLess_Level2.Size = New System.Drawing.Size(41, 21)
        Me.txtRoadLess_Level2.TabIndex = 2
        '
        'pbRoadLess_ID1
        '
        Me.pbRoadLess_ID1.Location = New System.Drawing.Point(6, 47)
        Me.pbRoadLess_ID1.Name = "pbRoadLess_ID1"
        Me.pbRoadLess_ID1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoadLess_ID1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoadLess_ID1.TabIndex = 1
        Me.pbRoadLess_ID1.TabStop = False
        Me.pbRoadLess_ID1.Tag = "Grass7"
        '
        'txtRoadLess_Level1
        '
        Me.txtRoadLess_Level1.Location = New System.Drawing.Point(6, 20)
        Me.txtRoadLess_Level1.Name = "txtRoadLess_Level1"
        Me.txtRoadLess_Level1.Size = New System.Drawing.Size(41, 21)
        Me.txtRoadLess_Level1.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.pbRoadNormal_ID3)
        Me.GroupBox5.Controls.Add(Me.txtRoadNormal_Level3)
        Me.GroupBox5.Controls.Add(Me.pbRoadNormal_ID2)
        Me.GroupBox5.Controls.Add(Me.txtRoadNormal_Level2)
        Me.GroupBox5.Controls.Add(Me.pbRoadNormal_ID1)
        Me.GroupBox5.Controls.Add(Me.txtRoadNormal_Level1)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 164)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(156, 99)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "普通出现率"
        '
        'pbRoadNormal_ID3
        '
        Me.pbRoadNormal_ID3.Location = New System.Drawing.Point(100, 47)
        Me.pbRoadNormal_ID3.Name = "pbRoadNormal_ID3"
        Me.pbRoadNormal_ID3.Size = New System.Drawing.Size(41, 41)
        Me.pbRoadNormal_ID3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoadNormal_ID3.TabIndex = 5
        Me.pbRoadNormal_ID3.TabStop = False
        Me.pbRoadNormal_ID3.Tag = "Grass6"
        '
        'txtRoadNormal_Level3
        '
        Me.txtRoadNormal_Level3.Location = New System.Drawing.Point(100, 20)
        Me.txtRoadNormal_Level3.Name = "txtRoadNormal_Level3"
        Me.txtRoadNormal_Level3.Size = New System.Drawing.Size(41, 21)
        Me.txtRoadNormal_Level3.TabIndex = 4
        '
        'pbRoadNormal_ID2
        '
        Me.pbRoadNormal_ID2.Location = New System.Drawing.Point(53, 47)
        Me.pbRoadNormal_ID2.Name = "pbRoadNormal_ID2"
        Me.pbRoadNormal_ID2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoadNormal_ID2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoadNormal_ID2.TabIndex = 3
        Me.pbRoadNormal_ID2.TabStop = False
        Me.pbRoadNormal_ID2.Tag = "Grass5"
        '
        'txtRoadNormal_Level2
        '
        Me.txtRoadNormal_Level2.Location = New System.Drawing.Point(53, 20)
        Me.txtRoadNormal_Level2.Name = "txtRoadNormal_Level2"
        Me.txtRoadNormal_Level2.Size = New System.Drawing.Size(41, 21)
        Me.txtRoadNormal_Level2.TabIndex = 2
        '
        'pbRoadNormal_ID1
        '
        Me.pbRoadNormal_ID1.Location = New System.Drawing.Point(6, 47)
        Me.pbRoadNormal_ID1.Name = "pbRoadNormal_ID1"
        Me.pbRoadNormal_ID1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoadNormal_ID1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoadNormal_ID1.TabIndex = 1
        Me.pbRoadNormal_ID1.TabStop = False
        Me.pbRoadNormal_ID1.Tag = "Grass4"
        '
        'txtRoadNormal_Level1
        '
        Me.txtRoadNormal_Level1.Location = New System.Drawing.Point(6, 20)
        Me.txtRoadNormal_Level1.Name = "txtRoadNormal_Level1"
        Me.txtRoadNormal_Level1.Size = New System.Drawing.Size(41, 21)
        Me.txtRoadNormal_Level1.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.pbRoadHigh_ID3)
        Me.GroupBox4.Controls.Add(Me.txtRoadHigh_Level3)
        Me.GroupBox4.Controls.Add(Me.pbRoadHigh_ID2)
        Me.GroupBox4.Controls.Add(Me.txtRoadHigh_Level2)
        Me.GroupBox4.Controls.Add(Me.pbRoadHigh_ID1)
        Me.GroupBox4.Controls.Add(Me.txtRoadHigh_Level1)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 38)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(156, 99)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "较高出现率"
        '
        'pbRoadHigh_ID3
        '
        Me.pbRoadHigh_ID3.Location = New System.Drawing.Point(100, 47)
        Me.pbRoadHigh_ID3.Name = "pbRoadHigh_ID3"
        Me.pbRoadHigh_ID3.Size = New System.Drawing.Size(41, 41)
        Me.pbRoadHigh_ID3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoadHigh_ID3.TabIndex = 5
        Me.pbRoadHigh_ID3.TabStop = False
        Me.pbRoadHigh_ID3.Tag = "Grass3"
        '
        'txtRoadHigh_Level3
        '
        Me.txtRoadHigh_Level3.Location = New System.Drawing.Point(100, 20)
        Me.txtRoadHigh_Level3.Name = "txtRoadHigh_Level3"
        Me.txtRoadHigh_Level3.Size = New System.Drawing.Size(41, 21)
        Me.txtRoadHigh_Level3.TabIndex = 4
        '
        'pbRoadHigh_ID2
        '
        Me.pbRoadHigh_ID2.Location = New System.Drawing.Point(53, 47)
        Me.pbRoadHigh_ID2.Name = "pbRoadHigh_ID2"
        Me.pbRoadHigh_ID2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoadHigh_ID2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoadHigh_ID2.TabIndex = 3
        Me.pbRoadHigh_ID2.TabStop = False
        Me.pbRoadHigh_ID2.Tag = "Grass2"
        '
        'txtRoadHigh_Level2
        '
        Me.txtRoadHigh_Level2.Location = New System.Drawing.Point(53, 20)
        Me.txtRoadHigh_Level2.Name = "txtRoadHigh_Level2"
        Me.txtRoadHigh_Level2.Size = New System.Drawing.Size(41, 21)
        Me.txtRoadHigh_Level2.TabIndex = 2
        '
        'pbRoadHigh_ID1
        '
        Me.pbRoadHigh_ID1.Location = New System.Drawing.Point(6, 47)
        Me.pbRoadHigh_ID1.Name = "pbRoadHigh_ID1"
        Me.pbRoadHigh_ID1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoadHigh_ID1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoadHigh_ID1.TabIndex = 1
        Me.pbRoadHigh_ID1.TabStop = False
        Me.pbRoadHigh_ID1.Tag = "Grass1"
        '
        'txtRoadHigh_Level1
        '
        Me.txtRoadHigh_Level1.Location = New System.Drawing.Point(6, 20)
        Me.txtRoadHigh_Level1.Name = "txtRoadHigh_Level1"
        Me.txtRoadHigh_Level1.Size = New System.Drawing.Size(41, 21)
        Me.txtRoadHigh_Level1.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox12)
        Me.TabPage7.Controls.Add(Me.GroupBox11)
        Me.TabPage7.Controls.Add(Me.GroupBox10)
        Me.TabPage7.Controls.Add(Me.GroupBox9)
        Me.TabPage7.Controls.Add(Me.GroupBox8)
        Me.TabPage7.Location = New System.Drawing.Point(4, 21)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(485, 522)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "特殊资料1"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.pbRoad_PokeR2)
        Me.GroupBox12.Controls.Add(Me.pbRoad_PokeR1)
        Me.GroupBox12.Location = New System.Drawing.Point(9, 442)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(156, 73)
        Me.GroupBox12.TabIndex = 5
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "ポケトレ（レア）"
        '
        'pbRoad_PokeR2
        '
        Me.pbRoad_PokeR2.Location = New System.Drawing.Point(109, 20)
        Me.pbRoad_PokeR2.Name = "pbRoad_PokeR2"
        Me.pbRoad_PokeR2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_PokeR2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_PokeR2.TabIndex = 3
        Me.pbRoad_PokeR2.TabStop = False
        Me.pbRoad_PokeR2.Tag = "BackupA10"
        '
        'pbRoad_PokeR1
        '
        Me.pbRoad_PokeR1.Location = New System.Drawing.Point(6, 20)
        Me.pbRoad_PokeR1.Name = "pbRoad_PokeR1"
        Me.pbRoad_PokeR1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_PokeR1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_PokeR1.TabIndex = 1
        Me.pbRoad_PokeR1.TabStop = False
        Me.pbRoad_PokeR1.Tag = "BackupA9"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.pbRoad_Poke2)
        Me.GroupBox11.Controls.Add(Me.pbRoad_Poke1)
        Me.GroupBox11.Location = New System.Drawing.Point(9, 333)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(156, 73)
        Me.GroupBox11.TabIndex = 4
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "ポケトレ"
        '
        'pbRoad_Poke2
        '
        Me.pbRoad_Poke2.Location = New System.Drawing.Point(109, 20)
        Me.pbRoad_Poke2.Name = "pbRoad_Poke2"
        Me.pbRoad_Poke2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Poke2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Poke2.TabIndex = 3
        Me.pbRoad_Poke2.TabStop = False
        Me.pbRoad_Poke2.Tag = "BackupA8"
        '
        'pbRoad_Poke1
        '
        Me.pbRoad_Poke1.Location = New System.Drawing.Point(6, 20)
        Me.pbRoad_Poke1.Name = "pbRoad_Poke1"
        Me.pbRoad_Poke1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Poke1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Poke1.TabIndex = 1
        Me.pbRoad_Poke1.TabStop = False
        Me.pbRoad_Poke1.Tag = "BackupA7"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.pbRoad_Night2)
        Me.GroupBox10.Controls.Add(Me.pbRoad_Night1)
        Me.GroupBox10.Location = New System.Drawing.Point(9, 224)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(156, 73)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "仅夜晚出现"
        '
        'pbRoad_Night2
        '
        Me.pbRoad_Night2.Location = New System.Drawing.Point(109, 20)
        Me.pbRoad_Night2.Name = "pbRoad_Night2"
        Me.pbRoad_Night2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Night2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Night2.TabIndex = 3
        Me.pbRoad_Night2.TabStop = False
        Me.pbRoad_Night2.Tag = "BackupA6"
        '
        'pbRoad_Night1
        '
        Me.pbRoad_Night1.Location = New System.Drawing.Point(6, 20)
        Me.pbRoad_Night1.Name = "pbRoad_Night1"
        Me.pbRoad_Night1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Night1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Night1.TabIndex = 1
        Me.pbRoad_Night1.TabStop = False
        Me.pbRoad_Night1.Tag = "BackupA5"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.pbRoad_Morning2)
        Me.GroupBox9.Controls.Add(Me.pbRoad_Morning1)
        Me.GroupBox9.Location = New System.Drawing.Point(9, 115)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(156, 73)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "仅早晨出现"
        '
        'pbRoad_Morning2
        '
        Me.pbRoad_Morning2.Location = New System.Drawing.Point(109, 20)
        Me.pbRoad_Morning2.Name = "pbRoad_Morning2"
        Me.pbRoad_Morning2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Morning2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Morning2.TabIndex = 3
        Me.pbRoad_Morning2.TabStop = False
        Me.pbRoad_Morning2.Tag = "BackupA4"
        '
        'pbRoad_Morning1
        '
        Me.pbRoad_Morning1.Location = New System.Drawing.Point(6, 20)
        Me.pbRoad_Morning1.Name = "pbRoad_Morning1"
        Me.pbRoad_Morning1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Morning1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Morning1.TabIndex = 1
        Me.pbRoad_Morning1.TabStop = False
        Me.pbRoad_Morning1.Tag = "BackupA3"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.pbRoad_Many2)
        Me.GroupBox8.Controls.Add(Me.pbRoad_Many1)
        Me.GroupBox8.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(156, 73)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "大量发生事件"
        '
        'pbRoad_Many2
        '
        Me.pbRoad_Many2.Location = New System.Drawing.Point(109, 20)
        Me.pbRoad_Many2.Name = "pbRoad_Many2"
        Me.pbRoad_Many2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Many2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Many2.TabIndex = 3
        Me.pbRoad_Many2.TabStop = False
        Me.pbRoad_Many2.Tag = "BackupA2"
        '
        'pbRoad_Many1
        '
        Me.pbRoad_Many1.Location = New System.Drawing.Point(6, 20)
        Me.pbRoad_Many1.Name = "pbRoad_Many1"
        Me.pbRoad_Many1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Many1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Many1.TabIndex = 1
        Me.pbRoad_Many1.TabStop = False
        Me.pbRoad_Many1.Tag = "BackupA1"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox17)
        Me.TabPage8.Controls.Add(Me.GroupBox16)
        Me.TabPage8.Controls.Add(Me.GroupBox15)
        Me.TabPage8.Controls.Add(Me.GroupBox14)
        Me.TabPage8.Controls.Add(Me.GroupBox13)
        Me.TabPage8.Location = New System.Drawing.Point(4, 21)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(485, 522)
        Me.TabPage8.TabIndex = 2
        Me.TabPage8.Text = "特殊资料2"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.pbRoad_LG2)
        Me.GroupBox17.Controls.Add(Me.pbRoad_LG1)
        Me.GroupBox17.Location = New System.Drawing.Point(9, 442)
        Me.GroupBox17.Name = "GroupBox17"
    End Sub
End Class
