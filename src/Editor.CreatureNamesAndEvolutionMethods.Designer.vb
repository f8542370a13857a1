Partial Friend Class Editor

    Friend Shared ReadOnly Property PM_JName_466() As String
        Get
            Return ResourceManager.GetString("PM_JName_466", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_467() As String
        Get
            Return ResourceManager.GetString("PM_JName_467", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_468() As String
        Get
            Return ResourceManager.GetString("PM_JName_468", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_469() As String
        Get
            Return ResourceManager.GetString("PM_JName_469", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_47() As String
        Get
            Return ResourceManager.GetString("PM_JName_47", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_470() As String
        Get
            Return ResourceManager.GetString("PM_JName_470", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_471() As String
        Get
            Return ResourceManager.GetString("PM_JName_471", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_472() As String
        Get
            Return ResourceManager.GetString("PM_JName_472", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_473() As String
        Get
            Return ResourceManager.GetString("PM_JName_473", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_474() As String
        Get
            Return ResourceManager.GetString("PM_JName_474", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_475() As String
        Get
            Return ResourceManager.GetString("PM_JName_475", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_476() As String
        Get
            Return ResourceManager.GetString("PM_JName_476", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_477() As String
        Get
            Return ResourceManager.GetString("PM_JName_477", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_478() As String
        Get
            Return ResourceManager.GetString("PM_JName_478", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_479() As String
        Get
            Return ResourceManager.GetString("PM_JName_479", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_48() As String
        Get
            Return ResourceManager.GetString("PM_JName_48", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_480() As String
        Get
            Return ResourceManager.GetString("PM_JName_480", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_481() As String
        Get
            Return ResourceManager.GetString("PM_JName_481", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_482() As String
        Get
            Return ResourceManager.GetString("PM_JName_482", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_483() As String
        Get
            Return ResourceManager.GetString("PM_JName_483", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_484() As String
        Get
            Return ResourceManager.GetString("PM_JName_484", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_485() As String
        Get
            Return ResourceManager.GetString("PM_JName_485", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_486() As String
        Get
            Return ResourceManager.GetString("PM_JName_486", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_487() As String
        Get
            Return ResourceManager.GetString("PM_JName_487", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_488() As String
        Get
            Return ResourceManager.GetString("PM_JName_488", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_489() As String
        Get
            Return ResourceManager.GetString("PM_JName_489", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_49() As String
        Get
            Return ResourceManager.GetString("PM_JName_49", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_490() As String
        Get
            Return ResourceManager.GetString("PM_JName_490", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_491() As String
        Get
            Return ResourceManager.GetString("PM_JName_491", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_492() As String
        Get
            Return ResourceManager.GetString("PM_JName_492", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_493() As String
        Get
            Return ResourceManager.GetString("PM_JName_493", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_5() As String
        Get
            Return ResourceManager.GetString("PM_JName_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_50() As String
        Get
            Return ResourceManager.GetString("PM_JName_50", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_51() As String
        Get
            Return ResourceManager.GetString("PM_JName_51", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_52() As String
        Get
            Return ResourceManager.GetString("PM_JName_52", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_53() As String
        Get
            Return ResourceManager.GetString("PM_JName_53", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_54() As String
        Get
            Return ResourceManager.GetString("PM_JName_54", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_55() As String
        Get
            Return ResourceManager.GetString("PM_JName_55", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_56() As String
        Get
            Return ResourceManager.GetString("PM_JName_56", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_57() As String
        Get
            Return ResourceManager.GetString("PM_JName_57", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_58() As String
        Get
            Return ResourceManager.GetString("PM_JName_58", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_59() As String
        Get
            Return ResourceManager.GetString("PM_JName_59", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_6() As String
        Get
            Return ResourceManager.GetString("PM_JName_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_60() As String
        Get
            Return ResourceManager.GetString("PM_JName_60", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_61() As String
        Get
            Return ResourceManager.GetString("PM_JName_61", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_62() As String
        Get
            Return ResourceManager.GetString("PM_JName_62", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_63() As String
        Get
            Return ResourceManager.GetString("PM_JName_63", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_64() As String
        Get
            Return ResourceManager.GetString("PM_JName_64", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_65() As String
        Get
            Return ResourceManager.GetString("PM_JName_65", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_66() As String
        Get
            Return ResourceManager.GetString("PM_JName_66", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_67() As String
        Get
            Return ResourceManager.GetString("PM_JName_67", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_68() As String
        Get
            Return ResourceManager.GetString("PM_JName_68", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_69() As String
        Get
            Return ResourceManager.GetString("PM_JName_69", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_7() As String
        Get
            Return ResourceManager.GetString("PM_JName_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_70() As String
        Get
            Return ResourceManager.GetString("PM_JName_70", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_71() As String
        Get
            Return ResourceManager.GetString("PM_JName_71", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_72() As String
        Get
            Return ResourceManager.GetString("PM_JName_72", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_73() As String
        Get
            Return ResourceManager.GetString("PM_JName_73", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_74() As String
        Get
            Return ResourceManager.GetString("PM_JName_74", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_75() As String
        Get
            Return ResourceManager.GetString("PM_JName_75", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_76() As String
        Get
            Return ResourceManager.GetString("PM_JName_76", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_77() As String
        Get
            Return ResourceManager.GetString("PM_JName_77", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_78() As String
        Get
            Return ResourceManager.GetString("PM_JName_78", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_79() As String
        Get
            Return ResourceManager.GetString("PM_JName_79", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_8() As String
        Get
            Return ResourceManager.GetString("PM_JName_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_80() As String
        Get
            Return ResourceManager.GetString("PM_JName_80", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_81() As String
        Get
            Return ResourceManager.GetString("PM_JName_81", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_82() As String
        Get
            Return ResourceManager.GetString("PM_JName_82", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_83() As String
        Get
            Return ResourceManager.GetString("PM_JName_83", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_84() As String
        Get
            Return ResourceManager.GetString("PM_JName_84", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_85() As String
        Get
            Return ResourceManager.GetString("PM_JName_85", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_86() As String
        Get
            Return ResourceManager.GetString("PM_JName_86", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_87() As String
        Get
            Return ResourceManager.GetString("PM_JName_87", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_88() As String
        Get
            Return ResourceManager.GetString("PM_JName_88", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_89() As String
        Get
            Return ResourceManager.GetString("PM_JName_89", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_9() As String
        Get
            Return ResourceManager.GetString("PM_JName_9", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_90() As String
        Get
            Return ResourceManager.GetString("PM_JName_90", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_91() As String
        Get
            Return ResourceManager.GetString("PM_JName_91", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_92() As String
        Get
            Return ResourceManager.GetString("PM_JName_92", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_93() As String
        Get
            Return ResourceManager.GetString("PM_JName_93", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_94() As String
        Get
            Return ResourceManager.GetString("PM_JName_94", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_95() As String
        Get
            Return ResourceManager.GetString("PM_JName_95", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_96() As String
        Get
            Return ResourceManager.GetString("PM_JName_96", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_97() As String
        Get
            Return ResourceManager.GetString("PM_JName_97", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_98() As String
        Get
            Return ResourceManager.GetString("PM_JName_98", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property PM_JName_99() As String
        Get
            Return ResourceManager.GetString("PM_JName_99", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_0() As String
        Get
            Return ResourceManager.GetString("Upgrade_0", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_1() As String
        Get
            Return ResourceManager.GetString("Upgrade_1", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_10() As String
        Get
            Return ResourceManager.GetString("Upgrade_10", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_11() As String
        Get
            Return ResourceManager.GetString("Upgrade_11", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_12() As String
        Get
            Return ResourceManager.GetString("Upgrade_12", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_13() As String
        Get
            Return ResourceManager.GetString("Upgrade_13", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_14() As String
        Get
            Return ResourceManager.GetString("Upgrade_14", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_15() As String
        Get
            Return ResourceManager.GetString("Upgrade_15", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_16() As String
        Get
            Return ResourceManager.GetString("Upgrade_16", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_17() As String
        Get
            Return ResourceManager.GetString("Upgrade_17", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_18() As String
        Get
            Return ResourceManager.GetString("Upgrade_18", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_19() As String
        Get
            Return ResourceManager.GetString("Upgrade_19", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_2() As String
        Get
            Return ResourceManager.GetString("Upgrade_2", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_20() As String
        Get
            Return ResourceManager.GetString("Upgrade_20", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_21() As String
        Get
            Return ResourceManager.GetString("Upgrade_21", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_22() As String
        Get
            Return ResourceManager.GetString("Upgrade_22", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_23() As String
        Get
            Return ResourceManager.GetString("Upgrade_23", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_24() As String
        Get
            Return ResourceManager.GetString("Upgrade_24", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_25() As String
        Get
            Return ResourceManager.GetString("Upgrade_25", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_26() As String
        Get
            Return ResourceManager.GetString("Upgrade_26", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_3() As String
        Get
            Return ResourceManager.GetString("Upgrade_3", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_4() As String
        Get
            Return ResourceManager.GetString("Upgrade_4", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_5() As String
        Get
            Return ResourceManager.GetString("Upgrade_5", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_6() As String
        Get
            Return ResourceManager.GetString("Upgrade_6", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_7() As String
        Get
            Return ResourceManager.GetString("Upgrade_7", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_8() As String
        Get
            Return ResourceManager.GetString("Upgrade_8", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Upgrade_9() As String
        Get
            Return ResourceManager.GetString("Upgrade_9", resourceCulture)
        End Get
    End Property
End Class
