''' <summary>
''' Collects a license number typed in four boxes of 4, 5, 5 and 4 characters, and moves focus
''' forward as each box fills. On load and after every key release, it checks the lengths and writes
''' the dashed number into cyroRexMod.tpSystem.LicenseNumber. It then reads tpSystem.Valid to show
''' the valid or invalid label and to enable OK.
''' </summary>
Public Class diaRegistration

    Private Sub diaRegistration_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Evaluates any text already present, so the labels and button match the boxes from the
        ' start.
        SetValidStatus()
    End Sub

    ''' <summary>
    ''' Selecting everything on focus makes typing replace the whole segment.
    ''' </summary>
    Private Sub txtSN4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSN4.GotFocus
        txtSN4.SelectAll()
    End Sub

    Private Sub txtSN3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSN3.GotFocus
        txtSN3.SelectAll()
    End Sub

    Private Sub txtSN2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSN2.GotFocus
        txtSN2.SelectAll()
    End Sub

    Private Sub txtSN1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSN1.GotFocus
        txtSN1.SelectAll()
    End Sub

    Private Sub txtSN4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSN4.KeyUp
        SetValidStatus()

        ' After a full box gains focus, all four characters are selected, so focus stays until the
        ' user edits.
        If Me.txtSN4.Text.Length = 4 And Me.txtSN4.SelectedText.Length <> 4 Then
            Me.btnOK.Focus()
        End If

    End Sub

    Private Sub txtSN3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSN3.KeyUp

        SetValidStatus()

        ' The third segment, like the second, is five characters long.
        If Me.txtSN3.Text.Length = 5 And Me.txtSN3.SelectedText.Length <> 5 Then
            Me.txtSN4.Focus()
        End If

    End Sub

    Private Sub txtSN2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSN2.KeyUp

        SetValidStatus()

        If Me.txtSN2.Text.Length = 5 And Me.txtSN2.SelectedText.Length <> 5 Then
            Me.txtSN3.Focus()
        End If

    End Sub

    Private Sub txtSN1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSN1.KeyUp

        SetValidStatus()

        ' Four characters complete the first segment and move focus to the second box.
        If Me.txtSN1.Text.Length = 4 And Me.txtSN1.SelectedText.Length <> 4 Then
            Me.txtSN2.Focus()
        End If

    End Sub

    Sub SetValidStatus()
        If CheckTextBoxes() Then
            ' For example, ABCD, EFGHI, JKLMN and OPQR become ABCD-EFGHI-JKLMN-OPQR. This is
            ' assigned before Valid is read.
            cyroRexMod.tpSystem.LicenseNumber = Me.txtSN1.Text & "-" & Me.txtSN2.Text & "-" & Me.txtSN3.Text & "-" & Me.txtSN4.Text
            If cyroRexMod.tpSystem.Valid Then
                Me.lblValid.Visible = True
                Me.lblInValid.Visible = False
                Me.btnOK.Enabled = True
            Else
                Me.lblValid.Visible = False
                Me.lblInValid.Visible = True
                Me.btnOK.Enabled = False
                ' A complete but rejected number sends the user back to the first box.
                Me.txtSN1.Focus()
            End If
        Else
            ' While any box is short, neither label shows.
            Me.btnOK.Enabled = False
            Me.lblValid.Visible = False
            Me.lblInValid.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Returns True only for lengths of exactly 4, 5, 5 and 4; the characters themselves are not
    ''' inspected, and the first wrong length ends the checks.
    ''' </summary>
    Function CheckTextBoxes() As Boolean

        Dim bolValid As Boolean = True

        If Me.txtSN1.Text.Length <> 4 Then
            bolValid = False
        ElseIf Me.txtSN2.Text.Length <> 5 Then
            bolValid = False
        ElseIf Me.txtSN3.Text.Length <> 5 Then
            bolValid = False
        ElseIf Me.txtSN4.Text.Length <> 4 Then
            bolValid = False
        Else
        End If
        Return bolValid

    End Function

End Class
