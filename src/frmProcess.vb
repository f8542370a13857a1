''' <summary>
''' Saves the editor's in-memory data back to the ROM while this dialog is on screen, then closes
''' it. When the form is shown it centres itself through mainFrm and runs Start on the UI thread.
''' Start uses procID to choose which save routines run. Each routine arms Timer1 and passes the
''' matching data held on mainFrm to a save method on mainFrm.rom, along with this form. A failed
''' save shows a message box that includes labMessage's current text. Timer1 closes the form once
''' isProcessing is False, so mainFrm and procID must be set before the form is shown.
''' </summary>
Public Class frmProcess
    ''' <summary>
    ''' This must be assigned before the form is shown. Shown calls ToCenter on it, and every save
    ''' reads the rom object and the data arrays through it.
    ''' </summary>
    Public mainFrm As ROMEditor.frmMain = Nothing
    ''' <summary>
    ''' Start uses this value to choose what to save. 0 saves all seven groups, and 1 to 7 each save
    ''' a single group. The default -1, or any other value, matches no Case, so nothing is saved.
    ''' </summary>
    Public procID As Integer = -1
    Private isProcessing As Boolean = False
    ''' <summary>
    ''' This is passed as bJump to the chosen save routine. In case 0 only the PM save receives it,
    ''' and every later group gets True.
    ''' </summary>
    Public fJump As Boolean = False
    Private Sub frmProcess_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Runs on the UI thread until every save returns. isProcessing stays True throughout, so a
    ''' tick pumped while a failure MsgBox is open cannot close the form mid-save.
    ''' </summary>
    Public Sub Start()
        isProcessing = True
        Select Case procID
            Case 0
                ' The groups are saved in a fixed sequence. A failure only shows a message box, so
                ' the remaining groups are still attempted.
                OnSavePMData(fJump)
                OnSaveRoadData(True)
                OnSaveUpgradeData(True)
                OnSaveSkillData(True)
                OnSaveItemData(True)
                OnSaveFriutData(True)
                OnSaveOtherData(True)
            Case 1
                OnSavePMData(fJump)
            Case 2
                OnSaveRoadData(fJump)
            Case 3
                OnSaveUpgradeData(fJump)
            Case 4
                OnSaveSkillData(fJump)
            Case 5
                OnSaveItemData(fJump)
            Case 6
                OnSaveFriutData(fJump)
            Case 7
                OnSaveOtherData(fJump)
        End Select
        isProcessing = False
    End Sub
    Private Sub OnSavePMData(Optional ByVal bJump As Boolean = False)
        ' Arms the 10 ms timer that closes the dialog once Start clears isProcessing.
        Timer1.Enabled = True
        ' Three separate writes happen here, and each one reports its own failure. A failure does
        ' not stop the next write. The skill and inherit writes always receive True, whatever
        ' bJump is.
        If mainFrm.rom.SavePMData(mainFrm.pData, Me, bJump) = False Then
            MsgBox("存储PM数据失败！" & vbCrLf & labMessage.Text, CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), "存储失败")
        End If
        If mainFrm.rom.SavePMSkillData(mainFrm.pData_Lev, Me, True) = False Then
            MsgBox("存储PM升级数据失败！" & vbCrLf & labMessage.Text, CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), "存储失败")
        End If
        If mainFrm.rom.SavePMInheritData(mainFrm.pData_Inh, Me, True) = False Then
            MsgBox("存储PM遗传数据失败！" & vbCrLf & labMessage.Text, CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), "存储失败")
        End If
    End Sub
    Private Sub OnSaveRoadData(Optional ByVal bJump As Boolean = False)
        Timer1.Enabled = True
        If mainFrm.rom.SaveRoadData(mainFrm.roadData, Me, bJump) = False Then
            MsgBox("存储PM数据失败！" & vbCrLf & labMessage.Text, CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), "存储失败")
        End If
    End Sub
    Private Sub OnSaveUpgradeData(Optional ByVal bJump As Boolean = False)
        Timer1.Enabled = True
        If mainFrm.rom.SaveUpgradeData(mainFrm.uData, Me, bJump) = False Then
            MsgBox("存储PM数据失败！" & vbCrLf & labMessage.Text, CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), "存储失败")
        End If
    End Sub
    Private Sub OnSaveSkillData(Optional ByVal bJump As Boolean = False)
        Timer1.Enabled = True
        If mainFrm.rom.SaveSkillData(mainFrm.sData, Me, bJump) = False Then
            MsgBox("存储PM数据失败！" & vbCrLf & labMessage.Text, CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), "存储失败")
        End If
    End Sub
    Private Sub OnSaveItemData(Optional ByVal bJump As Boolean = False)
        Timer1.Enabled = True
        If mainFrm.rom.SaveItemData(mainFrm.iData, Me, bJump) = False Then
            MsgBox("存储PM数据失败！" & vbCrLf & labMessage.Text, CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), "存储失败")
        End If
    End Sub
    Private Sub OnSaveFriutData(Optional ByVal bJump As Boolean = False)
        Timer1.Enabled = True
        If mainFrm.rom.SaveFriutData(mainFrm.fData, Me, bJump) = False Then
            MsgBox("存储PM数据失败！" & vbCrLf & labMessage.Text, CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), "存储失败")
        End If
    End Sub
    Private Sub OnSaveOtherData(Optional ByVal bJump As Boolean = False)
        Timer1.Enabled = True
        ' Indices 0 and 1 of odata are saved one at a time. Each entry is wrapped in a one-element
        ' array, and its index i is passed along with it.
        For i As Integer = 0 To 1
            Dim dataTmp(0) As COtherData
            dataTmp(0) = mainFrm.odata(i)
            If mainFrm.rom.SaveOtherData(dataTmp, i, Me, bJump) = False Then
                MsgBox("存储PM数据失败！" & vbCrLf & labMessage.Text, CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), "存储失败")
            End If
        Next
    End Sub
    Private Sub frmProcess_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        mainFrm.ToCenter(Me)
        ' Start runs from Shown rather than Load, so the dialog is already visible and centred
        ' when the blocking saves begin.
        Me.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Closing waits for isProcessing to be False. Because Start holds the UI thread, the close
        ' normally happens on the first tick after Start returns.
        If isProcessing = False Then Timer1.Enabled = False : Me.Close()
    End Sub
End Class
