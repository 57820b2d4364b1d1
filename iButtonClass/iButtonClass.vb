''' <summary>
''' Splits an iButton number as the clocks send it. A full number is 16 characters: a 2-character
''' check code, the 12-character serial and the 2-character family code. The Tap clock sends 14
''' characters, the serial then the family code, with no check code.
''' </summary>
Public Class iButtonClass

    ''' <summary>
    ''' Returns {check code, serial, family}; the check code is empty when the text has none.
    ''' </summary>
    Public Function tpSplitiButton(ByVal iButton As String) As String()
        Dim s As String = iButton.Trim
        Dim parts(2) As String
        parts(0) = ""
        If s.Length = 16 Then
            parts(0) = s.Substring(0, 2)
            s = s.Substring(2)
        End If
        parts(1) = Left(s, 12)
        parts(2) = Mid(s, 13, 2)
        Return parts
    End Function

End Class
