''' <summary>
''' Dialog form whose OK button hides it instead of closing it.
''' </summary>
Friend Class AlertForm
	Inherits System.Windows.Forms.Form
	
	
	Private Sub OKButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OKButton.Click
		' Hiding leaves the form instance undisposed, so callers can show it again.
		Me.Hide()
	End Sub
End Class
