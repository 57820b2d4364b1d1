' Holds the application's data-folder layout, SQL Server settings and license, and sets up the
' local database behind them. Setting DataFolder derives the drive, its UNC name, the database
' file path and a tree of working folders. Each folder is created by a property setter that makes
' missing directories, and ServicePath does the same for a service tree. WriteConfigurationFile
' and ReadConfigurationFile keep most settings in tpConfiguration.xml inside DataFolder, so
' DataFolder must be set before either runs. The database methods find ZALVAREX_SERVER instances
' and build or attach a database, and GetServerName and GetDBName read the stored connection
' string back.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports System.Xml
Imports System.Security
Imports System.Security.AccessControl
Imports Microsoft.Win32

Public Class DataPath

    Dim _dataFolder As String
    Dim _sqlServerName As String
    Dim _dbPath As String
    Dim _userID As String
    Dim _password As String
    Dim _licenseNumber As String
    Dim _connectionString As String
    Dim _drive As String
    Dim _unc As String
    Dim _database As String
    Dim _scriptFilePath As String
    ''' <summary>
    ''' Set only through Cloud, which the LicenseNumber setter recomputes on every assignment.
    ''' </summary>
    Dim _cloud As Boolean = False
    Dim _cloudPath As String
    Dim _tmpPath As String
    Dim _usbExportPath As String
    Dim _usbImportPath As String
    Dim _orphanPath As String
    Dim _vetroArchivePath As String
    Dim _extremeArchivePath As String
    Dim _holidayListFile As String
    Dim _reportPath As String
    Dim _servicePath As String
    Dim _serviceResponsePath As String
    Dim _serviceCommandPath As String
    Dim _serviceHeartBeatPath As String
    Dim _serviceConnectionPath As String
    Dim _assignedLocation As String
    Dim _serviceDebug As String

    ''' <summary>
    ''' Setting this has side effects: it creates folders on disk, overwrites Database, the derived
    ''' paths and AssignedLocation, and queries the network drive mapping.
    ''' </summary>
    Public Property DataFolder() As String
        Get
            Return _dataFolder
        End Get
        Set(value As String)
            ' Ends in a separator, as the registry's value does: callers append "Tap" directly.
            If value <> "" AndAlso Not value.EndsWith("\") Then value &= "\"
            _dataFolder = value

            ' Keeps only the root with backslashes stripped: "C:\Data\" gives "C:", while a UNC
            ' folder "\\srv\share\Data\" gives "srvshare".
            _drive = Path.GetPathRoot(_dataFolder).Replace("\", "")

            'get the UNC name
            Dim hresult As Integer

            ' The Win32 call writes a null-terminated name into this 260-character buffer; the
            ' text after the first null is cut off below.
            Dim unc As New String(" "c, 260)
            Dim size As Integer = 260
            hresult = WNetGetConnection(tpDataPath.Drive, unc, size)
            Dim nullPos As Integer = unc.IndexOf(ChrW(0))
            If nullPos >= 0 Then unc = unc.Substring(0, nullPos)
            ' When nothing is written, as for a drive that is not mapped, the 260 spaces trim to
            ' an empty string.
            unc = Trim(unc)

            _unc = tpTrimWhiteSpace(unc)

            _database = Path.Combine(_dataFolder, "tpData.mdf")
            ' TmpPath must be assigned before HolidayListFile below, which is built from _tmpPath;
            ' the setter also creates the tmp folder.
            TmpPath = Path.Combine(_dataFolder, "tmp")
            ' The parent folder is created here because the Archive setter below creates only its
            ' own final folder.
            Dim extremeBlueFolder As String = Path.Combine(_dataFolder, "Extreme Blue")
            If Not Directory.Exists(extremeBlueFolder) Then
                Directory.CreateDirectory(extremeBlueFolder)
            End If
            ExtremeArchivePath = Path.Combine(extremeBlueFolder, "Archive")
            Dim vetroFolder As String = Path.Combine(_dataFolder, "Vetro")
            If Not Directory.Exists(vetroFolder) Then
                Directory.CreateDirectory(vetroFolder)
            End If
            VetroArchivePath = Path.Combine(vetroFolder, "Archive")
            USBExportPath = Path.Combine(_dataFolder, "USB Export File")
            USBImportPath = Path.Combine(_dataFolder, "Import Files")
            OrphanPath = Path.Combine(_dataFolder, "Orphans")
            ' Unlike the folders above, ReportPath's setter does not create the directory.
            ReportPath = Path.Combine(_dataFolder, "Reports")
            HolidayListFile = Path.Combine(_tmpPath, "HolidaysNew.csv")
            ' Cleared on every DataFolder change; ReadConfigurationFile restores it only if the
            ' XML has the element.
            AssignedLocation = ""
        End Set
    End Property

    Public Property SQLServerName() As String
        Get
            Return _sqlServerName
        End Get
        Set(value As String)
            _sqlServerName = value
        End Set
    End Property

    Public Property DBPath() As String
        Get
            Return _dbPath
        End Get
        Set(value As String)
            _dbPath = value
        End Set
    End Property

    Public Property UserID() As String
        Get
            Return _userID
        End Get
        Set(value As String)
            _userID = value
        End Set
    End Property

    Public Property Password() As String
        Get
            Return _password
        End Get
        Set(value As String)
            _password = value
        End Set
    End Property

    ''' <summary>
    ''' The value needs at least four characters, because Substring(0, 4) throws on anything
    ''' shorter.
    ''' </summary>
    Public Property LicenseNumber() As String
        Get
            Return _licenseNumber
        End Get
        Set(value As String)
            _licenseNumber = value

            ' Reset first so that a license not starting with "5010" clears a flag left over from
            ' an earlier license.
            Cloud = False

            'set the cloud flag
            If value.Substring(0, 4) = "5010" Then
                Cloud = True
            End If
        End Set
    End Property

    Public Property ConnectionString() As String
        Get
            Return _connectionString
        End Get
        Set(value As String)
            _connectionString = value
        End Set
    End Property

    Public Property Drive() As String
        Get
            Return _drive
        End Get
        Set(value As String)
            _drive = value
        End Set
    End Property

    Public Property UNC() As String
        Get
            Return _unc
        End Get
        Set(value As String)
            _unc = value
        End Set
    End Property

    Public Property Database() As String
        Get
            Return _database
        End Get
        Set(value As String)
            _database = value
        End Set
    End Property

    Public Property ScriptFilePath() As String
        Get
            Return _scriptFilePath
        End Get
        Set(value As String)
            _scriptFilePath = value
        End Set
    End Property

    Public Property Cloud() As Boolean
        Get
            Return _cloud
        End Get
        Set(value As Boolean)
            _cloud = value
        End Set
    End Property

    Public Property CloudPath() As String
        Get
            Return _cloudPath
        End Get
        Set(value As String)
            _cloudPath = value
        End Set
    End Property

    ''' <summary>
    ''' This setter and the path setters below it create the folder on assignment, so assigning a
    ''' path from the configuration file also recreates a deleted folder.
    ''' </summary>
    Public Property TmpPath() As String
        Get
            Return _tmpPath
        End Get
        Set(value As String)
            _tmpPath = value
            If Not Directory.Exists(_tmpPath) Then
                Directory.CreateDirectory(_tmpPath)
            End If
        End Set
    End Property


    Public Property USBExportPath() As String
        Get
            Return _usbExportPath
        End Get
        Set(value As String)
            _usbExportPath = value
            If Not Directory.Exists(_usbExportPath) Then
                Directory.CreateDirectory(_usbExportPath)
            End If
        End Set
    End Property

    Public Property USBImportPath() As String
        Get
            Return _usbImportPath
        End Get
        Set(value As String)
            _usbImportPath = value
            If Not Directory.Exists(_usbImportPath) Then
                Directory.CreateDirectory(_usbImportPath)
            End If
        End Set
    End Property

    Public Property OrphanPath() As String
        Get
            Return _orphanPath
        End Get
        Set(value As String)
            _orphanPath = value
            If Not Directory.Exists(_orphanPath) Then
                Directory.CreateDirectory(_orphanPath)
            End If
        End Set
    End Property

    Public Property VetroArchivePath() As String
        Get
            Return _vetroArchivePath
        End Get
        Set(value As String)
            _vetroArchivePath = value
            If Not Directory.Exists(_vetroArchivePath) Then
                Directory.CreateDirectory(_vetroArchivePath)
            End If
        End Set
    End Property

    Public Property ExtremeArchivePath() As String
        Get
            Return _extremeArchivePath
        End Get
        Set(value As String)
            _extremeArchivePath = value
            If Not Directory.Exists(_extremeArchivePath) Then
                Directory.CreateDirectory(_extremeArchivePath)
            End If
        End Set
    End Property

    Public Property HolidayListFile() As String
        Get
            Return _holidayListFile
        End Get
        Set(value As String)
            _holidayListFile = value
        End Set
    End Property

    Public Property ReportPath() As String
        Get
            Return _reportPath
        End Get
        Set(value As String)
            _reportPath = value
        End Set
    End Property

    ''' <summary>
    ''' Builds a fixed tree under the value: Vetro\Connection, Vetro\Heartbeat,
    ''' Vetro\Service\Response and Vetro\Service\Command. Vetro and Service are created here because
    ''' each child setter creates only its own last folder.
    ''' </summary>
    Public Property ServicePath() As String
        Get
            Return _servicePath
        End Get
        Set(value As String)
            _servicePath = value
            If Not Directory.Exists(_servicePath) Then
                Directory.CreateDirectory(_servicePath)
            End If

            Dim vetroPath As String = Path.Combine(_servicePath, "Vetro")
            If Not Directory.Exists(vetroPath) Then
                Directory.CreateDirectory(vetroPath)
            End If
            ServiceConnectionPath = Path.Combine(vetroPath, "Connection")
            ServiceHeartBeatPath = Path.Combine(vetroPath, "Heartbeat")

            Dim serviceFolder As String = Path.Combine(vetroPath, "Service")
            If Not Directory.Exists(serviceFolder) Then
                Directory.CreateDirectory(serviceFolder)
            End If

            ServiceResponsePath = Path.Combine(serviceFolder, "Response")
            ServiceCommandPath = Path.Combine(serviceFolder, "Command")

        End Set
    End Property

    Public Property ServiceResponsePath() As String
        Get
            Return _serviceResponsePath
        End Get
        Set(value As String)
            _serviceResponsePath = value
            If Not Directory.Exists(_serviceResponsePath) Then
                Directory.CreateDirectory(_serviceResponsePath)
            End If
        End Set
    End Property

    Public Property ServiceCommandPath() As String
        Get
            Return _serviceCommandPath
        End Get
        Set(value As String)
            _serviceCommandPath = value
            If Not Directory.Exists(_serviceCommandPath) Then
                Directory.CreateDirectory(_serviceCommandPath)
            End If
        End Set
    End Property
    Public Property ServiceHeartBeatPath() As String
        Get
            Return _serviceHeartBeatPath
        End Get
        Set(value As String)
            _serviceHeartBeatPath = value
            If Not Directory.Exists(_serviceHeartBeatPath) Then
                Directory.CreateDirectory(_serviceHeartBeatPath)
            End If
        End Set
    End Property

    Public Property ServiceConnectionPath() As String
        Get
            Return _serviceConnectionPath
        End Get
        Set(value As String)
            _serviceConnectionPath = value
            If Not Directory.Exists(_serviceConnectionPath) Then
                Directory.CreateDirectory(_serviceConnectionPath)
            End If
        End Set
    End Property
    Public Property AssignedLocation() As String
        Get
            Return _assignedLocation
        End Get
        Set(value As String)
            _assignedLocation = value
        End Set
    End Property

    Public Property ServiceDebug() As String
        Get
            Return _serviceDebug
        End Get
        Set(value As String)
            _serviceDebug = value
        End Set
    End Property


    ''' <summary>
    ''' ANSI entry point; the length is passed ByRef as the buffer size in characters.
    ''' </summary>
    Public Declare Function WNetGetConnection Lib "mpr.dll" Alias "WNetGetConnectionA" (ByVal lpszLocalName As String, ByVal lpszRemoteName As String, ByRef cbRemoteName As Integer) As Integer

    ''' <summary>
    ''' Adds an Allow FullControl rule for the current Windows user, the account that attaches
    ''' the database under Integrated Security. NoPropagateInherit limits inheritance to
    ''' direct children only. It always returns True, so failures surface only as exceptions.
    ''' </summary>
    Public Function GrantAccess(ByVal fullPath As String) As Boolean
        Dim dInfo As New DirectoryInfo(fullPath)
        Dim dSecurity As DirectorySecurity = dInfo.GetAccessControl()
        dSecurity.AddAccessRule(New FileSystemAccessRule(Principal.WindowsIdentity.GetCurrent().User, FileSystemRights.FullControl, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.NoPropagateInherit, AccessControlType.Allow))
        dInfo.SetAccessControl(dSecurity)
        Return True
    End Function

    ''' <summary>
    ''' Integrated Security means UserID and Password play no part. Database is a full file path, so
    ''' a DataFolder of "D:\Data\" gives "Server=&lt;SQLServerName&gt;;Initial
    ''' Catalog=D:\Data\tpData.mdf;Integrated Security=SSPI".
    ''' </summary>
    Public Sub CreateConnectionString()
        ConnectionString = "Server=" & SQLServerName & ";Initial Catalog=" & Database & ";Integrated Security=SSPI"
    End Sub


    ''' <summary>
    ''' Attaches an existing data file under the name dbInstanceName. It connects with no catalog
    ''' and passes the name and file as parameters to sp_attach_db. Any failure, including in
    ''' GrantAccess, shows a critical message box and returns False. The Using block closes the
    ''' connection on both paths.
    ''' </summary>
    Public Function AttachDBLocal(newFile As String, dbInstanceName As String) As Boolean
        Try
            GrantAccess(newFile)
            Dim serverConnectionString As String = "Server=" & SQLServerName & "; Integrated Security=SSPI"
            Using dbConnection As New SqlConnection(serverConnectionString)
                Dim queryString As String = "EXEC sp_attach_db @dbname, @filename1"
                dbConnection.Open()
                Dim dbCmd As New SqlCommand(queryString, dbConnection)
                dbCmd.Parameters.AddWithValue("@dbname", dbInstanceName)
                dbCmd.Parameters.AddWithValue("@filename1", newFile)
                dbCmd.ExecuteNonQuery()

                dbCmd = Nothing
                Return True
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            Return False
        End Try
    End Function

    Public Function IsDBAttachedLocal(name) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Reads the catalog back from ConnectionString. For "Server=PC\ZALVAREX_SERVER;Initial
    ''' Catalog=D:\Data\tpData.mdf;Integrated Security=SSPI", the second piece matches and
    ''' "D:\Data\tpData.mdf" is returned. It returns Nothing when no piece holds "Initial Catalog".
    ''' </summary>
    Public Function GetDBName() As String
        ' ConnectionString must not be Nothing here; an empty string splits into one empty piece,
        ' so the method returns Nothing.
        Dim words() As String = ConnectionString.Split(";")
        For Each word In words
            If word.Contains("Initial Catalog") Then
                Return word.Replace("Initial Catalog=", "")
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the first ";"-separated piece that contains "Server=", without the key. An empty
    ''' connection string, which WriteConfigurationFile stores for cloud licenses, gives Nothing.
    ''' </summary>
    Public Function GetServerName() As String
        Dim words() As String = ConnectionString.Split(";")
        For Each word In words
            If word.Contains("Server=") Then
                Return word.Replace("Server=", "")
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Collects "server\ZALVAREX_SERVER" names from two sources, network enumeration first and then
    ''' the local 64-bit registry. Each source's errors are swallowed, so the result can be empty
    ''' but never Nothing.
    ''' </summary>
    Public Function GetZalvaRexServer() As List(Of String)
        Dim servers As New List(Of String)
        servers.Clear()
        'search local machine then network
        Try
            Dim dt As System.Data.DataTable = System.Data.Sql.SqlDataSourceEnumerator.Instance.GetDataSources
            For Each row As System.Data.DataRow In dt.Rows
                ' Rows with a null InstanceName are default instances, and the IsDBNull test skips
                ' them before the string comparison.
                If Not IsDBNull(row("InstanceName")) AndAlso row("InstanceName") = "ZALVAREX_SERVER" Then
                    servers.Add(row("ServerName") & "\" & row("InstanceName"))
                End If
            Next
        Catch ex As Exception

        End Try

        'get only local servers
        Try
            Dim regHKLM As RegistryKey
            ' The 64-bit registry view is opened explicitly, so a 32-bit process still sees
            ' instances registered in the 64-bit hive.
            regHKLM = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Registry64)
            Dim instances As RegistryKey = regHKLM.OpenSubKey("SOFTWARE\Microsoft\Microsoft SQL Server\Instance Names\SQL")
            If Not IsNothing(instances) Then
                For Each instance As String In instances.GetValueNames()
                    If instance = "ZALVAREX_SERVER" Then
                        Dim localServer As String
                        ' The local name is built from the machine name, and it is added only if
                        ' an exact-equal string did not already come from the network scan.
                        localServer = Environment.MachineName & "\" & instance

                        Dim found As Boolean = False
                        For Each server In servers
                            If server = localServer Then
                                found = True
                                Exit For
                            End If
                        Next
                        If found = False Then
                            servers.Add(localServer)
                        End If
                    End If
                Next
            End If
        Catch ex As Exception

        End Try

        Return servers
    End Function

    ''' <summary>
    ''' Lists databases on SQLServerName whose name contains "tpData.mdf", which matches the
    ''' file-path naming used by CreateConnectionString.
    ''' </summary>
    Public Function GetDatabaseList() As List(Of String)
        Dim databaseList As New List(Of String)

        Try
            Using conn As New SqlConnection("Server=" & SQLServerName & ";initial catalog=master;integrated security=SSPI;persist security info=False")
                Dim dbcmd As New SqlCommand("", conn)
                dbcmd.CommandText = "SELECT [name]    FROM    sys. databases"
                conn.Open()
                Using reader As SqlDataReader = dbcmd.ExecuteReader()
                    While reader.Read()
                        If reader.GetString(0).Contains("tpData.mdf") Then
                            databaseList.Add(reader.GetString(0))
                        End If

                    End While
                End Using
                dbcmd.Dispose()
                Return databaseList
            End Using
        Catch
            ' On any failure the list is still returned: empty if the connection failed, or
            ' partial if reading stopped midway.
            MsgBox("Error connecting to " & SQLServerName, vbInformation)
            Return databaseList
        End Try


    End Function

    ''' <summary>
    ''' Runs in a fixed order: the database, then every *Table.sql, then every Insert*.sql from
    ''' ScriptFilePath, stopping at the first script that fails. Each failing step has already shown
    ''' its own message box. Within each group, files run in the order Directory.GetFiles returns
    ''' them.
    ''' </summary>
    Public Function BuildDatabase(ByVal dbInstanceName As String, dbPath As String) As Boolean
        If CreateDatabase(dbInstanceName, dbPath) = True Then
            Dim fileEntries As String() = Directory.GetFiles(ScriptFilePath, "*Table.sql")
            For Each fileName As String In fileEntries
                If CreateDBTable(fileName, dbInstanceName) = False Then
                    Return False
                End If
            Next fileName

            fileEntries = Directory.GetFiles(ScriptFilePath, "Insert*.sql")
            For Each fileName As String In fileEntries
                If InsertData(fileName, dbInstanceName) = False Then
                    Return False
                End If
            Next fileName
            ' The saved connection string uses the Database property and SQLServerName, not the
            ' dbInstanceName argument.
            CreateConnectionString()
            Return True
        End If
        Return False

    End Function

    ''' <summary>
    ''' Runs two script files on one master connection, in order. The first has three placeholders:
    ''' XXXXX is the database name, YYYYY is the data file and ZZZZZ is the log file. The second
    ''' uses only XXXXX.
    ''' </summary>
    Public Function CreateDatabase(ByVal dbInstanceName As String, ByVal dbPath As String) As Boolean
        Try

            Using dbConnection As New SqlConnection("Server=" & SQLServerName & ";initial catalog=master;integrated security=SSPI;persist security info=False")

                dbConnection.Open()

                Dim fullPath As String = System.IO.Path.Combine(ScriptFilePath, "CreateDBScript1.sql")
                Dim scriptText As String = File.ReadAllText(fullPath)
                scriptText = scriptText.Replace("XXXXX", dbInstanceName)
                scriptText = scriptText.Replace("YYYYY", dbPath)

                ' The log file sits beside the data file, so dbPath "D:\Data\tpData.mdf" gives
                ' "D:\Data\tpData_log.ldf" for ZZZZZ.
                Dim logfile As String = IO.Path.GetDirectoryName(dbPath)
                logfile = Path.Combine(logfile, "tpData_log.ldf")
                scriptText = scriptText.Replace("ZZZZZ", logfile)


                Dim dbCmd As New SqlCommand(scriptText, dbConnection)

                dbCmd.ExecuteNonQuery()

                fullPath = System.IO.Path.Combine(ScriptFilePath, "CreateDBScript2.sql")
                scriptText = File.ReadAllText(fullPath)
                scriptText = scriptText.Replace("XXXXX", dbInstanceName)

                Dim dbCmd2 As New SqlCommand(scriptText, dbConnection)

                dbCmd2.ExecuteNonQuery()

                dbCmd2 = Nothing
                dbCmd = Nothing
                Return True
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The connection opens on master, so the script reaches the new database only through the
    ''' XXXXX placeholder, which is replaced with DBInstance. Each script runs in one
    ''' ExecuteNonQuery on a new connection.
    ''' </summary>
    Public Function CreateDBTable(script As String, DBInstance As String) As Boolean
        Try
            Using dbConnection As New SqlConnection("Server=" & SQLServerName & ";initial catalog=master;integrated security=SSPI;persist security info=False")

                dbConnection.Open()

                Dim scriptText As String = File.ReadAllText(script)

                scriptText = scriptText.Replace("XXXXX", DBInstance)
                Dim dbCmd As New SqlCommand(scriptText, dbConnection)

                dbCmd.ExecuteNonQuery()

                dbCmd = Nothing
                Return True
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Works the same way as CreateDBTable, one connection per script with XXXXX replaced by
    ''' DBInstance. BuildDatabase uses it for the Insert*.sql files.
    ''' </summary>
    Public Function InsertData(script As String, DBInstance As String) As Boolean
        Try
            Using dbConnection As New SqlConnection("Server=" & SQLServerName & ";initial catalog=master;integrated security=SSPI;persist security info=False")

                dbConnection.Open()

                Dim scriptText As String = File.ReadAllText(script)

                scriptText = scriptText.Replace("XXXXX", DBInstance)
                Dim dbCmd As New SqlCommand(scriptText, dbConnection)

                dbCmd.ExecuteNonQuery()

                dbCmd = Nothing
                Return True
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Overwrites DataFolder\tpConfiguration.xml. Its element names must match the ones
    ''' ReadConfigurationFile looks up. The Service and Report paths are not saved, and only the
    ''' last three written values are optional on reading.
    ''' </summary>
    Public Sub WriteConfigurationFile()
        'setup the xml writer
        Dim fileName As String = Path.Combine(DataFolder, "tpConfiguration.xml")

        Dim writer As XmlTextWriter = New XmlTextWriter(fileName, System.Text.Encoding.UTF8)

        'set the formating
        writer.WriteStartDocument(True)
        writer.Formatting = Formatting.Indented
        writer.Indentation = 2

        'start producing the xml
        writer.WriteStartElement("configuration")
        createNode("LicenseNumber", LicenseNumber, writer)

        'write the db path
        If Cloud Then
            createNode("dbConnectionString", "", writer)
        Else
            createNode("dbConnectionString", ConnectionString, writer)
        End If
        createNode("TmpPath", TmpPath, writer)
        createNode("USBExportPath", USBExportPath, writer)
        createNode("USBImportPath", USBImportPath, writer)
        createNode("OrphanPath", OrphanPath, writer)
        createNode("VetroArchivePath", VetroArchivePath, writer)
        createNode("ExtremeArchivePath", ExtremeArchivePath, writer)
        createNode("HolidayListFile", HolidayListFile, writer)
        createNode("AssignedLocation", AssignedLocation, writer)
        createNode("ServiceDebug", ServiceDebug, writer)

        'end the configuration file
        writer.WriteEndElement()

        'save the document
        writer.WriteEndDocument()

        'close the document
        writer.Close()


    End Sub

    ''' <summary>
    ''' Returns False only when the file is missing. Each value goes through its property setter, so
    ''' folders are created again and Cloud is recomputed from the license.
    ''' </summary>
    Public Function ReadConfigurationFile() As Boolean
        'setup reading of the file

        Dim document As New XmlDocument
        Dim docName As String = Path.Combine(DataFolder, "tpConfiguration.xml")

        If File.Exists(docName) Then
            document.Load(docName)
            ' The absolute path selects the root only when it is named configuration, so the loop
            ' runs once at most. Any other root leaves every setting unchanged, and the method
            ' still returns True.
            Dim exactMatches As XmlNodeList = document.DocumentElement.SelectNodes("/configuration")
            For Each node As XmlNode In exactMatches
                ' Required elements: if one is missing, SelectSingleNode returns Nothing and
                ' reading InnerText throws out of this method.
                LicenseNumber = node.SelectSingleNode("LicenseNumber").InnerText
                ConnectionString = node.SelectSingleNode("dbConnectionString").InnerText
                ' Must follow the ConnectionString assignment, because GetServerName parses that
                ' property.
                SQLServerName = GetServerName()
                TmpPath = node.SelectSingleNode("TmpPath").InnerText
                USBExportPath = node.SelectSingleNode("USBExportPath").InnerText
                USBImportPath = node.SelectSingleNode("USBImportPath").InnerText
                OrphanPath = node.SelectSingleNode("OrphanPath").InnerText
                VetroArchivePath = node.SelectSingleNode("VetroArchivePath").InnerText
                ExtremeArchivePath = node.SelectSingleNode("ExtremeArchivePath").InnerText
                HolidayListFile = node.SelectSingleNode("HolidayListFile").InnerText
                ' Optional elements: if absent, the exception is swallowed and the current value
                ' stays. After a DataFolder change, AssignedLocation is then "".
                Try
                    AssignedLocation = node.SelectSingleNode("AssignedLocation").InnerText
                Catch

                End Try
                Try
                    ServiceDebug = node.SelectSingleNode("ServiceDebug").InnerText
                Catch

                End Try

            Next
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub createNode(ByVal element As String, ByVal data As String, ByVal writer As XmlTextWriter)
        writer.WriteStartElement(element)
        writer.WriteString(data)
        writer.WriteEndElement()
    End Sub

    ''' <summary>
    ''' Trim removes only leading and trailing spaces. The Replace calls then delete CR and LF
    ''' anywhere, so "  \\srv\share" &amp; vbCrLf becomes "\\srv\share".
    ''' </summary>
    Public Function tpTrimWhiteSpace(ByVal inStr As String) As String
        inStr = Trim(inStr)
        inStr = inStr.Replace(vbCrLf, "")
        inStr = inStr.Replace(vbCr, "")
        inStr = inStr.Replace(vbLf, "")

        Return inStr
    End Function
End Class
