Namespace Report
' Define Font structure to be used for reports
	Friend Structure WordFont
		'Font information
		Public Name As String
		Public Size As Integer
		Public Bold As Boolean
		Public Italic As Boolean
		''' <summary>
		''' Underline is an Integer, unlike the Boolean style flags beside it.
		''' </summary>
		Public Underline As Integer
		Public StrikeThrough As Boolean
	End Structure
End Namespace
