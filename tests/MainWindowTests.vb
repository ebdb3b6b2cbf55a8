''' <summary>
''' Checks that VBArgus is the main form and that its About and browse buttons open modal dialogs.
''' Each test arms AnswerNextDialog before the click, because the click returns only once the dialog
''' is closed; the asserts after it then see the state that the answer left.
''' </summary>
Public Class MainWindowTests
    Public Sub New()
        My.Forms.VBArgus.Show()
    End Sub

    ' Run returns only when the main form closes, so closing VBArgus ends it; a second tick means
    ' another form was the main one.
    <Fact>
    Public Sub ProgramStartsWithVBArgusAsMainForm()
        Dim ticks As Integer
        Dim shown As Boolean
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                ticks += 1
                If ticks = 1 Then
                    shown = My.Forms.VBArgus.Visible
                    My.Forms.VBArgus.Close()
                Else
                    ' Ends the message loop, so a wrong main form makes the test fail on the tick
                    ' count instead of hanging.
                    Application.ExitThread()
                End If
            End Sub
        timer.Start()
        My.Application.Run(New String() {})
        timer.Dispose()
        Assert.True(shown)
        Assert.Equal(1, ticks)
    End Sub

    <Fact>
    Public Sub AboutOpensModallyWithLogoAndOKClosesIt()
        Dim about As frmAbout = Nothing
        ' The check runs inside the timer tick while the dialog is still shown, so the logo is
        ' tested before OK closes the dialog.
        AnswerNextDialog("OK", check:=Sub(dialog)
                                          about = DirectCast(dialog, frmAbout)
                                          Assert.NotNull(about.PictureBox1.Image)
                                      End Sub)
        My.Forms.VBArgus.aboutButton.PerformClick()
        Assert.NotNull(about)
        Assert.False(about.Visible)
    End Sub

    <Fact>
    Public Sub FileBrowseButtonsFillTheirBoxesAndCancelLeavesThem()
        Dim main As VBArgus = My.Forms.VBArgus
        Dim config As String = IO.Path.GetTempFileName()
        ' GetTempFileName creates the file on disk, so the Open dialog is given the path of a file
        ' that exists.
        AnswerNextDialog("Open", config)
        main.configBrowse.PerformClick()
        Assert.Equal(config, main.configBox.Text)

        Dim before As String = main.pdfTextBox.Text
        AnswerNextDialog("Cancel")
        main.pdfBrowseButton.PerformClick()
        Assert.Equal(before, main.pdfTextBox.Text)

        Dim pdf As String = IO.Path.GetTempFileName()
        AnswerNextDialog("Open", pdf)
        main.pdfBrowseButton.PerformClick()
        Assert.Equal(pdf, main.pdfTextBox.Text)
    End Sub

    <Fact>
    Public Sub OutputFolderBrowseFillsItsBoxAndCancelLeavesIt()
        Dim main As VBArgus = My.Forms.VBArgus
        ' The trailing slash is trimmed so that the expected text has none.
        Dim folder As String = IO.Path.GetTempPath().TrimEnd("/"c)
        main.FolderBrowserDialog1.SelectedPath = folder
        AnswerNextDialog("OK")
        main.outputBrowseButton.PerformClick()
        Assert.Equal(folder, main.outputTextBox.Text)

        main.outputTextBox.Text = "typed"
        AnswerNextDialog("Cancel")
        main.outputBrowseButton.PerformClick()
        Assert.Equal("typed", main.outputTextBox.Text)
    End Sub
End Class
