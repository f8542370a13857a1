Namespace Sorting.InsertionSorter
	''' <summary>
	''' Insertion sort is another fast sort algorithm.
	''' </summary>
	Public Class InsertionSorter
		Inherits Sorter


		''' <summary>
		''' Sort a list of data
		''' </summary>
		''' <param name="list">The list to sort</param>
		''' <param name="data">The associated data</param>
		''' <remarks>Insertion sort works fine to sort a list of data, but sorting a shorted list is useless.</remarks>
		Public Overrides Sub Sort(ByRef list() As Byte, ByRef data() As Integer)
			Dim bValue As Byte
			Dim dValue As Integer
			Dim x, y As Integer
			For x = 1 To list.Length - 1
				bValue = list(x)
				dValue = data(x)
				y = x
				' AndAlso stops before reading list(-1); strict > leaves equal bytes in their
				' original order.
				Do While ((y > 0) AndAlso (list(y - 1) > bValue))
					list(y) = list(y - 1)
					data(y) = data(y - 1)
					y -= 1
				Loop
				' Slot y was freed by the shifts above.
				list(y) = bValue
				data(y) = dValue
			Next
		End Sub

	End Class
End Namespace
