Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Road
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ROMEditor.Road", GetType(Road).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  For strongly typed resource lookups, this property overrides the current
        '''  thread's CurrentUICulture property for all resource lookups using this
        '''  strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property Road_JName_1() As String
            Get
                Return ResourceManager.GetString("Road_JName_1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_10() As String
            Get
                Return ResourceManager.GetString("Road_JName_10", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_100() As String
            Get
                Return ResourceManager.GetString("Road_JName_100", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_101() As String
            Get
                Return ResourceManager.GetString("Road_JName_101", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_102() As String
            Get
                Return ResourceManager.GetString("Road_JName_102", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_103() As String
            Get
                Return ResourceManager.GetString("Road_JName_103", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_104() As String
            Get
                Return ResourceManager.GetString("Road_JName_104", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_105() As String
            Get
                Return ResourceManager.GetString("Road_JName_105", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_106() As String
            Get
                Return ResourceManager.GetString("Road_JName_106", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_107() As String
            Get
                Return ResourceManager.GetString("Road_JName_107", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_108() As String
            Get
                Return ResourceManager.GetString("Road_JName_108", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_109() As String
            Get
                Return ResourceManager.GetString("Road_JName_109", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_11() As String
            Get
                Return ResourceManager.GetString("Road_JName_11", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_110() As String
            Get
                Return ResourceManager.GetString("Road_JName_110", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_111() As String
            Get
                Return ResourceManager.GetString("Road_JName_111", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_112() As String
            Get
                Return ResourceManager.GetString("Road_JName_112", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_113() As String
            Get
                Return ResourceManager.GetString("Road_JName_113", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_114() As String
            Get
                Return ResourceManager.GetString("Road_JName_114", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_115() As String
            Get
                Return ResourceManager.GetString("Road_JName_115", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_116() As String
            Get
                Return ResourceManager.GetString("Road_JName_116", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_117() As String
            Get
                Return ResourceManager.GetString("Road_JName_117", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_118() As String
            Get
                Return ResourceManager.GetString("Road_JName_118", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_119() As String
            Get
                Return ResourceManager.GetString("Road_JName_119", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_12() As String
            Get
                Return ResourceManager.GetString("Road_JName_12", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_120() As String
            Get
                Return ResourceManager.GetString("Road_JName_120", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_121() As String
            Get
                Return ResourceManager.GetString("Road_JName_121", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_122() As String
            Get
                Return ResourceManager.GetString("Road_JName_122", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_123() As String
            Get
                Return ResourceManager.GetString("Road_JName_123", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_124() As String
            Get
                Return ResourceManager.GetString("Road_JName_124", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_125() As String
            Get
                Return ResourceManager.GetString("Road_JName_125", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_126() As String
            Get
                Return ResourceManager.GetString("Road_JName_126", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_127() As String
            Get
                Return ResourceManager.GetString("Road_JName_127", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_128() As String
            Get
                Return ResourceManager.GetString("Road_JName_128", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_129() As String
            Get
                Return ResourceManager.GetString("Road_JName_129", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_13() As String
            Get
                Return ResourceManager.GetString("Road_JName_13", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_130() As String
            Get
                Return ResourceManager.GetString("Road_JName_130", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_131() As String
            Get
                Return ResourceManager.GetString("Road_JName_131", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_132() As String
            Get
                Return ResourceManager.GetString("Road_JName_132", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_133() As String
            Get
                Return ResourceManager.GetString("Road_JName_133", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_134() As String
            Get
                Return ResourceManager.GetString("Road_JName_134", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_135() As String
            Get
                Return ResourceManager.GetString("Road_JName_135", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_136() As String
            Get
                Return ResourceManager.GetString("Road_JName_136", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_137() As String
            Get
                Return ResourceManager.GetString("Road_JName_137", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_138() As String
            Get
                Return ResourceManager.GetString("Road_JName_138", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_139() As String
            Get
                Return ResourceManager.GetString("Road_JName_139", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_14() As String
            Get
                Return ResourceManager.GetString("Road_JName_14", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_140() As String
            Get
                Return ResourceManager.GetString("Road_JName_140", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_141() As String
            Get
                Return ResourceManager.GetString("Road_JName_141", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_142() As String
            Get
                Return ResourceManager.GetString("Road_JName_142", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_143() As String
            Get
                Return ResourceManager.GetString("Road_JName_143", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_144() As String
            Get
                Return ResourceManager.GetString("Road_JName_144", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_145() As String
            Get
                Return ResourceManager.GetString("Road_JName_145", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_146() As String
            Get
                Return ResourceManager.GetString("Road_JName_146", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_147() As String
            Get
                Return ResourceManager.GetString("Road_JName_147", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_148() As String
            Get
                Return ResourceManager.GetString("Road_JName_148", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_149() As String
            Get
                Return ResourceManager.GetString("Road_JName_149", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_15() As String
            Get
                Return ResourceManager.GetString("Road_JName_15", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_150() As String
            Get
                Return ResourceManager.GetString("Road_JName_150", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_151() As String
            Get
                Return ResourceManager.GetString("Road_JName_151", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_152() As String
            Get
                Return ResourceManager.GetString("Road_JName_152", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_153() As String
            Get
                Return ResourceManager.GetString("Road_JName_153", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_154() As String
            Get
                Return ResourceManager.GetString("Road_JName_154", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_155() As String
            Get
                Return ResourceManager.GetString("Road_JName_155", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_156() As String
            Get
                Return ResourceManager.GetString("Road_JName_156", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_157() As String
            Get
                Return ResourceManager.GetString("Road_JName_157", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_158() As String
            Get
                Return ResourceManager.GetString("Road_JName_158", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_159() As String
            Get
                Return ResourceManager.GetString("Road_JName_159", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_16() As String
            Get
                Return ResourceManager.GetString("Road_JName_16", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_160() As String
            Get
                Return ResourceManager.GetString("Road_JName_160", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_161() As String
            Get
                Return ResourceManager.GetString("Road_JName_161", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_162() As String
            Get
                Return ResourceManager.GetString("Road_JName_162", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_163() As String
            Get
                Return ResourceManager.GetString("Road_JName_163", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_164() As String
            Get
                Return ResourceManager.GetString("Road_JName_164", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_165() As String
            Get
                Return ResourceManager.GetString("Road_JName_165", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_166() As String
            Get
                Return ResourceManager.GetString("Road_JName_166", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_167() As String
            Get
                Return ResourceManager.GetString("Road_JName_167", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_168() As String
            Get
                Return ResourceManager.GetString("Road_JName_168", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_169() As String
            Get
                Return ResourceManager.GetString("Road_JName_169", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_17() As String
            Get
                Return ResourceManager.GetString("Road_JName_17", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_170() As String
            Get
                Return ResourceManager.GetString("Road_JName_170", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_171() As String
            Get
                Return ResourceManager.GetString("Road_JName_171", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_172() As String
            Get
                Return ResourceManager.GetString("Road_JName_172", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_173() As String
            Get
                Return ResourceManager.GetString("Road_JName_173", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_174() As String
            Get
                Return ResourceManager.GetString("Road_JName_174", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_175() As String
            Get
                Return ResourceManager.GetString("Road_JName_175", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_176() As String
            Get
                Return ResourceManager.GetString("Road_JName_176", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_177() As String
            Get
                Return ResourceManager.GetString("Road_JName_177", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_178() As String
            Get
                Return ResourceManager.GetString("Road_JName_178", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_179() As String
            Get
                Return ResourceManager.GetString("Road_JName_179", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_18() As String
            Get
                Return ResourceManager.GetString("Road_JName_18", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_180() As String
            Get
                Return ResourceManager.GetString("Road_JName_180", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_181() As String
            Get
                Return ResourceManager.GetString("Road_JName_181", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_182() As String
            Get
                Return ResourceManager.GetString("Road_JName_182", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_183() As String
            Get
                Return ResourceManager.GetString("Road_JName_183", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_19() As String
            Get
                Return ResourceManager.GetString("Road_JName_19", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_2() As String
            Get
                Return ResourceManager.GetString("Road_JName_2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_20() As String
            Get
                Return ResourceManager.GetString("Road_JName_20", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_21() As String
            Get
                Return ResourceManager.GetString("Road_JName_21", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_22() As String
            Get
                Return ResourceManager.GetString("Road_JName_22", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_23() As String
            Get
                Return ResourceManager.GetString("Road_JName_23", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_24() As String
            Get
                Return ResourceManager.GetString("Road_JName_24", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_25() As String
            Get
                Return ResourceManager.GetString("Road_JName_25", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_26() As String
            Get
                Return ResourceManager.GetString("Road_JName_26", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_27() As String
            Get
                Return ResourceManager.GetString("Road_JName_27", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_28() As String
            Get
                Return ResourceManager.GetString("Road_JName_28", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_29() As String
            Get
                Return ResourceManager.GetString("Road_JName_29", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_3() As String
            Get
                Return ResourceManager.GetString("Road_JName_3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_30() As String
            Get
                Return ResourceManager.GetString("Road_JName_30", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_31() As String
            Get
                Return ResourceManager.GetString("Road_JName_31", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_32() As String
            Get
                Return ResourceManager.GetString("Road_JName_32", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_33() As String
            Get
                Return ResourceManager.GetString("Road_JName_33", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_34() As String
            Get
                Return ResourceManager.GetString("Road_JName_34", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_35() As String
            Get
                Return ResourceManager.GetString("Road_JName_35", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_36() As String
            Get
                Return ResourceManager.GetString("Road_JName_36", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_37() As String
            Get
                Return ResourceManager.GetString("Road_JName_37", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_38() As String
            Get
                Return ResourceManager.GetString("Road_JName_38", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_39() As String
            Get
                Return ResourceManager.GetString("Road_JName_39", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_4() As String
            Get
                Return ResourceManager.GetString("Road_JName_4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_40() As String
            Get
                Return ResourceManager.GetString("Road_JName_40", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_41() As String
            Get
                Return ResourceManager.GetString("Road_JName_41", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_42() As String
            Get
                Return ResourceManager.GetString("Road_JName_42", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_43() As String
            Get
                Return ResourceManager.GetString("Road_JName_43", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_44() As String
            Get
                Return ResourceManager.GetString("Road_JName_44", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_45() As String
            Get
                Return ResourceManager.GetString("Road_JName_45", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_46() As String
            Get
                Return ResourceManager.GetString("Road_JName_46", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_47() As String
            Get
                Return ResourceManager.GetString("Road_JName_47", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_48() As String
            Get
                Return ResourceManager.GetString("Road_JName_48", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_49() As String
            Get
                Return ResourceManager.GetString("Road_JName_49", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_5() As String
            Get
                Return ResourceManager.GetString("Road_JName_5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_50() As String
            Get
                Return ResourceManager.GetString("Road_JName_50", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_51() As String
            Get
                Return ResourceManager.GetString("Road_JName_51", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_52() As String
            Get
                Return ResourceManager.GetString("Road_JName_52", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_53() As String
            Get
                Return ResourceManager.GetString("Road_JName_53", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_54() As String
            Get
                Return ResourceManager.GetString("Road_JName_54", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_55() As String
            Get
                Return ResourceManager.GetString("Road_JName_55", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_56() As String
            Get
                Return ResourceManager.GetString("Road_JName_56", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_57() As String
            Get
                Return ResourceManager.GetString("Road_JName_57", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_58() As String
            Get
                Return ResourceManager.GetString("Road_JName_58", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_59() As String
            Get
                Return ResourceManager.GetString("Road_JName_59", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_6() As String
            Get
                Return ResourceManager.GetString("Road_JName_6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_60() As String
            Get
                Return ResourceManager.GetString("Road_JName_60", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_61() As String
            Get
                Return ResourceManager.GetString("Road_JName_61", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_62() As String
            Get
                Return ResourceManager.GetString("Road_JName_62", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_63() As String
            Get
                Return ResourceManager.GetString("Road_JName_63", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_64() As String
            Get
                Return ResourceManager.GetString("Road_JName_64", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_65() As String
            Get
                Return ResourceManager.GetString("Road_JName_65", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_66() As String
            Get
                Return ResourceManager.GetString("Road_JName_66", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_67() As String
            Get
                Return ResourceManager.GetString("Road_JName_67", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_68() As String
            Get
                Return ResourceManager.GetString("Road_JName_68", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_69() As String
            Get
                Return ResourceManager.GetString("Road_JName_69", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_7() As String
            Get
                Return ResourceManager.GetString("Road_JName_7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_70() As String
            Get
                Return ResourceManager.GetString("Road_JName_70", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_71() As String
            Get
                Return ResourceManager.GetString("Road_JName_71", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_72() As String
            Get
                Return ResourceManager.GetString("Road_JName_72", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_73() As String
            Get
                Return ResourceManager.GetString("Road_JName_73", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_74() As String
            Get
                Return ResourceManager.GetString("Road_JName_74", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_75() As String
            Get
                Return ResourceManager.GetString("Road_JName_75", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_76() As String
            Get
                Return ResourceManager.GetString("Road_JName_76", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_77() As String
            Get
                Return ResourceManager.GetString("Road_JName_77", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_78() As String
            Get
                Return ResourceManager.GetString("Road_JName_78", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_79() As String
            Get
                Return ResourceManager.GetString("Road_JName_79", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_8() As String
            Get
                Return ResourceManager.GetString("Road_JName_8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_80() As String
            Get
                Return ResourceManager.GetString("Road_JName_80", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_81() As String
            Get
                Return ResourceManager.GetString("Road_JName_81", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_82() As String
            Get
                Return ResourceManager.GetString("Road_JName_82", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_83() As String
            Get
                Return ResourceManager.GetString("Road_JName_83", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_84() As String
            Get
                Return ResourceManager.GetString("Road_JName_84", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_85() As String
            Get
                Return ResourceManager.GetString("Road_JName_85", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_86() As String
            Get
                Return ResourceManager.GetString("Road_JName_86", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_87() As String
            Get
                Return ResourceManager.GetString("Road_JName_87", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_88() As String
            Get
                Return ResourceManager.GetString("Road_JName_88", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_89() As String
            Get
                Return ResourceManager.GetString("Road_JName_89", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_9() As String
            Get
                Return ResourceManager.GetString("Road_JName_9", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_90() As String
            Get
                Return ResourceManager.GetString("Road_JName_90", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_91() As String
            Get
                Return ResourceManager.GetString("Road_JName_91", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_92() As String
            Get
                Return ResourceManager.GetString("Road_JName_92", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_93() As String
            Get
                Return ResourceManager.GetString("Road_JName_93", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_94() As String
            Get
                Return ResourceManager.GetString("Road_JName_94", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_95() As String
            Get
                Return ResourceManager.GetString("Road_JName_95", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_96() As String
            Get
                Return ResourceManager.GetString("Road_JName_96", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_97() As String
            Get
                Return ResourceManager.GetString("Road_JName_97", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_98() As String
            Get
                Return ResourceManager.GetString("Road_JName_98", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Road_JName_99() As String
            Get
                Return ResourceManager.GetString("Road_JName_99", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
