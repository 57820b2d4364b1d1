''' <summary>
''' Holds the identity and settings of one time clock, cleaning up the strings a clock reports as
''' each property is assigned. SerialNumber and ProductNumber share state: either setter can split a
''' combined value such as "2880-00519" and fill both fields, and SerialNumberStr joins them again
''' on every read. The date and firmware setters turn bare digit strings into dashed or dotted forms
''' and fall back to fixed defaults when the input is not numeric. Order matters: assigning an
''' undashed ProductNumber longer than five characters after SerialNumber replaces the serial with
''' an unpadded one.
''' </summary>
Public Class TapClockClass
    Private _idx As Integer

    Private _clockName As String = "New Clock"
    Private _serialNumber As String = "00000"
    Private _productNumber As String = "2880"

    ''' <summary>
    ''' Scratch copy only, since the SerialNumberStr getter rebuilds it from the product and serial
    ''' fields on each read.
    ''' </summary>
    Private _serialNumberStr As String
    Private _mfgDate As String = "2016-01-01"
    Private _firmwareVersion As String = "0.00"
    Private _lastImportDate As String = "2016-01-01"

    Private _idxJobsite As Integer = 1
    Private _idxJobsite2 As Integer = 0

    Private _clockLocation As String = "Main"
    Private _locationEnabled As Boolean = True
    Private _cloud As Boolean = False

    Private _companyName As String
    Private _jobsiteName As String

    Private _secureTransactions As Boolean
    Private _syncTime As Boolean
    Private _passwordEnable As Boolean

    Public Property Idx As Integer
        Get
            Return _idx
        End Get
        Set(ByVal value As Integer)
            _idx = value
        End Set
    End Property

    Public Property ClockName As String
        Get
            Return _clockName
        End Get
        Set(ByVal value As String)
            _clockName = value.Trim
        End Set
    End Property

    Public Property SerialNumber As String
        Get
            Return _serialNumber
        End Get
        Set(ByVal value As String)
            ' The Trim function returns an empty string for Nothing, so a missing value ends up as
            ' "00000" through the numeric check below.
            _serialNumber = Trim(value)

            ' A dashed value carries both parts, so "2880-519" gives product "2880" and serial
            ' "519", which becomes "00519" below.
            If _serialNumber.Contains("-") Then
                Dim a As String() = _serialNumber.Split("-"c)
                _serialNumber = a(1).Trim
                _productNumber = a(0).Trim
            Else
                ' Without a dash, anything longer than six characters is read as a four-character
                ' product prefix, so "2880519" gives product "2880" and serial "519".
                If _serialNumber.Length > 6 Then
                    Dim ser As String = _serialNumber
                    _serialNumber = ser.Substring(4)
                    _productNumber = ser.Substring(0, 4)
                End If
            End If

            ' A non-numeric remainder such as "abc" is replaced so that the CInt conversion below
            ' has a number to convert.
            If Not IsNumeric(_serialNumber) Then
                _serialNumber = "00000"
            End If

            ' Pads to five digits, so "519" becomes "00519". A value of five or more digits keeps
            ' all of its digits.
            _serialNumber = Format(CInt(_serialNumber), "00000")
        End Set
    End Property
    Public Property ProductNumber As String
        Get
            Return _productNumber
        End Get
        Set(ByVal value As String)
            'original string must be formatted as NBR-SER   - the clock sends a single string like this "2880-00519"
            _productNumber = Trim(value)

            ' Only the part before the dash is kept here, so "2880-00519" sets product "2880" and
            ' leaves the stored serial as it was.
            If _productNumber.Contains("-") Then
                Dim a() As String = _productNumber.Split("-"c)
                _productNumber = a(0).Trim
            Else
                ' An undashed value over five characters also sets the serial, with no padding or
                ' numeric check, so "288000519" gives product "2880" and serial "00519".
                If _productNumber.Length > 5 Then
                    Dim prod As String = _productNumber
                    _serialNumber = prod.Substring(4)
                    _productNumber = prod.Substring(0, 4)
                End If
            End If

            ' The fallback product number matches the field's initial default.
            If Not IsNumeric(_productNumber) Then
                _productNumber = "2880"
            End If

        End Set
    End Property
    Public Property SerialNumberStr As String
        Get
            ' Any value passed to the setter is ignored, because each read rebuilds the text from
            ' the current fields, for example "2880" and "00519" give "2880-00519".
            _serialNumberStr = _productNumber & "-" & _serialNumber
            Return _serialNumberStr
        End Get
        Set(ByVal value As String)
            _serialNumberStr = value
        End Set
    End Property

    Public Property MfgDate As String
        Get
            Return _mfgDate
        End Get
        Set(ByVal value As String)
            _mfgDate = value.Trim
            ' A value that already contains a dash is kept exactly as given.
            If Not _mfgDate.Contains("-") Then                     '2016 - 00 - 00
                ' Undashed digits are read as year, month and the rest, so "20160315" becomes
                ' "2016-03-15". Any other undashed input becomes the default date.
                If IsNumeric(_mfgDate) AndAlso _mfgDate.Length >= 6 Then
                    Dim a As String = _mfgDate.Substring(0, 4) & "-" & _mfgDate.Substring(4, 2) & "-" & _mfgDate.Substring(6)
                    _mfgDate = a
                Else
                    _mfgDate = "2016-01-01"
                End If
            End If
        End Set
    End Property

    Public Property FirmwareVersion As String
        Get
            Return _firmwareVersion
        End Get
        Set(ByVal value As String)
            _firmwareVersion = value.Trim
            ' A value that already contains a dot is kept as given.
            If Not _firmwareVersion.Contains(".") Then                               'configure to 0.00
                ' The first two digits become the major part, so "123" gives "12.3", while a
                ' single digit or non-numeric text becomes "0.00".
                If IsNumeric(_firmwareVersion) AndAlso _firmwareVersion.Length >= 2 Then
                    _firmwareVersion = _firmwareVersion.Substring(0, 2) & "." & _firmwareVersion.Substring(2)
                Else
                    _firmwareVersion = "0.00"
                End If
            End If
        End Set
    End Property

    Public Property LastImportDate As String
        Get
            Return _lastImportDate
        End Get
        Set(ByVal value As String)
            _lastImportDate = value.Trim
            ' Dashed values are kept unchanged. Undashed input that is not numeric or has fewer
            ' than eight characters falls back to the default date.
            If Not _lastImportDate.Contains("-") Then       'format is  toString("yyyyMMddhhmmss")
                If IsNumeric(_lastImportDate) AndAlso _lastImportDate.Length >= 8 Then
                    ' Eight digits give a date only. Twelve or more add the time, so "201603151425"
                    ' becomes "2016-03-15 14:25", and fourteen add the seconds.
                    Dim a As String = _lastImportDate.Substring(0, 4) & "-" & _lastImportDate.Substring(4, 2) & "-" & _lastImportDate.Substring(6, 2)
                    If _lastImportDate.Length >= 12 Then
                        a = a & " " & _lastImportDate.Substring(8, 2) & ":" & _lastImportDate.Substring(10, 2)
                        If _lastImportDate.Length >= 14 Then
                            a = a & ":" & _lastImportDate.Substring(12, 2)
                        End If
                    End If

                    _lastImportDate = a
                Else
                    _lastImportDate = "2016-01-01"
                End If
            End If
        End Set
    End Property

    Public Property IdxJobsite As Integer
        Get
            Return _idxJobsite
        End Get
        Set(ByVal value As Integer)
            _idxJobsite = value
        End Set
    End Property

    Public Property IdxJobsite2 As Integer
        Get
            Return _idxJobsite2
        End Get
        Set(ByVal value As Integer)
            _idxJobsite2 = value
        End Set
    End Property

    Public Property ClockLocation As String
        Get
            Return _clockLocation
        End Get
        Set(ByVal value As String)
            _clockLocation = value.Trim
        End Set
    End Property

    Public Property LocationEnabled As Boolean
        Get
            Return _locationEnabled
        End Get
        Set(ByVal value As Boolean)
            _locationEnabled = value
        End Set
    End Property

    Public Property Cloud As Boolean
        Get
            Return _cloud
        End Get
        Set(ByVal value As Boolean)
            _cloud = value
        End Set
    End Property

    Public Property CompanyName As String
        Get
            Return _companyName
        End Get
        Set(ByVal value As String)
            _companyName = value.Trim
        End Set
    End Property

    Public Property JobsiteName As String
        Get
            Return _jobsiteName
        End Get
        Set(ByVal value As String)
            _jobsiteName = value.Trim
        End Set
    End Property

    Public Property SecureTransactions As Boolean
        Get
            Return _secureTransactions
        End Get
        Set(ByVal value As Boolean)
            _secureTransactions = value
        End Set
    End Property

    Public Property SyncTime As Boolean
        Get
            Return _syncTime
        End Get
        Set(ByVal value As Boolean)
            _syncTime = value
        End Set
    End Property

    Public Property PasswordEnable As Boolean
        Get
            Return _passwordEnable
        End Get
        Set(ByVal value As Boolean)
            _passwordEnable = value
        End Set
    End Property
End Class
