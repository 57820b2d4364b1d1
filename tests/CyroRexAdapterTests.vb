Imports cyroRex
Imports cyroRex.tpDataSetTableAdapters

''' <summary>
''' cyroRex's own table adapters through the SQL Server stand-in and the seed of TestDatabase. They
''' take their connection from My.Settings.tpDataConnStr, as FrmMain sets it at start.
''' </summary>
Public Class CyroRexAdapterTests
    Implements IClassFixture(Of TestDatabase)

    ''' <summary>
    ''' One database serves every test in this class, so each test reads seeded rows or adds its
    ''' own: location 6, clock serial 00519, or a new record for seeded clock 1.
    ''' </summary>
    Private ReadOnly db As TestDatabase

    Public Sub New(ByVal db As TestDatabase)
        Me.db = db
        ' xUnit builds a new instance for each test, so this runs before every test and points the
        ' adapters it creates at this class's database.
        cyroRex.My.MySettings.Default.Item("tpDataConnStr") = db.ConnectionString
    End Sub

    <Fact>
    Public Sub LocationsOfTheCurrentPayPeriodAreFound()
        ' The new location takes identity 2 after seeded location 1. Its ppLocation row puts it in
        ' pay period 0 as inactive, so the lookups below must miss it.
        db.Scalar("INSERT INTO tblLocation (idxLocation2, NameLocation) VALUES (6, N'Old Office')")
        db.Scalar("INSERT INTO ppLocation (idxLocation, idxPayPeriod, Active) VALUES (2, 0, 0)")
        Dim ta As New ppLocationTableAdapter()

        Dim locations As DataTable = ta.GetDataByActiveLocations()
        ' Only seeded location 5 may appear, written as idxLocation2 and name.
        Assert.Equal({"5 Main Office"}, locations.Rows.Cast(Of DataRow).Select(Function(r) r("idxLocation2").ToString & " " & r("NameLocation").ToString).ToArray())
        ' idxLocation2 5 maps back to the seeded idxLocation 1.
        Assert.Equal(1, ta.GetidxLocationByidxLocation2(5).Value)
        Assert.Equal("Main Office", ta.GetLocationNameByidxLocation2(5))
        ' The inactive location gives no index and a Nothing name rather than an error.
        Assert.False(ta.GetidxLocationByidxLocation2(6).HasValue)
        Assert.Null(ta.GetLocationNameByidxLocation2(6))
    End Sub

    <Fact>
    Public Sub JobsitesOfTheCurrentPayPeriodAreFound()
        Dim ta As New ppJobSiteTableAdapter()

        Dim jobsites As DataTable = ta.GetDataByActiveJobSites()
        Assert.Equal({"7 North Site"}, jobsites.Rows.Cast(Of DataRow).Select(Function(r) r("idxJobSite2").ToString & " " & r("NameJobSite").ToString).ToArray())
        ' Jobsite index 7 maps back to idxJobSite 1.
        Assert.Equal(1, ta.GetIdxJobSiteByIdxJobSite2(7).Value)
        Assert.Equal("North Site", ta.GetJobSiteNameByidxJobsite2(7))
        ' FrmMain (Get_idxJobsite2) falls back to jobsite 1 when the clock's index names none.
        Assert.Null(ta.GetJobSiteNameByidxJobsite2(99))
    End Sub

    ''' <summary>As FrmMain registers an attached clock that the database does not know.</summary>
    <Fact>
    Public Sub NewClockIsRegistered()
        Dim clock As New TapClockClass()
        ' The setter splits this into ProductNumber 2880 and serial 00519, which is why the lookup
        ' at the end passes the two halves.
        clock.SerialNumber = "2880-00519"
        Dim clocks As New ppClocksTableAdapter()
        ' A part number and serial with no clock record give 0.
        Dim unknown As Double = clocks.GetIdxClockBySNPN("2880", clock.SerialNumber)
        Assert.Equal(0.0, unknown)

        ' The other properties still hold the new object's defaults. The call returns the idxClock
        ' of the inserted row.
        Dim newClockIdx As Double = New tblClocksTableAdapter().InsertNewClock(clock.ClockName, clock.ProductNumber, clock.SerialNumber, clock.MfgDate,
                                                                         clock.FirmwareVersion, clock.LastImportDate, clock.Cloud, clock.IdxJobsite,
                                                                         clock.ClockLocation, clock.LocationEnabled)
        ' Adds the new clock to pay period 0 as active.
        clocks.InsertNewppClock(newClockIdx, 0, True)
        Call New tblClkTapTableAdapter().InsertNewTap(clock.SecureTransactions, clock.SyncTime, clock.PasswordEnable, newClockIdx)

        ' The seeded clock holds index 1, so a newly inserted one must come after it.
        Assert.True(newClockIdx > 1)
        Assert.Equal(newClockIdx, CDbl(clocks.GetIdxClockBySNPN("2880", "00519")))
        ' Exactly one tblClkTap row must belong to the new clock.
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM tblClkTap WHERE idxClock = " & newClockIdx)))
    End Sub

    ''' <summary>As DiaSettings saves the settings of the seeded clock 1 under a new clock record.</summary>
    <Fact>
    Public Sub SavedSettingsMoveTheClockToANewIndex()
        Dim clocks As New ppClocksTableAdapter()
        Dim oldIdx As Double = clocks.GetIdxClockBySNPN("2880", "12345")
        Assert.Equal(1.0, oldIdx)

        Dim newIdx As Double = New tblClocksTableAdapter().InsertNewClock("Back Door", "2880", "12345", "2025-01-15", "1.0", "", False, 1, "Main Office", False)
        ' Moves the Tap settings row from index 1 to the new index, so none is left under the old
        ' one.
        Call New tblClkTapTableAdapter().SetIdxClocktoNewIdxClock(newIdx, oldIdx)
        ' The old ppClocks row is deactivated and the new one added active, and the lookup by
        ' serial below must now return the new index.
        clocks.SetClockToInActive(oldIdx)
        clocks.InsertNewppClock(newIdx, 0, True)

        Assert.Equal(newIdx, CDbl(clocks.GetIdxClockBySNPN("2880", "12345")))
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM tblClkTap WHERE idxClock = 1")))
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM tblClkTap WHERE idxClock = " & newIdx)))
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM ppClocks WHERE idxClock = 1 AND Active = 1")))
    End Sub

    ''' <summary>The name FrmMain shows for a single punch; Nothing there shows "Unrecognized iButton".</summary>
    <Theory>
    <InlineData("01", "Ann Able")>
    <InlineData("02", Nothing)>
    Public Sub IButtonHolderIsNamed(family As String, expected As String)
        ' Only family 01 matches the seeded button; for family 02 the result is Nothing, which
        ' CStr keeps as Nothing.
        Assert.Equal(expected, CStr(New ppIDTableAdapter().GetIDName("00000ABC1234", family)))
    End Sub

End Class
