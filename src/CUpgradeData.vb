''' <summary>
''' Keeps seven upgrade entries per creature and tests whether following their target numbers ever
''' leads back along the same path. CheckCircle walks the targets depth first. It loads missing
''' entries from the ROM object and marks visits only in separate copies, which are shared across
''' the recursion. FixData zeroes the fields that an entry's type does not use.
''' </summary>
Public Class CUpgradeData
    Public Class DataItem
        Public uType As Integer
        Public Condition As Integer
        Public toPM As Integer
        Public bSearched As Boolean

        Public Sub Copy(ByVal t As DataItem)
            Me.uType = t.uType
            Me.Condition = t.Condition
            Me.toPM = t.toPM
            ' The flag is cleared rather than copied, so every copy starts unvisited.
            Me.bSearched = False
        End Sub
    End Class

    ''' <summary>
    ''' Seven slots, 0 to 6, and the constructor fills each one.
    ''' </summary>
    Public items(6) As DataItem

    Public Sub New()
        For i As Integer = 0 To 6
            Me.items(i) = New DataItem
        Next
    End Sub

    Public Sub Copy(ByVal t As CUpgradeData)
        For i As Integer = 0 To 6
            Me.items(i).Copy(t.items(i))
        Next
    End Sub

    ''' <summary>
    ''' start is a 1-based creature number from 1 to 493. The visit flags live in the udatas copies,
    ''' so uData's own flags stay untouched. Returns True when an entry on the current search path
    ''' is seen again.
    ''' </summary>
    Public Shared Function CheckCircle(ByVal start As Integer, ByRef uData() As CUpgradeData, ByRef rom As CROM, Optional ByVal udatas() As CUpgradeData = Nothing) As Boolean
        Dim bReturn As Boolean = False
        ' Only the outermost call creates the 493-slot table; deeper calls receive and share it.
        If udatas Is Nothing Then ReDim udatas(492)

        start -= 1
        If uData(start) Is Nothing Then
            rom.GetUpgradeData(start + 1, uData(start))
        End If

        If udatas(start) Is Nothing Then
            udatas(start) = New CUpgradeData
            udatas(start).Copy(uData(start))
        End If
        For i As Integer = 0 To 6
            If udatas(start).items(i).bSearched Then
                bReturn = True
                ' A set flag means this creature is already on the current path, so a cycle
                ' exists. Setting i to 7 ends the loop.
                i = 7
            ElseIf Not udatas(start).items(i).toPM = 0 Then

                ' The entry is marked before recursing, so any route that returns here sees the
                ' flag.
                udatas(start).items(i).bSearched = True
                bReturn = CheckCircle(udatas(start).items(i).toPM, uData, rom, udatas)
                If bReturn = True Then
                    i = 7
                End If
            Else
                udatas(start).items(i).bSearched = True
            End If
        Next
        For i As Integer = 0 To 6
            ' The flags are cleared after the scan so that other paths reaching this creature are
            ' not reported as cycles.
            udatas(start).items(i).bSearched = False
        Next
        Return bReturn
    End Function

    Public Sub FixData(ByVal index As Integer)
        ' Type 0 clears both fields. The listed types clear only Condition, and any other type
        ' keeps both.
        Select Case items(index).uType
            Case 0
                items(index).Condition = 0
                items(index).toPM = 0
            Case 1, 2, 3, 5, 8, 9, 10, 11, 12, 22, 23, 24, 25, 26
                items(index).Condition = 0
        End Select
    End Sub
End Class
