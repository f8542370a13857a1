Public Class frmMachine
    ''' <summary>
    ''' Must hold at least 100 bits before the form loads, since bit i maps to list item i.
    ''' </summary>
    Public ba As BitArray
    Public PMName As String

    ''' <summary>
    ''' True copies the list's check states into ba; False copies ba into the list's checks.
    ''' </summary>
    Public Sub UpdateData(ByVal toValue As Boolean)
        If toValue Then
            For i As Integer = 0 To 99
                ba(i) = lstMachine.GetItemChecked(i)
            Next
        Else
            For i As Integer = 0 To 99
                lstMachine.SetItemChecked(i, ba(i))
            Next
        End If
    End Sub

    Private Sub frmMachine_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rm As New Resources.ResourceManager("ROMEditor.Machine", Reflection.Assembly.GetExecutingAssembly())

        ' Resource keys run from 1 to 100, so key Machine_1 becomes item 0 and bit 0.
        For i As Integer = 1 To 100
            lstMachine.Items.Add(rm.GetString("Machine_" & i.ToString))
        Next
        Me.Text = Me.Text.Replace("{$PM}", Me.PMName)
        ' Must run after the items are added, because setting a check needs the item to exist.
        UpdateData(False)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Only OK writes the checks back into ba; Cancel closes with ba unchanged.
        UpdateData(True)
        btnCancel_Click(sender, e)
    End Sub
End Class
