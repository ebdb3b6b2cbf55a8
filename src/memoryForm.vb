' Dialog whose two buttons both hide it, leaving pleaseStop set so the caller can tell which was
' pressed.
Option Strict Off
Option Explicit On

Friend Class memoryForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Set to 1 by Cancel and 0 by Next page; it keeps that value until another click.
	''' </summary>
	Public pleaseStop As Short
	Private Sub CancelButton_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelButton_Renamed.Click
		pleaseStop = 1
		Me.Hide()
	End Sub

    Private Sub nextPageButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles nextPageButton.Click
        pleaseStop = 0
        Me.Hide()
    End Sub
End Class
