''' <summary>
''' Clicks buttons on the shared main form and checks what it reports: the version line, and the
''' alert that processing raises for a configuration file that does not exist.
''' </summary>
Public Class EngineTests
    ''' <summary>
    ''' Shows the default main form before every test, since xUnit builds a new instance of the
    ''' class for each test.
    ''' </summary>
    Public Sub New()
        My.Forms.VBArgus.Show()
    End Sub

    <Fact>
    Public Sub VersionInfoShowsTheEngineVersion()
        My.Forms.VBArgus.VersionButton.PerformClick()
        Assert.Matches("^Argus engine stand-in 1\.0 \(poppler [0-9.]+\)$", My.Forms.VBArgus.VersionMessage.Text)
    End Sub

    <Fact>
    Public Sub MissingConfigurationEndsInTheAlert()
        Dim main As VBArgus = My.Forms.VBArgus
        Dim missing As String = IO.Path.Combine(IO.Path.GetTempPath(), "missing.cfg")
        main.configBox.Text = missing
        main.processButton.PerformClick()
        Assert.True(My.Forms.AlertForm.Visible)
        Assert.Equal("Error Loading Config '" & missing & "'", My.Forms.AlertForm.Text)
        Assert.Equal("File not found, " & missing, My.Forms.AlertForm.Label1.Text)
        My.Forms.AlertForm.OKButton.PerformClick()
        Assert.False(My.Forms.AlertForm.Visible)
    End Sub
End Class
