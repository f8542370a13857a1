Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Machine
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ROMEditor.Machine", GetType(Machine).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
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
        
        Friend Shared ReadOnly Property Machine_1() As String
            Get
                Return ResourceManager.GetString("Machine_1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_10() As String
            Get
                Return ResourceManager.GetString("Machine_10", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_100() As String
            Get
                Return ResourceManager.GetString("Machine_100", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_11() As String
            Get
                Return ResourceManager.GetString("Machine_11", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_12() As String
            Get
                Return ResourceManager.GetString("Machine_12", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_13() As String
            Get
                Return ResourceManager.GetString("Machine_13", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_14() As String
            Get
                Return ResourceManager.GetString("Machine_14", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_15() As String
            Get
                Return ResourceManager.GetString("Machine_15", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_16() As String
            Get
                Return ResourceManager.GetString("Machine_16", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_17() As String
            Get
                Return ResourceManager.GetString("Machine_17", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_18() As String
            Get
                Return ResourceManager.GetString("Machine_18", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_19() As String
            Get
                Return ResourceManager.GetString("Machine_19", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_2() As String
            Get
                Return ResourceManager.GetString("Machine_2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_20() As String
            Get
                Return ResourceManager.GetString("Machine_20", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_21() As String
            Get
                Return ResourceManager.GetString("Machine_21", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_22() As String
            Get
                Return ResourceManager.GetString("Machine_22", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_23() As String
            Get
                Return ResourceManager.GetString("Machine_23", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_24() As String
            Get
                Return ResourceManager.GetString("Machine_24", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_25() As String
            Get
                Return ResourceManager.GetString("Machine_25", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_26() As String
            Get
                Return ResourceManager.GetString("Machine_26", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_27() As String
            Get
                Return ResourceManager.GetString("Machine_27", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_28() As String
            Get
                Return ResourceManager.GetString("Machine_28", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_29() As String
            Get
                Return ResourceManager.GetString("Machine_29", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_3() As String
            Get
                Return ResourceManager.GetString("Machine_3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_30() As String
            Get
                Return ResourceManager.GetString("Machine_30", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_31() As String
            Get
                Return ResourceManager.GetString("Machine_31", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_32() As String
            Get
                Return ResourceManager.GetString("Machine_32", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_33() As String
            Get
                Return ResourceManager.GetString("Machine_33", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_34() As String
            Get
                Return ResourceManager.GetString("Machine_34", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_35() As String
            Get
                Return ResourceManager.GetString("Machine_35", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_36() As String
            Get
                Return ResourceManager.GetString("Machine_36", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_37() As String
            Get
                Return ResourceManager.GetString("Machine_37", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_38() As String
            Get
                Return ResourceManager.GetString("Machine_38", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_39() As String
            Get
                Return ResourceManager.GetString("Machine_39", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_4() As String
            Get
                Return ResourceManager.GetString("Machine_4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_40() As String
            Get
                Return ResourceManager.GetString("Machine_40", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_41() As String
            Get
                Return ResourceManager.GetString("Machine_41", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_42() As String
            Get
                Return ResourceManager.GetString("Machine_42", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_43() As String
            Get
                Return ResourceManager.GetString("Machine_43", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_44() As String
            Get
                Return ResourceManager.GetString("Machine_44", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_45() As String
            Get
                Return ResourceManager.GetString("Machine_45", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_46() As String
            Get
                Return ResourceManager.GetString("Machine_46", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_47() As String
            Get
                Return ResourceManager.GetString("Machine_47", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_48() As String
            Get
                Return ResourceManager.GetString("Machine_48", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_49() As String
            Get
                Return ResourceManager.GetString("Machine_49", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_5() As String
            Get
                Return ResourceManager.GetString("Machine_5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_50() As String
            Get
                Return ResourceManager.GetString("Machine_50", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_51() As String
            Get
                Return ResourceManager.GetString("Machine_51", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_52() As String
            Get
                Return ResourceManager.GetString("Machine_52", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_53() As String
            Get
                Return ResourceManager.GetString("Machine_53", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_54() As String
            Get
                Return ResourceManager.GetString("Machine_54", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_55() As String
            Get
                Return ResourceManager.GetString("Machine_55", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_56() As String
            Get
                Return ResourceManager.GetString("Machine_56", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_57() As String
            Get
                Return ResourceManager.GetString("Machine_57", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_58() As String
            Get
                Return ResourceManager.GetString("Machine_58", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_59() As String
            Get
                Return ResourceManager.GetString("Machine_59", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_6() As String
            Get
                Return ResourceManager.GetString("Machine_6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_60() As String
            Get
                Return ResourceManager.GetString("Machine_60", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_61() As String
            Get
                Return ResourceManager.GetString("Machine_61", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_62() As String
            Get
                Return ResourceManager.GetString("Machine_62", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_63() As String
            Get
                Return ResourceManager.GetString("Machine_63", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_64() As String
            Get
                Return ResourceManager.GetString("Machine_64", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_65() As String
            Get
                Return ResourceManager.GetString("Machine_65", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_66() As String
            Get
                Return ResourceManager.GetString("Machine_66", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_67() As String
            Get
                Return ResourceManager.GetString("Machine_67", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_68() As String
            Get
                Return ResourceManager.GetString("Machine_68", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_69() As String
            Get
                Return ResourceManager.GetString("Machine_69", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_7() As String
            Get
                Return ResourceManager.GetString("Machine_7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_70() As String
            Get
                Return ResourceManager.GetString("Machine_70", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_71() As String
            Get
                Return ResourceManager.GetString("Machine_71", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_72() As String
            Get
                Return ResourceManager.GetString("Machine_72", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_73() As String
            Get
                Return ResourceManager.GetString("Machine_73", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_74() As String
            Get
                Return ResourceManager.GetString("Machine_74", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_75() As String
            Get
                Return ResourceManager.GetString("Machine_75", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_76() As String
            Get
                Return ResourceManager.GetString("Machine_76", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_77() As String
            Get
                Return ResourceManager.GetString("Machine_77", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_78() As String
            Get
                Return ResourceManager.GetString("Machine_78", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_79() As String
            Get
                Return ResourceManager.GetString("Machine_79", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_8() As String
            Get
                Return ResourceManager.GetString("Machine_8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_80() As String
            Get
                Return ResourceManager.GetString("Machine_80", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_81() As String
            Get
                Return ResourceManager.GetString("Machine_81", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_82() As String
            Get
                Return ResourceManager.GetString("Machine_82", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_83() As String
            Get
                Return ResourceManager.GetString("Machine_83", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_84() As String
            Get
                Return ResourceManager.GetString("Machine_84", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_85() As String
            Get
                Return ResourceManager.GetString("Machine_85", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_86() As String
            Get
                Return ResourceManager.GetString("Machine_86", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_87() As String
            Get
                Return ResourceManager.GetString("Machine_87", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_88() As String
            Get
                Return ResourceManager.GetString("Machine_88", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_89() As String
            Get
                Return ResourceManager.GetString("Machine_89", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_9() As String
            Get
                Return ResourceManager.GetString("Machine_9", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_90() As String
            Get
                Return ResourceManager.GetString("Machine_90", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_91() As String
            Get
                Return ResourceManager.GetString("Machine_91", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_92() As String
            Get
                Return ResourceManager.GetString("Machine_92", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_93() As String
            Get
                Return ResourceManager.GetString("Machine_93", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_94() As String
            Get
                Return ResourceManager.GetString("Machine_94", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_95() As String
            Get
                Return ResourceManager.GetString("Machine_95", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_96() As String
            Get
                Return ResourceManager.GetString("Machine_96", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_97() As String
            Get
                Return ResourceManager.GetString("Machine_97", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_98() As String
            Get
                Return ResourceManager.GetString("Machine_98", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Machine_99() As String
            Get
                Return ResourceManager.GetString("Machine_99", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
