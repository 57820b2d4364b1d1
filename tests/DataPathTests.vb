Imports System.IO
Imports cyroRex

''' <summary>
''' Each test gets a new instance, so the constructor makes a private empty folder and Dispose
''' deletes it along with every file the test wrote.
''' </summary>
Public Class DataPathTests
    Implements IDisposable

    ''' <summary>
    ''' The GUID in N format (32 hex digits, no dashes) keeps the folders of repeated or parallel
    ''' instances apart.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "DataPathTests-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub

    Private Function OpenDataPath() As DataPath
        ' The setter looks up the network name of the program's own DataPath's drive.
        cyroRexMod.tpDataPath.Drive = ""
        Dim dp As New DataPath()
        ' Assigning DataFolder gives it one trailing backslash before any configuration is read or
        ' written there.
        dp.DataFolder = folder
        Return dp
    End Function

    ''' <summary>
    ''' The program appends "Tap" straight to DataFolder: the folder chosen in the data-folder
    ''' dialog (no separator) must end in one, as the registry's value (with one) does.
    ''' </summary>
    <Theory>
    <InlineData("")>
    <InlineData("\")>
    Public Sub DataFolderEndsInOneSeparator(ending As String)
        cyroRexMod.tpDataPath.Drive = ""
        Dim dp As New DataPath()
        dp.DataFolder = folder & ending
        ' Neither ending doubles the backslash: both give the folder plus exactly one.
        Assert.Equal(folder & "\", dp.DataFolder)
    End Sub

    <Fact>
    Public Sub ConfigurationIsWrittenAndReadBack()
        Dim written As DataPath = OpenDataPath()
        written.LicenseNumber = "5020-00000-A0000-X000"
        written.ConnectionString = "Server=dbhost\TP;Initial Catalog=tpData;User ID=tp;Password=secret"
        written.AssignedLocation = "North"
        written.WriteConfigurationFile()

        Dim read As DataPath = OpenDataPath()
        ' A fresh instance reads the file the first one wrote, so every value below comes from
        ' disk.
        Assert.True(read.ReadConfigurationFile())
        Assert.Equal("5020-00000-A0000-X000", read.LicenseNumber)
        ' With this licence number Cloud reads back false, and the connection string is kept.
        Assert.False(read.Cloud)
        Assert.Equal(written.ConnectionString, read.ConnectionString)
        ' SQLServerName is taken from the Server= part of the stored connection string.
        Assert.Equal("dbhost\TP", read.SQLServerName)
        ' OrphanPath and HolidayListFile are never set here; whatever the writer held must read
        ' back unchanged.
        Assert.Equal(written.OrphanPath, read.OrphanPath)
        Assert.Equal(written.HolidayListFile, read.HolidayListFile)
        Assert.Equal("North", read.AssignedLocation)
    End Sub

    <Fact>
    Public Sub CloudLicenceStoresNoConnectionString()
        Dim written As DataPath = OpenDataPath()
        written.LicenseNumber = "5010-00000-A0000-X000"
        written.ConnectionString = "Server=cloudhost;Initial Catalog=tpData"
        written.WriteConfigurationFile()

        Dim read As DataPath = OpenDataPath()
        Assert.True(read.ReadConfigurationFile())
        ' With this licence number Cloud reads back true, and the connection string that was
        ' written comes back empty.
        Assert.True(read.Cloud)
        Assert.Equal("", read.ConnectionString)
    End Sub

    <Fact>
    Public Sub MissingConfigurationIsReported()
        ' An empty folder has no configuration file, which ReadConfigurationFile reports as False
        ' instead of throwing.
        Assert.False(OpenDataPath().ReadConfigurationFile())
    End Sub

End Class
