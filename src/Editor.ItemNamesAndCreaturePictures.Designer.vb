Option Strict Off
Option Explicit On

Partial Friend Class Editor
#Region "Auto-generated"
#Region "Properties"
    Friend Shared ReadOnly Property Items_JName_95() As String
        Get
            Return ResourceManager.GetString("Items_JName_95", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Items_JName_96() As String
        Get
            Return ResourceManager.GetString("Items_JName_96", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Items_JName_97() As String
        Get
            Return ResourceManager.GetString("Items_JName_97", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Items_JName_98() As String
        Get
            Return ResourceManager.GetString("Items_JName_98", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Items_JName_99() As String
        Get
            Return ResourceManager.GetString("Items_JName_99", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_001() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_001", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_002() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_002", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_003() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_003", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_004() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_004", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_005() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_005", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_006() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_006", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_007() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_007", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_008() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_008", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_009() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_009", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_010() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_010", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_011() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_011", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_012() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_012", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_013() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_013", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_014() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_014", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_015() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_015", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_016() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_016", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_017() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_017", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_018() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_018", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_019() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_019", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_020() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_020", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_021() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_021", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_022() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_022", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_023() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_023", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_024() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_024", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_025() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_025", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_026() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_026", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_027() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_027", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_028() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_028", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_029() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_029", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_030() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_030", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_031() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_031", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_032() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_032", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_033() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_033", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_034() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_034", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_035() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_035", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_036() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_036", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_037() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_037", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_038() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_038", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_039() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_039", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_040() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_040", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_041() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_041", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_042() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_042", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_043() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_043", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_044() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_044", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_045() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_045", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_046() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_046", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_047() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_047", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_048() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_048", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_049() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_049", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_050() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_050", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_051() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_051", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_052() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_052", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_053() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_053", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_054() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_054", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_055() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_055", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_056() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_056", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_057() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_057", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_058() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_058", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_059() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_059", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_060() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_060", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_061() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_061", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_062() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_062", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_063() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_063", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_064() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_064", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_065() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_065", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_066() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_066", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_067() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_067", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_068() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_068", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_069() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_069", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_070() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_070", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_071() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_071", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_072() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_072", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_073() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_073", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_074() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_074", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_075() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_075", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_076() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_076", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_077() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_077", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_078() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_078", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_079() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_079", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_080() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_080", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_081() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_081", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_082() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_082", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_083() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_083", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_084() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_084", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_085() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_085", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_086() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_086", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_087() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_087", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_088() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_088", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_089() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_089", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_090() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_090", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_091() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_091", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_092() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_092", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_093() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_093", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_094() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_094", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_095() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_095", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_096() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_096", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_097() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_097", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_098() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_098", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_099() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_099", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_100() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_100", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_101() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_101", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_102() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_102", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_103() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_103", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_104() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_104", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_105() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_105", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_106() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_106", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_107() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_107", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_108() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_108", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_109() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_109", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_110() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_110", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_111() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_111", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_112() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_112", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_113() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_113", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend Shared ReadOnly Property PM_114() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PM_114", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
#End Region
#End Region
End Class
