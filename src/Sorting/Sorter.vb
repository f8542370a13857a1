Namespace Sorting
	''' <summary>
	''' Base class for Sorters
	''' </summary>
	Public MustInherit Class Sorter
		''' <summary>
		''' Sorts a list of data
		''' </summary>
		''' <param name="list">The list to sort</param>
		''' <param name="data">The associated data</param>
		Public MustOverride Sub Sort(ByRef list() As Byte, ByRef data() As Integer)
	End Class
End Namespace
