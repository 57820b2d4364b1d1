Imports TransactionClass

Public Class RoundingTests

    ' RoundTime needs no database; the adapters only hold the connection string.
    Private ReadOnly trans As New Transaction("Data Source=127.0.0.1;Initial Catalog=none")

    ''' <summary>
    ''' The arguments are rounding type, status (1 IN, 0 OUT), punch and expected time. With 15
    ''' minutes, type 1 goes to the nearest quarter (08:07 down, 08:08 up). Types 2 and 4 move an IN
    ''' of 08:14 back, 3 moves an IN of 08:01 forward, 4 moves an OUT of 17:01 forward, and 0 leaves
    ''' the punch as it is.
    ''' </summary>
    <Theory>
    <InlineData(1, 1, "08:07", "08:00")>
    <InlineData(1, 1, "08:08", "08:15")>
    <InlineData(2, 1, "08:14", "08:00")>
    <InlineData(3, 1, "08:01", "08:15")>
    <InlineData(4, 1, "08:14", "08:00")>
    <InlineData(4, 0, "17:01", "17:15")>
    <InlineData(0, 1, "08:07", "08:07")>
    Public Sub RoundTimeFollowsTheRoundingType(rndType As Short, status As Short, punch As String, expected As String)
        Dim day As New DateTime(2026, 3, 2)
        Dim result As DateTime = trans.RoundTime(day.Add(TimeSpan.Parse(punch)), status, 15, rndType)
        Assert.Equal(day.Add(TimeSpan.Parse(expected)), result)
    End Sub

End Class
