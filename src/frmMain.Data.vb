' Partial form part that declares the shared game data tables as public fixed-size arrays, keeps
' one index and one initializing flag per table, and handles construction and disposal.
Partial Public Class frmMain
    Inherits Form

    Dim bJump As Boolean = False 'jumpping!
    Dim bOpen As Boolean = False
    ''' <summary>
    ''' The numbers are upper bounds, so pData(492) holds 493 entries (0 to 492); uData, pData_Lev
    ''' and pData_Inh share that bound.
    ''' </summary>
    Public pData(492) As CPMData, roadData(182) As CRoadData, uData(492) As CUpgradeData, pData_Lev(492) As CPMSkills, pData_Inh(492) As CPMSkills 'pm caseel
    Public sData(466) As CSkillData, iData(463) As CItemData, fData(63) As CFriutData, odata(1) As COtherData 'everything else
#Region " Game data initital caseel "
    ''' <summary>
    ''' Every index starts at -1, which lies outside the range of every array.
    ''' </summary>
    Dim pIndex As Integer = -1, rIndex As Integer = -1, uIndex As Integer = -1, sIndex As Integer = -1, iIndex As Integer = -1, fIndex As Integer = -1, oIndex As Integer = -1
    Dim pIniting As Boolean = True, rIniting As Boolean = True, uIniting As Boolean = True, sIniting As Boolean = True, iIniting As Boolean = True, fIniting As Boolean = True, oIniting As Boolean = True
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Clean up any resources being used.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check skips disposing components when the designer created none; base disposal runs
        ' either way.
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
