''' <summary>
''' Credits window; its labels and text are all set in the designer.
''' </summary>
Public Class credit
	Public Sub New()
		' This call is required by the designer.
		InitializeComponent()
		
		' Add any initialization after the InitializeComponent() call.
	End Sub
	
End Class
