Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'cmbSkill_Contex_Affect
        '
        Me.cmbSkill_Contex_Affect.Name = "cmbSkill_Contex_Affect"
        Me.cmbSkill_Contex_Affect.Size = New System.Drawing.Size(431, 20)
        Me.cmbSkill_Contex_Affect.TabIndex = 1
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(18, 21)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(41, 12)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "效果："
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.GroupBox25)
        Me.GroupBox23.Controls.Add(Me.cmbSkill_Target)
        Me.GroupBox23.Controls.Add(Me.Label62)
        Me.GroupBox23.Controls.Add(Me.cmbSkill_Affect)
        Me.GroupBox23.Controls.Add(Me.Label59)
        Me.GroupBox23.Controls.Add(Me.txtSkill_First)
        Me.GroupBox23.Controls.Add(Me.Label61)
        Me.GroupBox23.Location = New System.Drawing.Point(6, 224)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(509, 205)
        Me.GroupBox23.TabIndex = 2
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "高级效果"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.chkSkill_Flag8)
        Me.GroupBox25.Controls.Add(Me.chkSkill_Flag7)
        Me.GroupBox25.Controls.Add(Me.chkSkill_Flag6)
        Me.GroupBox25.Controls.Add(Me.chkSkill_Flag5)
        Me.GroupBox25.Controls.Add(Me.chkSkill_Flag4)
        Me.GroupBox25.Controls.Add(Me.chkSkill_Flag3)
        Me.GroupBox25.Controls.Add(Me.chkSkill_Flag2)
        Me.GroupBox25.Controls.Add(Me.chkSkill_Flag1)
        Me.GroupBox25.Location = New System.Drawing.Point(8, 114)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(488, 85)
        Me.GroupBox25.TabIndex = 10
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Flag"
        '
        'chkSkill_Flag8
        '
        Me.chkSkill_Flag8.AutoSize = True
        Me.chkSkill_Flag8.Location = New System.Drawing.Point(408, 54)
        Me.chkSkill_Flag8.Name = "chkSkill_Flag8"
        Me.chkSkill_Flag8.Size = New System.Drawing.Size(48, 16)
        Me.chkSkill_Flag8.TabIndex = 7
        Me.chkSkill_Flag8.Text = "未知"
        Me.chkSkill_Flag8.UseVisualStyleBackColor = True
        Me.chkSkill_Flag8.Visible = False
        '
        'chkSkill_Flag7
        '
        Me.chkSkill_Flag7.AutoSize = True
        Me.chkSkill_Flag7.Location = New System.Drawing.Point(274, 54)
        Me.chkSkill_Flag7.Name = "chkSkill_Flag7"
        Me.chkSkill_Flag7.Size = New System.Drawing.Size(48, 16)
        Me.chkSkill_Flag7.TabIndex = 6
        Me.chkSkill_Flag7.Text = "未知"
        Me.chkSkill_Flag7.UseVisualStyleBackColor = True
        Me.chkSkill_Flag7.Visible = False
        '
        'chkSkill_Flag6
        '
        Me.chkSkill_Flag6.AutoSize = True
        Me.chkSkill_Flag6.Location = New System.Drawing.Point(140, 54)
        Me.chkSkill_Flag6.Name = "chkSkill_Flag6"
        Me.chkSkill_Flag6.Size = New System.Drawing.Size(72, 16)
        Me.chkSkill_Flag6.TabIndex = 5
        Me.chkSkill_Flag6.Text = "王者之证"
        Me.chkSkill_Flag6.UseVisualStyleBackColor = True
        '
        'chkSkill_Flag5
        '
        Me.chkSkill_Flag5.AutoSize = True
        Me.chkSkill_Flag5.Location = New System.Drawing.Point(6, 54)
        Me.chkSkill_Flag5.Name = "chkSkill_Flag5"
        Me.chkSkill_Flag5.Size = New System.Drawing.Size(84, 16)
        Me.chkSkill_Flag5.TabIndex = 4
        Me.chkSkill_Flag5.Text = "作用于对方"
        Me.chkSkill_Flag5.UseVisualStyleBackColor = True
        '
        'chkSkill_Flag4
        '
        Me.chkSkill_Flag4.AutoSize = True
        Me.chkSkill_Flag4.Location = New System.Drawing.Point(408, 20)
        Me.chkSkill_Flag4.Name = "chkSkill_Flag4"
        Me.chkSkill_Flag4.Size = New System.Drawing.Size(60, 16)
        Me.chkSkill_Flag4.TabIndex = 3
        Me.chkSkill_Flag4.Text = "可抢夺"
        Me.chkSkill_Flag4.UseVisualStyleBackColor = True
        '
        'chkSkill_Flag3
        '
        Me.chkSkill_Flag3.AutoSize = True
        Me.chkSkill_Flag3.Location = New System.Drawing.Point(274, 20)
        Me.chkSkill_Flag3.Name = "chkSkill_Flag3"
        Me.chkSkill_Flag3.Size = New System.Drawing.Size(72, 16)
        Me.chkSkill_Flag3.TabIndex = 2
        Me.chkSkill_Flag3.Text = "替身失败"
        Me.chkSkill_Flag3.UseVisualStyleBackColor = True
        '
        'chkSkill_Flag2
        '
        Me.chkSkill_Flag2.AutoSize = True
        Me.chkSkill_Flag2.Location = New System.Drawing.Point(140, 20)
        Me.chkSkill_Flag2.Name = "chkSkill_Flag2"
        Me.chkSkill_Flag2.Size = New System.Drawing.Size(72, 16)
        Me.chkSkill_Flag2.TabIndex = 1
        Me.chkSkill_Flag2.Text = "保护失败"
        Me.chkSkill_Flag2.UseVisualStyleBackColor = True
        '
        'chkSkill_Flag1
        '
        Me.chkSkill_Flag1.AutoSize = True
        Me.chkSkill_Flag1.Location = New System.Drawing.Point(6, 20)
        Me.chkSkill_Flag1.Name = "chkSkill_Flag1"
        Me.chkSkill_Flag1.Size = New System.Drawing.Size(72, 16)
        Me.chkSkill_Flag1.TabIndex = 0
        Me.chkSkill_Flag1.Text = "近身攻击"
        Me.chkSkill_Flag1.UseVisualStyleBackColor = True
        '
        'cmbSkill_Target
        '
        Me.cmbSkill_Target.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkill_Target.FormattingEnabled = True
        Me.cmbSkill_Target.Location = New System.Drawing.Point(65, 53)
        Me.cmbSkill_Target.Name = "cmbSkill_Target"
        Me.cmbSkill_Target.Size = New System.Drawing.Size(431, 20)
        Me.cmbSkill_Target.TabIndex = 9
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(18, 56)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(41, 12)
        Me.Label62.TabIndex = 8
        Me.Label62.Text = "对象："
        '
        'cmbSkill_Affect
        '
        Me.cmbSkill_Affect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkill_Affect.FormattingEnabled = True
        Me.cmbSkill_Affect.Location = New System.Drawing.Point(65, 88)
        Me.cmbSkill_Affect.Name = "cmbSkill_Affect"
        Me.cmbSkill_Affect.Size = New System.Drawing.Size(431, 20)
        Me.cmbSkill_Affect.TabIndex = 7
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(18, 88)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(41, 12)
        Me.Label59.TabIndex = 4
        Me.Label59.Text = "效果："
        '
        'txtSkill_First
        '
        Me.txtSkill_First.Location = New System.Drawing.Point(65, 19)
        Me.txtSkill_First.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.txtSkill_First.Minimum = New Decimal(New Integer() {128, 0, 0, -2147483648})
        Me.txtSkill_First.Name = "txtSkill_First"
        Me.txtSkill_First.Size = New System.Drawing.Size(431, 21)
        Me.txtSkill_First.TabIndex = 1
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(6, 21)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(53, 12)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "优先度："
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.txtSkill_HitPer)
        Me.GroupBox22.Controls.Add(Me.Label56)
        Me.GroupBox22.Controls.Add(Me.txtSkill_PP)
        Me.GroupBox22.Controls.Add(Me.Label57)
        Me.GroupBox22.Controls.Add(Me.txtSkill_Hit)
        Me.GroupBox22.Controls.Add(Me.Label54)
        Me.GroupBox22.Controls.Add(Me.txtSkill_Power)
        Me.GroupBox22.Controls.Add(Me.Label55)
        Me.GroupBox22.Location = New System.Drawing.Point(6, 122)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(509, 96)
        Me.GroupBox22.TabIndex = 1
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "数据"
        '
        'txtSkill_HitPer
        '
        Me.txtSkill_HitPer.Location = New System.Drawing.Point(318, 60)
        Me.txtSkill_HitPer.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtSkill_HitPer.Name = "txtSkill_HitPer"
        Me.txtSkill_HitPer.Size = New System.Drawing.Size(178, 21)
        Me.txtSkill_HitPer.TabIndex = 7
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(247, 65)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(65, 12)
        Me.Label56.TabIndex = 6
        Me.Label56.Text = "效果确率："
        '
        'txtSkill_PP
        '
        Me.txtSkill_PP.Location = New System.Drawing.Point(53, 60)
        Me.txtSkill_PP.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtSkill_PP.Name = "txtSkill_PP"
        Me.txtSkill_PP.Size = New System.Drawing.Size(178, 21)
        Me.txtSkill_PP.TabIndex = 5
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(18, 65)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(29, 12)
        Me.Label57.TabIndex = 4
        Me.Label57.Text = "PP："
        '
        'txtSkill_Hit
        '
        Me.txtSkill_Hit.Location = New System.Drawing.Point(318, 16)
        Me.txtSkill_Hit.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtSkill_Hit.Name = "txtSkill_Hit"
        Me.txtSkill_Hit.Size = New System.Drawing.Size(178, 21)
        Me.txtSkill_Hit.TabIndex = 3
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(271, 21)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(41, 12)
        Me.Label54.TabIndex = 2
        Me.Label54.Text = "命中："
        '
        'txtSkill_Power
        '
        Me.txtSkill_Power.Location = New System.Drawing.Point(53, 16)
        Me.txtSkill_Power.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtSkill_Power.Name = "txtSkill_Power"
        Me.txtSkill_Power.Size = New System.Drawing.Size(178, 21)
        Me.txtSkill_Power.TabIndex = 1
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 21)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(41, 12)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "威力："
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.cmbSkill_Attribute)
        Me.GroupBox21.Controls.Add(Me.Label53)
        Me.GroupBox21.Controls.Add(Me.cmbSkill_AffectType)
        Me.GroupBox21.Controls.Add(Me.Label52)
        Me.GroupBox21.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(509, 96)
        Me.GroupBox21.TabIndex = 0
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "分类"
        '
        'cmbSkill_Attribute
        '
        Me.cmbSkill_Attribute.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkill_Attribute.FormattingEnabled = True
        Me.cmbSkill_Attribute.Location = New System.Drawing.Point(77, 62)
        Me.cmbSkill_Attribute.Name = "cmbSkill_Attribute"
        Me.cmbSkill_Attribute.Size = New System.Drawing.Size(426, 20)
        Me.cmbSkill_Attribute.TabIndex = 3
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 67)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(65, 12)
        Me.Label53.TabIndex = 2
        Me.Label53.Text = "属性分类："
        '
        'cmbSkill_AffectType
        '
        Me.cmbSkill_AffectType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkill_AffectType.FormattingEnabled = True
        Me.cmbSkill_AffectType.Location = New System.Drawing.Point(77, 16)
        Me.cmbSkill_AffectType.Name = "cmbSkill_AffectType"
        Me.cmbSkill_AffectType.Size = New System.Drawing.Size(426, 20)
        Me.cmbSkill_AffectType.TabIndex = 1
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(6, 21)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(65, 12)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "效果分类："
        '
        'lstSkills
        '
        Me.lstSkills.FormattingEnabled = True
        Me.lstSkills.ItemHeight = 12
        Me.lstSkills.Location = New System.Drawing.Point(4, 95)
        Me.lstSkills.Name = "lstSkills"
        Me.lstSkills.Size = New System.Drawing.Size(120, 448)
        Me.lstSkills.TabIndex = 46
        '
        'cmbSkill_Name
        '
        Me.cmbSkill_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkill_Name.FormattingEnabled = True
        Me.cmbSkill_Name.Location = New System.Drawing.Point(4, 69)
        Me.cmbSkill_Name.Name = "cmbSkill_Name"
        Me.cmbSkill_Name.Size = New System.Drawing.Size(120, 20)
        Me.cmbSkill_Name.TabIndex = 45
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(21, 50)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(77, 12)
        Me.Label51.TabIndex = 44
        Me.Label51.Text = "名称显示方式"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.cmbItem_Name)
        Me.TabPage4.Controls.Add(Me.Label83)
        Me.TabPage4.Controls.Add(Me.GroupBox26)
        Me.TabPage4.Controls.Add(Me.lstItems)
        Me.TabPage4.Controls.Add(Me.Label58)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(659, 557)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "道具属性"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'cmbItem_Name
        '
        Me.cmbItem_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbItem_Name.FormattingEnabled = True
        Me.cmbItem_Name.Location = New System.Drawing.Point(5, 22)
        Me.cmbItem_Name.Name = "cmbItem_Name"
        Me.cmbItem_Name.Size = New System.Drawing.Size(147, 20)
        Me.cmbItem_Name.TabIndex = 42
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(7, 6)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(77, 12)
        Me.Label83.TabIndex = 43
        Me.Label83.Text = "名称显示方式"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.txtItem_Affect)
        Me.GroupBox26.Controls.Add(Me.Label65)
        Me.GroupBox26.Controls.Add(Me.txtItem_Price)
        Me.GroupBox26.Controls.Add(Me.Label64)
        Me.GroupBox26.Location = New System.Drawing.Point(158, 15)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(493, 532)
        Me.GroupBox26.TabIndex = 5
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "道具修改"
        '
        'txtItem_Affect
        '
        Me.txtItem_Affect.Location = New System.Drawing.Point(55, 57)
        Me.txtItem_Affect.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.txtItem_Affect.Name = "txtItem_Affect"
        Me.txtItem_Affect.Size = New System.Drawing.Size(432, 21)
        Me.txtItem_Affect.TabIndex = 3
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(8, 61)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(41, 12)
        Me.Label65.TabIndex = 2
        Me.Label65.Text = "效果："
        '
        'txtItem_Price
        '
        Me.txtItem_Price.Location = New System.Drawing.Point(55, 20)
        Me.txtItem_Price.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.txtItem_Price.Name = "txtItem_Price"
        Me.txtItem_Price.Size = New System.Drawing.Size(432, 21)
        Me.txtItem_Price.TabIndex = 1
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(8, 24)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(41, 12)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "价格："
        '
        'lstItems
        '
        Me.lstItems.FormattingEnabled = True
        Me.lstItems.HorizontalScrollbar = True
        Me.lstItems.ItemHeight = 12
        Me.lstItems.Location = New System.Drawing.Point(4, 63)
        Me.lstItems.Name = "lstItems"
        Me.lstItems.Size = New System.Drawing.Size(148, 484)
        Me.lstItems.TabIndex = 4
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(47, 45)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(53, 12)
        Me.Label58.TabIndex = 3
        Me.Label58.Text = "道具选择"
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.GroupBox28)
        Me.TabPage13.Controls.Add(Me.GroupBox27)
        Me.TabPage13.Controls.Add(Me.lstFriut)
        Me.TabPage13.Controls.Add(Me.Label66)
        Me.TabPage13.Location = New System.Drawing.Point(4, 21)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(659, 557)
        Me.TabPage13.TabIndex = 5
        Me.TabPage13.Text = "树果属性"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.txtFriut_Acid)
        Me.GroupBox28.Controls.Add(Me.Label79)
        Me.GroupBox28.Controls.Add(Me.txtFriut_Velvet)
        Me.GroupBox28.Controls.Add(Me.Label78)
        Me.GroupBox28.Controls.Add(Me.txtFriut_Bitter)
        Me.GroupBox28.Controls.Add(Me.Label77)
        Me.GroupBox28.Controls.Add(Me.txtFriut_Sweet)
        Me.GroupBox28.Controls.Add(Me.Label76)
        Me.GroupBox28.Controls.Add(Me.txtFriut_Acerbity)
        Me.GroupBox28.Controls.Add(Me.Label75)
        Me.GroupBox28.Controls.Add(Me.txtFriut_Hot)
        Me.GroupBox28.Controls.Add(Me.Label74)
        Me.GroupBox28.Controls.Add(Me.txtFriut_Hard)
        Me.GroupBox28.Controls.Add(Me.Label73)
        Me.GroupBox28.Location = New System.Drawing.Point(158, 184)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(493, 363)
        Me.GroupBox28.TabIndex = 8
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "特殊属性"
        '
        'txtFriut_Acid
        '
        Me.txtFriut_Acid.Location = New System.Drawing.Point(67, 255)
        Me.txtFriut_Acid.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtFriut_Acid.Name = "txtFriut_Acid"
        Me.txtFriut_Acid.Size = New System.Drawing.Size(420, 21)
        Me.txtFriut_Acid.TabIndex = 13
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(8, 257)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(53, 12)
        Me.Label79.TabIndex = 12
        Me.Label79.Text = "辛酸度："
        '
        'txtFriut_Velvet
        '
        Me.txtFriut_Velvet.Location = New System.Drawing.Point(67, 301)
        Me.txtFriut_Velvet.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtFriut_Velvet.Name = "txtFriut_Velvet"
        Me.txtFriut_Velvet.Size = New System.Drawing.Size(420, 21)
        Me.txtFriut_Velvet.TabIndex = 11
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(8, 303)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(53, 12)
        Me.Label78.TabIndex = 10
        Me.Label78.Text = "光滑度："
        '
        'txtFriut_Bitter
        '
        Me.txtFriut_Bitter.Location = New System.Drawing.Point(67, 209)
        Me.txtFriut_Bitter.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtFriut_Bitter.Name = "txtFriut_Bitter"
        Me.txtFriut_Bitter.Size = New System.Drawing.Size(420, 21)
        Me.txtFriut_Bitter.TabIndex = 9
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(8, 211)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(53, 12)
        Me.Label77.TabIndex = 8
        Me.Label77.Text = "苦涩度："
        '
        'txtFriut_Sweet
        '
        Me.txtFriut_Sweet.Location = New System.Drawing.Point(67, 163)
        Me.txtFriut_Sweet.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtFriut_Sweet.Name = "txtFriut_Sweet"
        Me.txtFriut_Sweet.Size = New System.Drawing.Size(420, 21)
        Me.txtFriut_Sweet.TabIndex = 7
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(8, 165)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(53, 12)
        Me.Label76.TabIndex = 6
        Me.Label76.Text = "甘甜度："
        '
        'txtFriut_Acerbity
        '
        Me.txtFriut_Acerbity.Location = New System.Drawing.Point(67, 117)
        Me.txtFriut_Acerbity.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtFriut_Acerbity.Name = "txtFriut_Acerbity"
        Me.txtFriut_Acerbity.Size = New System.Drawing.Size(420, 21)
        Me.txtFriut_Acerbity.TabIndex = 5
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(8, 119)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(53, 12)
        Me.Label75.TabIndex = 4
        Me.Label75.Text = "干涩度："
        '
        'txtFriut_Hot
        '
        Me.txtFriut_Hot.Location = New System.Drawing.Point(67, 71)
        Me.txtFriut_Hot.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtFriut_Hot.Name = "txtFriut_Hot"
        Me.txtFriut_Hot.Size = New System.Drawing.Size(420, 21)
        Me.txtFriut_Hot.TabIndex = 3
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(8, 73)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(53, 12)
        Me.Label74.TabIndex = 2
        Me.Label74.Text = "辛辣度："
        '
        'txtFriut_Hard
        '
        Me.txtFriut_Hard.Location = New System.Drawing.Point(67, 25)
        Me.txtFriut_Hard.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtFriut_Hard.Name = "txtFriut_Hard"
        Me.txtFriut_Hard.Size = New System.Drawing.Size(420, 21)
        Me.txtFriut_Hard.TabIndex = 1
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(8, 27)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(53, 12)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "坚硬度："
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.txtFriut_Dry)
        Me.GroupBox27.Controls.Add(Me.Label72)
        Me.GroupBox27.Controls.Add(Me.txtFriut_ATime)
        Me.GroupBox27.Controls.Add(Me.Label70)
        Me.GroupBox27.Controls.Add(Me.txtFriut_Time)
        Me.GroupBox27.Controls.Add(Me.Label71)
        Me.GroupBox27.Controls.Add(Me.txtFriut_ACount)
        Me.GroupBox27.Controls.Add(Me.Label69)
        Me.GroupBox27.Controls.Add(Me.txtFriut_Count)
        Me.GroupBox27.Controls.Add(Me.Label68)
        Me.GroupBox27.Controls.Add(Me.txtFriut_Size)
        Me.GroupBox27.Controls.Add(Me.Label67)
        Me.GroupBox27.Location = New System.Drawing.Point(158, 13)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(493, 165)
        Me.GroupBox27.TabIndex = 7
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "基本信息"
        '
        'txtFriut_Dry
        '
        Me.txtFriut_Dry.Location = New System.Drawing.Point(103, 133)
        Me.txtFriut_Dry.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.txtFriut_Dry.Name = "txtFriut_Dry"
        Me.txtFriut_Dry.Size = New System.Drawing.Size(384, 21)
        Me.txtFriut_Dry.TabIndex = 11
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(8, 135)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(89, 12)
        Me.Label72.TabIndex = 10
        Me.Label72.Text = "土壤变干速度："
        '
        'txtFriut_ATime
        '
        Me.txtFriut_ATime.BackColor = System.Drawing.SystemColors.Window
        Me.txtFriut_ATime.Location = New System.Drawing.Point(317, 94)
        Me.txtFriut_ATime.Name = "txtFriut_ATime"
        Me.txtFriut_ATime.ReadOnly = True
        Me.txtFriut_ATime.Size = New System.Drawing.Size(170, 21)
        Me.txtFriut_ATime.TabIndex = 9
        Me.txtFriut_ATime.Text = "0小时"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(246, 99)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(65, 12)
        Me.Label70.TabIndex = 8
        Me.Label70.Text = "实际时间："
        '
        'txtFriut_Time
        '
        Me.txtFriut_Time.Location = New System.Drawing.Point(103, 94)
        Me.txtFriut_Time.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtFriut_Time.Name = "txtFriut_Time"
        Me.txtFriut_Time.Size = New System.Drawing.Size(137, 21)
        Me.txtFriut_Time.TabIndex = 7
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(8, 99)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(89, 12)
        Me.Label71.TabIndex = 6
        Me.Label71.Text = "成熟时间基数："
        '
        'txtFriut_ACount
        '
        Me.txtFriut_ACount.BackColor = System.Drawing.SystemColors.Window
        Me.txtFriut_ACount.Location = New System.Drawing.Point(317, 57)
        Me.txtFriut_ACount.Name = "txtFriut_ACount"
        Me.txtFriut_ACount.ReadOnly = True
        Me.txtFriut_ACount.Size = New System.Drawing.Size(170, 21)
        Me.txtFriut_ACount.TabIndex = 5
        Me.txtFriut_ACount.Text = "0"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(246, 62)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(65, 12)
        Me.Label69.TabIndex = 4
        Me.Label69.Text = "实际数量："
        '
        'txtFriut_Count
        '
        Me.txtFriut_Count.Location = New System.Drawing.Point(103, 57)
        Me.txtFriut_Count.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtFriut_Count.Name = "txtFriut_Count"
        Me.txtFriut_Count.Size = New System.Drawing.Size(137, 21)
        Me.txtFriut_Count.TabIndex = 3
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(8, 62)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(89, 12)
        Me.Label68.TabIndex = 2
        Me.Label68.Text = "果实数量基数："
        '
        'txtFriut_Size
        '
        Me.txtFriut_Size.Location = New System.Drawing.Point(55, 24)
        Me.txtFriut_Size.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.txtFriut_Size.Name = "txtFriut_Size"
        Me.txtFriut_Size.Size = New System.Drawing.Size(432, 21)
        Me.txtFriut_Size.TabIndex = 1
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(8, 26)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(41, 12)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "大小："
        '
        'lstFriut
        '
        Me.lstFriut.FormattingEnabled = True
        Me.lstFriut.HorizontalScrollbar = True
        Me.lstFriut.ItemHeight = 12
        Me.lstFriut.Location = New System.Drawing.Point(4, 63)
        Me.lstFriut.Name = "lstFriut"
        Me.lstFriut.Size = New System.Drawing.Size(148, 484)
        Me.lstFriut.TabIndex = 6
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(47, 45)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(53, 12)
        Me.Label66.TabIndex = 5
        Me.Label66.Text = "树果选择"
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.txtOther_PIC3)
        Me.TabPage14.Controls.Add(Me.txtOther_PIC2)
        Me.TabPage14.Controls.Add(Me.txtOther_PIC1)
        Me.TabPage14.Controls.Add(Me.Label81)
        Me.TabPage14.Controls.Add(Me.txtOther_NO3)
        Me.TabPage14.Controls.Add(Me.txtOther_NO2)
        Me.TabPage14.Controls.Add(Me.txtOther_NO1)
        Me.TabPage14.Controls.Add(Me.Label80)
        Me.TabPage14.Location = New System.Drawing.Point(4, 21)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(659, 557)
        Me.TabPage14.TabIndex = 6
        Me.TabPage14.Text = "其它修改"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'txtOther_PIC3
        '
        Me.txtOther_PIC3.Location = New System.Drawing.Point(449, 65)
        Me.txtOther_PIC3.Maximum = New Decimal(New Integer() {493, 0, 0, 0})
        Me.txtOther_PIC3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtOther_PIC3.Name = "txtOther_PIC3"
        Me.txtOther_PIC3.Size = New System.Drawing.Size(120, 21)
        Me.txtOther_PIC3.TabIndex = 7
        Me.txtOther_PIC3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtOther_PIC2
        '
        Me.txtOther_PIC2.Location = New System.Drawing.Point(282, 65)
        Me.txtOther_PIC2.Maximum = New Decimal(New Integer() {493, 0, 0, 0})
        Me.txtOther_PIC2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtOther_PIC2.Name = "txtOther_PIC2"
        Me.txtOther_PIC2.Size = New System.Drawing.Size(120, 21)
        Me.txtOther_PIC2.TabIndex = 6
        Me.txtOther_PIC2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtOther_PIC1
        '
        Me.txtOther_PIC1.Location = New System.Drawing.Point(115, 65)
        Me.txtOther_PIC1.Maximum = New Decimal(New Integer() {493, 0, 0, 0})
        Me.txtOther_PIC1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtOther_PIC1.Name = "txtOther_PIC1"
        Me.txtOther_PIC1.Size = New System.Drawing.Size(120, 21)
        Me.txtOther_PIC1.TabIndex = 5
        Me.txtOther_PIC1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(20, 70)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(89, 12)
        Me.Label81.TabIndex = 4
        Me.Label81.Text = "三初始PM图片："
        '
        'txtOther_NO3
        '
        Me.txtOther_NO3.Location = New System.Drawing.Point(449, 22)
        Me.txtOther_NO3.Maximum = New Decimal(New Integer() {493, 0, 0, 0})
        Me.txtOther_NO3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtOther_NO3.Name = "txtOther_NO3"
        Me.txtOther_NO3.Size = New System.Drawing.Size(120, 21)
        Me.txtOther_NO3.TabIndex = 3
        Me.txtOther_NO3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtOther_NO2
        '
        Me.txtOther_NO2.Location = New System.Drawing.Point(282, 22)
        Me.txtOther_NO2.Maximum = New Decimal(New Integer() {493, 0, 0, 0})
        Me.txtOther_NO2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtOther_NO2.Name = "txtOther_NO2"
        Me.txtOther_NO2.Size = New System.Drawing.Size(120, 21)
        Me.txtOther_NO2.TabIndex = 2
        Me.txtOther_NO2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtOther_NO1
        '
        Me.txtOther_NO1.Location = New System.Drawing.Point(115, 22)
        Me.txtOther_NO1.Maximum = New Decimal(New Integer() {493, 0, 0, 0})
        Me.txtOther_NO1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtOther_NO1.Name = "txtOther_NO1"
        Me.txtOther_NO1.Size = New System.Drawing.Size(120, 21)
        Me.txtOther_NO1.TabIndex = 1
        Me.txtOther_NO1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(20, 27)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(89, 12)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "三初始PM编号："
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'cmMenu
        '
        Me.cmMenu.Name = "cmMenu"
        Me.cmMenu.Size = New System.Drawing.Size(61, 4)
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(466, -3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(679, 703)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)

    End Sub

End Class
