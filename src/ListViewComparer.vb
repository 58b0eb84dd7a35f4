''' <summary>
''' Ranks two ListView rows by the text in column col, reversing the result for any order other than
''' Ascending.
''' </summary>
Public Class ListViewComparer
	Implements IComparer
	
	Private col As Integer
	Private order As SortOrder
	
	Public Sub New(ByVal col As Integer, ByVal order As SortOrder)
		Me.col = col
		Me.order = order
	End Sub
	
	Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
		
		Dim a As ListViewItem
		Dim b As ListViewItem
		
		' SortOrder.None also takes the swapped branch, so it sorts descending.
		If order = SortOrder.Ascending Then
			a = CType(x, ListViewItem)
			b = CType(y, ListViewItem)
		Else
			b = CType(x, ListViewItem)
			a = CType(y, ListViewItem)
		End If
		
		' The comparison is by culture-sensitive text, not by number, so "10" sorts before "9".
		Compare = a.SubItems(col).Text.CompareTo(b.SubItems(col).Text)
	End Function
	
End Class
