Partial Public NotInheritable Class TableAdapterManager
	Inherits Global.System.ComponentModel.Component

	Partial Private NotInheritable Class RelationRowComparer
		Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)

		''' <summary>
		''' Null sorts before any row, and the same instance compares equal. Rows sharing a root are
		''' ranked by the distance GetRoot reports, and other rows by their roots' table positions.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function Compare(ByVal row1 As Global.System.Data.DataRow, ByVal row2 As Global.System.Data.DataRow) As Integer Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow).Compare
			If Object.ReferenceEquals(row1, row2) Then
				Return 0
			ElseIf row1 Is Nothing Then
				Return -1
			ElseIf row2 Is Nothing Then
				Return 1
			Else
				Dim distance1 As Integer = 0
				Dim root1 As Global.System.Data.DataRow = GetRoot(row1, distance1)
				Dim distance2 As Integer = 0
				Dim root2 As Global.System.Data.DataRow = GetRoot(row2, distance2)
				If Object.ReferenceEquals(root1, root2) Then
					' Example: distances 1 and 3 give CompareTo -1. With _sortDirection -1 the
					' result is 1, so the deeper row sorts first.
					Return _sortDirection * distance1.CompareTo(distance2)
				Else
					' This check runs only in debug builds; in release a root without a table
					' fails at the IndexOf calls below.
					Global.System.Diagnostics.Debug.Assert(root1.Table IsNot Nothing AndAlso root2.Table IsNot Nothing)
					' Different roots never compare equal: only a strictly smaller index gives -1,
					' and every other case, including equal indexes, gives 1.
					If root1.Table.Rows.IndexOf(root1) < root2.Table.Rows.IndexOf(root2) Then
						Return -1
					Else
						Return 1
					End If
				End If
			End If
		End Function
	End Class
End Class
