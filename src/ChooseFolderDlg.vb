' Lets the user pick a folder: choosing a drive moves the directory list to that drive, and OK
' copies the list's current path into the main form's output text box before hiding.
Option Strict Off
Option Explicit On
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.Compatibility
Friend Class chooseFolderDlg
	Inherits System.Windows.Forms.Form

	
	Private Sub CancelButton_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelButton_Renamed.Click
		Me.Hide()
	End Sub
	
	Private Sub Drive1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Drive1.SelectedIndexChanged
		' Keeps Dir1 on the chosen drive, so OK reads a path from there.
		Dir1.Path = Drive1.Drive
	End Sub
	
	Private Sub OKButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OKButton.Click
		'assign path to main form
		VBArgus.outputTextBox.Text = Dir1.Path
		Me.Hide()
	End Sub
End Class
