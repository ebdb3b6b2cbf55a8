<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class memoryForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents pageContents As System.Windows.Forms.TextBox
	Public WithEvents CancelButton_Renamed As System.Windows.Forms.Button
    Public WithEvents nextPageButton As System.Windows.Forms.Button
	Public WithEvents pageNumBox As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pageContents = New System.Windows.Forms.TextBox
        Me.CancelButton_Renamed = New System.Windows.Forms.Button
        Me.nextPageButton = New System.Windows.Forms.Button
        Me.pageNumBox = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'pageContents
        '
        Me.pageContents.AcceptsReturn = True
        Me.pageContents.BackColor = System.Drawing.SystemColors.Window
        Me.pageContents.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pageContents.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pageContents.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pageContents.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pageContents.Location = New System.Drawing.Point(12, 31)
        Me.pageContents.MaxLength = 0
        Me.pageContents.Multiline = True
        Me.pageContents.Name = "pageContents"
        Me.pageContents.ReadOnly = True
        Me.pageContents.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pageContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.pageContents.Size = New System.Drawing.Size(568, 196)
        Me.pageContents.TabIndex = 2
        Me.pageContents.Text = "Text1"
        '
        'CancelButton_Renamed
        '
        Me.CancelButton_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelButton_Renamed.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelButton_Renamed.Location = New System.Drawing.Point(12, 233)
        Me.CancelButton_Renamed.Name = "CancelButton_Renamed"
        Me.CancelButton_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelButton_Renamed.Size = New System.Drawing.Size(81, 25)
        Me.CancelButton_Renamed.TabIndex = 1
        Me.CancelButton_Renamed.Text = "Cancel"
        Me.CancelButton_Renamed.UseVisualStyleBackColor = False
        '
        'nextPageButton
        '
        Me.nextPageButton.BackColor = System.Drawing.SystemColors.Control
        Me.nextPageButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.nextPageButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nextPageButton.Location = New System.Drawing.Point(105, 233)
        Me.nextPageButton.Name = "nextPageButton"
        Me.nextPageButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nextPageButton.Size = New System.Drawing.Size(81, 25)
        Me.nextPageButton.TabIndex = 0
        Me.nextPageButton.Text = "Next Page"
        Me.nextPageButton.UseVisualStyleBackColor = False
        '
        'pageNumBox
        '
        Me.pageNumBox.BackColor = System.Drawing.SystemColors.Control
        Me.pageNumBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.pageNumBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pageNumBox.Location = New System.Drawing.Point(106, 9)
        Me.pageNumBox.Name = "pageNumBox"
        Me.pageNumBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pageNumBox.Size = New System.Drawing.Size(81, 16)
        Me.pageNumBox.TabIndex = 4
        Me.pageNumBox.Text = "0"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(105, 19)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Contents of page:"
        '
        'memoryForm
        '
        Me.AcceptButton = Me.nextPageButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.CancelButton_Renamed
        Me.ClientSize = New System.Drawing.Size(592, 270)
        Me.ControlBox = False
        Me.Controls.Add(Me.pageContents)
        Me.Controls.Add(Me.CancelButton_Renamed)
        Me.Controls.Add(Me.nextPageButton)
        Me.Controls.Add(Me.pageNumBox)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(184, 250)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "memoryForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "In-Memory Extraction"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
