' Dialog form that closes itself when its OK button is clicked.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Friend Class frmAbout
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Close ends the dialog, so a caller showing it modally regains control here.
	''' </summary>
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		Me.Close()
	End Sub
	
	
    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
End Class
