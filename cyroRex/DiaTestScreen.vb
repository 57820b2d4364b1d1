''' <summary>
''' The hidden Test Mode (Alt+F10): writes a serial number, the part number and today's
''' manufacture date into the attached clock, or resets it to its factory defaults. Both queue
''' their commands for ReadWriteThread through CmdStatus and GetNextCommand.
''' </summary>
Public Class DiaTestScreen

    Private Sub btnSetSerialNumber_Click(sender As Object, e As EventArgs) Handles btnSetSerialNumber.Click
        If Not ClockIsAttached() Then Exit Sub
        ' Set_SN sends six digits and Get_SN accepts only a numeric, nonzero serial, so anything
        ' else is refused here.
        Dim serial As String = txtSerialNumber.Text.Trim
        If serial = "" OrElse serial.Length > 6 OrElse Not serial.All(AddressOf Char.IsDigit) OrElse CInt(serial) = 0 Then
            MsgBox("Enter a serial number of one to six digits, not zero.", MsgBoxStyle.Information)
            Exit Sub
        End If

        tpSN = serial
        ' The writes run first (GetNextCommand takes the Set commands before the Gets), then the
        ' reads bring the new identity back into cyroRexClock.
        CmdStatus.Set_PN_F = True
        CmdStatus.Set_SN_F = True
        CmdStatus.Set_Mfg_Date_F = True
        CmdStatus.Get_SN_F = True
        CmdStatus.Get_PN_F = True
        CmdStatus.Get_Mfg_Date_F = True
        GetNextCommand()

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnFactoryDefaults_Click(sender As Object, e As EventArgs) Handles btnFactoryDefaults.Click
        If Not ClockIsAttached() Then Exit Sub
        Dim resultdialog As Integer
        resultdialog = MsgBox("Are you sure you want to reset this Tap clock to its factory defaults?", vbQuestion + vbYesNo, Nothing)
        ' Answering No leaves the dialog open and sends nothing.
        If resultdialog = vbYes Then
            CmdStatus.Reset_Factory_Defaults_F = True
            GetNextCommand()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The commands reach only an attached, working clock, as for Clock Settings.
    ''' </summary>
    Private Function ClockIsAttached() As Boolean
        If Not AttachedState Or AttachedButBroken Then
            MsgBox("'Test Mode' is only available when a Tap+ Clock is connected to this PC", MsgBoxStyle.Information)
            Return False
        End If
        Return True
    End Function
End Class
