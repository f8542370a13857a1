Partial Friend Class Editor

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    Friend Shared ReadOnly Property Identity_Descript_50() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_50", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_51() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_51", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_52() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_52", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_53() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_53", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_54() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_54", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_55() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_55", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_56() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_56", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_57() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_57", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_58() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_58", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_59() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_59", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_6() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_60() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_60", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_61() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_61", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_62() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_62", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_63() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_63", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_64() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_64", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_65() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_65", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_66() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_66", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_67() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_67", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_68() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_68", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_69() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_69", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_7() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_70() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_70", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_71() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_71", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_72() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_72", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_73() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_73", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_74() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_74", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_75() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_75", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_76() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_76", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_77() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_77", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_78() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_78", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_79() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_79", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_8() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_80() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_80", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_81() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_81", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_82() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_82", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_83() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_83", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_84() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_84", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_85() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_85", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_86() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_86", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_87() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_87", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_88() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_88", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_89() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_89", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_9() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_90() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_90", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_91() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_91", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_92() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_92", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_93() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_93", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_94() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_94", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_95() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_95", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_96() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_96", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_97() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_97", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_98() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_98", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_Descript_99() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_99", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_0() As String
        Get
            Return ResourceManager.GetString("Identity_EName_0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_1() As String
        Get
            Return ResourceManager.GetString("Identity_EName_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_10() As String
        Get
            Return ResourceManager.GetString("Identity_EName_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_100() As String
        Get
            Return ResourceManager.GetString("Identity_EName_100", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_101() As String
        Get
            Return ResourceManager.GetString("Identity_EName_101", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_102() As String
        Get
            Return ResourceManager.GetString("Identity_EName_102", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_103() As String
        Get
            Return ResourceManager.GetString("Identity_EName_103", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_104() As String
        Get
            Return ResourceManager.GetString("Identity_EName_104", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_105() As String
        Get
            Return ResourceManager.GetString("Identity_EName_105", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_106() As String
        Get
            Return ResourceManager.GetString("Identity_EName_106", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_107() As String
        Get
            Return ResourceManager.GetString("Identity_EName_107", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_108() As String
        Get
            Return ResourceManager.GetString("Identity_EName_108", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_109() As String
        Get
            Return ResourceManager.GetString("Identity_EName_109", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_11() As String
        Get
            Return ResourceManager.GetString("Identity_EName_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_110() As String
        Get
            Return ResourceManager.GetString("Identity_EName_110", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_111() As String
        Get
            Return ResourceManager.GetString("Identity_EName_111", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_112() As String
        Get
            Return ResourceManager.GetString("Identity_EName_112", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_113() As String
        Get
            Return ResourceManager.GetString("Identity_EName_113", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_114() As String
        Get
            Return ResourceManager.GetString("Identity_EName_114", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_115() As String
        Get
            Return ResourceManager.GetString("Identity_EName_115", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_116() As String
        Get
            Return ResourceManager.GetString("Identity_EName_116", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_117() As String
        Get
            Return ResourceManager.GetString("Identity_EName_117", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_118() As String
        Get
            Return ResourceManager.GetString("Identity_EName_118", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_119() As String
        Get
            Return ResourceManager.GetString("Identity_EName_119", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_12() As String
        Get
            Return ResourceManager.GetString("Identity_EName_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_120() As String
        Get
            Return ResourceManager.GetString("Identity_EName_120", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_121() As String
        Get
            Return ResourceManager.GetString("Identity_EName_121", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_122() As String
        Get
            Return ResourceManager.GetString("Identity_EName_122", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_123() As String
        Get
            Return ResourceManager.GetString("Identity_EName_123", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_13() As String
        Get
            Return ResourceManager.GetString("Identity_EName_13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_14() As String
        Get
            Return ResourceManager.GetString("Identity_EName_14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_15() As String
        Get
            Return ResourceManager.GetString("Identity_EName_15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_16() As String
        Get
            Return ResourceManager.GetString("Identity_EName_16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_17() As String
        Get
            Return ResourceManager.GetString("Identity_EName_17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_18() As String
        Get
            Return ResourceManager.GetString("Identity_EName_18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_19() As String
        Get
            Return ResourceManager.GetString("Identity_EName_19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_2() As String
        Get
            Return ResourceManager.GetString("Identity_EName_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_20() As String
        Get
            Return ResourceManager.GetString("Identity_EName_20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_21() As String
        Get
            Return ResourceManager.GetString("Identity_EName_21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_22() As String
        Get
            Return ResourceManager.GetString("Identity_EName_22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_23() As String
        Get
            Return ResourceManager.GetString("Identity_EName_23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_24() As String
        Get
            Return ResourceManager.GetString("Identity_EName_24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_25() As String
        Get
            Return ResourceManager.GetString("Identity_EName_25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_26() As String
        Get
            Return ResourceManager.GetString("Identity_EName_26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_27() As String
        Get
            Return ResourceManager.GetString("Identity_EName_27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_28() As String
        Get
            Return ResourceManager.GetString("Identity_EName_28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_29() As String
        Get
            Return ResourceManager.GetString("Identity_EName_29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_3() As String
        Get
            Return ResourceManager.GetString("Identity_EName_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_30() As String
        Get
            Return ResourceManager.GetString("Identity_EName_30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_31() As String
        Get
            Return ResourceManager.GetString("Identity_EName_31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_32() As String
        Get
            Return ResourceManager.GetString("Identity_EName_32", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_33() As String
        Get
            Return ResourceManager.GetString("Identity_EName_33", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_34() As String
        Get
            Return ResourceManager.GetString("Identity_EName_34", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_35() As String
        Get
            Return ResourceManager.GetString("Identity_EName_35", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_36() As String
        Get
            Return ResourceManager.GetString("Identity_EName_36", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_37() As String
        Get
            Return ResourceManager.GetString("Identity_EName_37", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_38() As String
        Get
            Return ResourceManager.GetString("Identity_EName_38", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_39() As String
        Get
            Return ResourceManager.GetString("Identity_EName_39", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_4() As String
        Get
            Return ResourceManager.GetString("Identity_EName_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_40() As String
        Get
            Return ResourceManager.GetString("Identity_EName_40", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_41() As String
        Get
            Return ResourceManager.GetString("Identity_EName_41", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_42() As String
        Get
            Return ResourceManager.GetString("Identity_EName_42", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_43() As String
        Get
            Return ResourceManager.GetString("Identity_EName_43", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_44() As String
        Get
            Return ResourceManager.GetString("Identity_EName_44", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_45() As String
        Get
            Return ResourceManager.GetString("Identity_EName_45", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_46() As String
        Get
            Return ResourceManager.GetString("Identity_EName_46", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_47() As String
        Get
            Return ResourceManager.GetString("Identity_EName_47", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_48() As String
        Get
            Return ResourceManager.GetString("Identity_EName_48", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_49() As String
        Get
            Return ResourceManager.GetString("Identity_EName_49", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_5() As String
        Get
            Return ResourceManager.GetString("Identity_EName_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_50() As String
        Get
            Return ResourceManager.GetString("Identity_EName_50", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_51() As String
        Get
            Return ResourceManager.GetString("Identity_EName_51", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_52() As String
        Get
            Return ResourceManager.GetString("Identity_EName_52", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_53() As String
        Get
            Return ResourceManager.GetString("Identity_EName_53", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_54() As String
        Get
            Return ResourceManager.GetString("Identity_EName_54", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_55() As String
        Get
            Return ResourceManager.GetString("Identity_EName_55", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_56() As String
        Get
            Return ResourceManager.GetString("Identity_EName_56", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_57() As String
        Get
            Return ResourceManager.GetString("Identity_EName_57", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_58() As String
        Get
            Return ResourceManager.GetString("Identity_EName_58", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_59() As String
        Get
            Return ResourceManager.GetString("Identity_EName_59", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_6() As String
        Get
            Return ResourceManager.GetString("Identity_EName_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_60() As String
        Get
            Return ResourceManager.GetString("Identity_EName_60", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_61() As String
        Get
            Return ResourceManager.GetString("Identity_EName_61", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_62() As String
        Get
            Return ResourceManager.GetString("Identity_EName_62", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_63() As String
        Get
            Return ResourceManager.GetString("Identity_EName_63", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_64() As String
        Get
            Return ResourceManager.GetString("Identity_EName_64", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_65() As String
        Get
            Return ResourceManager.GetString("Identity_EName_65", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_66() As String
        Get
            Return ResourceManager.GetString("Identity_EName_66", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_67() As String
        Get
            Return ResourceManager.GetString("Identity_EName_67", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_68() As String
        Get
            Return ResourceManager.GetString("Identity_EName_68", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_69() As String
        Get
            Return ResourceManager.GetString("Identity_EName_69", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_7() As String
        Get
            Return ResourceManager.GetString("Identity_EName_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_70() As String
        Get
            Return ResourceManager.GetString("Identity_EName_70", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_71() As String
        Get
            Return ResourceManager.GetString("Identity_EName_71", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_72() As String
        Get
            Return ResourceManager.GetString("Identity_EName_72", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_73() As String
        Get
            Return ResourceManager.GetString("Identity_EName_73", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_74() As String
        Get
            Return ResourceManager.GetString("Identity_EName_74", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_75() As String
        Get
            Return ResourceManager.GetString("Identity_EName_75", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_76() As String
        Get
            Return ResourceManager.GetString("Identity_EName_76", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_77() As String
        Get
            Return ResourceManager.GetString("Identity_EName_77", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_78() As String
        Get
            Return ResourceManager.GetString("Identity_EName_78", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_79() As String
        Get
            Return ResourceManager.GetString("Identity_EName_79", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_8() As String
        Get
            Return ResourceManager.GetString("Identity_EName_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_80() As String
        Get
            Return ResourceManager.GetString("Identity_EName_80", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_81() As String
        Get
            Return ResourceManager.GetString("Identity_EName_81", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_82() As String
        Get
            Return ResourceManager.GetString("Identity_EName_82", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_83() As String
        Get
            Return ResourceManager.GetString("Identity_EName_83", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_84() As String
        Get
            Return ResourceManager.GetString("Identity_EName_84", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_85() As String
        Get
            Return ResourceManager.GetString("Identity_EName_85", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_86() As String
        Get
            Return ResourceManager.GetString("Identity_EName_86", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_87() As String
        Get
            Return ResourceManager.GetString("Identity_EName_87", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_88() As String
        Get
            Return ResourceManager.GetString("Identity_EName_88", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_89() As String
        Get
            Return ResourceManager.GetString("Identity_EName_89", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_9() As String
        Get
            Return ResourceManager.GetString("Identity_EName_9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_90() As String
        Get
            Return ResourceManager.GetString("Identity_EName_90", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_91() As String
        Get
            Return ResourceManager.GetString("Identity_EName_91", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_92() As String
        Get
            Return ResourceManager.GetString("Identity_EName_92", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_93() As String
        Get
            Return ResourceManager.GetString("Identity_EName_93", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_94() As String
        Get
            Return ResourceManager.GetString("Identity_EName_94", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_95() As String
        Get
            Return ResourceManager.GetString("Identity_EName_95", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_96() As String
        Get
            Return ResourceManager.GetString("Identity_EName_96", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_97() As String
        Get
            Return ResourceManager.GetString("Identity_EName_97", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_98() As String
        Get
            Return ResourceManager.GetString("Identity_EName_98", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_EName_99() As String
        Get
            Return ResourceManager.GetString("Identity_EName_99", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_0() As String
        Get
            Return ResourceManager.GetString("Identity_JName_0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_1() As String
        Get
            Return ResourceManager.GetString("Identity_JName_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_10() As String
        Get
            Return ResourceManager.GetString("Identity_JName_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_100() As String
        Get
            Return ResourceManager.GetString("Identity_JName_100", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_101() As String
        Get
            Return ResourceManager.GetString("Identity_JName_101", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_102() As String
        Get
            Return ResourceManager.GetString("Identity_JName_102", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_103() As String
        Get
            Return ResourceManager.GetString("Identity_JName_103", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_104() As String
        Get
            Return ResourceManager.GetString("Identity_JName_104", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_105() As String
        Get
            Return ResourceManager.GetString("Identity_JName_105", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_106() As String
        Get
            Return ResourceManager.GetString("Identity_JName_106", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_107() As String
        Get
            Return ResourceManager.GetString("Identity_JName_107", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_108() As String
        Get
            Return ResourceManager.GetString("Identity_JName_108", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_109() As String
        Get
            Return ResourceManager.GetString("Identity_JName_109", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_11() As String
        Get
            Return ResourceManager.GetString("Identity_JName_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_110() As String
        Get
            Return ResourceManager.GetString("Identity_JName_110", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_111() As String
        Get
            Return ResourceManager.GetString("Identity_JName_111", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_112() As String
        Get
            Return ResourceManager.GetString("Identity_JName_112", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_113() As String
        Get
            Return ResourceManager.GetString("Identity_JName_113", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_114() As String
        Get
            Return ResourceManager.GetString("Identity_JName_114", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_115() As String
        Get
            Return ResourceManager.GetString("Identity_JName_115", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_116() As String
        Get
            Return ResourceManager.GetString("Identity_JName_116", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_117() As String
        Get
            Return ResourceManager.GetString("Identity_JName_117", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_118() As String
        Get
            Return ResourceManager.GetString("Identity_JName_118", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_119() As String
        Get
            Return ResourceManager.GetString("Identity_JName_119", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_12() As String
        Get
            Return ResourceManager.GetString("Identity_JName_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_120() As String
        Get
            Return ResourceManager.GetString("Identity_JName_120", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_121() As String
        Get
            Return ResourceManager.GetString("Identity_JName_121", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_122() As String
        Get
            Return ResourceManager.GetString("Identity_JName_122", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_123() As String
        Get
            Return ResourceManager.GetString("Identity_JName_123", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_13() As String
        Get
            Return ResourceManager.GetString("Identity_JName_13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_14() As String
        Get
            Return ResourceManager.GetString("Identity_JName_14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_15() As String
        Get
            Return ResourceManager.GetString("Identity_JName_15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_16() As String
        Get
            Return ResourceManager.GetString("Identity_JName_16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_17() As String
        Get
            Return ResourceManager.GetString("Identity_JName_17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_18() As String
        Get
            Return ResourceManager.GetString("Identity_JName_18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_19() As String
        Get
            Return ResourceManager.GetString("Identity_JName_19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_2() As String
        Get
            Return ResourceManager.GetString("Identity_JName_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_20() As String
        Get
            Return ResourceManager.GetString("Identity_JName_20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_21() As String
        Get
            Return ResourceManager.GetString("Identity_JName_21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_22() As String
        Get
            Return ResourceManager.GetString("Identity_JName_22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_23() As String
        Get
            Return ResourceManager.GetString("Identity_JName_23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_24() As String
        Get
            Return ResourceManager.GetString("Identity_JName_24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_25() As String
        Get
            Return ResourceManager.GetString("Identity_JName_25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_26() As String
        Get
            Return ResourceManager.GetString("Identity_JName_26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_27() As String
        Get
            Return ResourceManager.GetString("Identity_JName_27", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_28() As String
        Get
            Return ResourceManager.GetString("Identity_JName_28", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_29() As String
        Get
            Return ResourceManager.GetString("Identity_JName_29", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_3() As String
        Get
            Return ResourceManager.GetString("Identity_JName_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_30() As String
        Get
            Return ResourceManager.GetString("Identity_JName_30", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_31() As String
        Get
            Return ResourceManager.GetString("Identity_JName_31", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_32() As String
        Get
            Return ResourceManager.GetString("Identity_JName_32", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_33() As String
        Get
            Return ResourceManager.GetString("Identity_JName_33", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_34() As String
        Get
            Return ResourceManager.GetString("Identity_JName_34", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_35() As String
        Get
            Return ResourceManager.GetString("Identity_JName_35", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Identity_JName_36() As String
        Get
            Return ResourceManager.GetString("Identity_JName_36", resourceCulture)
        End Get
    End Property

End Class
