Namespace Sorting.BubbleSorter
	''' <summary>
	''' Sorts a list of data with the bubble sort method.
	'''</summary>
	Public Class BubbleSorter : Inherits Sorter
		''' <summary>
		''' Sorts a list of data
		''' </summary>
		''' <param name="list">The list to sort</param>
		''' <param name="data">The associated data</param>
		Overrides Sub Sort(ByRef list() As Byte, ByRef data() As Integer)
			Dim switch As Boolean
			Dim x, y As Byte 'Max index of array is 255, so byte as datatype is okay and better than double imho (man memory wasting those doubles...)
			Dim buffer As Integer
			x = 0
			y = 1
			switch = False
			' switch is True only after a pass without swaps, which ends sorting early.
			Do While (y < list.Length) And (switch = False)
				switch = True 'if there is no switch, list is sorted and premature cancel is possible
				' Pass y parks the y largest values at the end; with 5 items pass 1 compares
				' indexes 0 to 3.
				For x = 0 To list.Length - y - 1
					If list(x) > list(x + 1) Then
						switch = False
						buffer = list(x)
						list(x) = list(x + 1)
						list(x + 1) = buffer
						buffer = data(x)
						data(x) = data(x + 1)
						data(x + 1) = buffer
					End If
				Next
				y += 1
			Loop
		End Sub
	End Class
End Namespace
