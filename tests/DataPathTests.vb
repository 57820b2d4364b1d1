Imports System.IO
Imports cyroRex

Public Class DataPathTests
    Implements IDisposable

    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "DataPathTests-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' The DataFolder setter keeps the folder, looks up its network name and then makes the
    ''' subfolders. The look-up needs mpr.dll, which exists here only once issue E maps it, so the
    ''' subfolders are set here as the setter sets them.
    ''' </summary>
    Private Function OpenDataPath() As DataPath
        Dim dp As New DataPath()
        cyroRexMod.tpDataPath.Drive = "" ' the setter looks up the program's own DataPath's drive
        Try
            dp.DataFolder = folder
        Catch ex As Exception When TypeOf ex Is DllNotFoundException OrElse TypeOf ex Is EntryPointNotFoundException
        End Try
        dp.TmpPath = Path.Combine(folder, "tmp")
        dp.ExtremeArchivePath = Path.Combine(folder, "Extreme Blue", "Archive")
        dp.VetroArchivePath = Path.Combine(folder, "Vetro", "Archive")
        dp.USBExportPath = Path.Combine(folder, "USB Export File")
        dp.USBImportPath = Path.Combine(folder, "Import Files")
        dp.OrphanPath = Path.Combine(folder, "Orphans")
        dp.HolidayListFile = Path.Combine(dp.TmpPath, "HolidaysNew.csv")
        Return dp
    End Function

    <Fact>
    Public Sub ConfigurationIsWrittenAndReadBack()
        Dim written As DataPath = OpenDataPath()
        written.LicenseNumber = "5020-00000-A0000-X000"
        written.ConnectionString = "Server=dbhost\TP;Initial Catalog=tpData;User ID=tp;Password=secret"
        written.AssignedLocation = "North"
        written.WriteConfigurationFile()

        Dim read As DataPath = OpenDataPath()
        Assert.True(read.ReadConfigurationFile())
        Assert.Equal("5020-00000-A0000-X000", read.LicenseNumber)
        Assert.False(read.Cloud)
        Assert.Equal(written.ConnectionString, read.ConnectionString)
        Assert.Equal("dbhost\TP", read.SQLServerName)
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
        Assert.True(read.Cloud)
        Assert.Equal("", read.ConnectionString)
    End Sub

    <Fact>
    Public Sub MissingConfigurationIsReported()
        Assert.False(OpenDataPath().ReadConfigurationFile())
    End Sub

End Class
