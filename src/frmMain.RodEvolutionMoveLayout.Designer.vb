Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.GroupBox17.Size = New System.Drawing.Size(156, 73)
        Me.GroupBox17.TabIndex = 6
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "叶绿联动"
        '
        'pbRoad_LG2
        '
        Me.pbRoad_LG2.Location = New System.Drawing.Point(109, 20)
        Me.pbRoad_LG2.Name = "pbRoad_LG2"
        Me.pbRoad_LG2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_LG2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_LG2.TabIndex = 3
        Me.pbRoad_LG2.TabStop = False
        Me.pbRoad_LG2.Tag = "BackupB10"
        '
        'pbRoad_LG1
        '
        Me.pbRoad_LG1.Location = New System.Drawing.Point(6, 20)
        Me.pbRoad_LG1.Name = "pbRoad_LG1"
        Me.pbRoad_LG1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_LG1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_LG1.TabIndex = 1
        Me.pbRoad_LG1.TabStop = False
        Me.pbRoad_LG1.Tag = "BackupB9"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.pbRoad_FR2)
        Me.GroupBox16.Controls.Add(Me.pbRoad_FR1)
        Me.GroupBox16.Location = New System.Drawing.Point(9, 333)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(156, 73)
        Me.GroupBox16.TabIndex = 5
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "火红联动"
        '
        'pbRoad_FR2
        '
        Me.pbRoad_FR2.Location = New System.Drawing.Point(109, 20)
        Me.pbRoad_FR2.Name = "pbRoad_FR2"
        Me.pbRoad_FR2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_FR2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_FR2.TabIndex = 3
        Me.pbRoad_FR2.TabStop = False
        Me.pbRoad_FR2.Tag = "BackupB8"
        '
        'pbRoad_FR1
        '
        Me.pbRoad_FR1.Location = New System.Drawing.Point(6, 20)
        Me.pbRoad_FR1.Name = "pbRoad_FR1"
        Me.pbRoad_FR1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_FR1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_FR1.TabIndex = 1
        Me.pbRoad_FR1.TabStop = False
        Me.pbRoad_FR1.Tag = "BackupB7"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.pbRoad_Emerald2)
        Me.GroupBox15.Controls.Add(Me.pbRoad_Emerald1)
        Me.GroupBox15.Location = New System.Drawing.Point(9, 224)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(156, 73)
        Me.GroupBox15.TabIndex = 4
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "绿宝石联动"
        '
        'pbRoad_Emerald2
        '
        Me.pbRoad_Emerald2.Location = New System.Drawing.Point(109, 20)
        Me.pbRoad_Emerald2.Name = "pbRoad_Emerald2"
        Me.pbRoad_Emerald2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Emerald2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Emerald2.TabIndex = 3
        Me.pbRoad_Emerald2.TabStop = False
        Me.pbRoad_Emerald2.Tag = "BackupB6"
        '
        'pbRoad_Emerald1
        '
        Me.pbRoad_Emerald1.Location = New System.Drawing.Point(6, 20)
        Me.pbRoad_Emerald1.Name = "pbRoad_Emerald1"
        Me.pbRoad_Emerald1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Emerald1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Emerald1.TabIndex = 1
        Me.pbRoad_Emerald1.TabStop = False
        Me.pbRoad_Emerald1.Tag = "BackupB5"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.pbRoad_Sapphire2)
        Me.GroupBox14.Controls.Add(Me.pbRoad_Sapphire1)
        Me.GroupBox14.Location = New System.Drawing.Point(9, 115)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(156, 73)
        Me.GroupBox14.TabIndex = 3
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "蓝宝石联动"
        '
        'pbRoad_Sapphire2
        '
        Me.pbRoad_Sapphire2.Location = New System.Drawing.Point(109, 20)
        Me.pbRoad_Sapphire2.Name = "pbRoad_Sapphire2"
        Me.pbRoad_Sapphire2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Sapphire2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Sapphire2.TabIndex = 3
        Me.pbRoad_Sapphire2.TabStop = False
        Me.pbRoad_Sapphire2.Tag = "BackupB4"
        '
        'pbRoad_Sapphire1
        '
        Me.pbRoad_Sapphire1.Location = New System.Drawing.Point(6, 20)
        Me.pbRoad_Sapphire1.Name = "pbRoad_Sapphire1"
        Me.pbRoad_Sapphire1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Sapphire1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Sapphire1.TabIndex = 1
        Me.pbRoad_Sapphire1.TabStop = False
        Me.pbRoad_Sapphire1.Tag = "BackupB3"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.pbRoad_Ruby2)
        Me.GroupBox13.Controls.Add(Me.pbRoad_Ruby1)
        Me.GroupBox13.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(156, 73)
        Me.GroupBox13.TabIndex = 2
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "红宝石联动"
        '
        'pbRoad_Ruby2
        '
        Me.pbRoad_Ruby2.Location = New System.Drawing.Point(109, 20)
        Me.pbRoad_Ruby2.Name = "pbRoad_Ruby2"
        Me.pbRoad_Ruby2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Ruby2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Ruby2.TabIndex = 3
        Me.pbRoad_Ruby2.TabStop = False
        Me.pbRoad_Ruby2.Tag = "BackupB2"
        '
        'pbRoad_Ruby1
        '
        Me.pbRoad_Ruby1.Location = New System.Drawing.Point(6, 20)
        Me.pbRoad_Ruby1.Name = "pbRoad_Ruby1"
        Me.pbRoad_Ruby1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Ruby1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Ruby1.TabIndex = 1
        Me.pbRoad_Ruby1.TabStop = False
        Me.pbRoad_Ruby1.Tag = "BackupB1"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.pbRoad_Suf5)
        Me.TabPage9.Controls.Add(Me.txtRoad_SLevelH5)
        Me.TabPage9.Controls.Add(Me.txtRoad_SLevelL5)
        Me.TabPage9.Controls.Add(Me.pbRoad_Suf4)
        Me.TabPage9.Controls.Add(Me.txtRoad_SLevelH4)
        Me.TabPage9.Controls.Add(Me.txtRoad_SLevelL4)
        Me.TabPage9.Controls.Add(Me.pbRoad_Suf3)
        Me.TabPage9.Controls.Add(Me.txtRoad_SLevelH3)
        Me.TabPage9.Controls.Add(Me.txtRoad_SLevelL3)
        Me.TabPage9.Controls.Add(Me.pbRoad_Suf2)
        Me.TabPage9.Controls.Add(Me.txtRoad_SLevelH2)
        Me.TabPage9.Controls.Add(Me.txtRoad_SLevelL2)
        Me.TabPage9.Controls.Add(Me.Label37)
        Me.TabPage9.Controls.Add(Me.Label36)
        Me.TabPage9.Controls.Add(Me.Label35)
        Me.TabPage9.Controls.Add(Me.pbRoad_Suf1)
        Me.TabPage9.Controls.Add(Me.txtRoad_SLevelH1)
        Me.TabPage9.Controls.Add(Me.txtRoad_Surf_App)
        Me.TabPage9.Controls.Add(Me.Label34)
        Me.TabPage9.Controls.Add(Me.txtRoad_SLevelL1)
        Me.TabPage9.Location = New System.Drawing.Point(4, 21)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(485, 522)
        Me.TabPage9.TabIndex = 3
        Me.TabPage9.Text = "冲浪"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'pbRoad_Suf5
        '
        Me.pbRoad_Suf5.Location = New System.Drawing.Point(121, 477)
        Me.pbRoad_Suf5.Name = "pbRoad_Suf5"
        Me.pbRoad_Suf5.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Suf5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Suf5.TabIndex = 24
        Me.pbRoad_Suf5.TabStop = False
        Me.pbRoad_Suf5.Tag = "Suf5"
        '
        'txtRoad_SLevelH5
        '
        Me.txtRoad_SLevelH5.Location = New System.Drawing.Point(64, 487)
        Me.txtRoad_SLevelH5.Name = "txtRoad_SLevelH5"
        Me.txtRoad_SLevelH5.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_SLevelH5.TabIndex = 25
        '
        'txtRoad_SLevelL5
        '
        Me.txtRoad_SLevelL5.Location = New System.Drawing.Point(3, 487)
        Me.txtRoad_SLevelL5.Name = "txtRoad_SLevelL5"
        Me.txtRoad_SLevelL5.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_SLevelL5.TabIndex = 23
        '
        'pbRoad_Suf4
        '
        Me.pbRoad_Suf4.Location = New System.Drawing.Point(121, 373)
        Me.pbRoad_Suf4.Name = "pbRoad_Suf4"
        Me.pbRoad_Suf4.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Suf4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Suf4.TabIndex = 21
        Me.pbRoad_Suf4.TabStop = False
        Me.pbRoad_Suf4.Tag = "Suf4"
        '
        'txtRoad_SLevelH4
        '
        Me.txtRoad_SLevelH4.Location = New System.Drawing.Point(64, 383)
        Me.txtRoad_SLevelH4.Name = "txtRoad_SLevelH4"
        Me.txtRoad_SLevelH4.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_SLevelH4.TabIndex = 22
        '
        'txtRoad_SLevelL4
        '
        Me.txtRoad_SLevelL4.Location = New System.Drawing.Point(5, 383)
        Me.txtRoad_SLevelL4.Name = "txtRoad_SLevelL4"
        Me.txtRoad_SLevelL4.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_SLevelL4.TabIndex = 20
        '
        'pbRoad_Suf3
        '
        Me.pbRoad_Suf3.Location = New System.Drawing.Point(121, 269)
        Me.pbRoad_Suf3.Name = "pbRoad_Suf3"
        Me.pbRoad_Suf3.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Suf3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Suf3.TabIndex = 18
        Me.pbRoad_Suf3.TabStop = False
        Me.pbRoad_Suf3.Tag = "Suf3"
        '
        'txtRoad_SLevelH3
        '
        Me.txtRoad_SLevelH3.Location = New System.Drawing.Point(64, 279)
        Me.txtRoad_SLevelH3.Name = "txtRoad_SLevelH3"
        Me.txtRoad_SLevelH3.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_SLevelH3.TabIndex = 19
        '
        'txtRoad_SLevelL3
        '
        Me.txtRoad_SLevelL3.Location = New System.Drawing.Point(5, 279)
        Me.txtRoad_SLevelL3.Name = "txtRoad_SLevelL3"
        Me.txtRoad_SLevelL3.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_SLevelL3.TabIndex = 17
        '
        'pbRoad_Suf2
        '
        Me.pbRoad_Suf2.Location = New System.Drawing.Point(121, 165)
        Me.pbRoad_Suf2.Name = "pbRoad_Suf2"
        Me.pbRoad_Suf2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Suf2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Suf2.TabIndex = 15
        Me.pbRoad_Suf2.TabStop = False
        Me.pbRoad_Suf2.Tag = "Suf2"
        '
        'txtRoad_SLevelH2
        '
        Me.txtRoad_SLevelH2.Location = New System.Drawing.Point(64, 175)
        Me.txtRoad_SLevelH2.Name = "txtRoad_SLevelH2"
        Me.txtRoad_SLevelH2.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_SLevelH2.TabIndex = 16
        '
        'txtRoad_SLevelL2
        '
        Me.txtRoad_SLevelL2.Location = New System.Drawing.Point(5, 175)
        Me.txtRoad_SLevelL2.Name = "txtRoad_SLevelL2"
        Me.txtRoad_SLevelL2.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_SLevelL2.TabIndex = 14
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(121, 46)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(41, 12)
        Me.Label37.TabIndex = 13
        Me.Label37.Text = "出现PM"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(62, 46)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(53, 12)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "等级上限"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(3, 46)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(53, 12)
        Me.Label35.TabIndex = 11
        Me.Label35.Text = "等级下限"
        '
        'pbRoad_Suf1
        '
        Me.pbRoad_Suf1.Location = New System.Drawing.Point(121, 61)
        Me.pbRoad_Suf1.Name = "pbRoad_Suf1"
        Me.pbRoad_Suf1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Suf1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Suf1.TabIndex = 1
        Me.pbRoad_Suf1.TabStop = False
        Me.pbRoad_Suf1.Tag = "Suf1"
        '
        'txtRoad_SLevelH1
        '
        Me.txtRoad_SLevelH1.Location = New System.Drawing.Point(66, 71)
        Me.txtRoad_SLevelH1.Name = "txtRoad_SLevelH1"
        Me.txtRoad_SLevelH1.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_SLevelH1.TabIndex = 2
        '
        'txtRoad_Surf_App
        '
        Me.txtRoad_Surf_App.Location = New System.Drawing.Point(66, 7)
        Me.txtRoad_Surf_App.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtRoad_Surf_App.Name = "txtRoad_Surf_App"
        Me.txtRoad_Surf_App.Size = New System.Drawing.Size(99, 21)
        Me.txtRoad_Surf_App.TabIndex = 9
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(7, 11)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(53, 12)
        Me.Label34.TabIndex = 8
        Me.Label34.Text = "遭遇率："
        '
        'txtRoad_SLevelL1
        '
        Me.txtRoad_SLevelL1.Location = New System.Drawing.Point(5, 71)
        Me.txtRoad_SLevelL1.Name = "txtRoad_SLevelL1"
        Me.txtRoad_SLevelL1.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_SLevelL1.TabIndex = 0
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.pbRoad_Pool5)
        Me.TabPage10.Controls.Add(Me.txtRoad_BLevelH5)
        Me.TabPage10.Controls.Add(Me.txtRoad_BLevelL5)
        Me.TabPage10.Controls.Add(Me.pbRoad_Pool4)
        Me.TabPage10.Controls.Add(Me.txtRoad_BLevelH4)
        Me.TabPage10.Controls.Add(Me.txtRoad_BLevelL4)
        Me.TabPage10.Controls.Add(Me.pbRoad_Pool3)
        Me.TabPage10.Controls.Add(Me.txtRoad_BLevelH3)
        Me.TabPage10.Controls.Add(Me.txtRoad_BLevelL3)
        Me.TabPage10.Controls.Add(Me.pbRoad_Pool2)
        Me.TabPage10.Controls.Add(Me.txtRoad_BLevelH2)
        Me.TabPage10.Controls.Add(Me.txtRoad_BLevelL2)
        Me.TabPage10.Controls.Add(Me.Label38)
        Me.TabPage10.Controls.Add(Me.Label39)
        Me.TabPage10.Controls.Add(Me.Label40)
        Me.TabPage10.Controls.Add(Me.pbRoad_Pool1)
        Me.TabPage10.Controls.Add(Me.txtRoad_BLevelH1)
        Me.TabPage10.Controls.Add(Me.txtRoad_Bad_App)
        Me.TabPage10.Controls.Add(Me.Label41)
        Me.TabPage10.Controls.Add(Me.txtRoad_BLevelL1)
        Me.TabPage10.Location = New System.Drawing.Point(4, 21)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(485, 522)
        Me.TabPage10.TabIndex = 4
        Me.TabPage10.Text = "低级钓竿"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'pbRoad_Pool5
        '
        Me.pbRoad_Pool5.Location = New System.Drawing.Point(121, 477)
        Me.pbRoad_Pool5.Name = "pbRoad_Pool5"
        Me.pbRoad_Pool5.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Pool5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Pool5.TabIndex = 44
        Me.pbRoad_Pool5.TabStop = False
        Me.pbRoad_Pool5.Tag = "Pool5"
        '
        'txtRoad_BLevelH5
        '
        Me.txtRoad_BLevelH5.Location = New System.Drawing.Point(64, 487)
        Me.txtRoad_BLevelH5.Name = "txtRoad_BLevelH5"
        Me.txtRoad_BLevelH5.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_BLevelH5.TabIndex = 45
        '
        'txtRoad_BLevelL5
        '
        Me.txtRoad_BLevelL5.Location = New System.Drawing.Point(3, 487)
        Me.txtRoad_BLevelL5.Name = "txtRoad_BLevelL5"
        Me.txtRoad_BLevelL5.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_BLevelL5.TabIndex = 43
        '
        'pbRoad_Pool4
        '
        Me.pbRoad_Pool4.Location = New System.Drawing.Point(121, 373)
        Me.pbRoad_Pool4.Name = "pbRoad_Pool4"
        Me.pbRoad_Pool4.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Pool4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Pool4.TabIndex = 41
        Me.pbRoad_Pool4.TabStop = False
        Me.pbRoad_Pool4.Tag = "Pool4"
        '
        'txtRoad_BLevelH4
        '
        Me.txtRoad_BLevelH4.Location = New System.Drawing.Point(64, 383)
        Me.txtRoad_BLevelH4.Name = "txtRoad_BLevelH4"
        Me.txtRoad_BLevelH4.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_BLevelH4.TabIndex = 42
        '
        'txtRoad_BLevelL4
        '
        Me.txtRoad_BLevelL4.Location = New System.Drawing.Point(5, 383)
        Me.txtRoad_BLevelL4.Name = "txtRoad_BLevelL4"
        Me.txtRoad_BLevelL4.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_BLevelL4.TabIndex = 40
        '
        'pbRoad_Pool3
        '
        Me.pbRoad_Pool3.Location = New System.Drawing.Point(121, 269)
        Me.pbRoad_Pool3.Name = "pbRoad_Pool3"
        Me.pbRoad_Pool3.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Pool3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Pool3.TabIndex = 38
        Me.pbRoad_Pool3.TabStop = False
        Me.pbRoad_Pool3.Tag = "Pool3"
        '
        'txtRoad_BLevelH3
        '
        Me.txtRoad_BLevelH3.Location = New System.Drawing.Point(64, 279)
        Me.txtRoad_BLevelH3.Name = "txtRoad_BLevelH3"
        Me.txtRoad_BLevelH3.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_BLevelH3.TabIndex = 39
        '
        'txtRoad_BLevelL3
        '
        Me.txtRoad_BLevelL3.Location = New System.Drawing.Point(5, 279)
        Me.txtRoad_BLevelL3.Name = "txtRoad_BLevelL3"
        Me.txtRoad_BLevelL3.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_BLevelL3.TabIndex = 37
        '
        'pbRoad_Pool2
        '
        Me.pbRoad_Pool2.Location = New System.Drawing.Point(121, 165)
        Me.pbRoad_Pool2.Name = "pbRoad_Pool2"
        Me.pbRoad_Pool2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Pool2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Pool2.TabIndex = 35
        Me.pbRoad_Pool2.TabStop = False
        Me.pbRoad_Pool2.Tag = "Pool2"
        '
        'txtRoad_BLevelH2
        '
        Me.txtRoad_BLevelH2.Location = New System.Drawing.Point(64, 175)
        Me.txtRoad_BLevelH2.Name = "txtRoad_BLevelH2"
        Me.txtRoad_BLevelH2.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_BLevelH2.TabIndex = 36
        '
        'txtRoad_BLevelL2
        '
        Me.txtRoad_BLevelL2.Location = New System.Drawing.Point(5, 175)
        Me.txtRoad_BLevelL2.Name = "txtRoad_BLevelL2"
        Me.txtRoad_BLevelL2.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_BLevelL2.TabIndex = 34
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(121, 46)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(41, 12)
        Me.Label38.TabIndex = 33
        Me.Label38.Text = "出现PM"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(62, 46)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(53, 12)
        Me.Label39.TabIndex = 32
        Me.Label39.Text = "等级上限"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(3, 46)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(53, 12)
        Me.Label40.TabIndex = 31
        Me.Label40.Text = "等级下限"
        '
        'pbRoad_Pool1
        '
        Me.pbRoad_Pool1.Location = New System.Drawing.Point(121, 61)
        Me.pbRoad_Pool1.Name = "pbRoad_Pool1"
        Me.pbRoad_Pool1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Pool1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Pool1.TabIndex = 27
        Me.pbRoad_Pool1.TabStop = False
        Me.pbRoad_Pool1.Tag = "Pool1"
        '
        'txtRoad_BLevelH1
        '
        Me.txtRoad_BLevelH1.Location = New System.Drawing.Point(66, 71)
        Me.txtRoad_BLevelH1.Name = "txtRoad_BLevelH1"
        Me.txtRoad_BLevelH1.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_BLevelH1.TabIndex = 28
        '
        'txtRoad_Bad_App
        '
        Me.txtRoad_Bad_App.Location = New System.Drawing.Point(66, 7)
        Me.txtRoad_Bad_App.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtRoad_Bad_App.Name = "txtRoad_Bad_App"
        Me.txtRoad_Bad_App.Size = New System.Drawing.Size(99, 21)
        Me.txtRoad_Bad_App.TabIndex = 30
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(7, 11)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(53, 12)
        Me.Label41.TabIndex = 29
        Me.Label41.Text = "遭遇率："
        '
        'txtRoad_BLevelL1
        '
        Me.txtRoad_BLevelL1.Location = New System.Drawing.Point(5, 71)
        Me.txtRoad_BLevelL1.Name = "txtRoad_BLevelL1"
        Me.txtRoad_BLevelL1.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_BLevelL1.TabIndex = 26
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.pbRoad_Good5)
        Me.TabPage11.Controls.Add(Me.txtRoad_GLevelH5)
        Me.TabPage11.Controls.Add(Me.txtRoad_GLevelL5)
        Me.TabPage11.Controls.Add(Me.pbRoad_Good4)
        Me.TabPage11.Controls.Add(Me.txtRoad_GLevelH4)
        Me.TabPage11.Controls.Add(Me.txtRoad_GLevelL4)
        Me.TabPage11.Controls.Add(Me.pbRoad_Good3)
        Me.TabPage11.Controls.Add(Me.txtRoad_GLevelH3)
        Me.TabPage11.Controls.Add(Me.txtRoad_GLevelL3)
        Me.TabPage11.Controls.Add(Me.pbRoad_Good2)
        Me.TabPage11.Controls.Add(Me.txtRoad_GLevelH2)
        Me.TabPage11.Controls.Add(Me.txtRoad_GLevelL2)
        Me.TabPage11.Controls.Add(Me.Label42)
        Me.TabPage11.Controls.Add(Me.Label43)
        Me.TabPage11.Controls.Add(Me.Label44)
        Me.TabPage11.Controls.Add(Me.pbRoad_Good1)
        Me.TabPage11.Controls.Add(Me.txtRoad_GLevelH1)
        Me.TabPage11.Controls.Add(Me.txtRoad_Good_App)
        Me.TabPage11.Controls.Add(Me.Label45)
        Me.TabPage11.Controls.Add(Me.txtRoad_GLevelL1)
        Me.TabPage11.Location = New System.Drawing.Point(4, 21)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(485, 522)
        Me.TabPage11.TabIndex = 5
        Me.TabPage11.Text = "好钓竿"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'pbRoad_Good5
        '
        Me.pbRoad_Good5.Location = New System.Drawing.Point(121, 477)
        Me.pbRoad_Good5.Name = "pbRoad_Good5"
        Me.pbRoad_Good5.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Good5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Good5.TabIndex = 64
        Me.pbRoad_Good5.TabStop = False
        Me.pbRoad_Good5.Tag = "Good5"
        '
        'txtRoad_GLevelH5
        '
        Me.txtRoad_GLevelH5.Location = New System.Drawing.Point(64, 487)
        Me.txtRoad_GLevelH5.Name = "txtRoad_GLevelH5"
        Me.txtRoad_GLevelH5.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_GLevelH5.TabIndex = 65
        '
        'txtRoad_GLevelL5
        '
        Me.txtRoad_GLevelL5.Location = New System.Drawing.Point(3, 487)
        Me.txtRoad_GLevelL5.Name = "txtRoad_GLevelL5"
        Me.txtRoad_GLevelL5.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_GLevelL5.TabIndex = 63
        '
        'pbRoad_Good4
        '
        Me.pbRoad_Good4.Location = New System.Drawing.Point(121, 373)
        Me.pbRoad_Good4.Name = "pbRoad_Good4"
        Me.pbRoad_Good4.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Good4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Good4.TabIndex = 61
        Me.pbRoad_Good4.TabStop = False
        Me.pbRoad_Good4.Tag = "Good4"
        '
        'txtRoad_GLevelH4
        '
        Me.txtRoad_GLevelH4.Location = New System.Drawing.Point(64, 383)
        Me.txtRoad_GLevelH4.Name = "txtRoad_GLevelH4"
        Me.txtRoad_GLevelH4.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_GLevelH4.TabIndex = 62
        '
        'txtRoad_GLevelL4
        '
        Me.txtRoad_GLevelL4.Location = New System.Drawing.Point(5, 383)
        Me.txtRoad_GLevelL4.Name = "txtRoad_GLevelL4"
        Me.txtRoad_GLevelL4.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_GLevelL4.TabIndex = 60
        '
        'pbRoad_Good3
        '
        Me.pbRoad_Good3.Location = New System.Drawing.Point(121, 269)
        Me.pbRoad_Good3.Name = "pbRoad_Good3"
        Me.pbRoad_Good3.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Good3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Good3.TabIndex = 58
        Me.pbRoad_Good3.TabStop = False
        Me.pbRoad_Good3.Tag = "Good3"
        '
        'txtRoad_GLevelH3
        '
        Me.txtRoad_GLevelH3.Location = New System.Drawing.Point(64, 279)
        Me.txtRoad_GLevelH3.Name = "txtRoad_GLevelH3"
        Me.txtRoad_GLevelH3.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_GLevelH3.TabIndex = 59
        '
        'txtRoad_GLevelL3
        '
        Me.txtRoad_GLevelL3.Location = New System.Drawing.Point(5, 279)
        Me.txtRoad_GLevelL3.Name = "txtRoad_GLevelL3"
        Me.txtRoad_GLevelL3.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_GLevelL3.TabIndex = 57
        '
        'pbRoad_Good2
        '
        Me.pbRoad_Good2.Location = New System.Drawing.Point(121, 165)
        Me.pbRoad_Good2.Name = "pbRoad_Good2"
        Me.pbRoad_Good2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Good2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Good2.TabIndex = 55
        Me.pbRoad_Good2.TabStop = False
        Me.pbRoad_Good2.Tag = "Good2"
        '
        'txtRoad_GLevelH2
        '
        Me.txtRoad_GLevelH2.Location = New System.Drawing.Point(64, 175)
        Me.txtRoad_GLevelH2.Name = "txtRoad_GLevelH2"
        Me.txtRoad_GLevelH2.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_GLevelH2.TabIndex = 56
        '
        'txtRoad_GLevelL2
        '
        Me.txtRoad_GLevelL2.Location = New System.Drawing.Point(5, 175)
        Me.txtRoad_GLevelL2.Name = "txtRoad_GLevelL2"
        Me.txtRoad_GLevelL2.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_GLevelL2.TabIndex = 54
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(121, 46)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(41, 12)
        Me.Label42.TabIndex = 53
        Me.Label42.Text = "出现PM"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(62, 46)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(53, 12)
        Me.Label43.TabIndex = 52
        Me.Label43.Text = "等级上限"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(3, 46)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(53, 12)
        Me.Label44.TabIndex = 51
        Me.Label44.Text = "等级下限"
        '
        'pbRoad_Good1
        '
        Me.pbRoad_Good1.Location = New System.Drawing.Point(121, 61)
        Me.pbRoad_Good1.Name = "pbRoad_Good1"
        Me.pbRoad_Good1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Good1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Good1.TabIndex = 47
        Me.pbRoad_Good1.TabStop = False
        Me.pbRoad_Good1.Tag = "Good1"
        '
        'txtRoad_GLevelH1
        '
        Me.txtRoad_GLevelH1.Location = New System.Drawing.Point(66, 71)
        Me.txtRoad_GLevelH1.Name = "txtRoad_GLevelH1"
        Me.txtRoad_GLevelH1.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_GLevelH1.TabIndex = 48
        '
        'txtRoad_Good_App
        '
        Me.txtRoad_Good_App.Location = New System.Drawing.Point(66, 7)
        Me.txtRoad_Good_App.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtRoad_Good_App.Name = "txtRoad_Good_App"
        Me.txtRoad_Good_App.Size = New System.Drawing.Size(99, 21)
        Me.txtRoad_Good_App.TabIndex = 50
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(7, 11)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(53, 12)
        Me.Label45.TabIndex = 49
        Me.Label45.Text = "遭遇率："
        '
        'txtRoad_GLevelL1
        '
        Me.txtRoad_GLevelL1.Location = New System.Drawing.Point(5, 71)
        Me.txtRoad_GLevelL1.Name = "txtRoad_GLevelL1"
        Me.txtRoad_GLevelL1.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_GLevelL1.TabIndex = 46
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.pbRoad_Best5)
        Me.TabPage12.Controls.Add(Me.txtRoad_ELevelH5)
        Me.TabPage12.Controls.Add(Me.txtRoad_ELevelL5)
        Me.TabPage12.Controls.Add(Me.pbRoad_Best4)
        Me.TabPage12.Controls.Add(Me.txtRoad_ELevelH4)
        Me.TabPage12.Controls.Add(Me.txtRoad_ELevelL4)
        Me.TabPage12.Controls.Add(Me.pbRoad_Best3)
        Me.TabPage12.Controls.Add(Me.txtRoad_ELevelH3)
        Me.TabPage12.Controls.Add(Me.txtRoad_ELevelL3)
        Me.TabPage12.Controls.Add(Me.pbRoad_Best2)
        Me.TabPage12.Controls.Add(Me.txtRoad_ELevelH2)
        Me.TabPage12.Controls.Add(Me.txtRoad_ELevelL2)
        Me.TabPage12.Controls.Add(Me.Label46)
        Me.TabPage12.Controls.Add(Me.Label47)
        Me.TabPage12.Controls.Add(Me.Label48)
        Me.TabPage12.Controls.Add(Me.pbRoad_Best1)
        Me.TabPage12.Controls.Add(Me.txtRoad_ELevelH1)
        Me.TabPage12.Controls.Add(Me.txtRoad_Best_App)
        Me.TabPage12.Controls.Add(Me.Label49)
        Me.TabPage12.Controls.Add(Me.txtRoad_ELevelL1)
        Me.TabPage12.Location = New System.Drawing.Point(4, 21)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(485, 522)
        Me.TabPage12.TabIndex = 6
        Me.TabPage12.Text = "高级钓竿"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'pbRoad_Best5
        '
        Me.pbRoad_Best5.Location = New System.Drawing.Point(121, 477)
        Me.pbRoad_Best5.Name = "pbRoad_Best5"
        Me.pbRoad_Best5.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Best5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Best5.TabIndex = 84
        Me.pbRoad_Best5.TabStop = False
        Me.pbRoad_Best5.Tag = "Best5"
        '
        'txtRoad_ELevelH5
        '
        Me.txtRoad_ELevelH5.Location = New System.Drawing.Point(64, 487)
        Me.txtRoad_ELevelH5.Name = "txtRoad_ELevelH5"
        Me.txtRoad_ELevelH5.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_ELevelH5.TabIndex = 85
        '
        'txtRoad_ELevelL5
        '
        Me.txtRoad_ELevelL5.Location = New System.Drawing.Point(3, 487)
        Me.txtRoad_ELevelL5.Name = "txtRoad_ELevelL5"
        Me.txtRoad_ELevelL5.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_ELevelL5.TabIndex = 83
        '
        'pbRoad_Best4
        '
        Me.pbRoad_Best4.Location = New System.Drawing.Point(121, 373)
        Me.pbRoad_Best4.Name = "pbRoad_Best4"
        Me.pbRoad_Best4.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Best4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Best4.TabIndex = 81
        Me.pbRoad_Best4.TabStop = False
        Me.pbRoad_Best4.Tag = "Best4"
        '
        'txtRoad_ELevelH4
        '
        Me.txtRoad_ELevelH4.Location = New System.Drawing.Point(64, 383)
        Me.txtRoad_ELevelH4.Name = "txtRoad_ELevelH4"
        Me.txtRoad_ELevelH4.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_ELevelH4.TabIndex = 82
        '
        'txtRoad_ELevelL4
        '
        Me.txtRoad_ELevelL4.Location = New System.Drawing.Point(5, 383)
        Me.txtRoad_ELevelL4.Name = "txtRoad_ELevelL4"
        Me.txtRoad_ELevelL4.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_ELevelL4.TabIndex = 80
        '
        'pbRoad_Best3
        '
        Me.pbRoad_Best3.Location = New System.Drawing.Point(121, 269)
        Me.pbRoad_Best3.Name = "pbRoad_Best3"
        Me.pbRoad_Best3.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Best3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Best3.TabIndex = 78
        Me.pbRoad_Best3.TabStop = False
        Me.pbRoad_Best3.Tag = "Best3"
        '
        'txtRoad_ELevelH3
        '
        Me.txtRoad_ELevelH3.Location = New System.Drawing.Point(64, 279)
        Me.txtRoad_ELevelH3.Name = "txtRoad_ELevelH3"
        Me.txtRoad_ELevelH3.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_ELevelH3.TabIndex = 79
        '
        'txtRoad_ELevelL3
        '
        Me.txtRoad_ELevelL3.Location = New System.Drawing.Point(5, 279)
        Me.txtRoad_ELevelL3.Name = "txtRoad_ELevelL3"
        Me.txtRoad_ELevelL3.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_ELevelL3.TabIndex = 77
        '
        'pbRoad_Best2
        '
        Me.pbRoad_Best2.Location = New System.Drawing.Point(121, 165)
        Me.pbRoad_Best2.Name = "pbRoad_Best2"
        Me.pbRoad_Best2.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Best2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Best2.TabIndex = 75
        Me.pbRoad_Best2.TabStop = False
        Me.pbRoad_Best2.Tag = "Best2"
        '
        'txtRoad_ELevelH2
        '
        Me.txtRoad_ELevelH2.Location = New System.Drawing.Point(64, 175)
        Me.txtRoad_ELevelH2.Name = "txtRoad_ELevelH2"
        Me.txtRoad_ELevelH2.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_ELevelH2.TabIndex = 76
        '
        'txtRoad_ELevelL2
        '
        Me.txtRoad_ELevelL2.Location = New System.Drawing.Point(5, 175)
        Me.txtRoad_ELevelL2.Name = "txtRoad_ELevelL2"
        Me.txtRoad_ELevelL2.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_ELevelL2.TabIndex = 74
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(121, 46)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(41, 12)
        Me.Label46.TabIndex = 73
        Me.Label46.Text = "出现PM"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(62, 46)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(53, 12)
        Me.Label47.TabIndex = 72
        Me.Label47.Text = "等级上限"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(3, 46)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(53, 12)
        Me.Label48.TabIndex = 71
        Me.Label48.Text = "等级下限"
        '
        'pbRoad_Best1
        '
        Me.pbRoad_Best1.Location = New System.Drawing.Point(121, 61)
        Me.pbRoad_Best1.Name = "pbRoad_Best1"
        Me.pbRoad_Best1.Size = New System.Drawing.Size(41, 41)
        Me.pbRoad_Best1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRoad_Best1.TabIndex = 67
        Me.pbRoad_Best1.TabStop = False
        Me.pbRoad_Best1.Tag = "Best1"
        '
        'txtRoad_ELevelH1
        '
        Me.txtRoad_ELevelH1.Location = New System.Drawing.Point(66, 71)
        Me.txtRoad_ELevelH1.Name = "txtRoad_ELevelH1"
        Me.txtRoad_ELevelH1.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_ELevelH1.TabIndex = 68
        '
        'txtRoad_Best_App
        '
        Me.txtRoad_Best_App.Location = New System.Drawing.Point(66, 7)
        Me.txtRoad_Best_App.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtRoad_Best_App.Name = "txtRoad_Best_App"
        Me.txtRoad_Best_App.Size = New System.Drawing.Size(99, 21)
        Me.txtRoad_Best_App.TabIndex = 70
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(7, 11)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(53, 12)
        Me.Label49.TabIndex = 69
        Me.Label49.Text = "遭遇率："
        '
        'txtRoad_ELevelL1
        '
        Me.txtRoad_ELevelL1.Location = New System.Drawing.Point(5, 71)
        Me.txtRoad_ELevelL1.Name = "txtRoad_ELevelL1"
        Me.txtRoad_ELevelL1.Size = New System.Drawing.Size(41, 21)
        Me.txtRoad_ELevelL1.TabIndex = 66
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox19)
        Me.TabPage2.Controls.Add(Me.GroupBox18)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(659, 557)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "升级轨迹"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.cmbUpgrade_Way)
        Me.GroupBox19.Controls.Add(Me.Label82)
        Me.GroupBox19.Controls.Add(Me.txtUpgrade_Condition)
        Me.GroupBox19.Controls.Add(Me.cmbUpgrade_To)
        Me.GroupBox19.Controls.Add(Me.labUpgrade_ToPM)
        Me.GroupBox19.Controls.Add(Me.cmbUpgrade_Condition)
        Me.GroupBox19.Controls.Add(Me.labUpgrade_Condition)
        Me.GroupBox19.Controls.Add(Me.cmbUpgrade_Type)
        Me.GroupBox19.Controls.Add(Me.Label50)
        Me.GroupBox19.Location = New System.Drawing.Point(130, 244)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(526, 162)
        Me.GroupBox19.TabIndex = 4
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "进化轨迹"
        '
        'cmbUpgrade_Way
        '
        Me.cmbUpgrade_Way.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUpgrade_Way.FormattingEnabled = True
        Me.cmbUpgrade_Way.Items.AddRange(New Object() {"分支1", "分支2", "分支3", "分支4", "分支5", "分支6", "分支7"})
        Me.cmbUpgrade_Way.Location = New System.Drawing.Point(86, 24)
        Me.cmbUpgrade_Way.Name = "cmbUpgrade_Way"
        Me.cmbUpgrade_Way.Size = New System.Drawing.Size(434, 20)
        Me.cmbUpgrade_Way.TabIndex = 8
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(14, 27)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(65, 12)
        Me.Label82.TabIndex = 7
        Me.Label82.Text = "分支选择："
        '
        'txtUpgrade_Condition
        '
        Me.txtUpgrade_Condition.Location = New System.Drawing.Point(85, 99)
        Me.txtUpgrade_Condition.Name = "txtUpgrade_Condition"
        Me.txtUpgrade_Condition.Size = New System.Drawing.Size(435, 21)
        Me.txtUpgrade_Condition.TabIndex = 6
        Me.txtUpgrade_Condition.Visible = False
        '
        'cmbUpgrade_To
        '
        Me.cmbUpgrade_To.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUpgrade_To.FormattingEnabled = True
        Me.cmbUpgrade_To.Location = New System.Drawing.Point(85, 126)
        Me.cmbUpgrade_To.Name = "cmbUpgrade_To"
        Me.cmbUpgrade_To.Size = New System.Drawing.Size(435, 20)
        Me.cmbUpgrade_To.TabIndex = 5
        '
        'labUpgrade_ToPM
        '
        Me.labUpgrade_ToPM.AutoSize = True
        Me.labUpgrade_ToPM.Location = New System.Drawing.Point(26, 129)
        Me.labUpgrade_ToPM.Name = "labUpgrade_ToPM"
        Me.labUpgrade_ToPM.Size = New System.Drawing.Size(53, 12)
        Me.labUpgrade_ToPM.TabIndex = 4
        Me.labUpgrade_ToPM.Text = "进化后："
        '
        'cmbUpgrade_Condition
        '
        Me.cmbUpgrade_Condition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUpgrade_Condition.FormattingEnabled = True
        Me.cmbUpgrade_Condition.Location = New System.Drawing.Point(85, 99)
        Me.cmbUpgrade_Condition.Name = "cmbUpgrade_Condition"
        Me.cmbUpgrade_Condition.Size = New System.Drawing.Size(435, 20)
        Me.cmbUpgrade_Condition.TabIndex = 3
        '
        'labUpgrade_Condition
        '
        Me.labUpgrade_Condition.AutoSize = True
        Me.labUpgrade_Condition.Location = New System.Drawing.Point(14, 99)
        Me.labUpgrade_Condition.Name = "labUpgrade_Condition"
        Me.labUpgrade_Condition.Size = New System.Drawing.Size(65, 12)
        Me.labUpgrade_Condition.TabIndex = 2
        Me.labUpgrade_Condition.Text = "进化条件："
        '
        'cmbUpgrade_Type
        '
        Me.cmbUpgrade_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUpgrade_Type.FormattingEnabled = True
        Me.cmbUpgrade_Type.Location = New System.Drawing.Point(86, 59)
        Me.cmbUpgrade_Type.Name = "cmbUpgrade_Type"
        Me.cmbUpgrade_Type.Size = New System.Drawing.Size(435, 20)
        Me.cmbUpgrade_Type.TabIndex = 1
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(14, 62)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(65, 12)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "进化类型："
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.lstTrack)
        Me.GroupBox18.Location = New System.Drawing.Point(130, 92)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(526, 146)
        Me.GroupBox18.TabIndex = 3
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "进化轨迹"
        '
        'lstTrack
        '
        Me.lstTrack.FormattingEnabled = True
        Me.lstTrack.HorizontalScrollbar = True
        Me.lstTrack.ItemHeight = 12
        Me.lstTrack.Location = New System.Drawing.Point(6, 20)
        Me.lstTrack.Name = "lstTrack"
        Me.lstTrack.Size = New System.Drawing.Size(514, 124)
        Me.lstTrack.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox20)
        Me.TabPage3.Controls.Add(Me.lstSkills)
        Me.TabPage3.Controls.Add(Me.cmbSkill_Name)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(659, 557)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "招式资料"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.GroupBox24)
        Me.GroupBox20.Controls.Add(Me.GroupBox23)
        Me.GroupBox20.Controls.Add(Me.GroupBox22)
        Me.GroupBox20.Controls.Add(Me.GroupBox21)
        Me.GroupBox20.Location = New System.Drawing.Point(130, 6)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(521, 537)
        Me.GroupBox20.TabIndex = 47
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "招式资料修改"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.cmbSkill_Contex_Type)
        Me.GroupBox24.Controls.Add(Me.Label60)
        Me.GroupBox24.Controls.Add(Me.cmbSkill_Contex_Affect)
        Me.GroupBox24.Controls.Add(Me.Label63)
        Me.GroupBox24.Location = New System.Drawing.Point(6, 435)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(509, 96)
        Me.GroupBox24.TabIndex = 3
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "选美"
        '
        'cmbSkill_Contex_Type
        '
        Me.cmbSkill_Contex_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkill_Contex_Type.FormattingEnabled = True
        Me.cmbSkill_Contex_Type.Location = New System.Drawing.Point(65, 64)
        Me.cmbSkill_Contex_Type.Name = "cmbSkill_Contex_Type"
        Me.cmbSkill_Contex_Type.Size = New System.Drawing.Size(431, 20)
        Me.cmbSkill_Contex_Type.TabIndex = 3
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(18, 67)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(41, 12)
        Me.Label60.TabIndex = 2
        Me.Label60.Text = "分类："
        '
        'cmbSkill_Contex_Affect
        '
        Me.cmbSkill_Contex_Affect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkill_Contex_Affect.FormattingEnabled = True
        Me.cmbSkill_Contex_Affect.Location = New System.Drawing.Point(65, 18)
    End Sub

End Class
