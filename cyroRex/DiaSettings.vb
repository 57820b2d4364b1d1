''' <summary>
''' Shows the connected clock's name, serial number, firmware and jobsite, then saves edits into
''' cyroRexClock. Saving only acts when AttachedState is True. If the clock has a nonzero Idx, it
''' inserts a new clock record, moves existing tapes to the new id, retires the old ppClock row and
''' adds an active one. It then sets the jobsite and name command flags and calls GetNextCommand.
''' Advanced opens DiaGetOldTrans and, if accepted, queues the transaction tail and count commands.
''' </summary>
Public Class DiaSettings
    Public idxJobSite2 As Double = 1
    Public idxJobSite As Double = -1

    Private Sub DiaSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If AttachedState = False Or AttachedButBroken = True Then
        Else
        End If

        Dim JobSiteTA As New tpDataSetTableAdapters.ppJobSiteTableAdapter
        Dim JobSiteTableData As DataTable

        JobSiteTableData = JobSiteTA.GetDataByActiveJobSites

        ' SelectedValue therefore yields the idxJobSite2 key that the save handler later maps to
        ' IdxJobsite.
        cboxJobsite.ValueMember = "idxJobSite2"
        cboxJobsite.DisplayMember = "NameJobSite"
        cboxJobsite.DataSource = JobSiteTableData

        ' Runs after binding, so the jobsite Text set there selects the clock's row by name rather
        ' than leaving the first bound row selected.
        updateTapClockInfo()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If AttachedState = True Then
            idxJobSite2 = cboxJobsite.SelectedValue

            cyroRexClock.IdxJobsite2 = idxJobSite2  'Set jobsite info
            cyroRexClock.JobsiteName = cboxJobsite.Text
            Dim JobSiteTA As New tpDataSetTableAdapters.ppJobSiteTableAdapter
            ' The Value read assumes the lookup finds a row for the chosen idxJobSite2.
            cyroRexClock.IdxJobsite = JobSiteTA.GetIdxJobSiteByIdxJobSite2(idxJobSite2).Value

            tpClockName = txtClockName.Text
            cyroRexClock.ClockName = tpClockName

            'Insert a new Clock record 
            With cyroRexClock
                ' An Idx of 0 counts as no existing clock record.
                If .Idx <> 0 Then
                    Dim TA2 As New tpDataSetTableAdapters.tblClocksTableAdapter
                    Dim NewIdxClock As Double = TA2.InsertNewClock(.ClockName, .ProductNumber, .SerialNumber, .MfgDate, .FirmwareVersion, .LastImportDate, .Cloud, .IdxJobsite, .ClockLocation, .LocationEnabled)

                    'Update the ids on any existing tapes to the new idxClock
                    Dim TA1 As New tpDataSetTableAdapters.tblClkTapTableAdapter
                    TA1.SetIdxClocktoNewIdxClock(NewIdxClock, .Idx)

                    'Set Old ppClock to InActive and insert a new ppClock for the new idxClock
                    Dim TA3 As New tpDataSetTableAdapters.ppClocksTableAdapter
                    ' Both this call and the tape update above still need the old Idx, so Idx is
                    ' replaced only afterwards.
                    TA3.SetClockToInActive(cyroRexClock.Idx)
                    TA3.InsertNewppClock(NewIdxClock, 0, True)

                    cyroRexClock.Idx = NewIdxClock
                Else
                    MsgBox("Invalid idxClock!")
                End If
            End With

            CmdStatus.Set_idxJobsite2_F = True
            CmdStatus.Set_ClockName_F = True
            GetNextCommand()
        End If

        ' The dialog returns OK even when no clock was attached and nothing was saved.
        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click


        Me.Close()
    End Sub

    Private Sub btnAdvanced_Click(sender As Object, e As EventArgs) Handles btnAdvanced.Click
        Dim DiaGOT As New DiaGetOldTrans
        DiaGOT.ShowDialog()

        ' Commands are queued and this dialog closes only when the old-transactions dialog is
        ' accepted.
        If DiaGOT.DialogResult = Windows.Forms.DialogResult.OK Then
            CmdStatus.Get_TransTail_F = True
            CmdStatus.Set_TransTail_F = True
            CmdStatus.Get_TransCount_F = True
            GetNextCommand()

            Me.Close()
        End If
    End Sub

    Public Sub updateTapClockInfo()
        txtClockName.Text = cyroRexClock.ClockName
        lblSN.Text = cyroRexClock.SerialNumberStr
        lblFirmwareVer.Text = cyroRexClock.FirmwareVersion

        cboxJobsite.Text = cyroRexClock.JobsiteName
    End Sub
End Class
