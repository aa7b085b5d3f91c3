''' <summary>
''' Information window: shows a text read from Data\ under the caption of the selected tab.
''' </summary>
Public Class FormShowText

    ''' <summary>
    ''' Caller is the window that opens this one. IsTopMost is False at every call: FormMain keeps
    ''' the newest window above itself in FormMain_Activated.
    ''' </summary>
    Public Sub New(ByVal Caller As Form, ByVal Caption As String, ByVal Content As String, ByVal IsTopMost As Boolean)
        InitializeComponent()
        Me.Text = Caption
        Me.TopMost = IsTopMost
        txtContent.Text = Content
        txtContent.Select(0, 0)
    End Sub

End Class
