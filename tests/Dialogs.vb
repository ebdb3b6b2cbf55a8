' Answers the next modal dialog from a timer on the test's own thread, as a user would.
Friend Module Dialogs
    ' Once a modal dialog shows: runs check on it (if given), types fileName into its file name box
    ' (if given), then clicks the button captioned buttonText.
    Public Sub AnswerNextDialog(ByVal buttonText As String, Optional ByVal fileName As String = Nothing, Optional ByVal check As Action(Of Form) = Nothing)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Nothing
                For Each open As Form In Application.OpenForms
                    If open.Modal AndAlso open.Visible Then dialog = open
                Next
                If dialog Is Nothing Then Exit Sub
                timer.Dispose()
                If check IsNot Nothing Then check(dialog)
                If fileName IsNot Nothing Then Find(Of ComboBox)(dialog, Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                Find(Of Button)(dialog, Function(button) button.Text = buttonText).PerformClick()
            End Sub
        timer.Start()
    End Sub

    Private Function Find(Of T As Control)(ByVal parent As Control, ByVal match As Func(Of T, Boolean)) As T
        For Each child As Control In parent.Controls
            Dim found As T = TryCast(child, T)
            If found Is Nothing OrElse Not match(found) Then found = Find(child, match)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function
End Module
