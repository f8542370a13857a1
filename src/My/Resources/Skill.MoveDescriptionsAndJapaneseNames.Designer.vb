Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Class Skill
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_68() As String
            Get
                Return ResourceManager.GetString("Skill_Des_68", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_69() As String
            Get
                Return ResourceManager.GetString("Skill_Des_69", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_7() As String
            Get
                Return ResourceManager.GetString("Skill_Des_7", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_70() As String
            Get
                Return ResourceManager.GetString("Skill_Des_70", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_71() As String
            Get
                Return ResourceManager.GetString("Skill_Des_71", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_72() As String
            Get
                Return ResourceManager.GetString("Skill_Des_72", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_73() As String
            Get
                Return ResourceManager.GetString("Skill_Des_73", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_74() As String
            Get
                Return ResourceManager.GetString("Skill_Des_74", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_75() As String
            Get
                Return ResourceManager.GetString("Skill_Des_75", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_76() As String
            Get
                Return ResourceManager.GetString("Skill_Des_76", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_77() As String
            Get
                Return ResourceManager.GetString("Skill_Des_77", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_78() As String
            Get
                Return ResourceManager.GetString("Skill_Des_78", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_79() As String
            Get
                Return ResourceManager.GetString("Skill_Des_79", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_8() As String
            Get
                Return ResourceManager.GetString("Skill_Des_8", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_80() As String
            Get
                Return ResourceManager.GetString("Skill_Des_80", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_81() As String
            Get
                Return ResourceManager.GetString("Skill_Des_81", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_82() As String
            Get
                Return ResourceManager.GetString("Skill_Des_82", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_83() As String
            Get
                Return ResourceManager.GetString("Skill_Des_83", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_84() As String
            Get
                Return ResourceManager.GetString("Skill_Des_84", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_85() As String
            Get
                Return ResourceManager.GetString("Skill_Des_85", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_86() As String
            Get
                Return ResourceManager.GetString("Skill_Des_86", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_87() As String
            Get
                Return ResourceManager.GetString("Skill_Des_87", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_88() As String
            Get
                Return ResourceManager.GetString("Skill_Des_88", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_89() As String
            Get
                Return ResourceManager.GetString("Skill_Des_89", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_9() As String
            Get
                Return ResourceManager.GetString("Skill_Des_9", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_90() As String
            Get
                Return ResourceManager.GetString("Skill_Des_90", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_91() As String
            Get
                Return ResourceManager.GetString("Skill_Des_91", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_92() As String
            Get
                Return ResourceManager.GetString("Skill_Des_92", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_93() As String
            Get
                Return ResourceManager.GetString("Skill_Des_93", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_94() As String
            Get
                Return ResourceManager.GetString("Skill_Des_94", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_95() As String
            Get
                Return ResourceManager.GetString("Skill_Des_95", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_96() As String
            Get
                Return ResourceManager.GetString("Skill_Des_96", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_97() As String
            Get
                Return ResourceManager.GetString("Skill_Des_97", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_98() As String
            Get
                Return ResourceManager.GetString("Skill_Des_98", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_Des_99() As String
            Get
                Return ResourceManager.GetString("Skill_Des_99", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_1() As String
            Get
                Return ResourceManager.GetString("Skill_JName_1", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_10() As String
            Get
                Return ResourceManager.GetString("Skill_JName_10", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_100() As String
            Get
                Return ResourceManager.GetString("Skill_JName_100", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_101() As String
            Get
                Return ResourceManager.GetString("Skill_JName_101", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_102() As String
            Get
                Return ResourceManager.GetString("Skill_JName_102", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_103() As String
            Get
                Return ResourceManager.GetString("Skill_JName_103", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_104() As String
            Get
                Return ResourceManager.GetString("Skill_JName_104", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_105() As String
            Get
                Return ResourceManager.GetString("Skill_JName_105", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_106() As String
            Get
                Return ResourceManager.GetString("Skill_JName_106", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_107() As String
            Get
                Return ResourceManager.GetString("Skill_JName_107", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_108() As String
            Get
                Return ResourceManager.GetString("Skill_JName_108", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_109() As String
            Get
                Return ResourceManager.GetString("Skill_JName_109", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_11() As String
            Get
                Return ResourceManager.GetString("Skill_JName_11", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_110() As String
            Get
                Return ResourceManager.GetString("Skill_JName_110", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_111() As String
            Get
                Return ResourceManager.GetString("Skill_JName_111", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_112() As String
            Get
                Return ResourceManager.GetString("Skill_JName_112", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_113() As String
            Get
                Return ResourceManager.GetString("Skill_JName_113", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_114() As String
            Get
                Return ResourceManager.GetString("Skill_JName_114", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_115() As String
            Get
                Return ResourceManager.GetString("Skill_JName_115", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_116() As String
            Get
                Return ResourceManager.GetString("Skill_JName_116", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_117() As String
            Get
                Return ResourceManager.GetString("Skill_JName_117", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_118() As String
            Get
                Return ResourceManager.GetString("Skill_JName_118", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_119() As String
            Get
                Return ResourceManager.GetString("Skill_JName_119", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_12() As String
            Get
                Return ResourceManager.GetString("Skill_JName_12", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_120() As String
            Get
                Return ResourceManager.GetString("Skill_JName_120", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_121() As String
            Get
                Return ResourceManager.GetString("Skill_JName_121", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_122() As String
            Get
                Return ResourceManager.GetString("Skill_JName_122", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_123() As String
            Get
                Return ResourceManager.GetString("Skill_JName_123", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_124() As String
            Get
                Return ResourceManager.GetString("Skill_JName_124", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_125() As String
            Get
                Return ResourceManager.GetString("Skill_JName_125", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_126() As String
            Get
                Return ResourceManager.GetString("Skill_JName_126", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_127() As String
            Get
                Return ResourceManager.GetString("Skill_JName_127", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_128() As String
            Get
                Return ResourceManager.GetString("Skill_JName_128", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_129() As String
            Get
                Return ResourceManager.GetString("Skill_JName_129", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_13() As String
            Get
                Return ResourceManager.GetString("Skill_JName_13", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_130() As String
            Get
                Return ResourceManager.GetString("Skill_JName_130", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_131() As String
            Get
                Return ResourceManager.GetString("Skill_JName_131", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_132() As String
            Get
                Return ResourceManager.GetString("Skill_JName_132", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_133() As String
            Get
                Return ResourceManager.GetString("Skill_JName_133", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_134() As String
            Get
                Return ResourceManager.GetString("Skill_JName_134", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_135() As String
            Get
                Return ResourceManager.GetString("Skill_JName_135", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_136() As String
            Get
                Return ResourceManager.GetString("Skill_JName_136", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_137() As String
            Get
                Return ResourceManager.GetString("Skill_JName_137", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_138() As String
            Get
                Return ResourceManager.GetString("Skill_JName_138", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_139() As String
            Get
                Return ResourceManager.GetString("Skill_JName_139", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_14() As String
            Get
                Return ResourceManager.GetString("Skill_JName_14", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_140() As String
            Get
                Return ResourceManager.GetString("Skill_JName_140", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_141() As String
            Get
                Return ResourceManager.GetString("Skill_JName_141", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_142() As String
            Get
                Return ResourceManager.GetString("Skill_JName_142", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_143() As String
            Get
                Return ResourceManager.GetString("Skill_JName_143", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_144() As String
            Get
                Return ResourceManager.GetString("Skill_JName_144", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_145() As String
            Get
                Return ResourceManager.GetString("Skill_JName_145", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_146() As String
            Get
                Return ResourceManager.GetString("Skill_JName_146", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_147() As String
            Get
                Return ResourceManager.GetString("Skill_JName_147", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_148() As String
            Get
                Return ResourceManager.GetString("Skill_JName_148", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_149() As String
            Get
                Return ResourceManager.GetString("Skill_JName_149", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_15() As String
            Get
                Return ResourceManager.GetString("Skill_JName_15", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_150() As String
            Get
                Return ResourceManager.GetString("Skill_JName_150", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_151() As String
            Get
                Return ResourceManager.GetString("Skill_JName_151", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_152() As String
            Get
                Return ResourceManager.GetString("Skill_JName_152", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_153() As String
            Get
                Return ResourceManager.GetString("Skill_JName_153", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_154() As String
            Get
                Return ResourceManager.GetString("Skill_JName_154", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_155() As String
            Get
                Return ResourceManager.GetString("Skill_JName_155", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_156() As String
            Get
                Return ResourceManager.GetString("Skill_JName_156", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_157() As String
            Get
                Return ResourceManager.GetString("Skill_JName_157", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_158() As String
            Get
                Return ResourceManager.GetString("Skill_JName_158", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_159() As String
            Get
                Return ResourceManager.GetString("Skill_JName_159", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_16() As String
            Get
                Return ResourceManager.GetString("Skill_JName_16", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_160() As String
            Get
                Return ResourceManager.GetString("Skill_JName_160", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_161() As String
            Get
                Return ResourceManager.GetString("Skill_JName_161", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_162() As String
            Get
                Return ResourceManager.GetString("Skill_JName_162", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_163() As String
            Get
                Return ResourceManager.GetString("Skill_JName_163", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_164() As String
            Get
                Return ResourceManager.GetString("Skill_JName_164", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_165() As String
            Get
                Return ResourceManager.GetString("Skill_JName_165", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_166() As String
            Get
                Return ResourceManager.GetString("Skill_JName_166", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_167() As String
            Get
                Return ResourceManager.GetString("Skill_JName_167", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_168() As String
            Get
                Return ResourceManager.GetString("Skill_JName_168", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_169() As String
            Get
                Return ResourceManager.GetString("Skill_JName_169", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_17() As String
            Get
                Return ResourceManager.GetString("Skill_JName_17", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_170() As String
            Get
                Return ResourceManager.GetString("Skill_JName_170", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_171() As String
            Get
                Return ResourceManager.GetString("Skill_JName_171", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_172() As String
            Get
                Return ResourceManager.GetString("Skill_JName_172", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_173() As String
            Get
                Return ResourceManager.GetString("Skill_JName_173", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_174() As String
            Get
                Return ResourceManager.GetString("Skill_JName_174", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_175() As String
            Get
                Return ResourceManager.GetString("Skill_JName_175", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_176() As String
            Get
                Return ResourceManager.GetString("Skill_JName_176", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_177() As String
            Get
                Return ResourceManager.GetString("Skill_JName_177", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_178() As String
            Get
                Return ResourceManager.GetString("Skill_JName_178", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_179() As String
            Get
                Return ResourceManager.GetString("Skill_JName_179", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_18() As String
            Get
                Return ResourceManager.GetString("Skill_JName_18", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_180() As String
            Get
                Return ResourceManager.GetString("Skill_JName_180", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_181() As String
            Get
                Return ResourceManager.GetString("Skill_JName_181", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_182() As String
            Get
                Return ResourceManager.GetString("Skill_JName_182", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_183() As String
            Get
                Return ResourceManager.GetString("Skill_JName_183", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_184() As String
            Get
                Return ResourceManager.GetString("Skill_JName_184", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_185() As String
            Get
                Return ResourceManager.GetString("Skill_JName_185", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_186() As String
            Get
                Return ResourceManager.GetString("Skill_JName_186", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_187() As String
            Get
                Return ResourceManager.GetString("Skill_JName_187", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_188() As String
            Get
                Return ResourceManager.GetString("Skill_JName_188", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_189() As String
            Get
                Return ResourceManager.GetString("Skill_JName_189", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_19() As String
            Get
                Return ResourceManager.GetString("Skill_JName_19", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_190() As String
            Get
                Return ResourceManager.GetString("Skill_JName_190", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_191() As String
            Get
                Return ResourceManager.GetString("Skill_JName_191", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_192() As String
            Get
                Return ResourceManager.GetString("Skill_JName_192", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_193() As String
            Get
                Return ResourceManager.GetString("Skill_JName_193", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_194() As String
            Get
                Return ResourceManager.GetString("Skill_JName_194", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_195() As String
            Get
                Return ResourceManager.GetString("Skill_JName_195", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_196() As String
            Get
                Return ResourceManager.GetString("Skill_JName_196", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_197() As String
            Get
                Return ResourceManager.GetString("Skill_JName_197", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_198() As String
            Get
                Return ResourceManager.GetString("Skill_JName_198", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_199() As String
            Get
                Return ResourceManager.GetString("Skill_JName_199", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_2() As String
            Get
                Return ResourceManager.GetString("Skill_JName_2", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_20() As String
            Get
                Return ResourceManager.GetString("Skill_JName_20", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_200() As String
            Get
                Return ResourceManager.GetString("Skill_JName_200", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_201() As String
            Get
                Return ResourceManager.GetString("Skill_JName_201", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_202() As String
            Get
                Return ResourceManager.GetString("Skill_JName_202", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_203() As String
            Get
                Return ResourceManager.GetString("Skill_JName_203", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_204() As String
            Get
                Return ResourceManager.GetString("Skill_JName_204", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_205() As String
            Get
                Return ResourceManager.GetString("Skill_JName_205", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_206() As String
            Get
                Return ResourceManager.GetString("Skill_JName_206", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_207() As String
            Get
                Return ResourceManager.GetString("Skill_JName_207", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_208() As String
            Get
                Return ResourceManager.GetString("Skill_JName_208", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_209() As String
            Get
                Return ResourceManager.GetString("Skill_JName_209", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_21() As String
            Get
                Return ResourceManager.GetString("Skill_JName_21", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_210() As String
            Get
                Return ResourceManager.GetString("Skill_JName_210", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_211() As String
            Get
                Return ResourceManager.GetString("Skill_JName_211", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_212() As String
            Get
                Return ResourceManager.GetString("Skill_JName_212", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_213() As String
            Get
                Return ResourceManager.GetString("Skill_JName_213", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_214() As String
            Get
                Return ResourceManager.GetString("Skill_JName_214", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_215() As String
            Get
                Return ResourceManager.GetString("Skill_JName_215", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_216() As String
            Get
                Return ResourceManager.GetString("Skill_JName_216", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_217() As String
            Get
                Return ResourceManager.GetString("Skill_JName_217", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_218() As String
            Get
                Return ResourceManager.GetString("Skill_JName_218", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_219() As String
            Get
                Return ResourceManager.GetString("Skill_JName_219", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_22() As String
            Get
                Return ResourceManager.GetString("Skill_JName_22", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_220() As String
            Get
                Return ResourceManager.GetString("Skill_JName_220", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_221() As String
            Get
                Return ResourceManager.GetString("Skill_JName_221", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_222() As String
            Get
                Return ResourceManager.GetString("Skill_JName_222", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_223() As String
            Get
                Return ResourceManager.GetString("Skill_JName_223", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_224() As String
            Get
                Return ResourceManager.GetString("Skill_JName_224", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_225() As String
            Get
                Return ResourceManager.GetString("Skill_JName_225", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_226() As String
            Get
                Return ResourceManager.GetString("Skill_JName_226", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_227() As String
            Get
                Return ResourceManager.GetString("Skill_JName_227", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_228() As String
            Get
                Return ResourceManager.GetString("Skill_JName_228", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_229() As String
            Get
                Return ResourceManager.GetString("Skill_JName_229", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_23() As String
            Get
                Return ResourceManager.GetString("Skill_JName_23", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_230() As String
            Get
                Return ResourceManager.GetString("Skill_JName_230", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_231() As String
            Get
                Return ResourceManager.GetString("Skill_JName_231", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_232() As String
            Get
                Return ResourceManager.GetString("Skill_JName_232", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_233() As String
            Get
                Return ResourceManager.GetString("Skill_JName_233", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_234() As String
            Get
                Return ResourceManager.GetString("Skill_JName_234", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_235() As String
            Get
                Return ResourceManager.GetString("Skill_JName_235", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_236() As String
            Get
                Return ResourceManager.GetString("Skill_JName_236", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_237() As String
            Get
                Return ResourceManager.GetString("Skill_JName_237", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_238() As String
            Get
                Return ResourceManager.GetString("Skill_JName_238", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_239() As String
            Get
                Return ResourceManager.GetString("Skill_JName_239", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_24() As String
            Get
                Return ResourceManager.GetString("Skill_JName_24", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_240() As String
            Get
                Return ResourceManager.GetString("Skill_JName_240", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_241() As String
            Get
                Return ResourceManager.GetString("Skill_JName_241", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_242() As String
            Get
                Return ResourceManager.GetString("Skill_JName_242", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_243() As String
            Get
                Return ResourceManager.GetString("Skill_JName_243", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_244() As String
            Get
                Return ResourceManager.GetString("Skill_JName_244", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_245() As String
            Get
                Return ResourceManager.GetString("Skill_JName_245", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_246() As String
            Get
                Return ResourceManager.GetString("Skill_JName_246", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_247() As String
            Get
                Return ResourceManager.GetString("Skill_JName_247", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_248() As String
            Get
                Return ResourceManager.GetString("Skill_JName_248", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_249() As String
            Get
                Return ResourceManager.GetString("Skill_JName_249", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_25() As String
            Get
                Return ResourceManager.GetString("Skill_JName_25", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_250() As String
            Get
                Return ResourceManager.GetString("Skill_JName_250", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_251() As String
            Get
                Return ResourceManager.GetString("Skill_JName_251", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_252() As String
            Get
                Return ResourceManager.GetString("Skill_JName_252", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_253() As String
            Get
                Return ResourceManager.GetString("Skill_JName_253", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_254() As String
            Get
                Return ResourceManager.GetString("Skill_JName_254", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_255() As String
            Get
                Return ResourceManager.GetString("Skill_JName_255", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_256() As String
            Get
                Return ResourceManager.GetString("Skill_JName_256", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_257() As String
            Get
                Return ResourceManager.GetString("Skill_JName_257", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_258() As String
            Get
                Return ResourceManager.GetString("Skill_JName_258", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_259() As String
            Get
                Return ResourceManager.GetString("Skill_JName_259", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_26() As String
            Get
                Return ResourceManager.GetString("Skill_JName_26", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_260() As String
            Get
                Return ResourceManager.GetString("Skill_JName_260", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_261() As String
            Get
                Return ResourceManager.GetString("Skill_JName_261", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_262() As String
            Get
                Return ResourceManager.GetString("Skill_JName_262", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_263() As String
            Get
                Return ResourceManager.GetString("Skill_JName_263", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_264() As String
            Get
                Return ResourceManager.GetString("Skill_JName_264", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_265() As String
            Get
                Return ResourceManager.GetString("Skill_JName_265", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_266() As String
            Get
                Return ResourceManager.GetString("Skill_JName_266", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_267() As String
            Get
                Return ResourceManager.GetString("Skill_JName_267", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_268() As String
            Get
                Return ResourceManager.GetString("Skill_JName_268", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_269() As String
            Get
                Return ResourceManager.GetString("Skill_JName_269", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_27() As String
            Get
                Return ResourceManager.GetString("Skill_JName_27", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_270() As String
            Get
                Return ResourceManager.GetString("Skill_JName_270", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_271() As String
            Get
                Return ResourceManager.GetString("Skill_JName_271", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_272() As String
            Get
                Return ResourceManager.GetString("Skill_JName_272", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_273() As String
            Get
                Return ResourceManager.GetString("Skill_JName_273", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_274() As String
            Get
                Return ResourceManager.GetString("Skill_JName_274", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_275() As String
            Get
                Return ResourceManager.GetString("Skill_JName_275", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_276() As String
            Get
                Return ResourceManager.GetString("Skill_JName_276", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_277() As String
            Get
                Return ResourceManager.GetString("Skill_JName_277", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_278() As String
            Get
                Return ResourceManager.GetString("Skill_JName_278", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  查找 System.String 类型的本地化资源。
        '</summary>
        Friend Shared ReadOnly Property Skill_JName_279() As String
            Get
                Return ResourceManager.GetString("Skill_JName_279", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
