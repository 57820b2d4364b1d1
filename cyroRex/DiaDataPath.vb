Public Class DiaDataPath

    Private Sub DiaDataPath_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The label holds the pending choice until OK copies it back; Cancel discards it. With no
        ' folder set yet it keeps the designer's default location.
        If tpDataPath.DataFolder <> "" Then LblDefaultDataPath.Text = tpDataPath.DataFolder
        ' Seeding the browser opens it at the current folder, so cancelling Browse leaves the
        ' label unchanged.
        FBDDataPath.SelectedPath = LblDefaultDataPath.Text
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' Sync tpDataPath with value chosen by user
        tpDataPath.DataFolder = LblDefaultDataPath.Text
        ' Save DataPath to Registry
        Call InsertDataPathIntoRegistry(tpDataPath.DataFolder)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BtnBrowse_Click(sender As Object, e As EventArgs) Handles BtnBrowse.Click
        'Browse to a location to store data folder containing temp data
        FBDDataPath.ShowDialog()
        LblDefaultDataPath.Text = FBDDataPath.SelectedPath
    End Sub

End Class
