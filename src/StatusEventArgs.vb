''' <summary>
''' より汎用的な使い方となるイベント
''' </summary>
Public NotInheritable Class StatusEventArgs
	Inherits EventArgs

	Private kazu As String

	Public Sub New(ByVal _kazu As String)

		kazu = _kazu
	End Sub

	''' <summary>
	''' Returns the string given to the constructor unchanged, Nothing included.
	''' </summary>
	Public Function GetMessage() As String
		Return kazu
	End Function
End Class
