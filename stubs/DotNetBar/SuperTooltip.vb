' Stand-in for the DevComponents DotNetBar UI library (not served by any registry here): keeps one
' tooltip info per control and shows its HeaderText and BodyText while the mouse is over it.
Imports System.ComponentModel

Public Class SuperTooltipInfo
    Public Sub New(ByVal headerText As String, ByVal footerText As String, ByVal bodyText As String,
                   ByVal bodyImage As Image, ByVal footerImage As Image, ByVal color As eTooltipColor)
        Me.HeaderText = headerText
        Me.FooterText = footerText
        Me.BodyText = bodyText
        Me.BodyImage = bodyImage
        Me.FooterImage = footerImage
        Me.Color = color
    End Sub

    Public Property HeaderText As String
    Public Property FooterText As String
    Public Property BodyText As String
    Public Property BodyImage As Image
    Public Property FooterImage As Image
    Public Property Color As eTooltipColor
End Class

Public Class SuperTooltip
    Inherits Component

    Private ReadOnly _infos As New Dictionary(Of Control, SuperTooltipInfo)
    Private ReadOnly _tip As New ToolTip()

    Public Property DefaultFont As Font
    Public Property DefaultTooltipSettings As SuperTooltipInfo
    ''' <summary>Kept only; the stand-in needs no licence.</summary>
    Public Property LicenseKey As String
    ''' <summary>Kept; the stand-in shows the tooltip as soon as the mouse enters.</summary>
    Public Property ShowTooltipImmediately As Boolean

    Public Sub SetSuperTooltip(ByVal control As Control, ByVal info As SuperTooltipInfo)
        If Not _infos.ContainsKey(control) Then
            AddHandler control.MouseEnter, AddressOf Control_MouseEnter
            AddHandler control.MouseLeave, AddressOf Control_MouseLeave
        End If
        _infos(control) = info
    End Sub

    Public Function GetSuperTooltip(ByVal control As Control) As SuperTooltipInfo
        Dim info As SuperTooltipInfo = Nothing
        _infos.TryGetValue(control, info)
        Return info
    End Function

    Private Sub Control_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        Dim control As Control = CType(sender, Control)
        Dim info As SuperTooltipInfo = GetSuperTooltip(control)
        If info Is Nothing Then Return
        _tip.ToolTipTitle = info.HeaderText
        _tip.Show(If(info.BodyText, ""), control, 0, control.Height + 2)
    End Sub

    Private Sub Control_MouseLeave(ByVal sender As Object, ByVal e As EventArgs)
        _tip.Hide(CType(sender, Control))
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then _tip.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
