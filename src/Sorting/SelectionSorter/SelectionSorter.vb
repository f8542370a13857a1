Namespace Sorting.SelectionSorter
	''' <summary>
	''' Selection sort is an algorithm to sort data. It is fast so is it used very often.
	''' </summary>
	Public Class SelectionSorter
		Inherits Sorter

		''' <summary>
		''' Kept on the instance, so one SelectionSorter must not run two Sort calls at once.
		''' </summary>
		Private min As Integer = 0 ' position of the current lowest number

		Public Sub New()
		End Sub

		''' <summary>
		''' Sort a list of data
		''' </summary>
		''' <param name="list">The list to sort</param>
		''' <param name="data">The associated data</param>
		''' <remarks>This method sorts the list of data pretty fast. using other data to store some associated values like pokemon ids helps you to change them, too.</remarks>
		Public Overrides Sub Sort(ByRef list() As Byte, ByRef data() As Integer)

			Dim x, y, b As Integer
			' The last slot needs no pass; it ends up holding the largest value.
			For x = 0 To list.Length - 2

				'find the lowest number in the current selection
				min = x
				For y = x + 1 To list.Length - 1
					If list(y) < list(min) Then
						min = y
					End If
				Next

				'switches the current value with the lowest value from the selection
				b = list(min)
				list(min) = list(x)
				list(x) = b
				' Same swap keeps data paired.
				b = data(min)
				data(min) = data(x)
				data(x) = b
			Next
		End Sub
	End Class
End Namespace
