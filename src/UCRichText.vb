''' <summary>
''' Result view of the Hitung routines: a rich text box that fills the control.
''' </summary>
Public Class UCRichText

    ''' <summary>
    ''' Content is the text shown at first. The other arguments are passed by the callers but have
    ''' no use in the program.
    ''' </summary>
    Public Sub New(ByVal Content As String, ByVal Arg2 As Boolean, ByVal Arg3 As Object, ByVal Arg4 As String, ByVal Arg5 As Object, ByVal Arg6 As Object)
        InitializeComponent()
        txtContent.Text = Content
    End Sub

End Class
