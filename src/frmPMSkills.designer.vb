<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPMSkills
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.cbPMList = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.lstPMs = New System.Windows.Forms.ListBox
        Me.lstLevel = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.gbLevel = New System.Windows.Forms.GroupBox
        Me.btnEdit_Lev = New System.Windows.Forms.Button
        Me.btnDelete_Lev = New System.Windows.Forms.Button
        Me.btnAdd_Lev = New System.Windows.Forms.Button
        Me.gbEdit = New System.Windows.Forms.GroupBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnApply = New System.Windows.Forms.Button
        Me.lstSkill = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtLevel = New System.Windows.Forms.NumericUpDown
        Me.labLevel = New System.Windows.Forms.Label
        Me.btnReset = New System.Windows.Forms.Button
        Me.gbInherit = New System.Windows.Forms.GroupBox
        Me.btnEdit_Inh = New System.Windows.Forms.Button
        Me.btnDelete_Inh = New System.Windows.Forms.Button
        Me.btnAdd_Inh = New System.Windows.Forms.Button
        Me.lstInherit = New System.Windows.Forms.ListView
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ttTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.gbLevel.SuspendLayout()
        Me.gbEdit.SuspendLayout()
        CType(Me.txtLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbInherit.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbPMList
        '
        Me.cbPMList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPMList.FormattingEnabled = True
        Me.cbPMList.Location = New System.Drawing.Point(12, 62)
        Me.cbPMList.Name = "cbPMList"
        Me.cbPMList.Size = New System.Drawing.Size(120, 20)
        Me.cbPMList.TabIndex = 45
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(29, 41)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(77, 12)
        Me.Label30.TabIndex = 44
        Me.Label30.Text = "名称显示方式"
        '
        'lstPMs
        '
        Me.lstPMs.FormattingEnabled = True
        Me.lstPMs.ItemHeight = 12
        Me.lstPMs.Location = New System.Drawing.Point(12, 88)
        Me.lstPMs.Name = "lstPMs"
        Me.lstPMs.Size = New System.Drawing.Size(120, 376)
        Me.lstPMs.TabIndex = 43
        '
        'lstLevel
        '
        Me.lstLevel.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lstLevel.FullRowSelect = True
        Me.lstLevel.GridLines = True
        Me.lstLevel.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstLevel.HideSelection = False
        Me.lstLevel.Location = New System.Drawing.Point(17, 49)
        Me.lstLevel.Name = "lstLevel"
        Me.lstLevel.Size = New System.Drawing.Size(311, 162)
        Me.lstLevel.TabIndex = 46
        Me.lstLevel.UseCompatibleStateImageBehavior = False
        Me.lstLevel.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "等级"
        Me.ColumnHeader1.Width = 81
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "习得技能"
        Me.ColumnHeader2.Width = 226
        '
        'gbLevel
        '
        Me.gbLevel.Controls.Add(Me.btnEdit_Lev)
        Me.gbLevel.Controls.Add(Me.btnDelete_Lev)
        Me.gbLevel.Controls.Add(Me.btnAdd_Lev)
        Me.gbLevel.Controls.Add(Me.lstLevel)
        Me.gbLevel.Enabled = False
        Me.gbLevel.Location = New System.Drawing.Point(138, 22)
        Me.gbLevel.Name = "gbLevel"
        Me.gbLevel.Size = New System.Drawing.Size(340, 220)
        Me.gbLevel.TabIndex = 48
        Me.gbLevel.TabStop = False
        Me.gbLevel.Tag = "0"
        Me.gbLevel.Text = "升级技能修改（剩余点数：0）"
        '
        'btnEdit_Lev
        '
        Me.btnEdit_Lev.Location = New System.Drawing.Point(98, 20)
        Me.btnEdit_Lev.Name = "btnEdit_Lev"
        Me.btnEdit_Lev.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit_Lev.TabIndex = 49
        Me.btnEdit_Lev.Text = "修改"
        Me.btnEdit_Lev.UseVisualStyleBackColor = True
        '
        'btnDelete_Lev
        '
        Me.btnDelete_Lev.Location = New System.Drawing.Point(253, 19)
        Me.btnDelete_Lev.Name = "btnDelete_Lev"
        Me.btnDelete_Lev.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete_Lev.TabIndex = 48
        Me.btnDelete_Lev.Text = "删除"
        Me.btnDelete_Lev.UseVisualStyleBackColor = True
        '
        'btnAdd_Lev
        '
        Me.btnAdd_Lev.Location = New System.Drawing.Point(17, 20)
        Me.btnAdd_Lev.Name = "btnAdd_Lev"
        Me.btnAdd_Lev.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd_Lev.TabIndex = 47
        Me.btnAdd_Lev.Text = "添加"
        Me.btnAdd_Lev.UseVisualStyleBackColor = True
        '
        'gbEdit
        '
        Me.gbEdit.Controls.Add(Me.btnCancel)
        Me.gbEdit.Controls.Add(Me.btnApply)
        Me.gbEdit.Controls.Add(Me.lstSkill)
        Me.gbEdit.Controls.Add(Me.Label2)
        Me.gbEdit.Controls.Add(Me.txtLevel)
        Me.gbEdit.Controls.Add(Me.labLevel)
        Me.gbEdit.Enabled = False
        Me.gbEdit.Location = New System.Drawing.Point(484, 22)
        Me.gbEdit.Name = "gbEdit"
        Me.gbEdit.Size = New System.Drawing.Size(283, 446)
        Me.gbEdit.TabIndex = 50
        Me.gbEdit.TabStop = False
        Me.gbEdit.Text = "技能修改"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(202, 415)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "取消(&C)"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(6, 415)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 23)
        Me.btnApply.TabIndex = 4
        Me.btnApply.Text = "确认(&A)"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'lstSkill
        '
        Me.lstSkill.FormattingEnabled = True
        Me.lstSkill.ItemHeight = 12
        Me.lstSkill.Location = New System.Drawing.Point(8, 90)
        Me.lstSkill.Name = "lstSkill"
        Me.lstSkill.Size = New System.Drawing.Size(269, 316)
        Me.lstSkill.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(271, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "习得技能 "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLevel
        '
        Me.txtLevel.Location = New System.Drawing.Point(93, 26)
        Me.txtLevel.Name = "txtLevel"
        Me.txtLevel.Size = New System.Drawing.Size(184, 21)
        Me.txtLevel.TabIndex = 1
        '
        'labLevel
        '
        Me.labLevel.AutoSize = True
        Me.labLevel.Location = New System.Drawing.Point(16, 30)
        Me.labLevel.Name = "labLevel"
        Me.labLevel.Size = New System.Drawing.Size(71, 12)
        Me.labLevel.TabIndex = 0
        Me.labLevel.Text = "习得等级： "
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(31, 4)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 23)
        Me.btnReset.TabIndex = 51
        Me.btnReset.Text = "复位(&R)"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'gbInherit
        '
        Me.gbInherit.Controls.Add(Me.btnEdit_Inh)
        Me.gbInherit.Controls.Add(Me.btnDelete_Inh)
        Me.gbInherit.Controls.Add(Me.btnAdd_Inh)
        Me.gbInherit.Controls.Add(Me.lstInherit)
        Me.gbInherit.Enabled = False
        Me.gbInherit.Location = New System.Drawing.Point(138, 248)
        Me.gbInherit.Name = "gbInherit"
        Me.gbInherit.Size = New System.Drawing.Size(340, 220)
        Me.gbInherit.TabIndex = 52
        Me.gbInherit.TabStop = False
        Me.gbInherit.Tag = "0"
        Me.gbInherit.Text = "遗传技能修改（剩余点数：0）"
        Me.ttTip.SetToolTip(Me.gbInherit, "无遗传技能的PM添加遗传技能需要2点剩余点" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "此后再添加则只需要一点剩余点")
        '
        'btnEdit_Inh
        '
        Me.btnEdit_Inh.Location = New System.Drawing.Point(98, 20)
        Me.btnEdit_Inh.Name = "btnEdit_Inh"
        Me.btnEdit_Inh.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit_Inh.TabIndex = 49
        Me.btnEdit_Inh.Text = "修改"
        Me.btnEdit_Inh.UseVisualStyleBackColor = True
        '
        'btnDelete_Inh
        '
        Me.btnDelete_Inh.Location = New System.Drawing.Point(253, 19)
        Me.btnDelete_Inh.Name = "btnDelete_Inh"
        Me.btnDelete_Inh.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete_Inh.TabIndex = 48
        Me.btnDelete_Inh.Text = "删除"
        Me.btnDelete_Inh.UseVisualStyleBackColor = True
        '
        'btnAdd_Inh
        '
        Me.btnAdd_Inh.Location = New System.Drawing.Point(17, 20)
        Me.btnAdd_Inh.Name = "btnAdd_Inh"
        Me.btnAdd_Inh.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd_Inh.TabIndex = 47
        Me.btnAdd_Inh.Text = "添加"
        Me.btnAdd_Inh.UseVisualStyleBackColor = True
        '
        'lstInherit
        '
        Me.lstInherit.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lstInherit.FullRowSelect = True
        Me.lstInherit.GridLines = True
        Me.lstInherit.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstInherit.HideSelection = False
        Me.lstInherit.Location = New System.Drawing.Point(17, 49)
        Me.lstInherit.Name = "lstInherit"
        Me.lstInherit.Size = New System.Drawing.Size(311, 162)
        Me.lstInherit.TabIndex = 46
        Me.lstInherit.UseCompatibleStateImageBehavior = False
        Me.lstInherit.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "等级"
        Me.ColumnHeader3.Width = 81
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "习得技能"
        Me.ColumnHeader4.Width = 226
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'frmPMSkills
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(779, 472)
        Me.Controls.Add(Me.gbInherit)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.gbEdit)
        Me.Controls.Add(Me.gbLevel)
        Me.Controls.Add(Me.cbPMList)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.lstPMs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPMSkills"
        Me.Text = "PM技能"
        Me.gbLevel.ResumeLayout(False)
        Me.gbEdit.ResumeLayout(False)
        Me.gbEdit.PerformLayout()
        CType(Me.txtLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbInherit.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbPMList As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lstPMs As System.Windows.Forms.ListBox
    Friend WithEvents lstLevel As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents gbLevel As System.Windows.Forms.GroupBox
    Friend WithEvents gbEdit As System.Windows.Forms.GroupBox
    Friend WithEvents labLevel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents lstSkill As System.Windows.Forms.ListBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnEdit_Lev As System.Windows.Forms.Button
    Friend WithEvents btnDelete_Lev As System.Windows.Forms.Button
    Friend WithEvents btnAdd_Lev As System.Windows.Forms.Button
    Friend WithEvents gbInherit As System.Windows.Forms.GroupBox
    Friend WithEvents btnEdit_Inh As System.Windows.Forms.Button
    Friend WithEvents btnDelete_Inh As System.Windows.Forms.Button
    Friend WithEvents btnAdd_Inh As System.Windows.Forms.Button
    Friend WithEvents lstInherit As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ttTip As System.Windows.Forms.ToolTip

End Class
