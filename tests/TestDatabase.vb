Imports System.Data.SqlClient

''' <summary>
''' A fresh tpData database for each test class that takes it as an xUnit class fixture
''' (Implements IClassFixture(Of TestDatabase), and a constructor parameter). The SQL Server
''' stand-in serves every such database: it starts once per test run on 127.0.0.1 at a free port,
''' its files in a temporary folder. Each database holds database/tpData.sql and TestSeed.sql:
'''
''' Pay period 0 (the current one) runs from Sunday 2026-03-01 to 2026-03-14.
''' Company 1 "Test Company": RoundingType 0 (none), RoundingMinutes 15, WeekDefinition 1
'''   (Sunday), AutoLunchMinTime 300, AutoLunchMultiple off. Department 1 "Production".
''' Location 1 "Main Office", idxLocation2 5; jobsite 1 "North Site", IdxJobSite2 7; both
'''   active in pay period 0 (ppLocation 1, ppJobSite 1).
''' Shift 1 "Day Shift": DayBoundary 00:00, BreakTime 0. Shift parts 1-5: Monday to Friday of
'''   the reference week (2012-01-02 to 2012-01-06), 08:00 to 17:00; snap window 10 minutes before
'''   and 5 after InTime, 5 before and 10 after OutTime; early and late grace 5 minutes each.
''' Overtime 1 (active in pay period 0): rate 1 x1.5 past 8 hours a day or 40 a week, rate 2 x2
'''   past 12 hours a day, rate 3 off. Pay class 1 "Hourly" (OTQualify on) uses it; profile 1
'''   "Hourly Staff" has pay class 1 and holiday schedule 1. Trans types 0 "Out" and 1 "In".
''' Employees, both in pay period 0 with company 1, shift 1, department 1, location 1, profile 1,
'''   no job, payroll on:
'''   idxID 1, IdxID2 11, UserID 1001, "Ann Able", iButton 00000ABC1234, family 01, CS 7F:
'''     SnapToEnable on, OnTimeEnable on, AutoLunch off.
'''   idxID 2, IdxID2 12, UserID 1002, "Ben Baker", iButton 00000DEF5678, family 01, CS 3A:
'''     SnapToEnable off, OnTimeEnable off, AutoLunch on with AutoLunchTime 30.
'''   A Tap clock sends serial then family ("00000ABC123401"); a full number is CS, serial and
'''   family ("7F00000ABC123401").
''' Clock 1 "Front Door": ProductNumber 2880, SerialNumber 12345, jobsite 1, active in pay
'''   period 0 (ppClocks 1); tblClkTap 1 belongs to it (SyncTime on).
''' </summary>
Public Class TestDatabase

    Private Shared server As SqlServerStandIn.TdsServer
    Private Shared folder As String
    Private Shared count As Integer

    Public ReadOnly ConnectionString As String

    Public Sub New()
        Dim name As String
        SyncLock GetType(TestDatabase)
            If server Is Nothing Then
                folder = IO.Path.Combine(IO.Path.GetTempPath, "tpdata-tests-" & Guid.NewGuid.ToString("N"))
                server = New SqlServerStandIn.TdsServer(0, folder)
                server.Start()
                AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf StopServer
                AddHandler AppDomain.CurrentDomain.ProcessExit, AddressOf StopServer
            End If
            count += 1
            name = "tpData" & count
        End SyncLock
        For Each script As String In {"tpData.sql", "TestSeed.sql"}
            SqlServerStandIn.Database.RunScript(folder, name, IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, script)))
        Next
        ConnectionString = "Data Source=127.0.0.1," & server.Port & ";Initial Catalog=" & name & ";User ID=test;Password=test"
    End Sub

    ''' <summary>Runs a statement through SqlClient and returns the first column of its first row.</summary>
    Public Function Scalar(ByVal sql As String) As Object
        Using cnn As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, cnn)
            cnn.Open()
            Return cmd.ExecuteScalar
        End Using
    End Function

    Private Shared Sub StopServer(ByVal sender As Object, ByVal e As EventArgs)
        SyncLock GetType(TestDatabase)
            If server Is Nothing Then Return
            server.Stop()
            server = Nothing
            Try
                IO.Directory.Delete(folder, True)
            Catch ex As IO.IOException
            End Try
        End SyncLock
    End Sub

End Class
