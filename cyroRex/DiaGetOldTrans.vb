''' <summary>
''' Shows a warning that retrieving past transactions from a Tap clock may duplicate database rows,
''' and proceeds only on Yes. On Yes it copies the chosen tail-back count into the shared
''' tpDecTailValue, then closes with OK so the caller can read that value after the dialog returns.
''' </summary>
Public Class DiaGetOldTrans

    Private Sub btnGetTrans_Click(sender As Object, e As EventArgs) Handles btnGetTrans.Click
        Dim resultdialog As Integer
        ' MsgBox returns vbYes or vbNo; on No the form stays open and tpDecTailValue is untouched.
        resultdialog = MsgBox("Are you sure you want to retrieve past transactions from this Tap clock?" + vbCrLf + vbCrLf + "Performing this task may create duplicate transactions in your database.", vbQuestion + vbYesNo, Nothing)
        If resultdialog = vbYes Then
            ' Set before DialogResult so a caller checking for OK sees the new count.
            tpDecTailValue = nudTailBack.Value
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Closes without setting OK, so the earlier tpDecTailValue is kept.
        Me.Close()
    End Sub

    Private Sub FormUpdateTimer_Tick(sender As Object, e As EventArgs)
        ' Checking On Timer
        If Not (AttachedState) Or AttachedButBroken Then
            Exit Sub
        Else
            If AttachedState Then
            End If
        End If
    End Sub

    Private Sub DiaGetOldTrans_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub
End Class
