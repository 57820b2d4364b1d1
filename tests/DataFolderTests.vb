Imports System.IO
Imports cyroRex

Public Class DataFolderTests
    Implements IDisposable

    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "DataFolderTests-" & Guid.NewGuid().ToString("N"))

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' The program appends "Tap" straight to DataFolder: the folder chosen in the data-folder
    ''' dialog (no separator) must end in one, as the registry's value (with one) does.
    ''' </summary>
    <Theory>
    <InlineData("")>
    <InlineData("\")>
    Public Sub DataFolderEndsInOneSeparator(ending As String)
        Directory.CreateDirectory(folder)
        cyroRexMod.tpDataPath.Drive = ""
        Dim dp As New DataPath()
        dp.DataFolder = folder & ending
        Assert.Equal(folder & "\", dp.DataFolder)
    End Sub

End Class
