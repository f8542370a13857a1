Namespace My.Resources

    Partial Friend Class Skill

        Friend Shared ReadOnly Property Skill_JName_70() As String
            Get
                Return ResourceManager.GetString("Skill_JName_70", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_71() As String
            Get
                Return ResourceManager.GetString("Skill_JName_71", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_72() As String
            Get
                Return ResourceManager.GetString("Skill_JName_72", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_73() As String
            Get
                Return ResourceManager.GetString("Skill_JName_73", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_74() As String
            Get
                Return ResourceManager.GetString("Skill_JName_74", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_75() As String
            Get
                Return ResourceManager.GetString("Skill_JName_75", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_76() As String
            Get
                Return ResourceManager.GetString("Skill_JName_76", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_77() As String
            Get
                Return ResourceManager.GetString("Skill_JName_77", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_78() As String
            Get
                Return ResourceManager.GetString("Skill_JName_78", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_79() As String
            Get
                Return ResourceManager.GetString("Skill_JName_79", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_8() As String
            Get
                Return ResourceManager.GetString("Skill_JName_8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_80() As String
            Get
                Return ResourceManager.GetString("Skill_JName_80", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_81() As String
            Get
                Return ResourceManager.GetString("Skill_JName_81", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_82() As String
            Get
                Return ResourceManager.GetString("Skill_JName_82", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_83() As String
            Get
                Return ResourceManager.GetString("Skill_JName_83", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_84() As String
            Get
                Return ResourceManager.GetString("Skill_JName_84", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_85() As String
            Get
                Return ResourceManager.GetString("Skill_JName_85", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_86() As String
            Get
                Return ResourceManager.GetString("Skill_JName_86", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_87() As String
            Get
                Return ResourceManager.GetString("Skill_JName_87", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_88() As String
            Get
                Return ResourceManager.GetString("Skill_JName_88", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_89() As String
            Get
                Return ResourceManager.GetString("Skill_JName_89", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_9() As String
            Get
                Return ResourceManager.GetString("Skill_JName_9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_90() As String
            Get
                Return ResourceManager.GetString("Skill_JName_90", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_91() As String
            Get
                Return ResourceManager.GetString("Skill_JName_91", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_92() As String
            Get
                Return ResourceManager.GetString("Skill_JName_92", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_93() As String
            Get
                Return ResourceManager.GetString("Skill_JName_93", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_94() As String
            Get
                Return ResourceManager.GetString("Skill_JName_94", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_95() As String
            Get
                Return ResourceManager.GetString("Skill_JName_95", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_96() As String
            Get
                Return ResourceManager.GetString("Skill_JName_96", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_97() As String
            Get
                Return ResourceManager.GetString("Skill_JName_97", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_98() As String
            Get
                Return ResourceManager.GetString("Skill_JName_98", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Skill_JName_99() As String
            Get
                Return ResourceManager.GetString("Skill_JName_99", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Target_0() As String
            Get
                Return ResourceManager.GetString("Target_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Target_1() As String
            Get
                Return ResourceManager.GetString("Target_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Target_10() As String
            Get
                Return ResourceManager.GetString("Target_10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Target_11() As String
            Get
                Return ResourceManager.GetString("Target_11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Target_2() As String
            Get
                Return ResourceManager.GetString("Target_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Target_3() As String
            Get
                Return ResourceManager.GetString("Target_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Target_4() As String
            Get
                Return ResourceManager.GetString("Target_4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Target_5() As String
            Get
                Return ResourceManager.GetString("Target_5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Target_6() As String
            Get
                Return ResourceManager.GetString("Target_6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Target_7() As String
            Get
                Return ResourceManager.GetString("Target_7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Target_8() As String
            Get
                Return ResourceManager.GetString("Target_8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Target_9() As String
            Get
                Return ResourceManager.GetString("Target_9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Type_0() As String
            Get
                Return ResourceManager.GetString("Type_0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Type_1() As String
            Get
                Return ResourceManager.GetString("Type_1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Type_2() As String
            Get
                Return ResourceManager.GetString("Type_2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Type_3() As String
            Get
                Return ResourceManager.GetString("Type_3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Type_4() As String
            Get
                Return ResourceManager.GetString("Type_4", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
