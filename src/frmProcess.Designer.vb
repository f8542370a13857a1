<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcess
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
        Me.labMessage = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.labOP = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'labMessage
        '
        Me.labMessage.AutoSize = True
        Me.labMessage.Location = New System.Drawing.Point(12, 30)
        Me.labMessage.Name = "labMessage"
        Me.labMessage.Size = New System.Drawing.Size(83, 12)
        Me.labMessage.TabIndex = 0
        Me.labMessage.Text = "处理信息：N/A"
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'labOP
        '
        Me.labOP.AutoSize = True
        Me.labOP.Location = New System.Drawing.Point(12, 9)
        Me.labOP.Name = "labOP"
        Me.labOP.Size = New System.Drawing.Size(83, 12)
        Me.labOP.TabIndex = 1
        Me.labOP.Text = "目前操作：N/A"
        '
        'frmProcess
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(258, 50)
        Me.ControlBox = False
        Me.Controls.Add(Me.labOP)
        Me.Controls.Add(Me.labMessage)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProcess"
        Me.Text = "处理中。。。"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents labOP As System.Windows.Forms.Label
    Public WithEvents labMessage As System.Windows.Forms.Label
End Class
