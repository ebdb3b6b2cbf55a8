' Progress callbacks that write status text and a gauge width onto the VBArgus form.
Imports Microsoft.VisualBasic.Compatibility

Friend Module ProgressCallbacks

    Public Sub progMsg(ByVal level As Integer, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal text As String)
        ' Level 0 or below goes to VersionMessage; any higher level goes to lowPriorityInfo.
        If (level < 1) Then
            VBArgus.VersionMessage.Text = text
            ' Refresh repaints at once, so the text appears even while a long task holds the UI
            ' thread.
            VBArgus.VersionMessage.Refresh()
        Else
            VBArgus.lowPriorityInfo.Text = text
            VBArgus.lowPriorityInfo.Refresh()
        End If
    End Sub

    Public Sub progGauge(ByVal percent As Integer)
        Dim mult As Single
        'Process 'percent' to determine new gauge size
        mult = VB6.PixelsToTwipsX(VBArgus.VersionMessage.Width) / 100
        VBArgus.fuelGauge.Width = VB6.TwipsToPixelsX(mult * percent)
        VBArgus.fuelGauge.Refresh()
    End Sub

    Public Function progCancel() As Integer
        Return 0
    End Function

End Module
