' Stand-in for the DevComponents DotNetBar UI library (not served by any registry here): the
' style managers keep the settings the designers give them; no theme is applied.
Imports System.ComponentModel

Public Class StyleManager
    Inherits Component

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub

    Public Property ManagerStyle As eStyle
    Public Property ManagerColorTint As Color
    Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
End Class

Public Class StyleManagerAmbient
    Inherits Component

    Private ReadOnly _settings As New Dictionary(Of Control, eAmbientSettings)

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub

    ''' <summary>Keeps, per control, which ambient style settings apply to it.</summary>
    Public Sub SetEnableAmbientSettings(ByVal control As Control, ByVal settings As eAmbientSettings)
        _settings(control) = settings
    End Sub
End Class
