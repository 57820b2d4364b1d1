Imports Microsoft.Win32
Module tpRegistry
    ''' <summary>
    ''' Functions that take a RegPath parameter shadow this value. Only GetDataPath,
    ''' GetDataPathHistoryFromRegistry, InsertDataPathIntoRegistry and UpdateDataPathRegistry use
    ''' it.
    ''' </summary>
    Private RegPath As String = "Software\ZalvaRex Corporation\Time and Attendance 5\DataPath\" 'Registry Key for Time & Attendance
    'Pass in a registry path separated by "\". The function will create the desired registry path and items if it is not existing
    'Function will return true if the conversion was successful, else false
    Public Function CreateRegistryPath(ByVal RegPath As String, ByVal RegType As String) As Boolean
        Try
            ' Starts at the HKCU root so RegistryKey is not Nothing when Close runs, even if no
            ' segment is opened.
            Dim RegistryKey As RegistryKey = Registry.CurrentUser.OpenSubKey("", True) 'Open a subkey as writeable:		True/False
            Dim Reg() As String
            Dim strReg As String
            Dim OldReg As String

            If RegType = "CurrentUser" Then 'User Settings
                Reg = RegPath.Split("\") 'Separate the different sections
                strReg = ""
                OldReg = ""
                For I = 0 To Reg.GetUpperBound(0)
                    If Reg(I) <> "" Then
                        strReg = strReg & Reg(I)
                        ' The "Software" segment is never opened or created. Only the keys below
                        ' it are. OldReg holds the parent path, so a missing segment is created
                        ' under it. "Software\A\B\" splits into Software, A, B and a trailing
                        ' empty segment that is skipped.
                        If strReg <> "Software" Then
                            RegistryKey.Close()
                            RegistryKey = Registry.CurrentUser.OpenSubKey(strReg, True)
                            If RegistryKey Is Nothing Then
                                RegistryKey = Registry.CurrentUser.OpenSubKey(OldReg, True)
                                RegistryKey.CreateSubKey(Reg(I)).Close()
                            End If
                        End If
                        OldReg = strReg
                        strReg = strReg & "\"
                    End If
                Next
                RegistryKey.Close()
                Return True
            ElseIf RegType = "LocalMachine" Then     'Machine Settings
                Reg = RegPath.Split("\") 'Separate the different sections
                strReg = ""
                OldReg = ""
                For I = 0 To Reg.GetUpperBound(0)
                    If Reg(I) <> "" Then
                        strReg = strReg & Reg(I)
                        ' This branch only opens each segment and creates nothing. A missing key
                        ' leaves RegistryKey as Nothing, and the Close below then throws, which
                        ' the Catch turns into False. Any RegType other than these two returns
                        ' False.
                        If strReg <> "SYSTEM" Then
                            If RegistryKey IsNot Nothing Then RegistryKey.Close()
                            RegistryKey = Registry.LocalMachine.OpenSubKey(strReg, True)
                        End If
                        OldReg = strReg
                        strReg = strReg & "\"
                    End If
                Next
                RegistryKey.Close()
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Return False
        End Try
    End Function
    Public Function tpGetRegEntryString(ByVal RegCatagory As String, ByVal RegPath As String, ByVal RegEntry As String) As String
        'Create a registry path
        If RegCatagory = "CurrentUser" Then
            If CreateRegistryPath(RegPath, "CurrentUser") Then
                Dim strReturn As String = ""
                Dim regkey As Microsoft.Win32.RegistryKey
                regkey = Registry.CurrentUser.OpenSubKey(RegPath, True)  'Open a subkey as writeable:		True/False
                If regkey Is Nothing Then
                    ' The caller gets the text "False" when the key can't be opened, but "" when
                    ' CreateRegistryPath fails.
                    Return CStr(False)
                Else
                    strReturn = regkey.GetValue(RegEntry, "")
                    regkey.Close()
                    Return strReturn
                End If
            Else
                Return ""
            End If
        ElseIf RegCatagory = "LocalMachine" Then    'Machine Settings
            Try

                Dim regkey As Microsoft.Win32.RegistryKey
                ' The key is opened read-only. Any exception is shown and the function returns
                ' Nothing.
                regkey = Registry.LocalMachine.OpenSubKey(RegPath, False)  'Open a subkey as writeable:		True/False
                If Not regkey Is Nothing Then
                    Dim strReturn As String = regkey.GetValue(RegEntry, "")
                    Try
                        regkey.Close()
                        Return strReturn
                    Catch
                        Return ""
                    End Try
                Else
                    Return ""
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Function

    Public Function tpGetRegEntryLocalMachine64String(ByVal RegPath As String, ByVal RegEntry As String) As String
        Try
            Dim strReturn As String = ""
            Dim regKeyLocal As RegistryKey
            ' The 64-bit view is used so a 32-bit process reads the real HKLM keys instead of the
            ' redirected WOW6432Node ones.
            regKeyLocal = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Registry64)
            Dim regkey As RegistryKey
            regkey = regKeyLocal.OpenSubKey(RegPath) 'Open a subkey as writeable:		True/False
            If Not regkey Is Nothing Then
                ' There is no default here, so a missing value returns Nothing rather than "".
                strReturn = regkey.GetValue(RegEntry)
                regkey.Close()
                Return strReturn
            Else
                Return ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Public Function tpGetRegKeysLocalMachine64String(ByVal RegPath As String) As String()
        Try
            Dim strReturn As String() = Nothing
            Dim regKeyLocal As RegistryKey
            regKeyLocal = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Registry64)
            Dim regkey As RegistryKey

            regkey = regKeyLocal.OpenSubKey(RegPath) 'Open a subkey as writeable:		True/False
            If Not regkey Is Nothing Then
                ' When the key is missing, Nothing is returned, not an empty array.
                strReturn = regkey.GetSubKeyNames
                regkey.Close()
                Return strReturn
            Else
                Return strReturn
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        End Try
    End Function


    Public Function tpGetRegEntryBytes(ByVal RegCatagory As String, ByVal RegPath As String, ByVal RegEntry As String) As String
        If RegCatagory = "LocalMachine" Then    'Machine Settings
            Try
                Dim bytReturn() As Byte
                Dim regkey As Microsoft.Win32.RegistryKey
                regkey = Registry.LocalMachine.OpenSubKey(RegPath, False)  'Open a subkey as writeable:		True/False
                If Not regkey Is Nothing Then
                    bytReturn = regkey.GetValue(RegEntry)
                    Try
                        regkey.Close()
                        Dim strReturn As String = ""
                        For I = 0 To bytReturn.Length - 1
                            ' Hex writes no leading zero, so bytes &H0A,&HFF become "AFF", not
                            ' "0AFF". A missing value leaves bytReturn as Nothing, and the loop
                            ' then throws inside the inner Try, giving "".
                            strReturn = strReturn & Hex(bytReturn(I))
                        Next
                        Return strReturn
                    Catch
                        Return ""
                    End Try
                Else
                    Return ""
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Function
    Public Function tpGetRegEntryBoolean(ByVal RegCatagory As String, ByVal RegPath As String, ByVal RegEntry As String) As String
        'Create a registry path
        If RegCatagory = "CurrentUser" Then
            If CreateRegistryPath(RegPath, "CurrentUser") Then
                Dim strReturn As String = ""
                Dim regkey As Microsoft.Win32.RegistryKey
                regkey = Registry.CurrentUser.OpenSubKey(RegPath, True)  'Open a subkey as writeable:		True/False
                If regkey Is Nothing Then
                    Return CStr(False)
                Else
                    ' A missing value returns "False", because the Boolean default is converted to
                    ' text. Categories other than CurrentUser return Nothing.
                    strReturn = regkey.GetValue(RegEntry, False)
                    regkey.Close()
                    Return strReturn
                End If
            Else
                Return ""
            End If
        End If
    End Function
    Public Function GetDataPath() As String
        If CreateRegistryPath(RegPath, "CurrentUser") Then
            Dim strReturn As String = ""
            Dim regkey As Microsoft.Win32.RegistryKey
            regkey = Registry.CurrentUser.OpenSubKey(RegPath, True)  'Open a subkey as writeable:		True/False
            If regkey Is Nothing Then
                Return CStr(False)
            Else
                ' Slot "0" holds the most recently inserted path.
                strReturn = regkey.GetValue("0", "")
                regkey.Close()
                Return strReturn
            End If
        Else
            Return ""
        End If
    End Function

    Public Function GetDataPathHistoryFromRegistry() As List(Of String)
        Dim listDataPath As New List(Of String)
        If CreateRegistryPath(RegPath, "CurrentUser") Then
            Dim regkey As Microsoft.Win32.RegistryKey
            regkey = Registry.CurrentUser.OpenSubKey(RegPath, True)  'Open a subkey as writeable:		True/False
            If regkey Is Nothing Then
                Return listDataPath
            Else
                ' Always ten entries, newest first at index 0, with missing slots as "". The list
                ' is empty only if the key can't be opened.
                listDataPath.Add(regkey.GetValue("0", ""))
                listDataPath.Add(regkey.GetValue("1", ""))
                listDataPath.Add(regkey.GetValue("2", ""))
                listDataPath.Add(regkey.GetValue("3", ""))
                listDataPath.Add(regkey.GetValue("4", ""))
                listDataPath.Add(regkey.GetValue("5", ""))
                listDataPath.Add(regkey.GetValue("6", ""))
                listDataPath.Add(regkey.GetValue("7", ""))
                listDataPath.Add(regkey.GetValue("8", ""))
                listDataPath.Add(regkey.GetValue("9", ""))
                regkey.Close()
            End If
        End If
        Return listDataPath
    End Function

    Public Function InsertDataPathIntoRegistry(ByVal NewPath As String) As Boolean
        Dim listDataPath As List(Of String) = GetDataPathHistoryFromRegistry()
        ' The trailing "\" makes "C:\Data" and "C:\Data\" compare equal in the duplicate check
        ' below.
        If NewPath.Substring(NewPath.Length - 1, 1) <> "\" Then
            NewPath = NewPath & "\"
        End If
        ' Copies from the back so each slot is read before it is overwritten. This needs the full
        ' ten-entry list from GetDataPathHistoryFromRegistry.
        listDataPath(9) = listDataPath(8)
        listDataPath(8) = listDataPath(7)
        listDataPath(7) = listDataPath(6)
        listDataPath(6) = listDataPath(5)
        listDataPath(5) = listDataPath(4)
        listDataPath(4) = listDataPath(3)
        listDataPath(3) = listDataPath(2)
        listDataPath(2) = listDataPath(1)
        listDataPath(1) = listDataPath(0)
        listDataPath(0) = NewPath
        ' The shift can leave an older copy of NewPath further down, so it is blanked. Example:
        ' history A,B,C and inserting B gives B,A,B,C after the shift, then B,A,"",C here.
        If listDataPath(1) = NewPath Then listDataPath(1) = ""
        If listDataPath(2) = NewPath Then listDataPath(2) = ""
        If listDataPath(3) = NewPath Then listDataPath(3) = ""
        If listDataPath(4) = NewPath Then listDataPath(4) = ""
        If listDataPath(5) = NewPath Then listDataPath(5) = ""
        If listDataPath(6) = NewPath Then listDataPath(6) = ""
        If listDataPath(7) = NewPath Then listDataPath(7) = ""
        If listDataPath(8) = NewPath Then listDataPath(8) = ""
        If listDataPath(9) = NewPath Then listDataPath(9) = ""
        UpdateDataPathRegistry(listDataPath)
        Return True
    End Function
    Public Sub UpdateDataPathRegistry(ByVal dp As List(Of String))
        Dim regkey As Microsoft.Win32.RegistryKey
        ' The key must already exist. When called from InsertDataPathIntoRegistry,
        ' GetDataPathHistoryFromRegistry has created it first.
        regkey = Registry.CurrentUser.OpenSubKey(RegPath, True)  'Open a subkey as writeable:		True/False
        ' Slot 0 is written even when empty, because it is the current data path read by
        ' GetDataPath.
        regkey.SetValue("0", dp(0))     'Already checked if the datapath is different so we can just set it , it would get rewritten even if it is the same
        Dim index As Integer = 1
        Dim dp2 As DataPath = cyroRexMod.tpDataPath
        ' Empty entries are skipped, so the remaining paths are packed into consecutive slots.
        ' B,A,"",C is written as 0=B, 1=A, 2=C.
        If dp(1) <> "" Then
            regkey.SetValue(index, dp(1))    'Already checked if the datapath is different so we can just set it , it would get rewritten even if it is the same
            index += 1
        End If
        If dp(2) <> "" Then
            regkey.SetValue(index, dp(2))    'Already checked if the datapath is different so we can just set it , it would get rewritten even if it is the same
            index += 1
        End If
        If dp(3) <> "" Then
            regkey.SetValue(index, dp(3))    'Already checked if the datapath is different so we can just set it , it would get rewritten even if it is the same
            index += 1
        End If
        If dp(4) <> "" Then
            regkey.SetValue(index, dp(4))    'Already checked if the datapath is different so we can just set it , it would get rewritten even if it is the same
            index += 1
        End If
        If dp(5) <> "" Then
            regkey.SetValue(index, dp(5))    'Already checked if the datapath is different so we can just set it , it would get rewritten even if it is the same
            index += 1
        End If
        If dp(6) <> "" Then
            regkey.SetValue(index, dp(6))    'Already checked if the datapath is different so we can just set it , it would get rewritten even if it is the same
            index += 1
        End If
        If dp(7) <> "" Then
            regkey.SetValue(index, dp(7))    'Already checked if the datapath is different so we can just set it , it would get rewritten even if it is the same
            index += 1
        End If
        If dp(8) <> "" Then
            regkey.SetValue(index, dp(8))    'Already checked if the datapath is different so we can just set it , it would get rewritten even if it is the same
            index += 1
        End If
        If dp(9) <> "" Then
            regkey.SetValue(index, dp(9))    'Already checked if the datapath is different so we can just set it , it would get rewritten even if it is the same
            index += 1
        End If

        ' Slots past the last packed entry are set to "" rather than deleted. Otherwise stale
        ' paths from a longer history would stay, and GetDataPathHistoryFromRegistry reads "" back
        ' as empty.
        For i = index To 9
            regkey.SetValue(index, "")
            index += 1
        Next
        dp2 = Nothing
        regkey.Close()
    End Sub

    Public Function tpSetRegEntry(ByVal RegCatagory As String, ByVal RegPath As String, ByVal RegEntry As String, _
                                  ByVal RegValue As String) As Boolean
        'Set the registry
        Dim blnReturn As Boolean = True
        Try
            Select Case RegCatagory
                Case "CurrentUser"          'User Settings
                    Dim regkey As Microsoft.Win32.RegistryKey
                    regkey = Registry.CurrentUser.OpenSubKey(RegPath, True)     'Open a subkey as writeable:		True/False
                    ' If the key does not exist, regkey is Nothing, and the Close below throws.
                    ' The caller then gets False, and no key is created.
                    If regkey IsNot Nothing Then regkey.SetValue(RegEntry, RegValue)     'set the value
                    regkey.Close()     'Close the registry
                Case "LocalMachine"         'Computer settings
                    Dim regkey As Microsoft.Win32.RegistryKey
                    regkey = Registry.LocalMachine.OpenSubKey(RegPath, True)     'Open a subkey as writeable:		True/False
                    If regkey IsNot Nothing Then regkey.SetValue(RegEntry, RegValue)     'set the value
                    regkey.Close()     'Close the registry
            End Select
        Catch ex As Exception
            ' The message is discarded, so only the Boolean result reports failure.
            Dim strReturn As String = ex.Message
            blnReturn = False
        End Try
        Return blnReturn
    End Function

    Public Function tpDoesRegistryKeyExist(ByVal RegCatagory As String, ByVal RegPath As String) As Boolean
        'Checks to see if a registry key exists
        Try
            Select Case RegCatagory
                Case "CurrentUser"          'User Settings
                    Dim regkey As Microsoft.Win32.RegistryKey
                    ' Opened read-only, so the check needs only read access. Any other category or
                    ' an exception gives False.
                    regkey = Registry.CurrentUser.OpenSubKey(RegPath)     'Open a subkey as writeable:		True/False
                    If Not regkey Is Nothing Then
                        regkey.Close()     'Close the registry
                        Return True
                    Else
                        Return False
                    End If
                Case "LocalMachine"         'Computer settings
                    Dim regkey As Microsoft.Win32.RegistryKey
                    regkey = Registry.LocalMachine.OpenSubKey(RegPath)     'Open a subkey as writeable:		True/False
                    If Not regkey Is Nothing Then
                        regkey.Close()     'Close the registry
                        Return True
                    Else
                        Return False
                    End If
                Case Else
                    Return False
            End Select
        Catch ex As Exception
            Return False
        End Try
    End Function
End Module
