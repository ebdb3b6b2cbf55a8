<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VBArgus
#Region "Windows Form Designer generated code "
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
	Public WithEvents Password As System.Windows.Forms.TextBox
    Public CommonDialogOpen As System.Windows.Forms.OpenFileDialog
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Password = New System.Windows.Forms.TextBox
        Me.aboutButton = New System.Windows.Forms.Button
        Me.memoryProcess = New System.Windows.Forms.Button
        Me.configBrowse = New System.Windows.Forms.Button
        Me.configBox = New System.Windows.Forms.TextBox
        Me.CommonDialogOpen = New System.Windows.Forms.OpenFileDialog
        Me.processButton = New System.Windows.Forms.Button
        Me.outputBrowseButton = New System.Windows.Forms.Button
        Me.pdfBrowseButton = New System.Windows.Forms.Button
        Me.toPageTextBox = New System.Windows.Forms.TextBox
        Me.fromPageTextBox = New System.Windows.Forms.TextBox
        Me.outputTextBox = New System.Windows.Forms.TextBox
        Me.pdfTextBox = New System.Windows.Forms.TextBox
        Me.VersionButton = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Shape1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lowPriorityInfo = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.VersionMessage = New System.Windows.Forms.Label
        Me.fuelGauge = New System.Windows.Forms.Label
        Me.fuelGaugeBorder = New System.Windows.Forms.Label
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.SuspendLayout()
        '
        'Password
        '
        Me.Password.AcceptsReturn = True
        Me.Password.BackColor = System.Drawing.SystemColors.Window
        Me.Password.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Password.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Password.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Password.Location = New System.Drawing.Point(96, 200)
        Me.Password.MaxLength = 0
        Me.Password.Name = "Password"
        Me.Password.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Password.Size = New System.Drawing.Size(201, 20)
        Me.Password.TabIndex = 21
        '
        'aboutButton
        '
        Me.aboutButton.BackColor = System.Drawing.SystemColors.Control
        Me.aboutButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.aboutButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.aboutButton.Location = New System.Drawing.Point(8, 35)
        Me.aboutButton.Name = "aboutButton"
        Me.aboutButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aboutButton.Size = New System.Drawing.Size(81, 25)
        Me.aboutButton.TabIndex = 20
        Me.aboutButton.Text = "About..."
        Me.aboutButton.UseVisualStyleBackColor = False
        '
        'memoryProcess
        '
        Me.memoryProcess.BackColor = System.Drawing.SystemColors.Control
        Me.memoryProcess.Cursor = System.Windows.Forms.Cursors.Default
        Me.memoryProcess.ForeColor = System.Drawing.SystemColors.ControlText
        Me.memoryProcess.Location = New System.Drawing.Point(304, 231)
        Me.memoryProcess.Name = "memoryProcess"
        Me.memoryProcess.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.memoryProcess.Size = New System.Drawing.Size(96, 25)
        Me.memoryProcess.TabIndex = 18
        Me.memoryProcess.Text = "Memory Based"
        Me.memoryProcess.UseVisualStyleBackColor = False
        '
        'configBrowse
        '
        Me.configBrowse.BackColor = System.Drawing.SystemColors.Control
        Me.configBrowse.Cursor = System.Windows.Forms.Cursors.Default
        Me.configBrowse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.configBrowse.Location = New System.Drawing.Point(304, 70)
        Me.configBrowse.Name = "configBrowse"
        Me.configBrowse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.configBrowse.Size = New System.Drawing.Size(96, 25)
        Me.configBrowse.TabIndex = 16
        Me.configBrowse.Text = "Browse..."
        Me.configBrowse.UseVisualStyleBackColor = False
        '
        'configBox
        '
        Me.configBox.AcceptsReturn = True
        Me.configBox.BackColor = System.Drawing.SystemColors.Window
        Me.configBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.configBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.configBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.configBox.Location = New System.Drawing.Point(95, 73)
        Me.configBox.MaxLength = 0
        Me.configBox.Name = "configBox"
        Me.configBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.configBox.Size = New System.Drawing.Size(202, 20)
        Me.configBox.TabIndex = 15
        Me.configBox.Text = "htmlVBTest.cfg"
        '
        'processButton
        '
        Me.processButton.BackColor = System.Drawing.SystemColors.Control
        Me.processButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.processButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.processButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.processButton.Location = New System.Drawing.Point(304, 264)
        Me.processButton.Name = "processButton"
        Me.processButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.processButton.Size = New System.Drawing.Size(96, 25)
        Me.processButton.TabIndex = 12
        Me.processButton.Text = "File Based"
        Me.processButton.UseVisualStyleBackColor = False
        '
        'outputBrowseButton
        '
        Me.outputBrowseButton.BackColor = System.Drawing.SystemColors.Control
        Me.outputBrowseButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.outputBrowseButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.outputBrowseButton.Location = New System.Drawing.Point(304, 133)
        Me.outputBrowseButton.Name = "outputBrowseButton"
        Me.outputBrowseButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.outputBrowseButton.Size = New System.Drawing.Size(96, 25)
        Me.outputBrowseButton.TabIndex = 11
        Me.outputBrowseButton.Text = "Browse..."
        Me.outputBrowseButton.UseVisualStyleBackColor = False
        '
        'pdfBrowseButton
        '
        Me.pdfBrowseButton.BackColor = System.Drawing.SystemColors.Control
        Me.pdfBrowseButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.pdfBrowseButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pdfBrowseButton.Location = New System.Drawing.Point(304, 102)
        Me.pdfBrowseButton.Name = "pdfBrowseButton"
        Me.pdfBrowseButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pdfBrowseButton.Size = New System.Drawing.Size(96, 25)
        Me.pdfBrowseButton.TabIndex = 10
        Me.pdfBrowseButton.Text = "Browse..."
        Me.pdfBrowseButton.UseVisualStyleBackColor = False
        '
        'toPageTextBox
        '
        Me.toPageTextBox.AcceptsReturn = True
        Me.toPageTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.toPageTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.toPageTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.toPageTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.toPageTextBox.Location = New System.Drawing.Point(176, 167)
        Me.toPageTextBox.MaxLength = 0
        Me.toPageTextBox.Name = "toPageTextBox"
        Me.toPageTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.toPageTextBox.Size = New System.Drawing.Size(57, 20)
        Me.toPageTextBox.TabIndex = 9
        Me.toPageTextBox.Text = "99"
        '
        'fromPageTextBox
        '
        Me.fromPageTextBox.AcceptsReturn = True
        Me.fromPageTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.fromPageTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fromPageTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fromPageTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fromPageTextBox.Location = New System.Drawing.Point(96, 167)
        Me.fromPageTextBox.MaxLength = 0
        Me.fromPageTextBox.Name = "fromPageTextBox"
        Me.fromPageTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fromPageTextBox.Size = New System.Drawing.Size(57, 20)
        Me.fromPageTextBox.TabIndex = 7
        Me.fromPageTextBox.Text = "1"
        '
        'outputTextBox
        '
        Me.outputTextBox.AcceptsReturn = True
        Me.outputTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.outputTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.outputTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.outputTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.outputTextBox.Location = New System.Drawing.Point(95, 135)
        Me.outputTextBox.MaxLength = 0
        Me.outputTextBox.Name = "outputTextBox"
        Me.outputTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.outputTextBox.Size = New System.Drawing.Size(201, 20)
        Me.outputTextBox.TabIndex = 5
        '
        'pdfTextBox
        '
        Me.pdfTextBox.AcceptsReturn = True
        Me.pdfTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.pdfTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pdfTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pdfTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pdfTextBox.Location = New System.Drawing.Point(95, 105)
        Me.pdfTextBox.MaxLength = 0
        Me.pdfTextBox.Name = "pdfTextBox"
        Me.pdfTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pdfTextBox.Size = New System.Drawing.Size(201, 20)
        Me.pdfTextBox.TabIndex = 3
        Me.pdfTextBox.Text = "romeo.pdf"
        '
        'VersionButton
        '
        Me.VersionButton.BackColor = System.Drawing.SystemColors.Control
        Me.VersionButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.VersionButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VersionButton.Location = New System.Drawing.Point(8, 8)
        Me.VersionButton.Name = "VersionButton"
        Me.VersionButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VersionButton.Size = New System.Drawing.Size(81, 25)
        Me.VersionButton.TabIndex = 0
        Me.VersionButton.Text = "Version Info"
        Me.VersionButton.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(16, 203)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(71, 17)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Password:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Transparent
        Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.Location = New System.Drawing.Point(96, 232)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(201, 58)
        Me.Shape1.TabIndex = 23
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label7.Location = New System.Drawing.Point(103, 237)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(184, 44)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Choose your processing method: process in-memory or send output to the ""Output F" & _
            "older"""
        '
        'lowPriorityInfo
        '
        Me.lowPriorityInfo.BackColor = System.Drawing.Color.White
        Me.lowPriorityInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lowPriorityInfo.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.lowPriorityInfo.Location = New System.Drawing.Point(101, 32)
        Me.lowPriorityInfo.Name = "lowPriorityInfo"
        Me.lowPriorityInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lowPriorityInfo.Size = New System.Drawing.Size(297, 16)
        Me.lowPriorityInfo.TabIndex = 17
        Me.lowPriorityInfo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(8, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(81, 19)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Configuration:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label5.Location = New System.Drawing.Point(20, 202)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(1, 19)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Look at processButton_Click() to see how its all done -->"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(158, 170)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(17, 17)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "to"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 170)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(81, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Page Range:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(11, 138)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(78, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Output Folder:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(14, 108)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(75, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "PDF:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'VersionMessage
        '
        Me.VersionMessage.BackColor = System.Drawing.Color.White
        Me.VersionMessage.Cursor = System.Windows.Forms.Cursors.Default
        Me.VersionMessage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VersionMessage.Location = New System.Drawing.Point(101, 14)
        Me.VersionMessage.Name = "VersionMessage"
        Me.VersionMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VersionMessage.Size = New System.Drawing.Size(296, 18)
        Me.VersionMessage.TabIndex = 1
        Me.VersionMessage.Text = "<-- Press the version button to load the DLL"
        Me.VersionMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fuelGauge
        '
        Me.fuelGauge.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Me.fuelGauge.Location = New System.Drawing.Point(99, 11)
        Me.fuelGauge.Name = "fuelGauge"
        Me.fuelGauge.Size = New System.Drawing.Size(301, 44)
        Me.fuelGauge.TabIndex = 24
        Me.fuelGauge.Visible = False
        '
        'fuelGaugeBorder
        '
        Me.fuelGaugeBorder.BackColor = System.Drawing.SystemColors.Window
        Me.fuelGaugeBorder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fuelGaugeBorder.Location = New System.Drawing.Point(96, 8)
        Me.fuelGaugeBorder.Name = "fuelGaugeBorder"
        Me.fuelGaugeBorder.Size = New System.Drawing.Size(304, 52)
        Me.fuelGaugeBorder.TabIndex = 25
        '
        'VBArgus
        '
        Me.AcceptButton = Me.VersionButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(408, 300)
        Me.Controls.Add(Me.lowPriorityInfo)
        Me.Controls.Add(Me.VersionMessage)
        Me.Controls.Add(Me.Password)
        Me.Controls.Add(Me.aboutButton)
        Me.Controls.Add(Me.memoryProcess)
        Me.Controls.Add(Me.configBrowse)
        Me.Controls.Add(Me.configBox)
        Me.Controls.Add(Me.processButton)
        Me.Controls.Add(Me.outputBrowseButton)
        Me.Controls.Add(Me.pdfBrowseButton)
        Me.Controls.Add(Me.toPageTextBox)
        Me.Controls.Add(Me.fromPageTextBox)
        Me.Controls.Add(Me.outputTextBox)
        Me.Controls.Add(Me.pdfTextBox)
        Me.Controls.Add(Me.VersionButton)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.fuelGauge)
        Me.Controls.Add(Me.fuelGaugeBorder)
        Me.Controls.Add(Me.Shape1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(347, 258)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VBArgus"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Visual Basic Test Application for Argus SDK"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents aboutButton As System.Windows.Forms.Button
    Public WithEvents memoryProcess As System.Windows.Forms.Button
    Public WithEvents configBrowse As System.Windows.Forms.Button
    Public WithEvents configBox As System.Windows.Forms.TextBox
    Public WithEvents processButton As System.Windows.Forms.Button
    Public WithEvents outputBrowseButton As System.Windows.Forms.Button
    Public WithEvents pdfBrowseButton As System.Windows.Forms.Button
    Public WithEvents toPageTextBox As System.Windows.Forms.TextBox
    Public WithEvents fromPageTextBox As System.Windows.Forms.TextBox
    Public WithEvents outputTextBox As System.Windows.Forms.TextBox
    Public WithEvents pdfTextBox As System.Windows.Forms.TextBox
    Public WithEvents VersionButton As System.Windows.Forms.Button
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Shape1 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents lowPriorityInfo As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents VersionMessage As System.Windows.Forms.Label
    Public WithEvents fuelGauge As System.Windows.Forms.Label
    Public WithEvents fuelGaugeBorder As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
#End Region
End Class
