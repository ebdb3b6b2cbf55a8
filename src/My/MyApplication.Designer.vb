Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = My.Forms.VBArgus
        End Sub
    End Class
End Namespace
