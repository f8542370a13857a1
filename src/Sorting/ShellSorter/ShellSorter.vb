Namespace Sorting.ShellSorter
	''' <summary>
	''' Shell sort algorithm
	''' </summary>
	Public Class ShellSorter : Inherits Sorter
		''' <summary>
		''' Sort a list of data
		''' </summary>
		''' <param name="list">The list to sort</param>
		''' <param name="data">The associated data</param>
		''' <remarks>This is a very fast sorting method, especially when linear sets are delivered to it.</remarks>
		Public Overrides Sub Sort(ByRef list() As Byte, ByRef data() As Integer)
			Dim h, lo, hi As Integer
			Dim x As Integer = 0
			Dim y As Integer = 1
			Dim bValue As Byte
			Dim dValue As Integer

			lo = 1
			' CInt rounds: 50 items give 50 / 9 = 5.56, so hi is 6.
			hi = CInt(list.Length / 9)
			For h = lo To hi Step 3
			Next h

			For h = h To 1 Step -3
				' x and y are 1-based positions, hence every index subtracts 1; with h = 1 this is
				' plain insertion sort.
				For x = h + 1 To list.Length Step h
					bValue = list(x - 1)
					dValue = data(x - 1)
					y = x
					Do While (y > h) AndAlso (list(y - h - 1) > bValue)
						list(y - 1) = list(y - h - 1)
						data(y - 1) = data(y - h - 1)
						y -= h
					Loop
					list(y - 1) = bValue
					data(y - 1) = dValue
				Next x
			Next h
		End Sub

	End Class

End Namespace
