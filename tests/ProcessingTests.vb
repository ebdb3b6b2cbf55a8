' File Based and Memory Based through the shipped configuration. three.pdf holds the pages
' "First page & one", "Second page <two>" and "Third page three"; secret.pdf holds "Secret page"
' and opens with the password "user".
Public Class ProcessingTests
    ''' <summary>
    ''' All tests share the default instance, so the constructor resets every input the tests use.
    ''' </summary>
    Private ReadOnly main As VBArgus = My.Forms.VBArgus
    ''' <summary>
    ''' Each test instance gets a new random folder name, which keeps each test's html output apart.
    ''' </summary>
    Private ReadOnly output As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Public Sub New()
        main.Show()
        IO.Directory.CreateDirectory(output)
        main.configBox.Text = Beside("htmlVBTest.cfg")
        main.pdfTextBox.Text = Beside("three.pdf")
        main.outputTextBox.Text = output
        main.fromPageTextBox.Text = "1"
        ' 99 is past the last page of three.pdf, and the passing test expects no complaint. A
        ' start of 4 fails with "pages 4 to 3 of 3", which shows that the end is cut to the page
        ' count.
        main.toPageTextBox.Text = "99"
        main.Password.Text = ""
    End Sub

    Private Shared Function Beside(ByVal name As String) As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
    End Function

    <Fact>
    Public Sub FileBasedWritesTheChosenPagesIntoTheConfiguredHtml()
        main.fromPageTextBox.Text = "2"
        main.processButton.PerformClick()
        ' The output name follows the configuration name: htmlVBTest.cfg gives htmlVBTest.html in
        ' the chosen folder.
        Dim html As String = IO.File.ReadAllText(IO.Path.Combine(output, "htmlVBTest.html"))
        Assert.DoesNotContain("First page", html)
        ' The < and > of page two must come out escaped as &lt; and &gt; inside the pre element.
        Assert.Contains("<pre>Second page &lt;two&gt;</pre>", html)
        Assert.Contains("<pre>Third page three</pre>", html)
        Assert.Equal("Complete", main.VersionMessage.Text)
        Assert.Equal("Wrote " & output & "/htmlVBTest.html", main.lowPriorityInfo.Text)
        Assert.False(My.Forms.AlertForm.Visible)
    End Sub

    <Theory>
    <InlineData("4", "", "Bad page range, pages 4 to 3 of 3")>
    <InlineData("1", "/missing", "Cannot write output, ")>
    Public Sub FileBasedFailuresEndInTheAlert(ByVal fromPage As String, ByVal folderSuffix As String, ByVal alert As String)
        main.fromPageTextBox.Text = fromPage
        ' Adding /missing points at a folder that does not exist inside the new output folder, so
        ' writing the output fails.
        main.outputTextBox.Text = output & folderSuffix
        main.processButton.PerformClick()
        Assert.Equal("Error Processing Document", My.Forms.AlertForm.Text)
        ' StartsWith is used because the write failure's message carries more detail after its
        ' fixed prefix.
        Assert.StartsWith(alert, My.Forms.AlertForm.Label1.Text)
        My.Forms.AlertForm.OKButton.PerformClick()
    End Sub

    <Fact>
    Public Sub EncryptedPdfOpensOnlyWithItsPassword()
        main.pdfTextBox.Text = Beside("secret.pdf")
        main.processButton.PerformClick()
        Assert.Equal("Wrong password, " & main.pdfTextBox.Text, My.Forms.AlertForm.Label1.Text)
        My.Forms.AlertForm.OKButton.PerformClick()

        main.Password.Text = "user"
        main.processButton.PerformClick()
        Assert.Contains("<pre>Secret page</pre>", IO.File.ReadAllText(IO.Path.Combine(output, "htmlVBTest.html")))
    End Sub

    <Fact>
    Public Sub MemoryBasedShowsEachPageAndCancelStopsBeforeTheLast()
        Dim seen As New List(Of String)
        Dim progress As String = Nothing
        Dim gaugeFull As Boolean
        Dim record As Action(Of Form) =
            Sub(dialog)
                Assert.Same(My.Forms.memoryForm, dialog)
                seen.Add(My.Forms.memoryForm.pageNumBox.Text & ": " & My.Forms.memoryForm.pageContents.Text.Trim())
                progress = main.VersionMessage.Text
                gaugeFull = main.fuelGauge.Visible AndAlso main.fuelGauge.Width = main.VersionMessage.Width
            End Sub
        ' The first dialog records page 1, then arms a second answer and clicks Next Page. That
        ' answer records page 2 and clicks Cancel, so page 3 is never shown.
        AnswerNextDialog("Next Page", check:=Sub(dialog)
                                                 record(dialog)
                                                 AnswerNextDialog("Cancel", check:=record)
                                             End Sub)
        main.memoryProcess.PerformClick()
        Assert.Equal({"1: First page & one", "2: Second page <two>"}, seen)
        ' progress and gaugeFull hold the values read at the second dialog, since that was the
        ' last call to record.
        Assert.Equal("Page 3 of 3", progress)
        Assert.True(gaugeFull)
        Assert.Equal("Complete", main.VersionMessage.Text)
    End Sub
End Class
