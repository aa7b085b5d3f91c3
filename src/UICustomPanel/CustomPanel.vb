Imports System.Drawing.Drawing2D

Namespace UICustomPanel

    ''' <summary>
    ''' Panel that paints its background as a gradient from BackgroundColor1 to BackgroundColor2.
    ''' </summary>
    Public Class CustomPanel
        Inherits Panel

        ''' <summary>
        ''' The enum has a single member, so LinearHorisontal is the only value GradientMode can
        ''' hold.
        ''' </summary>
        Public Enum EnumGradientMode
            LinearHorisontal
        End Enum

        ''' <summary>
        ''' Both colours start as white, so a new panel paints flat white until one of them is set.
        ''' </summary>
        Private _BackgroundColor1 As Color = Color.White
        Private _BackgroundColor2 As Color = Color.White
        Private _GradientMode As EnumGradientMode = EnumGradientMode.LinearHorisontal

        Public Property BackgroundColor1() As Color
            Get
                Return _BackgroundColor1
            End Get
            Set(ByVal value As Color)
                _BackgroundColor1 = value
                ' Invalidate asks for a repaint, so the new colour shows at once instead of
                ' waiting for some other repaint.
                Me.Invalidate()
            End Set
        End Property

        Public Property BackgroundColor2() As Color
            Get
                Return _BackgroundColor2
            End Get
            Set(ByVal value As Color)
                _BackgroundColor2 = value
                Me.Invalidate()
            End Set
        End Property

        Public Property GradientMode() As EnumGradientMode
            Get
                Return _GradientMode
            End Get
            Set(ByVal value As EnumGradientMode)
                _GradientMode = value
                Me.Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            ' A zero-sized client rectangle would make the LinearGradientBrush constructor throw,
            ' so painting is skipped while the panel has no area.
            If Me.Width = 0 Or Me.Height = 0 Then Exit Sub
            ' The brush spans the client rectangle, with BackgroundColor1 at the left edge and
            ' BackgroundColor2 at the right. The base background is never painted, so BackColor
            ' does not show. Using disposes the brush after each paint.
            Using br As New LinearGradientBrush(Me.ClientRectangle, _BackgroundColor1, _BackgroundColor2, LinearGradientMode.Horizontal)
                e.Graphics.FillRectangle(br, Me.ClientRectangle)
            End Using
        End Sub

    End Class

End Namespace
