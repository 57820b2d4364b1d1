' Stand-in for the DevComponents DotNetBar UI library (not served by any registry here): a small
' spinner that turns an arc in ProgressColor while IsRunning is True.

Namespace Controls
    Public Class CircularProgress
        Inherits Control

        Private WithEvents _timer As New Timer With {.Interval = 100}
        Private _angle As Integer

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
            DoubleBuffered = True
        End Sub

        ''' <summary>
        ''' BackgroundStyle and Style are kept but never used in painting in this stub, whereas
        ''' DotNetBar draws the control's background from BackgroundStyle.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ProgressColor As Color = Color.DarkSlateGray
        Public Property Style As eDotNetBarStyle

        Public Property IsRunning As Boolean
            Get
                Return _timer.Enabled
            End Get
            Set(ByVal value As Boolean)
                _timer.Enabled = value
                Invalidate()
            End Set
        End Property

        Private Sub _timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles _timer.Tick
            _angle = (_angle + 30) Mod 360
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not IsRunning Then Return
            Dim side As Integer = Math.Min(Width, Height) - 4
            If side <= 0 Then Return
            Dim r As New Rectangle((Width - side) \ 2, (Height - side) \ 2, side, side)
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using pen As New Pen(ProgressColor, Math.Max(2, side \ 6))
                e.Graphics.DrawArc(pen, r, _angle, 270)
            End Using
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
