Imports cyroRex

''' <summary>
''' Writes HKCU\Software\ZalvaRex Corporation\Time and Attendance 5\DataPath. Mono keeps that
''' registry under $HOME/.mono, so build.sh runs the tests with HOME in a fresh temporary folder.
''' </summary>
Public Class DataPathRegistryTests

    <Fact>
    Public Sub NewestPathComesFirstAndARepeatIsKeptOnce()
        tpRegistry.InsertDataPathIntoRegistry("/srv/first")
        tpRegistry.InsertDataPathIntoRegistry("/srv/second\")
        tpRegistry.InsertDataPathIntoRegistry("/srv/first")

        Dim history As List(Of String) = tpRegistry.GetDataPathHistoryFromRegistry()
        Assert.Equal({"/srv/first\", "/srv/second\", "", "", "", "", "", "", "", ""}, history.ToArray())
        Assert.Equal("/srv/first\", tpRegistry.GetDataPath())
    End Sub

End Class
