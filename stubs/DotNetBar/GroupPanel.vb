' Stand-in for the DevComponents DotNetBar UI library (not served by any registry here): a panel
' that paints its Style's back colour and border, with rounded corners when asked.
Imports System.Drawing.Drawing2D

''' <summary>The look of a panel or control, as the designers set it.</summary>
Public Class ElementStyle
    Public Property BackColor As Color = Color.Empty
    Public Property BackColor2 As Color = Color.Empty
    Public Property BackColorGradientAngle As Integer
    Public Property BorderBottom As eStyleBorderType
    Public Property BorderLeft As eStyleBorderType
    Public Property BorderRight As eStyleBorderType
    Public Property BorderTop As eStyleBorderType
    Public Property BorderBottomWidth As Integer
    Public Property BorderLeftWidth As Integer
    Public Property BorderRightWidth As Integer
    Public Property BorderTopWidth As Integer
    Public Property BorderColorSchemePart As eColorSchemePart
    Public Property CornerDiameter As Integer = 4
    Public Property CornerType As eCornerType
    Public Property TextAlignment As eStyleTextAlignment
    Public Property TextColorSchemePart As eColorSchemePart
    Public Property TextLineAlignment As eStyleTextAlignment
End Class

Namespace Controls
    Public Class GroupPanel
        Inherits Panel

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
            DoubleBuffered = True
        End Sub

        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
        Public Property CanvasColor As Color = Color.Empty
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color = Color.Empty

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            Dim canvas As Color = If(CanvasColor.IsEmpty, BackColor, CanvasColor)
            e.Graphics.Clear(canvas)
            ' The fill is solid here and BackColor2 and BackColorGradientAngle are ignored,
            ' whereas DotNetBar blends them into a gradient.
            Dim fill As Color = If(Style.BackColor.IsEmpty, BackColor, Style.BackColor)
            Dim bounds As New Rectangle(0, 0, Width - 1, Height - 1)
            Using path As GraphicsPath = Outline(bounds)
                e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
                Using brush As New SolidBrush(fill)
                    e.Graphics.FillPath(brush, path)
                End Using
                If Style.BorderTop <> eStyleBorderType.None OrElse Style.BorderBottom <> eStyleBorderType.None OrElse
                   Style.BorderLeft <> eStyleBorderType.None OrElse Style.BorderRight <> eStyleBorderType.None Then
                    ' This stub draws every side in SystemColors.ControlDark at BorderTopWidth and
                    ' ignores BorderColorSchemePart and the other widths, whereas DotNetBar gives
                    ' each side its own width.
                    Using pen As New Pen(SystemColors.ControlDark, Math.Max(1, Style.BorderTopWidth))
                        e.Graphics.DrawPath(pen, path)
                    End Using
                End If
            End Using
        End Sub

        Private Function Outline(ByVal r As Rectangle) As GraphicsPath
            Dim path As New GraphicsPath()
            Dim d As Integer = Math.Min(Style.CornerDiameter * 2, Math.Min(r.Width, r.Height))
            If Style.CornerType = eCornerType.Rounded AndAlso d > 0 Then
                path.AddArc(r.X, r.Y, d, d, 180, 90)
                path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
                path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
                path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
                path.CloseFigure()
            Else
                path.AddRectangle(r)
            End If
            Return path
        End Function
    End Class
End Namespace
