Option Strict On

Imports System.Drawing.SystemIcons
Imports System.Drawing.Printing
Imports System.Math
Imports System
Imports System.Timers
Imports System.ComponentModel

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    '初始化窗体
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        '窗体与控件声明
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbDirectly = New System.Windows.Forms.RadioButton
        Me.rbBuffer = New System.Windows.Forms.RadioButton
        Me.btnClose = New System.Windows.Forms.Button
        Me.labROM = New System.Windows.Forms.Label
        Me.btnOpen = New System.Windows.Forms.Button
        Me.btnWrite = New System.Windows.Forms.Button
        Me.btnOpenROM = New System.Windows.Forms.Button
        Me.txtROMPath = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtSavePath = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnSaveROM = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ofdOpen = New System.Windows.Forms.OpenFileDialog
        Me.sfdSave = New System.Windows.Forms.SaveFileDialog
        Me.tcMain = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.rbMachine = New System.Windows.Forms.RadioButton
        Me.cbPMList = New System.Windows.Forms.ComboBox
        Me.rbPMData_Skill = New System.Windows.Forms.RadioButton
        Me.btnPMDataReset = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtEscape = New System.Windows.Forms.NumericUpDown
        Me.txtCatchPer = New System.Windows.Forms.NumericUpDown
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.cbIdentity2 = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.cbIdentity1 = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.cbEggGroup2 = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.cbEggGroup1 = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.cbExpGroup = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtBasicExp = New System.Windows.Forms.NumericUpDown
        Me.txtFamiliarity = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtEggCountActual = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtEggCount = New System.Windows.Forms.NumericUpDown
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cbNLSDefence = New System.Windows.Forms.ComboBox
        Me.cbNLDefence = New System.Windows.Forms.ComboBox
        Me.cbNLSAttack = New System.Windows.Forms.ComboBox
        Me.cbNLAttack = New System.Windows.Forms.ComboBox
        Me.cbNLSpeed = New System.Windows.Forms.ComboBox
        Me.cbNLHP = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtFemale = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.cbItem5 = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.cbItem50 = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.cbAttrib2 = New System.Windows.Forms.ComboBox
        Me.cmAttrib2 = New System.Windows.Forms.Label
        Me.cbAttrib1 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtZZSDefence = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtZZSAttack = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtZZSpeed = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtZZDefence = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtZZAttack = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtZZHP = New System.Windows.Forms.NumericUpDown
        Me.labEName = New System.Windows.Forms.Label
        Me.labJName = New System.Windows.Forms.Label
        Me.labCName = New System.Windows.Forms.Label
        Me.labNo = New System.Windows.Forms.Label
        Me.pbPMPic = New System.Windows.Forms.PictureBox
        Me.lstPMs = New System.Windows.Forms.ListBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.lstRoad = New System.Windows.Forms.ListBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.tcRoad = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.txtRoad_Grass_App = New System.Windows.Forms.NumericUpDown
        Me.Label33 = New System.Windows.Forms.Label
        Me.gbScanPM = New System.Windows.Forms.GroupBox
        Me.btnRoad_Search = New System.Windows.Forms.Button
        Me.txtRoad_EName = New System.Windows.Forms.TextBox
        Me.txtRoad_JName = New System.Windows.Forms.TextBox
        Me.txtRoad_CName = New System.Windows.Forms.TextBox
        Me.rbRoad_EName = New System.Windows.Forms.RadioButton
        Me.rbRoad_JName = New System.Windows.Forms.RadioButton
        Me.rbRoad_CName = New System.Windows.Forms.RadioButton
        Me.txtRoad_ID = New System.Windows.Forms.NumericUpDown
        Me.rbRoad_ID = New System.Windows.Forms.RadioButton
        Me.gbPMSelect = New System.Windows.Forms.GroupBox
        Me.btnRoad_Clear = New System.Windows.Forms.Button
        Me.btnRoad_Cancel = New System.Windows.Forms.Button
        Me.btnRoad_Select = New System.Windows.Forms.Button
        Me.pbRoad_PMPic = New System.Windows.Forms.PictureBox
        Me.lstRoad_PMs = New System.Windows.Forms.ListBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.pbRoadNone_ID3 = New System.Windows.Forms.PictureBox
        Me.txtRoadNone_Level3 = New System.Windows.Forms.NumericUpDown
        Me.pbRoadNone_ID2 = New System.Windows.Forms.PictureBox
        Me.txtRoadNone_Level2 = New System.Windows.Forms.NumericUpDown
        Me.pbRoadNone_ID1 = New System.Windows.Forms.PictureBox
        Me.txtRoadNone_Level1 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.pbRoadLess_ID3 = New System.Windows.Forms.PictureBox
        Me.txtRoadLess_Level3 = New System.Windows.Forms.NumericUpDown
        Me.pbRoadLess_ID2 = New System.Windows.Forms.PictureBox
        Me.txtRoadLess_Level2 = New System.Windows.Forms.NumericUpDown
        Me.pbRoadLess_ID1 = New System.Windows.Forms.PictureBox
        Me.txtRoadLess_Level1 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.pbRoadNormal_ID3 = New System.Windows.Forms.PictureBox
        Me.txtRoadNormal_Level3 = New System.Windows.Forms.NumericUpDown
        Me.pbRoadNormal_ID2 = New System.Windows.Forms.PictureBox
        Me.txtRoadNormal_Level2 = New System.Windows.Forms.NumericUpDown
        Me.pbRoadNormal_ID1 = New System.Windows.Forms.PictureBox
        Me.txtRoadNormal_Level1 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.pbRoadHigh_ID3 = New System.Windows.Forms.PictureBox
        Me.txtRoadHigh_Level3 = New System.Windows.Forms.NumericUpDown
        Me.pbRoadHigh_ID2 = New System.Windows.Forms.PictureBox
        Me.txtRoadHigh_Level2 = New System.Windows.Forms.NumericUpDown
        Me.pbRoadHigh_ID1 = New System.Windows.Forms.PictureBox
        Me.txtRoadHigh_Level1 = New System.Windows.Forms.NumericUpDown
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.pbRoad_PokeR2 = New System.Windows.Forms.PictureBox
        Me.pbRoad_PokeR1 = New System.Windows.Forms.PictureBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.pbRoad_Poke2 = New System.Windows.Forms.PictureBox
        Me.pbRoad_Poke1 = New System.Windows.Forms.PictureBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.pbRoad_Night2 = New System.Windows.Forms.PictureBox
        Me.pbRoad_Night1 = New System.Windows.Forms.PictureBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.pbRoad_Morning2 = New System.Windows.Forms.PictureBox
        Me.pbRoad_Morning1 = New System.Windows.Forms.PictureBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.pbRoad_Many2 = New System.Windows.Forms.PictureBox
        Me.pbRoad_Many1 = New System.Windows.Forms.PictureBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.pbRoad_LG2 = New System.Windows.Forms.PictureBox
        Me.pbRoad_LG1 = New System.Windows.Forms.PictureBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.pbRoad_FR2 = New System.Windows.Forms.PictureBox
        Me.pbRoad_FR1 = New System.Windows.Forms.PictureBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.pbRoad_Emerald2 = New System.Windows.Forms.PictureBox
        Me.pbRoad_Emerald1 = New System.Windows.Forms.PictureBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.pbRoad_Sapphire2 = New System.Windows.Forms.PictureBox
        Me.pbRoad_Sapphire1 = New System.Windows.Forms.PictureBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.pbRoad_Ruby2 = New System.Windows.Forms.PictureBox
        Me.pbRoad_Ruby1 = New System.Windows.Forms.PictureBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.pbRoad_Suf5 = New System.Windows.Forms.PictureBox
        Me.txtRoad_SLevelH5 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_SLevelL5 = New System.Windows.Forms.NumericUpDown
        Me.pbRoad_Suf4 = New System.Windows.Forms.PictureBox
        Me.txtRoad_SLevelH4 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_SLevelL4 = New System.Windows.Forms.NumericUpDown
        Me.pbRoad_Suf3 = New System.Windows.Forms.PictureBox
        Me.txtRoad_SLevelH3 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_SLevelL3 = New System.Windows.Forms.NumericUpDown
        Me.pbRoad_Suf2 = New System.Windows.Forms.PictureBox
        Me.txtRoad_SLevelH2 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_SLevelL2 = New System.Windows.Forms.NumericUpDown
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.pbRoad_Suf1 = New System.Windows.Forms.PictureBox
        Me.txtRoad_SLevelH1 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_Surf_App = New System.Windows.Forms.NumericUpDown
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtRoad_SLevelL1 = New System.Windows.Forms.NumericUpDown
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.pbRoad_Pool5 = New System.Windows.Forms.PictureBox
        Me.txtRoad_BLevelH5 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_BLevelL5 = New System.Windows.Forms.NumericUpDown
        Me.pbRoad_Pool4 = New System.Windows.Forms.PictureBox
        Me.txtRoad_BLevelH4 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_BLevelL4 = New System.Windows.Forms.NumericUpDown
        Me.pbRoad_Pool3 = New System.Windows.Forms.PictureBox
        Me.txtRoad_BLevelH3 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_BLevelL3 = New System.Windows.Forms.NumericUpDown
        Me.pbRoad_Pool2 = New System.Windows.Forms.PictureBox
        Me.txtRoad_BLevelH2 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_BLevelL2 = New System.Windows.Forms.NumericUpDown
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.pbRoad_Pool1 = New System.Windows.Forms.PictureBox
        Me.txtRoad_BLevelH1 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_Bad_App = New System.Windows.Forms.NumericUpDown
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtRoad_BLevelL1 = New System.Windows.Forms.NumericUpDown
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.pbRoad_Good5 = New System.Windows.Forms.PictureBox
        Me.txtRoad_GLevelH5 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_GLevelL5 = New System.Windows.Forms.NumericUpDown
        Me.pbRoad_Good4 = New System.Windows.Forms.PictureBox
        Me.txtRoad_GLevelH4 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_GLevelL4 = New System.Windows.Forms.NumericUpDown
        Me.pbRoad_Good3 = New System.Windows.Forms.PictureBox
        Me.txtRoad_GLevelH3 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_GLevelL3 = New System.Windows.Forms.NumericUpDown
        Me.pbRoad_Good2 = New System.Windows.Forms.PictureBox
        Me.txtRoad_GLevelH2 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_GLevelL2 = New System.Windows.Forms.NumericUpDown
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.pbRoad_Good1 = New System.Windows.Forms.PictureBox
        Me.txtRoad_GLevelH1 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_Good_App = New System.Windows.Forms.NumericUpDown
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtRoad_GLevelL1 = New System.Windows.Forms.NumericUpDown
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.pbRoad_Best5 = New System.Windows.Forms.PictureBox
        Me.txtRoad_ELevelH5 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_ELevelL5 = New System.Windows.Forms.NumericUpDown
        Me.pbRoad_Best4 = New System.Windows.Forms.PictureBox
        Me.txtRoad_ELevelH4 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_ELevelL4 = New System.Windows.Forms.NumericUpDown
        Me.pbRoad_Best3 = New System.Windows.Forms.PictureBox
        Me.txtRoad_ELevelH3 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_ELevelL3 = New System.Windows.Forms.NumericUpDown
        Me.pbRoad_Best2 = New System.Windows.Forms.PictureBox
        Me.txtRoad_ELevelH2 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_ELevelL2 = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.pbRoad_Best1 = New System.Windows.Forms.PictureBox
        Me.txtRoad_ELevelH1 = New System.Windows.Forms.NumericUpDown
        Me.txtRoad_Best_App = New System.Windows.Forms.NumericUpDown
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtRoad_ELevelL1 = New System.Windows.Forms.NumericUpDown
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.cmbUpgrade_Way = New System.Windows.Forms.ComboBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.txtUpgrade_Condition = New System.Windows.Forms.NumericUpDown
        Me.cmbUpgrade_To = New System.Windows.Forms.ComboBox
        Me.labUpgrade_ToPM = New System.Windows.Forms.Label
        Me.cmbUpgrade_Condition = New System.Windows.Forms.ComboBox
        Me.labUpgrade_Condition = New System.Windows.Forms.Label
        Me.cmbUpgrade_Type = New System.Windows.Forms.ComboBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.lstTrack = New System.Windows.Forms.ListBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.cmbSkill_Contex_Type = New System.Windows.Forms.ComboBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.cmbSkill_Contex_Affect = New System.Windows.Forms.ComboBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.chkSkill_Flag8 = New System.Windows.Forms.CheckBox
        Me.chkSkill_Flag7 = New System.Windows.Forms.CheckBox
        Me.chkSkill_Flag6 = New System.Windows.Forms.CheckBox
        Me.chkSkill_Flag5 = New System.Windows.Forms.CheckBox
        Me.chkSkill_Flag4 = New System.Windows.Forms.CheckBox
        Me.chkSkill_Flag3 = New System.Windows.Forms.CheckBox
        Me.chkSkill_Flag2 = New System.Windows.Forms.CheckBox
        Me.chkSkill_Flag1 = New System.Windows.Forms.CheckBox
        Me.cmbSkill_Target = New System.Windows.Forms.ComboBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.cmbSkill_Affect = New System.Windows.Forms.ComboBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.txtSkill_First = New System.Windows.Forms.NumericUpDown
        Me.Label61 = New System.Windows.Forms.Label
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.txtSkill_HitPer = New System.Windows.Forms.NumericUpDown
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtSkill_PP = New System.Windows.Forms.NumericUpDown
        Me.Label57 = New System.Windows.Forms.Label
        Me.txtSkill_Hit = New System.Windows.Forms.NumericUpDown
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtSkill_Power = New System.Windows.Forms.NumericUpDown
        Me.Label55 = New System.Windows.Forms.Label
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.cmbSkill_Attribute = New System.Windows.Forms.ComboBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.cmbSkill_AffectType = New System.Windows.Forms.ComboBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.lstSkills = New System.Windows.Forms.ListBox
        Me.cmbSkill_Name = New System.Windows.Forms.ComboBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.cmbItem_Name = New System.Windows.Forms.ComboBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.txtItem_Affect = New System.Windows.Forms.NumericUpDown
        Me.Label65 = New System.Windows.Forms.Label
        Me.txtItem_Price = New System.Windows.Forms.NumericUpDown
        Me.Label64 = New System.Windows.Forms.Label
        Me.lstItems = New System.Windows.Forms.ListBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.txtFriut_Acid = New System.Windows.Forms.NumericUpDown
        Me.Label79 = New System.Windows.Forms.Label
        Me.txtFriut_Velvet = New System.Windows.Forms.NumericUpDown
        Me.Label78 = New System.Windows.Forms.Label
        Me.txtFriut_Bitter = New System.Windows.Forms.NumericUpDown
        Me.Label77 = New System.Windows.Forms.Label
        Me.txtFriut_Sweet = New System.Windows.Forms.NumericUpDown
        Me.Label76 = New System.Windows.Forms.Label
        Me.txtFriut_Acerbity = New System.Windows.Forms.NumericUpDown
        Me.Label75 = New System.Windows.Forms.Label
        Me.txtFriut_Hot = New System.Windows.Forms.NumericUpDown
        Me.Label74 = New System.Windows.Forms.Label
        Me.txtFriut_Hard = New System.Windows.Forms.NumericUpDown
        Me.Label73 = New System.Windows.Forms.Label
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.txtFriut_Dry = New System.Windows.Forms.NumericUpDown
        Me.Label72 = New System.Windows.Forms.Label
        Me.txtFriut_ATime = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.txtFriut_Time = New System.Windows.Forms.NumericUpDown
        Me.Label71 = New System.Windows.Forms.Label
        Me.txtFriut_ACount = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.txtFriut_Count = New System.Windows.Forms.NumericUpDown
        Me.Label68 = New System.Windows.Forms.Label
        Me.txtFriut_Size = New System.Windows.Forms.NumericUpDown
        Me.Label67 = New System.Windows.Forms.Label
        Me.lstFriut = New System.Windows.Forms.ListBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.txtOther_PIC3 = New System.Windows.Forms.NumericUpDown
        Me.txtOther_PIC2 = New System.Windows.Forms.NumericUpDown
        Me.txtOther_PIC1 = New System.Windows.Forms.NumericUpDown
        Me.Label81 = New System.Windows.Forms.Label
        Me.txtOther_NO3 = New System.Windows.Forms.NumericUpDown
        Me.txtOther_NO2 = New System.Windows.Forms.NumericUpDown
        Me.txtOther_NO1 = New System.Windows.Forms.NumericUpDown
        Me.Label80 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ttTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Button6 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.tcMain.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.txtEscape, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCatchPer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBasicExp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamiliarity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEggCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.txtFemale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtZZSDefence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZZSAttack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZZSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZZDefence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZZAttack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZZHP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbPMPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.tcRoad.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.txtRoad_Grass_App, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbScanPM.SuspendLayout()
        CType(Me.txtRoad_ID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPMSelect.SuspendLayout()
        CType(Me.pbRoad_PMPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.pbRoadNone_ID3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoadNone_Level3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoadNone_ID2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoadNone_Level2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoadNone_ID1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoadNone_Level1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.pbRoadLess_ID3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoadLess_Level3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoadLess_ID2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoadLess_Level2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoadLess_ID1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoadLess_Level1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.pbRoadNormal_ID3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoadNormal_Level3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoadNormal_ID2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoadNormal_Level2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoadNormal_ID1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoadNormal_Level1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.pbRoadHigh_ID3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoadHigh_Level3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoadHigh_ID2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoadHigh_Level2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoadHigh_ID1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoadHigh_Level1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.pbRoad_PokeR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_PokeR1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.pbRoad_Poke2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Poke1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.pbRoad_Night2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Night1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.pbRoad_Morning2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Morning1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.pbRoad_Many2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Many1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.pbRoad_LG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_LG1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.pbRoad_FR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_FR1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.pbRoad_Emerald2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Emerald1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.pbRoad_Sapphire2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Sapphire1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.pbRoad_Ruby2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Ruby1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.pbRoad_Suf5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_SLevelH5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_SLevelL5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Suf4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_SLevelH4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_SLevelL4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Suf3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_SLevelH3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_SLevelL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Suf2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_SLevelH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_SLevelL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Suf1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_SLevelH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_Surf_App, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_SLevelL1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.pbRoad_Pool5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_BLevelH5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_BLevelL5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Pool4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_BLevelH4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_BLevelL4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Pool3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_BLevelH3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_BLevelL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Pool2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_BLevelH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_BLevelL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Pool1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_BLevelH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_Bad_App, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_BLevelL1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        CType(Me.pbRoad_Good5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_GLevelH5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_GLevelL5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Good4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_GLevelH4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_GLevelL4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Good3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_GLevelH3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_GLevelL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Good2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_GLevelH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_GLevelL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Good1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_GLevelH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_Good_App, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_GLevelL1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.pbRoad_Best5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_ELevelH5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_ELevelL5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Best4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_ELevelH4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_ELevelL4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Best3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_ELevelH3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_ELevelL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Best2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_ELevelH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_ELevelL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRoad_Best1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_ELevelH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_Best_App, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoad_ELevelL1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        CType(Me.txtUpgrade_Condition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        CType(Me.txtSkill_First, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        CType(Me.txtSkill_HitPer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSkill_PP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSkill_Hit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSkill_Power, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        CType(Me.txtItem_Affect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItem_Price, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        CType(Me.txtFriut_Acid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFriut_Velvet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFriut_Bitter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFriut_Sweet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFriut_Acerbity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFriut_Hot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFriut_Hard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox27.SuspendLayout()
        CType(Me.txtFriut_Dry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFriut_Time, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFriut_Count, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFriut_Size, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        CType(Me.txtOther_PIC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOther_PIC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOther_PIC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOther_NO3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOther_NO2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOther_NO1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbDirectly)
        Me.GroupBox1.Controls.Add(Me.rbBuffer)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Controls.Add(Me.labROM)
        Me.GroupBox1.Controls.Add(Me.btnOpen)
        Me.GroupBox1.Controls.Add(Me.btnWrite)
        Me.GroupBox1.Controls.Add(Me.btnOpenROM)
        Me.GroupBox1.Controls.Add(Me.txtROMPath)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtSavePath)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btnSaveROM)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(663, 102)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ROM操作"
        '
        'rbDirectly
        '
        Me.rbDirectly.AutoSize = True
        Me.rbDirectly.Checked = True
        Me.rbDirectly.Location = New System.Drawing.Point(479, 84)
        Me.rbDirectly.Name = "rbDirectly"
        Me.rbDirectly.Size = New System.Drawing.Size(95, 16)
        Me.rbDirectly.TabIndex = 7
        Me.rbDirectly.TabStop = True
        Me.rbDirectly.Text = "一次写入模式"
        Me.rbDirectly.UseVisualStyleBackColor = True
        '
        'rbBuffer
        '
        Me.rbBuffer.AutoSize = True
        Me.rbBuffer.Location = New System.Drawing.Point(479, 66)
        Me.rbBuffer.Name = "rbBuffer"
        Me.rbBuffer.Size = New System.Drawing.Size(95, 16)
        Me.rbBuffer.TabIndex = 6
        Me.rbBuffer.Text = "分页写入模式"
        Me.rbBuffer.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(89, 68)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "关闭ROM(&O)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'labROM
        '
        Me.labROM.AutoSize = True
        Me.labROM.Location = New System.Drawing.Point(170, 73)
        Me.labROM.Name = "labROM"
        Me.labROM.Size = New System.Drawing.Size(0, 12)
        Me.labROM.TabIndex = 9
        '
        'btnOpen
        '
        Me.btnOpen.Enabled = False
        Me.btnOpen.Location = New System.Drawing.Point(8, 68)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(75, 23)
        Me.btnOpen.TabIndex = 4
        Me.btnOpen.Text = "打开ROM(&O)"
        Me.btnOpen.UseVisualStyleBackColor = True
        '
        'btnWrite
        '
        Me.btnWrite.Enabled = False
        Me.btnWrite.Location = New System.Drawing.Point(580, 68)
        Me.btnWrite.Name = "btnWrite"
        Me.btnWrite.Size = New System.Drawing.Size(75, 23)
        Me.btnWrite.TabIndex = 8
        Me.btnWrite.Text = "写入ROM(&W)"
        Me.btnWrite.UseVisualStyleBackColor = True
        '
        'btnOpenROM
        '
        Me.btnOpenROM.Location = New System.Drawing.Point(622, 12)
        Me.btnOpenROM.Name = "btnOpenROM"
        Me.btnOpenROM.Size = New System.Drawing.Size(33, 23)
        Me.btnOpenROM.TabIndex = 1
        Me.btnOpenROM.Text = "..."
        Me.btnOpenROM.UseVisualStyleBackColor = True
        '
        'txtROMPath
        '
        Me.txtROMPath.Location = New System.Drawing.Point(77, 14)
        Me.txtROMPath.Name = "txtROMPath"
        Me.txtROMPath.Size = New System.Drawing.Size(539, 21)
        Me.txtROMPath.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "存储路径："
        '
        'txtSavePath
        '
        Me.txtSavePath.Location = New System.Drawing.Point(77, 41)
        Me.txtSavePath.Name = "txtSavePath"
        Me.txtSavePath.Size = New System.Drawing.Size(539, 21)
        Me.txtSavePath.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = " ROM路径："
        '
        'btnSaveROM
        '
        Me.btnSaveROM.Location = New System.Drawing.Point(622, 39)
        Me.btnSaveROM.Name = "btnSaveROM"
        Me.btnSaveROM.Size = New System.Drawing.Size(33, 23)
        Me.btnSaveROM.TabIndex = 3
        Me.btnSaveROM.Text = "..."
        Me.btnSaveROM.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(389, -3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 12
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(308, -3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 10
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(227, -3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(146, -3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(65, -3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'tcMain
        '
        Me.tcMain.Controls.Add(Me.TabPage1)
        Me.tcMain.Controls.Add(Me.TabPage5)
        Me.tcMain.Controls.Add(Me.TabPage2)
        Me.tcMain.Controls.Add(Me.TabPage3)
        Me.tcMain.Controls.Add(Me.TabPage4)
        Me.tcMain.Controls.Add(Me.TabPage13)
        Me.tcMain.Controls.Add(Me.TabPage14)
        Me.tcMain.Enabled = False
        Me.tcMain.Location = New System.Drawing.Point(12, 120)
        Me.tcMain.Name = "tcMain"
        Me.tcMain.SelectedIndex = 0
        Me.tcMain.Size = New System.Drawing.Size(667, 582)
        Me.tcMain.TabIndex = 9
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.rbMachine)
        Me.TabPage1.Controls.Add(Me.cbPMList)
        Me.TabPage1.Controls.Add(Me.rbPMData_Skill)
        Me.TabPage1.Controls.Add(Me.btnPMDataReset)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.txtEscape)
        Me.TabPage1.Controls.Add(Me.txtCatchPer)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.cbIdentity2)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.cbIdentity1)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.cbEggGroup2)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.cbEggGroup1)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.cbExpGroup)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.txtBasicExp)
        Me.TabPage1.Controls.Add(Me.txtFamiliarity)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.txtEggCountActual)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.txtEggCount)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.txtFemale)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.cbItem5)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.cbItem50)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.cbAttrib2)
        Me.TabPage1.Controls.Add(Me.cmAttrib2)
        Me.TabPage1.Controls.Add(Me.cbAttrib1)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.labEName)
        Me.TabPage1.Controls.Add(Me.labJName)
        Me.TabPage1.Controls.Add(Me.labCName)
        Me.TabPage1.Controls.Add(Me.labNo)
        Me.TabPage1.Controls.Add(Me.pbPMPic)
        Me.TabPage1.Controls.Add(Me.lstPMs)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(659, 557)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "PM数据操作"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'rbMachine
        '
        Me.rbMachine.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbMachine.Location = New System.Drawing.Point(367, 505)
        Me.rbMachine.Name = "rbMachine"
        Me.rbMachine.Size = New System.Drawing.Size(132, 42)
        Me.rbMachine.TabIndex = 46
        Me.rbMachine.TabStop = True
        Me.rbMachine.Text = "技能机器设置"
        Me.rbMachine.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbMachine.UseVisualStyleBackColor = True
        '
        'cbPMList
        '
        Me.cbPMList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPMList.FormattingEnabled = True
        Me.cbPMList.Location = New System.Drawing.Point(4, 21)
        Me.cbPMList.Name = "cbPMList"
        Me.cbPMList.Size = New System.Drawing.Size(120, 20)
        Me.cbPMList.TabIndex = 10
        '
        'rbPMData_Skill
        '
        Me.rbPMData_Skill.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbPMData_Skill.Location = New System.Drawing.Point(505, 505)
        Me.rbPMData_Skill.Name = "rbPMData_Skill"
        Me.rbPMData_Skill.Size = New System.Drawing.Size(146, 42)
        Me.rbPMData_Skill.TabIndex = 40
        Me.rbPMData_Skill.TabStop = True
        Me.rbPMData_Skill.Text = "升级技能/遗传技能修改"
        Me.rbPMData_Skill.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbPMData_Skill.UseVisualStyleBackColor = True
        '
        'btnPMDataReset
        '
        Me.btnPMDataReset.Location = New System.Drawing.Point(576, 63)
        Me.btnPMDataReset.Name = "btnPMDataReset"
        Me.btnPMDataReset.Size = New System.Drawing.Size(77, 23)
        Me.btnPMDataReset.TabIndex = 12
        Me.btnPMDataReset.Text = "复位(&R)"
        Me.btnPMDataReset.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(397, 3)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(259, 69)
        Me.Label31.TabIndex = 45
        Me.Label31.Text = "Tips:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1、母体出现率的计算：255为无性别，其余的计算为254*母体出现率" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2、当5" & _
            "0%携带物品和5%携带物品相同时，则为100%携带"
        '
        'txtEscape
        '
        Me.txtEscape.Location = New System.Drawing.Point(201, 518)
        Me.txtEscape.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtEscape.Name = "txtEscape"
        Me.txtEscape.Size = New System.Drawing.Size(160, 21)
        Me.txtEscape.TabIndex = 39
        Me.txtEscape.Visible = False
        '
        'txtCatchPer
        '
        Me.txtCatchPer.Location = New System.Drawing.Point(536, 188)
        Me.txtCatchPer.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtCatchPer.Name = "txtCatchPer"
        Me.txtCatchPer.Size = New System.Drawing.Size(115, 21)
        Me.txtCatchPer.TabIndex = 21
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 6)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(77, 12)
        Me.Label30.TabIndex = 41
        Me.Label30.Text = "名称显示方式"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(154, 520)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 12)
        Me.Label29.TabIndex = 39
        Me.Label29.Text = "逃跑率"
        Me.Label29.Visible = False
        '
        'cbIdentity2
        '
        Me.cbIdentity2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbIdentity2.FormattingEnabled = True
        Me.cbIdentity2.Location = New System.Drawing.Point(490, 479)
        Me.cbIdentity2.Name = "cbIdentity2"
        Me.cbIdentity2.Size = New System.Drawing.Size(161, 20)
        Me.cbIdentity2.TabIndex = 38
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(448, 482)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(35, 12)
        Me.Label27.TabIndex = 37
        Me.Label27.Text = "特性2"
        '
        'cbIdentity1
        '
        Me.cbIdentity1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbIdentity1.FormattingEnabled = True
        Me.cbIdentity1.Location = New System.Drawing.Point(201, 479)
        Me.cbIdentity1.Name = "cbIdentity1"
        Me.cbIdentity1.Size = New System.Drawing.Size(160, 20)
        Me.cbIdentity1.TabIndex = 37
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(160, 483)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(35, 12)
        Me.Label28.TabIndex = 35
        Me.Label28.Text = "特性1"
        '
        'cbEggGroup2
        '
        Me.cbEggGroup2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEggGroup2.FormattingEnabled = True
        Me.cbEggGroup2.Location = New System.Drawing.Point(490, 444)
        Me.cbEggGroup2.Name = "cbEggGroup2"
        Me.cbEggGroup2.Size = New System.Drawing.Size(161, 20)
        Me.cbEggGroup2.TabIndex = 36
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(425, 448)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(59, 12)
        Me.Label26.TabIndex = 33
        Me.Label26.Text = "生蛋分组2"
        '
        'cbEggGroup1
        '
        Me.cbEggGroup1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEggGroup1.FormattingEnabled = True
        Me.cbEggGroup1.Location = New System.Drawing.Point(201, 444)
        Me.cbEggGroup1.Name = "cbEggGroup1"
        Me.cbEggGroup1.Size = New System.Drawing.Size(160, 20)
        Me.cbEggGroup1.TabIndex = 35
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(136, 448)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(59, 12)
        Me.Label25.TabIndex = 31
        Me.Label25.Text = "生蛋分组1"
        '
        'cbExpGroup
        '
        Me.cbExpGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbExpGroup.FormattingEnabled = True
        Me.cbExpGroup.Location = New System.Drawing.Point(490, 409)
        Me.cbExpGroup.Name = "cbExpGroup"
        Me.cbExpGroup.Size = New System.Drawing.Size(161, 20)
        Me.cbExpGroup.TabIndex = 34
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(413, 413)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 12)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = "100级总经验"
        '
        'txtBasicExp
        '
        Me.txtBasicExp.Location = New System.Drawing.Point(189, 218)
        Me.txtBasicExp.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtBasicExp.Name = "txtBasicExp"
        Me.txtBasicExp.Size = New System.Drawing.Size(121, 21)
        Me.txtBasicExp.TabIndex = 22
        '
        'txtFamiliarity
        '
        Me.txtFamiliarity.Location = New System.Drawing.Point(201, 410)
        Me.txtFamiliarity.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtFamiliarity.Name = "txtFamiliarity"
        Me.txtFamiliarity.Size = New System.Drawing.Size(160, 21)
        Me.txtFamiliarity.TabIndex = 33
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(130, 413)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 12)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "初始亲密度"
        '
        'txtEggCountActual
        '
        Me.txtEggCountActual.BackColor = System.Drawing.SystemColors.Window
        Me.txtEggCountActual.Location = New System.Drawing.Point(491, 378)
        Me.txtEggCountActual.Name = "txtEggCountActual"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
