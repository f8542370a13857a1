Partial Friend Class Editor

    Friend Shared ReadOnly Property Identity_JName_37() As String
        Get
            Return ResourceManager.GetString("Identity_JName_37", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_38() As String
        Get
            Return ResourceManager.GetString("Identity_JName_38", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_39() As String
        Get
            Return ResourceManager.GetString("Identity_JName_39", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_4() As String
        Get
            Return ResourceManager.GetString("Identity_JName_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_40() As String
        Get
            Return ResourceManager.GetString("Identity_JName_40", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_41() As String
        Get
            Return ResourceManager.GetString("Identity_JName_41", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_42() As String
        Get
            Return ResourceManager.GetString("Identity_JName_42", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_43() As String
        Get
            Return ResourceManager.GetString("Identity_JName_43", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_44() As String
        Get
            Return ResourceManager.GetString("Identity_JName_44", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_45() As String
        Get
            Return ResourceManager.GetString("Identity_JName_45", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_46() As String
        Get
            Return ResourceManager.GetString("Identity_JName_46", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_47() As String
        Get
            Return ResourceManager.GetString("Identity_JName_47", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_48() As String
        Get
            Return ResourceManager.GetString("Identity_JName_48", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_49() As String
        Get
            Return ResourceManager.GetString("Identity_JName_49", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_5() As String
        Get
            Return ResourceManager.GetString("Identity_JName_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_50() As String
        Get
            Return ResourceManager.GetString("Identity_JName_50", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_51() As String
        Get
            Return ResourceManager.GetString("Identity_JName_51", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_52() As String
        Get
            Return ResourceManager.GetString("Identity_JName_52", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_53() As String
        Get
            Return ResourceManager.GetString("Identity_JName_53", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_54() As String
        Get
            Return ResourceManager.GetString("Identity_JName_54", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_55() As String
        Get
            Return ResourceManager.GetString("Identity_JName_55", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_56() As String
        Get
            Return ResourceManager.GetString("Identity_JName_56", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_57() As String
        Get
            Return ResourceManager.GetString("Identity_JName_57", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_58() As String
        Get
            Return ResourceManager.GetString("Identity_JName_58", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_59() As String
        Get
            Return ResourceManager.GetString("Identity_JName_59", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_6() As String
        Get
            Return ResourceManager.GetString("Identity_JName_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_60() As String
        Get
            Return ResourceManager.GetString("Identity_JName_60", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_61() As String
        Get
            Return ResourceManager.GetString("Identity_JName_61", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_62() As String
        Get
            Return ResourceManager.GetString("Identity_JName_62", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_63() As String
        Get
            Return ResourceManager.GetString("Identity_JName_63", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_64() As String
        Get
            Return ResourceManager.GetString("Identity_JName_64", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_65() As String
        Get
            Return ResourceManager.GetString("Identity_JName_65", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_66() As String
        Get
            Return ResourceManager.GetString("Identity_JName_66", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_67() As String
        Get
            Return ResourceManager.GetString("Identity_JName_67", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_68() As String
        Get
            Return ResourceManager.GetString("Identity_JName_68", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_69() As String
        Get
            Return ResourceManager.GetString("Identity_JName_69", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_7() As String
        Get
            Return ResourceManager.GetString("Identity_JName_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_70() As String
        Get
            Return ResourceManager.GetString("Identity_JName_70", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_71() As String
        Get
            Return ResourceManager.GetString("Identity_JName_71", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_72() As String
        Get
            Return ResourceManager.GetString("Identity_JName_72", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_73() As String
        Get
            Return ResourceManager.GetString("Identity_JName_73", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_74() As String
        Get
            Return ResourceManager.GetString("Identity_JName_74", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_75() As String
        Get
            Return ResourceManager.GetString("Identity_JName_75", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_76() As String
        Get
            Return ResourceManager.GetString("Identity_JName_76", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_77() As String
        Get
            Return ResourceManager.GetString("Identity_JName_77", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_78() As String
        Get
            Return ResourceManager.GetString("Identity_JName_78", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_79() As String
        Get
            Return ResourceManager.GetString("Identity_JName_79", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_8() As String
        Get
            Return ResourceManager.GetString("Identity_JName_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_80() As String
        Get
            Return ResourceManager.GetString("Identity_JName_80", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_81() As String
        Get
            Return ResourceManager.GetString("Identity_JName_81", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_82() As String
        Get
            Return ResourceManager.GetString("Identity_JName_82", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_83() As String
        Get
            Return ResourceManager.GetString("Identity_JName_83", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_84() As String
        Get
            Return ResourceManager.GetString("Identity_JName_84", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_85() As String
        Get
            Return ResourceManager.GetString("Identity_JName_85", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_86() As String
        Get
            Return ResourceManager.GetString("Identity_JName_86", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_87() As String
        Get
            Return ResourceManager.GetString("Identity_JName_87", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_88() As String
        Get
            Return ResourceManager.GetString("Identity_JName_88", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_89() As String
        Get
            Return ResourceManager.GetString("Identity_JName_89", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_9() As String
        Get
            Return ResourceManager.GetString("Identity_JName_9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_90() As String
        Get
            Return ResourceManager.GetString("Identity_JName_90", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_91() As String
        Get
            Return ResourceManager.GetString("Identity_JName_91", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_92() As String
        Get
            Return ResourceManager.GetString("Identity_JName_92", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_93() As String
        Get
            Return ResourceManager.GetString("Identity_JName_93", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_94() As String
        Get
            Return ResourceManager.GetString("Identity_JName_94", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_95() As String
        Get
            Return ResourceManager.GetString("Identity_JName_95", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_96() As String
        Get
            Return ResourceManager.GetString("Identity_JName_96", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_97() As String
        Get
            Return ResourceManager.GetString("Identity_JName_97", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_98() As String
        Get
            Return ResourceManager.GetString("Identity_JName_98", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_99() As String
        Get
            Return ResourceManager.GetString("Identity_JName_99", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_1() As String
        Get
            Return ResourceManager.GetString("Items_CName_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_10() As String
        Get
            Return ResourceManager.GetString("Items_CName_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_100() As String
        Get
            Return ResourceManager.GetString("Items_CName_100", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_101() As String
        Get
            Return ResourceManager.GetString("Items_CName_101", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_102() As String
        Get
            Return ResourceManager.GetString("Items_CName_102", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_103() As String
        Get
            Return ResourceManager.GetString("Items_CName_103", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_104() As String
        Get
            Return ResourceManager.GetString("Items_CName_104", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_105() As String
        Get
            Return ResourceManager.GetString("Items_CName_105", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_106() As String
        Get
            Return ResourceManager.GetString("Items_CName_106", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_107() As String
        Get
            Return ResourceManager.GetString("Items_CName_107", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_108() As String
        Get
            Return ResourceManager.GetString("Items_CName_108", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_109() As String
        Get
            Return ResourceManager.GetString("Items_CName_109", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_11() As String
        Get
            Return ResourceManager.GetString("Items_CName_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_110() As String
        Get
            Return ResourceManager.GetString("Items_CName_110", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_111() As String
        Get
            Return ResourceManager.GetString("Items_CName_111", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_112() As String
        Get
            Return ResourceManager.GetString("Items_CName_112", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_113() As String
        Get
            Return ResourceManager.GetString("Items_CName_113", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_114() As String
        Get
            Return ResourceManager.GetString("Items_CName_114", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_115() As String
        Get
            Return ResourceManager.GetString("Items_CName_115", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_116() As String
        Get
            Return ResourceManager.GetString("Items_CName_116", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_117() As String
        Get
            Return ResourceManager.GetString("Items_CName_117", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_118() As String
        Get
            Return ResourceManager.GetString("Items_CName_118", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_119() As String
        Get
            Return ResourceManager.GetString("Items_CName_119", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_12() As String
        Get
            Return ResourceManager.GetString("Items_CName_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_120() As String
        Get
            Return ResourceManager.GetString("Items_CName_120", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_121() As String
        Get
            Return ResourceManager.GetString("Items_CName_121", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_122() As String
        Get
            Return ResourceManager.GetString("Items_CName_122", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_123() As String
        Get
            Return ResourceManager.GetString("Items_CName_123", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_124() As String
        Get
            Return ResourceManager.GetString("Items_CName_124", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_125() As String
        Get
            Return ResourceManager.GetString("Items_CName_125", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_126() As String
        Get
            Return ResourceManager.GetString("Items_CName_126", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_127() As String
        Get
            Return ResourceManager.GetString("Items_CName_127", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_128() As String
        Get
            Return ResourceManager.GetString("Items_CName_128", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_129() As String
        Get
            Return ResourceManager.GetString("Items_CName_129", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_13() As String
        Get
            Return ResourceManager.GetString("Items_CName_13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_130() As String
        Get
            Return ResourceManager.GetString("Items_CName_130", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_131() As String
        Get
            Return ResourceManager.GetString("Items_CName_131", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_132() As String
        Get
            Return ResourceManager.GetString("Items_CName_132", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_133() As String
        Get
            Return ResourceManager.GetString("Items_CName_133", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_134() As String
        Get
            Return ResourceManager.GetString("Items_CName_134", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_135() As String
        Get
            Return ResourceManager.GetString("Items_CName_135", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_136() As String
        Get
            Return ResourceManager.GetString("Items_CName_136", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_137() As String
        Get
            Return ResourceManager.GetString("Items_CName_137", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_138() As String
        Get
            Return ResourceManager.GetString("Items_CName_138", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_139() As String
        Get
            Return ResourceManager.GetString("Items_CName_139", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_14() As String
        Get
            Return ResourceManager.GetString("Items_CName_14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_140() As String
        Get
            Return ResourceManager.GetString("Items_CName_140", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_141() As String
        Get
            Return ResourceManager.GetString("Items_CName_141", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_142() As String
        Get
            Return ResourceManager.GetString("Items_CName_142", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_143() As String
        Get
            Return ResourceManager.GetString("Items_CName_143", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_144() As String
        Get
            Return ResourceManager.GetString("Items_CName_144", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_145() As String
        Get
            Return ResourceManager.GetString("Items_CName_145", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_146() As String
        Get
            Return ResourceManager.GetString("Items_CName_146", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_147() As String
        Get
            Return ResourceManager.GetString("Items_CName_147", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_148() As String
        Get
            Return ResourceManager.GetString("Items_CName_148", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_149() As String
        Get
            Return ResourceManager.GetString("Items_CName_149", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_15() As String
        Get
            Return ResourceManager.GetString("Items_CName_15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_150() As String
        Get
            Return ResourceManager.GetString("Items_CName_150", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_151() As String
        Get
            Return ResourceManager.GetString("Items_CName_151", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_152() As String
        Get
            Return ResourceManager.GetString("Items_CName_152", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_153() As String
        Get
            Return ResourceManager.GetString("Items_CName_153", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_154() As String
        Get
            Return ResourceManager.GetString("Items_CName_154", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_155() As String
        Get
            Return ResourceManager.GetString("Items_CName_155", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_156() As String
        Get
            Return ResourceManager.GetString("Items_CName_156", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_157() As String
        Get
            Return ResourceManager.GetString("Items_CName_157", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_158() As String
        Get
            Return ResourceManager.GetString("Items_CName_158", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_159() As String
        Get
            Return ResourceManager.GetString("Items_CName_159", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_16() As String
        Get
            Return ResourceManager.GetString("Items_CName_16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_160() As String
        Get
            Return ResourceManager.GetString("Items_CName_160", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_161() As String
        Get
            Return ResourceManager.GetString("Items_CName_161", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_162() As String
        Get
            Return ResourceManager.GetString("Items_CName_162", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_163() As String
        Get
            Return ResourceManager.GetString("Items_CName_163", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_164() As String
        Get
            Return ResourceManager.GetString("Items_CName_164", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_165() As String
        Get
            Return ResourceManager.GetString("Items_CName_165", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_166() As String
        Get
            Return ResourceManager.GetString("Items_CName_166", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_167() As String
        Get
            Return ResourceManager.GetString("Items_CName_167", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_168() As String
        Get
            Return ResourceManager.GetString("Items_CName_168", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_169() As String
        Get
            Return ResourceManager.GetString("Items_CName_169", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_17() As String
        Get
            Return ResourceManager.GetString("Items_CName_17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_170() As String
        Get
            Return ResourceManager.GetString("Items_CName_170", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_171() As String
        Get
            Return ResourceManager.GetString("Items_CName_171", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_172() As String
        Get
            Return ResourceManager.GetString("Items_CName_172", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_173() As String
        Get
            Return ResourceManager.GetString("Items_CName_173", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_174() As String
        Get
            Return ResourceManager.GetString("Items_CName_174", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_175() As String
        Get
            Return ResourceManager.GetString("Items_CName_175", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_176() As String
        Get
            Return ResourceManager.GetString("Items_CName_176", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_177() As String
        Get
            Return ResourceManager.GetString("Items_CName_177", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_178() As String
        Get
            Return ResourceManager.GetString("Items_CName_178", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_179() As String
        Get
            Return ResourceManager.GetString("Items_CName_179", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_18() As String
        Get
            Return ResourceManager.GetString("Items_CName_18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_180() As String
        Get
            Return ResourceManager.GetString("Items_CName_180", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_181() As String
        Get
            Return ResourceManager.GetString("Items_CName_181", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_182() As String
        Get
            Return ResourceManager.GetString("Items_CName_182", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_183() As String
        Get
            Return ResourceManager.GetString("Items_CName_183", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_184() As String
        Get
            Return ResourceManager.GetString("Items_CName_184", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_185() As String
        Get
            Return ResourceManager.GetString("Items_CName_185", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_186() As String
        Get
            Return ResourceManager.GetString("Items_CName_186", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_187() As String
        Get
            Return ResourceManager.GetString("Items_CName_187", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_188() As String
        Get
            Return ResourceManager.GetString("Items_CName_188", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_189() As String
        Get
            Return ResourceManager.GetString("Items_CName_189", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_19() As String
        Get
            Return ResourceManager.GetString("Items_CName_19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_190() As String
        Get
            Return ResourceManager.GetString("Items_CName_190", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_191() As String
        Get
            Return ResourceManager.GetString("Items_CName_191", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_192() As String
        Get
            Return ResourceManager.GetString("Items_CName_192", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_193() As String
        Get
            Return ResourceManager.GetString("Items_CName_193", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_194() As String
        Get
            Return ResourceManager.GetString("Items_CName_194", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_195() As String
        Get
            Return ResourceManager.GetString("Items_CName_195", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_196() As String
        Get
            Return ResourceManager.GetString("Items_CName_196", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_197() As String
        Get
            Return ResourceManager.GetString("Items_CName_197", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_198() As String
        Get
            Return ResourceManager.GetString("Items_CName_198", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_199() As String
        Get
            Return ResourceManager.GetString("Items_CName_199", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_2() As String
        Get
            Return ResourceManager.GetString("Items_CName_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_20() As String
        Get
            Return ResourceManager.GetString("Items_CName_20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_200() As String
        Get
            Return ResourceManager.GetString("Items_CName_200", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_201() As String
        Get
            Return ResourceManager.GetString("Items_CName_201", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_202() As String
        Get
            Return ResourceManager.GetString("Items_CName_202", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_203() As String
        Get
            Return ResourceManager.GetString("Items_CName_203", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_204() As String
        Get
            Return ResourceManager.GetString("Items_CName_204", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_205() As String
        Get
            Return ResourceManager.GetString("Items_CName_205", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_206() As String
        Get
            Return ResourceManager.GetString("Items_CName_206", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_207() As String
        Get
            Return ResourceManager.GetString("Items_CName_207", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_208() As String
        Get
            Return ResourceManager.GetString("Items_CName_208", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_209() As String
        Get
            Return ResourceManager.GetString("Items_CName_209", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_21() As String
        Get
            Return ResourceManager.GetString("Items_CName_21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_210() As String
        Get
            Return ResourceManager.GetString("Items_CName_210", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_211() As String
        Get
            Return ResourceManager.GetString("Items_CName_211", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_212() As String
        Get
            Return ResourceManager.GetString("Items_CName_212", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_213() As String
        Get
            Return ResourceManager.GetString("Items_CName_213", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_214() As String
        Get
            Return ResourceManager.GetString("Items_CName_214", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_215() As String
        Get
            Return ResourceManager.GetString("Items_CName_215", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_216() As String
        Get
            Return ResourceManager.GetString("Items_CName_216", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_217() As String
        Get
            Return ResourceManager.GetString("Items_CName_217", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_218() As String
        Get
            Return ResourceManager.GetString("Items_CName_218", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_219() As String
        Get
            Return ResourceManager.GetString("Items_CName_219", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_22() As String
        Get
            Return ResourceManager.GetString("Items_CName_22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_220() As String
        Get
            Return ResourceManager.GetString("Items_CName_220", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_221() As String
        Get
            Return ResourceManager.GetString("Items_CName_221", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_222() As String
        Get
            Return ResourceManager.GetString("Items_CName_222", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_223() As String
        Get
            Return ResourceManager.GetString("Items_CName_223", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_224() As String
        Get
            Return ResourceManager.GetString("Items_CName_224", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_225() As String
        Get
            Return ResourceManager.GetString("Items_CName_225", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_226() As String
        Get
            Return ResourceManager.GetString("Items_CName_226", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_227() As String
        Get
            Return ResourceManager.GetString("Items_CName_227", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_228() As String
        Get
            Return ResourceManager.GetString("Items_CName_228", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_229() As String
        Get
            Return ResourceManager.GetString("Items_CName_229", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_23() As String
        Get
            Return ResourceManager.GetString("Items_CName_23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_230() As String
        Get
            Return ResourceManager.GetString("Items_CName_230", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_231() As String
        Get
            Return ResourceManager.GetString("Items_CName_231", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_232() As String
        Get
            Return ResourceManager.GetString("Items_CName_232", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_233() As String
        Get
            Return ResourceManager.GetString("Items_CName_233", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_234() As String
        Get
            Return ResourceManager.GetString("Items_CName_234", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_235() As String
        Get
            Return ResourceManager.GetString("Items_CName_235", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_236() As String
        Get
            Return ResourceManager.GetString("Items_CName_236", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_237() As String
        Get
            Return ResourceManager.GetString("Items_CName_237", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_238() As String
        Get
            Return ResourceManager.GetString("Items_CName_238", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_239() As String
        Get
            Return ResourceManager.GetString("Items_CName_239", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_24() As String
        Get
            Return ResourceManager.GetString("Items_CName_24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_240() As String
        Get
            Return ResourceManager.GetString("Items_CName_240", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_241() As String
        Get
            Return ResourceManager.GetString("Items_CName_241", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_242() As String
        Get
            Return ResourceManager.GetString("Items_CName_242", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_243() As String
        Get
            Return ResourceManager.GetString("Items_CName_243", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_244() As String
        Get
            Return ResourceManager.GetString("Items_CName_244", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_245() As String
        Get
            Return ResourceManager.GetString("Items_CName_245", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_246() As String
        Get
            Return ResourceManager.GetString("Items_CName_246", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_247() As String
        Get
            Return ResourceManager.GetString("Items_CName_247", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_248() As String
        Get
            Return ResourceManager.GetString("Items_CName_248", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_249() As String
        Get
            Return ResourceManager.GetString("Items_CName_249", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_25() As String
        Get
            Return ResourceManager.GetString("Items_CName_25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_250() As String
        Get
            Return ResourceManager.GetString("Items_CName_250", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_251() As String
        Get
            Return ResourceManager.GetString("Items_CName_251", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_252() As String
        Get
            Return ResourceManager.GetString("Items_CName_252", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Items_CName_253() As String
        Get
            Return ResourceManager.GetString("Items_CName_253", resourceCulture)
        End Get
    End Property

End Class
