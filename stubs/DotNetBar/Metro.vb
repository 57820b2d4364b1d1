' Stand-in for the DevComponents DotNetBar UI library (not served by any registry here): the
' Metro form is a plain Windows Forms form, and the colour parameters are only kept.

Namespace Metro
    Public Class MetroForm
        Inherits Form
    End Class
End Namespace

Namespace Metro.ColorTables
    Public Structure MetroColorGeneratorParameters
        Public Sub New(ByVal canvasColor As Color, ByVal baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub

        Public Property CanvasColor As Color
        Public Property BaseColor As Color
    End Structure
End Namespace
