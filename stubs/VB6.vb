' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which is not on
' Mono and which no registry serves. It holds only the members the program calls.

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support
        Private Const TwipsPerInch As Double = 1440

        ' Modal 1 shows the form as a dialog and returns when it is hidden or closed.
        Public Sub ShowForm(ByVal form As Form, Optional ByVal Modal As Integer = 0, Optional ByVal OwnerForm As Form = Nothing)
            If Modal = 1 Then
                form.ShowDialog(OwnerForm)
            Else
                form.Show(OwnerForm)
            End If
        End Sub

        Private Function ScreenDpiX() As Double
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return g.DpiX
            End Using
        End Function

        Public Function PixelsToTwipsX(ByVal x As Double) As Double
            Return x * TwipsPerInch / ScreenDpiX()
        End Function

        Public Function TwipsToPixelsX(ByVal x As Double) As Double
            Return x * ScreenDpiX() / TwipsPerInch
        End Function
    End Module

    ' A string kept at a fixed length: shorter values are padded with spaces, longer ones cut.
    Public Class FixedLengthString
        Private ReadOnly length As Integer
        Private text As String

        Public Sub New(ByVal length As Integer)
            Me.length = length
            Value = ""
        End Sub

        Public Property Value() As String
            Get
                Return text
            End Get
            Set(ByVal newValue As String)
                text = Left(If(newValue, "").PadRight(length), length)
            End Set
        End Property
    End Class

    ' Lists the machine's drives; Drive is the one chosen.
    Public Class DriveListBox
        Inherits ComboBox

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            Items.AddRange(Environment.GetLogicalDrives())
            If Items.Count > 0 Then SelectedIndex = 0
        End Sub

        Public ReadOnly Property Drive() As String
            Get
                Return CStr(SelectedItem)
            End Get
        End Property
    End Class

    ' Lists the subfolders of Path.
    Public Class DirListBox
        Inherits ListBox

        Private folder As String = Directory.GetCurrentDirectory()

        Public Property Path() As String
            Get
                Return folder
            End Get
            Set(ByVal value As String)
                folder = value
                Items.Clear()
                For Each subfolder As String In Directory.GetDirectories(value)
                    Items.Add(IO.Path.GetFileName(subfolder))
                Next
            End Set
        End Property
    End Class

    ' A designer component that groups labels; it only takes part in BeginInit/EndInit.
    Public Class LabelArray
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
