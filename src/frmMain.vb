Option Strict Off
Imports System.Math
Imports ROMEditor.ROMInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This field is not WithEvents, so no Handles clause can bind to it. It stays Nothing until
    ''' assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because rbBuffer is declared WithEvents, assigning a new RadioButton to it moves any
    ''' Handles-bound handler from the old control to the new one, and assigning Nothing detaches
    ''' it.
    ''' </summary>
    Friend WithEvents rbBuffer As System.Windows.Forms.RadioButton
    Friend WithEvents rbDirectly As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents lstItems As System.Windows.Forms.ListBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Though prefixed txt, txtItem_Affect is a NumericUpDown, so its Value is a Decimal clamped to
    ''' Minimum and Maximum. Under Option Strict Off, assigning it to an Integer converts implicitly
    ''' and throws OverflowException at runtime if the value is out of range.
    ''' </summary>
    Friend WithEvents txtItem_Affect As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents txtItem_Price As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label64 As System.Windows.Forms.Label
    ''' <summary>
    ''' The spelling Friut is shared by lstFriut and every txtFriut_ field, so any Handles clause or
    ''' other reference to these members must use that exact spelling.
    ''' </summary>
    Friend WithEvents lstFriut As System.Windows.Forms.ListBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' txtFriut_Acid and the six txtFriut_ NumericUpDown fields after it each hold a Decimal Value
    ''' bounded by their own Minimum and Maximum, so values read from them already lie within those
    ''' limits.
    ''' </summary>
    Friend WithEvents txtFriut_Acid As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents txtFriut_Velvet As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents txtFriut_Bitter As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents txtFriut_Sweet As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents txtFriut_Acerbity As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents txtFriut_Hot As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents txtFriut_Hard As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents txtFriut_Dry As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label72 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like txtFriut_ACount below, this is a TextBox beside NumericUpDown neighbours: no Minimum or
    ''' Maximum applies, and its Text must be parsed before use.
    ''' </summary>
    Friend WithEvents txtFriut_ATime As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents txtFriut_Time As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents txtFriut_ACount As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents txtFriut_Count As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents txtFriut_Size As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label67 As System.Windows.Forms.Label
    ''' <summary>
    ''' The PIC and NO fields come in triples numbered 1 to 3, and code that walks them must treat
    ''' each triple as three separate fields because they are not held in an array.
    ''' </summary>
    Friend WithEvents txtOther_PIC3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtOther_PIC2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtOther_PIC1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents txtOther_NO3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtOther_NO2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtOther_NO1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label80 As System.Windows.Forms.Label
    ''' <summary>
    ''' cmbUpgrade_Way.SelectedIndex is -1 while no entry is chosen, so indexing a list with it
    ''' directly fails in that case.
    ''' </summary>
    Friend WithEvents cmbUpgrade_Way As System.Windows.Forms.ComboBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    ''' <summary>
    ''' lstTrack.SelectedIndex is likewise -1 when the list is empty or has no selection.
    ''' </summary>
    Friend WithEvents lstTrack As System.Windows.Forms.ListBox
    Friend WithEvents rbMachine As System.Windows.Forms.RadioButton
    Friend WithEvents Button6 As System.Windows.Forms.Button
    ''' <summary>
    ''' With the default DropDown style, cmbItem_Name.Text can hold typed text that matches no item,
    ''' so Text and SelectedItem may disagree.
    ''' </summary>
    Friend WithEvents cmbItem_Name As System.Windows.Forms.ComboBox
    Friend WithEvents Label83 As System.Windows.Forms.Label

  ''<summary>框体是否正在跳转中</summary>
  ''<summary>框体是否已打开</summary>
  ''<summary>ROM 信息</summary>
  Public rom As CROM
  ''<summary>各种数据</summary>

End Class
