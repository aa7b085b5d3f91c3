''' <summary>
''' About window, opened by a click on the logo of the main window.
''' </summary>
Public Class FormAboutMe

    Public Sub New(ByVal Caller As Form)
        InitializeComponent()
    End Sub

    Private Sub btClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClose.Click
        Me.Close()
    End Sub

End Class
