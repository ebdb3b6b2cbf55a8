' Windows form that lets the user choose a configuration file, a PDF, an output folder and a
' 1-based page range, then drives the Argus engine through ArgusSDK calls. processButton runs a
' whole extraction from the file into the output folder, while memoryProcess analyses the pages
' and shows each page's text in memoryForm in turn. Both handlers follow the same order: create
' the engine, set the password, load the config, register progress callbacks, do the work, then
' destroy what they created, newest first. Failures are reported through showArgusError, which
' reads error text from the SDK.
Option Strict Off
Option Explicit On
Imports System
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class VBArgus
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	Private Sub aboutButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aboutButton.Click

        ' The 1 makes the about box modal, so this handler returns only after it closes.
        VB6.ShowForm(frmAbout, 1, Nothing)
	End Sub
	
	Private Sub configBrowse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles configBrowse.Click
		Dim dlgFilename As String
        With CommonDialogOpen
            .Title = "Choose a configuration file"
            .Filter = "Config Files (*.cfg)|*.cfg|All Files (*.*)|*.*"
            ' Clearing the name first means a cancelled dialog leaves it empty, so the handler
            ' exits and configBox keeps its old value.
            .FileName = ""
            .ShowDialog()

            If Len(.FileName) = 0 Then
                Exit Sub
            End If
            dlgFilename = .FileName
        End With

        configBox.Text = dlgFilename

	End Sub
	
    Private Sub outputBrowseButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles outputBrowseButton.Click
        ' A cancelled dialog leaves the box unchanged.
        If FolderBrowserDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            outputTextBox.Text = FolderBrowserDialog1.SelectedPath
        End If
	End Sub
	
    ''' <summary>
    ''' Opens the PDF as a document handle, analyses the page range once, then fetches each analysed
    ''' page's text in turn for display instead of writing output files.
    ''' </summary>
    Private Sub memoryProcess_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles memoryProcess.Click
        ' vars
        Dim argusCancel As ArgusSDK.ICNProgCancel
        Dim argusGauge As ArgusSDK.ICNProgGauge
        Dim argusMessage As ArgusSDK.ICNProgMsg

        Dim argusObject As Integer
        Dim retval As Int16
        Dim docHandle As Object

        Dim pageCount As Object
        Dim firstPage As Int16
        Dim lastPage As Int16

        Dim pageContents As String


        Dim counter As Int16

        ' The boxes hold 1-based page numbers and the engine takes 0-based indexes, so "1" to "99"
        ' becomes 0 to 98. Both boxes must hold numbers, or CShort raises an exception before
        ' the engine or the document exists.
        firstPage = CShort(fromPageTextBox.Text) - 1
        lastPage = CShort(toPageTextBox.Text) - 1

        '  start the engine
        argusObject = ArgusSDK.icnArgusCreate()
        If argusObject = 0 Then
            showArgusError("Starting Engine")
            Exit Sub
        End If

        ' Set after the engine exists and before the config and document are loaded.
        ArgusSDK.ipSetUserPassword(Password.Text)

        ' load the config
        retval = ArgusSDK.icnArgusLoadConfig(argusObject, configBox.Text)
        ' The SDK returns zero on success, and any nonzero Int16 counts as True here. The engine
        ' already exists, so it must be destroyed before leaving.
        If retval Then
            showArgusError("Loading Config '" & configBox.Text & "'")
            ArgusSDK.icnArgusDestroy(argusObject)
            Exit Sub
        End If

        ' set up the progress, message and cancel callbacks
        argusCancel = New ArgusSDK.ICNProgCancel(AddressOf ProgressCallbacks.progCancel)
        argusMessage = New ArgusSDK.ICNProgMsg(AddressOf ProgressCallbacks.progMsg)
        argusGauge = New ArgusSDK.ICNProgGauge(AddressOf ProgressCallbacks.progGauge)

        ArgusSDK.icnArgusSetProgress(argusObject, argusMessage, argusGauge, argusCancel)
        ' The gauge starts at zero width and is shown only while a run is in progress.
        fuelGauge.Width = 0
        fuelGauge.Visible = True

        ' load the document
        docHandle = ArgusSDK.icnArgusDocCreate(argusObject, pdfTextBox.Text)
        ' docHandle is an Object, so this comparison with 0 is late-bound under Option Strict Off.
        If docHandle = 0 Then
            showArgusError("Loading document '" & pdfTextBox.Text & "'")
            ArgusSDK.icnArgusDestroy(argusObject)
            Exit Sub
        End If

        pageCount = ArgusSDK.icnDocGetPageCount(docHandle)
        ' Only the end of the range is clamped. For example, asking for pages 1 to 99 of a 10-page
        ' PDF gives lastPage 98, which becomes 9. firstPage is passed on as typed.
        If lastPage >= pageCount Then
            lastPage = pageCount - 1
        End If

        ' Analysis has to succeed before any page text can be fetched. On failure, the document is
        ' destroyed first and then the engine.
        retval = ArgusSDK.icnArgusDocAnalyse(argusObject, docHandle, firstPage, lastPage)
        If retval Then
            showArgusError("Analysing Pages")
            ArgusSDK.icnDocDestroy(docHandle)
            ArgusSDK.icnArgusDestroy(argusObject)
            Exit Sub
        End If

        ' counter is a 0-based page index, so 1 is added before it is shown to the user.
        For counter = firstPage To lastPage
            ' show the user what page we're working on yeah!
            memoryForm.pageNumBox.Text = CStr(counter + 1)
            pageContents = ArgusSDK.icnArgusDocGetText(argusObject, docHandle, counter)
            memoryForm.pageContents.Text = pageContents
            ' The text of each page is handed back to the SDK before the next page is fetched.
            ArgusSDK.icnDestroyText(pageContents)
            ' ask the user if theyve had enough
            VB6.ShowForm(memoryForm, 1, Nothing)
            If memoryForm.pleaseStop = 1 Then
                Exit For
            End If
        Next counter

        ' kill the argus object
        ArgusSDK.icnDocDestroy(docHandle)
        ArgusSDK.icnArgusDestroy(argusObject)

        ' tell the GC not to clobber the callback functions while the engine held them
        GC.KeepAlive(argusCancel)
        GC.KeepAlive(argusMessage)
        GC.KeepAlive(argusGauge)

        VersionMessage.Text = "Complete"
        fuelGauge.Visible = False

    End Sub
	
    Private Sub pdfBrowseButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles pdfBrowseButton.Click
		Dim dlgFilename As String
        With CommonDialogOpen
            .Title = "Choose a PDF to process"
            .Filter = "PDF Files (*.pdf)|*.pdf|All Files (*.*)|*.*"
            .FileName = ""
            .ShowDialog()

            If Len(.FileName) = 0 Then
                Exit Sub
            End If

            dlgFilename = .FileName
        End With

        pdfTextBox.Text = dlgFilename


	End Sub
	
    ''' <summary>
    ''' Extracts straight from the PDF path with no document handle. The output folder reaches the
    ''' engine as a value registered under the name outputFolder.
    ''' </summary>
    Private Sub processButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles processButton.Click
        Dim argusCancel As ArgusSDK.ICNProgCancel
        Dim argusGauge As ArgusSDK.ICNProgGauge
        Dim argusMessage As ArgusSDK.ICNProgMsg

        Dim argusObject As Integer
        Dim retval As Int16
        Dim firstPage As Int16
        Dim lastPage As Int16

        ' The boxes are read first, so one that does not hold a number stops here with no engine
        ' to release.
        firstPage = CShort(fromPageTextBox.Text) - 1
        lastPage = CShort(toPageTextBox.Text) - 1

        ' start the engine
        argusObject = ArgusSDK.icnArgusCreate()
        If argusObject = 0 Then
            showArgusError("Starting Engine")
            Exit Sub
        End If

        ArgusSDK.ipSetUserPassword(Password.Text)

        ' load the config
        retval = ArgusSDK.icnArgusLoadConfig(argusObject, configBox.Text)
        If retval Then
            showArgusError("Loading Config '" & configBox.Text & "'")
            ArgusSDK.icnArgusDestroy(argusObject)
            Exit Sub
        End If

        ' add value for output folder
        retval = ArgusSDK.icnArgusValueAdd(argusObject, "outputFolder", outputTextBox.Text)
        If retval Then
            showArgusError("adding PATH macro")
            ArgusSDK.icnArgusDestroy(argusObject)

            Exit Sub
        End If

        ' set up the progress, message and cancel callbacks
        argusCancel = New ArgusSDK.ICNProgCancel(AddressOf ProgressCallbacks.progCancel)
        argusMessage = New ArgusSDK.ICNProgMsg(AddressOf ProgressCallbacks.progMsg)
        argusGauge = New ArgusSDK.ICNProgGauge(AddressOf ProgressCallbacks.progGauge)

        ' get this stuff going
        ArgusSDK.icnArgusSetProgress(argusObject, argusMessage, argusGauge, argusCancel)
        fuelGauge.Width = 0
        fuelGauge.Visible = True

        ' carry on
        retval = ArgusSDK.icnArgusExtract(argusObject, pdfTextBox.Text, firstPage, lastPage)

        ' Only zero means success. On failure, the engine is destroyed, which is the only thing
        ' this handler created.
        If retval <> 0 Then
            showArgusError("Processing Document")
            ArgusSDK.icnArgusDestroy(argusObject)
            Exit Sub
        End If

        ' REMEMBER TO DESTROY THE ARGUS OBJECT
        ArgusSDK.icnArgusDestroy(argusObject)

        ' tell the GC not to clobber the callback functions while the engine held them
        GC.KeepAlive(argusCancel)
        GC.KeepAlive(argusMessage)
        GC.KeepAlive(argusGauge)

        VersionMessage.Text = "Complete"
        fuelGauge.Visible = False

    End Sub
	 
    ''' <summary>
    ''' Called after a failed SDK step and before the caller releases its handles. It reads both
    ''' error texts into 255-character fixed buffers, which the SDK fills and whose used length it
    ''' returns.
    ''' </summary>
    Sub showArgusError(ByVal errorTitle As String)
        Dim errMsg As New VB6.FixedLengthString(255)
        Dim errorLength As Int16
        Dim stdErrorLength As Int16
        Dim stdErrMsg As New VB6.FixedLengthString(255)

        errorLength = ArgusSDK.icnErrorGetText(errMsg.Value, 255)
        stdErrorLength = ArgusSDK.icnErrorGetStdText(stdErrMsg.Value, 255)

        AlertForm.Text = "Error " & errorTitle
        ' Left trims each buffer's padding to the returned length, giving the standard text, a
        ' comma, and then the detail text.
        AlertForm.Label1.Text = Strings.Left(stdErrMsg.Value, stdErrorLength) & ", " & Strings.Left(errMsg.Value, errorLength)
        ' Show is modeless, so the caller goes on to its cleanup while the alert is still open.
        AlertForm.Show()


    End Sub


    Private Sub VersionButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VersionButton.Click

        Dim longVersion As New VB6.FixedLengthString(255)
        Dim versionLength As Int16

        ' Same buffer pattern as showArgusError: the SDK fills the 255-character buffer, and the
        ' returned length says how much of it is real text.
        versionLength = ArgusSDK.icnArgusGetVersion(longVersion.Value)
        VersionMessage.Text = Strings.Left(longVersion.Value, versionLength)

    End Sub

    Private Sub FolderBrowserDialog1_HelpRequest(ByVal sender As Object, ByVal e As System.EventArgs) Handles FolderBrowserDialog1.HelpRequest

    End Sub
End Class
