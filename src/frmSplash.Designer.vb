<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplash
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSplash))
        Me.Label1 = New System.Windows.Forms.Label
        Me.labCopy = New System.Windows.Forms.Label
        Me.pbBRIBETO = New System.Windows.Forms.PictureBox
        Me.pbLORRINO = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.labBRIBETO = New System.Windows.Forms.LinkLabel
        Me.labLORRINO = New System.Windows.Forms.LinkLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnChange = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnExit = New System.Windows.Forms.Button
        Me.pbTime = New System.Windows.Forms.ProgressBar
        CType(Me.pbBRIBETO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLORRINO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("黑体", 20.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Magenta
        Me.Label1.Location = New System.Drawing.Point(206, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(225, 27)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "推倒珍珠钻石ROM"
        '
        'labCopy
        '
        Me.labCopy.AutoSize = True
        Me.labCopy.Location = New System.Drawing.Point(355, 61)
        Me.labCopy.Name = "labCopy"
        Me.labCopy.Size = New System.Drawing.Size(41, 12)
        Me.labCopy.TabIndex = 1
        Me.labCopy.Text = "版本："
        '
        'pbBRIBETO
        '
        Me.pbBRIBETO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBRIBETO.Image = CType(resources.GetObject("pbBRIBETO.Image"), System.Drawing.Image)
        Me.pbBRIBETO.Location = New System.Drawing.Point(26, 165)
        Me.pbBRIBETO.Name = "pbBRIBETO"
        Me.pbBRIBETO.Size = New System.Drawing.Size(200, 85)
        Me.pbBRIBETO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbBRIBETO.TabIndex = 2
        Me.pbBRIBETO.TabStop = False
        '
        'pbLORRINO
        '
        Me.pbLORRINO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLORRINO.Image = CType(resources.GetObject("pbLORRINO.Image"), System.Drawing.Image)
        Me.pbLORRINO.Location = New System.Drawing.Point(419, 165)
        Me.pbLORRINO.Name = "pbLORRINO"
        Me.pbLORRINO.Size = New System.Drawing.Size(180, 100)
        Me.pbLORRINO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbLORRINO.TabIndex = 3
        Me.pbLORRINO.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(24, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(497, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "本程序为免费不开源软件，任何个人、组织均不得以任何方式进行商业性拷贝、传播和使用。"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(24, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(575, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "本程序仅授权至PMGBA和PMSKYS下载使用，如需转载，需征得以上网站管理员同意后方可执行，否则视为侵权"
        '
        'labBRIBETO
        '
        Me.labBRIBETO.AutoSize = True
        Me.labBRIBETO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.labBRIBETO.Location = New System.Drawing.Point(80, 263)
        Me.labBRIBETO.Name = "labBRIBETO"
        Me.labBRIBETO.Size = New System.Drawing.Size(83, 12)
        Me.labBRIBETO.TabIndex = 6
        Me.labBRIBETO.TabStop = True
        Me.labBRIBETO.Text = "点击进入PMGBA"
        '
        'labLORRINO
        '
        Me.labLORRINO.AutoSize = True
        Me.labLORRINO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.labLORRINO.Location = New System.Drawing.Point(477, 280)
        Me.labLORRINO.Name = "labLORRINO"
        Me.labLORRINO.Size = New System.Drawing.Size(89, 12)
        Me.labLORRINO.TabIndex = 7
        Me.labLORRINO.TabStop = True
        Me.labLORRINO.Text = "点击进入PMSKYS"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(24, 300)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(329, 12)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "本程序的最终用户不得擅自反编译、修改本软件的任何信息。"
        '
        'btnChange
        '
        Me.btnChange.Location = New System.Drawing.Point(258, 165)
        Me.btnChange.Name = "btnChange"
        Me.btnChange.Size = New System.Drawing.Size(138, 47)
        Me.btnChange.TabIndex = 9
        Me.btnChange.Text = "去推倒ROM"
        Me.btnChange.UseVisualStyleBackColor = True
        Me.btnChange.Visible = False
        '
        'Timer1
        '
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(258, 218)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(138, 32)
        Me.btnExit.TabIndex = 10
        Me.btnExit.Text = "良心发现，不推了"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pbTime
        '
        Me.pbTime.Location = New System.Drawing.Point(1, 320)
        Me.pbTime.Maximum = 50
        Me.pbTime.Name = "pbTime"
        Me.pbTime.Size = New System.Drawing.Size(636, 12)
        Me.pbTime.TabIndex = 11
        '
        'frmSplash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(637, 333)
        Me.Controls.Add(Me.pbTime)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnChange)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.labLORRINO)
        Me.Controls.Add(Me.labBRIBETO)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pbLORRINO)
        Me.Controls.Add(Me.pbBRIBETO)
        Me.Controls.Add(Me.labCopy)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmSplash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSplash"
        CType(Me.pbBRIBETO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLORRINO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents labCopy As System.Windows.Forms.Label
    Friend WithEvents pbBRIBETO As System.Windows.Forms.PictureBox
    Friend WithEvents pbLORRINO As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents labBRIBETO As System.Windows.Forms.LinkLabel
    Friend WithEvents labLORRINO As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnChange As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents pbTime As System.Windows.Forms.ProgressBar
End Class
