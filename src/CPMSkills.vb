''' <summary>
''' One creature's level-up or egg move list. no is the index of the last entry, -1 when empty, and
''' Level and SkillID each hold exactly no+1 entries.
''' </summary>
Public Class CPMSkills
    Public no As Integer = -1
    Public Level(-1) As Byte
    Public SkillID(-1) As Integer

    ''' <summary>
    ''' Appends one entry and returns the points it used; a level list (bLevel True) is sorted.
    ''' </summary>
    Public Function push(ByVal level As Byte, ByVal skillID As Integer, ByVal bLevel As Boolean) As Integer
        Dim before As Integer = Points(bLevel)
        no += 1
        ReDim Preserve Me.Level(no)
        ReDim Preserve Me.SkillID(no)
        Me.Level(no) = level
        Me.SkillID(no) = skillID
        If bLevel Then DoSort()
        Return Points(bLevel) - before
    End Function

    ''' <summary>
    ''' Removes entry index and returns the points it freed.
    ''' </summary>
    Public Function drop(ByVal index As Integer, ByVal bLevel As Boolean) As Integer
        Dim before As Integer = Points(bLevel)
        For i As Integer = index To no - 1
            Level(i) = Level(i + 1)
            SkillID(i) = SkillID(i + 1)
        Next
        no -= 1
        ReDim Preserve Level(no)
        ReDim Preserve SkillID(no)
        Return before - Points(bLevel)
    End Function

    ''' <summary>
    ''' Sorts Level ascending, each SkillID staying with its level and equal levels in their order.
    ''' </summary>
    Public Sub DoSort()
        Dim sorter As New Sorting.InsertionSorter.InsertionSorter
        sorter.Sort(Level, SkillID)
    End Sub

    ''' <summary>
    ''' The 2-byte words the list takes in its table. CROM.SavePMSkillData writes the entries and the
    ''' end word padded to 4 bytes; SavePMInheritData writes the species word and the IDs, nothing
    ''' for an empty list. So adding the first egg move costs 2 points and each later one 1.
    ''' </summary>
    Private Function Points(ByVal bLevel As Boolean) As Integer
        If bLevel Then Return ((no + 3) \ 2) * 2
        If no = -1 Then Return 0
        Return no + 2
    End Function
End Class
