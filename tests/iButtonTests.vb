''' <summary>
''' Checks that tpSplitiButton splits an ID into a leading two-character part, a twelve-character
''' middle and a final two-character part.
''' </summary>
Public Class iButtonTests

    <Fact>
    Public Sub TapClockIdHasSerialThenFamily()
        Dim parts() As String = New iButtonClass.iButtonClass().tpSplitiButton("00000ABC123401")
        ' With fourteen characters there is no leading part, so the first element is an empty
        ' string.
        Assert.Equal({"", "00000ABC1234", "01"}, parts)
    End Sub

    <Fact>
    Public Sub FullIdHasCheckCodeSerialAndFamily()
        Dim parts() As String = New iButtonClass.iButtonClass().tpSplitiButton("7F00000ABC123401")
        Assert.Equal({"7F", "00000ABC1234", "01"}, parts)
    End Sub

End Class
