''' <summary>
''' Lets the user pick the current location from the active locations, preselecting the shared
''' tpidxLocation2. On OK the selected idxLocation2 is stored and used to look up the matching
''' tpidxLocation. The selection is then saved to the current user's registry before the dialog
''' closes.
''' </summary>
Public Class DiaNewLocation

    Private Sub DiaNewLocation_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Setup Location
        Dim tpDataSetTableAdapter As New cyroRex.tpDataSetTableAdapters.ppLocationTableAdapter
        Dim mylocation As DataTable = tpDataSetTableAdapter.GetDataByActiveLocations
        cboxLocation.DataSource = mylocation
        cboxLocation.ValueMember = "idxLocation2"
        cboxLocation.DisplayMember = "NameLocation"
        ' Preselects whatever location tpidxLocation2 held when the form opened.
        cboxLocation.SelectedValue = tpidxLocation2
    End Sub
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' With no selection, OK does nothing and both shared indexes stay unchanged.
        If cboxLocation.SelectedValue Is Nothing Then Exit Sub
        tpidxLocation2 = cboxLocation.SelectedValue
        Dim tpDataSetTableAdapter As New cyroRex.tpDataSetTableAdapters.ppLocationTableAdapter
        ' tpidxLocation is derived from the chosen idxLocation2 through the table adapter, keeping
        ' the two shared values matched.
        tpidxLocation = tpDataSetTableAdapter.GetidxLocationByidxLocation2(tpidxLocation2)
        'Save to Registry
        tpSetRegEntry("CurrentUser", "Software\ZalvaRex Corporation\Time and Attendance 5\Tap\", "idxLocation2", tpidxLocation2)

        Me.Close()
    End Sub

End Class
