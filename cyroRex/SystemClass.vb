''' <summary>
''' Holds one installation's licence and registration record. A dash-separated licence number is
''' split into four parts, each part's setter checks its own format and the edition it implies, and
''' tpValidateSerialNumber then checks the fourth part against a value computed from the other
''' three. Valid is set true on each LicenseNumber assignment and any failing check clears it, so
''' assigning parts directly leaves an earlier false in place. Registration details and subscription
''' terms are stored values filled from a database row by CreateSystemFromDataRow. EvaluationMessage
''' derives the remaining evaluation days from RegistrationDate, and RenewLink opens a store page
''' chosen by the subscription period.
''' </summary>
Public Class SystemClass
    Private _idxSystem As Integer = 1
    Private _userIDLength As Integer = 4

    Private _licenseNumber As String = ""
    Private _SN1 As String = ""
    Private _SN2 As String = ""
    Private _SN3 As String = ""
    Private _SN4 As String = ""
    Private _evaluation As Boolean = False
    ''' <summary>
    ''' Starts true and is cleared by any failed check in the licence-number setters; among the
    ''' methods here, only the LicenseNumber setter sets it back to true.
    ''' </summary>
    Private _valid As Boolean = True
    ''' <summary>
    ''' The string literal is converted to a Date when the instance is created, so until a row
    ''' supplies a real date an evaluation would read as ended.
    ''' </summary>
    Private _registrationDate As Date = "Jan 1, 2000"
    ''' <summary>
    ''' Default text only; the EvaluationMessage getter overwrites this field on every read.
    ''' </summary>
    Private _evaluationMessage As String = "There are 30 days remaining in the evaluation period."
    Private _firstName As String = ""
    Private _lastName As String = ""
    Private _company As String = ""
    Private _address1 As String = ""
    Private _address2 As String = ""
    Private _city As String = ""
    Private _state As String = ""
    Private _postalCode As String = ""
    Private _country As String = "USA"
    Private _email As String = ""
    Private _phone As String = ""
    Private _supportRegistration As String = ""
    Private _enableCloudConnection As Boolean = False
    ''' <summary>
    ''' Text form of whichever edition flag was last set true; empty until one is.
    ''' </summary>
    Private _edition As String = ""
    Private _retail As Boolean = False
    Private _professional As Boolean = False
    Private _enterprise As Boolean = False
    Private _employeeLimit As Integer
    Private _subscriptionPeriod As String = ""
    Private _automaticRenewal As Boolean
    Private _Expiration As Date
    Private _holidayFileNumber As Integer = 0

    Private _mailings As Boolean = False
    Private _mailingsNew As Boolean = True

    Private _vetroNetwork As Boolean = False

    Private _qtyVetro As Integer
    Private _qtyExtremeBlue As Integer
    Private _qtyTap As Integer
    Private _qtyPC As Integer
    Private _qtySqyApp As Integer
    Private _qtyMobileApp As Integer

    Private _lastAccessed As Date
    Private _softwareVersion As String

    Private _hourlyEmployeeCount As Integer = 0
    Private _salaryEmployeeCount As Integer = 0

    Public Property IdxSystem() As Integer
        Get
            Return _idxSystem
        End Get
        Set(ByVal value As Integer)
            _idxSystem = value
        End Set
    End Property
    Public Property UserIDLength() As Integer
        Get
            Return _userIDLength
        End Get
        Set(ByVal value As Integer)
            _userIDLength = value
        End Set
    End Property
    Public Property LicenseNumber() As String
        Get
            Return _licenseNumber
        End Get
        Set(ByVal value As String)
            _licenseNumber = value
            ' Reset to true before the parts are assigned because the SN setters only ever clear
            ' Valid; without this, a failure from an earlier number would stick.
            Valid = True
            ' Splits on every dash, so a part that itself contains a dash gives more than four
            ' pieces and the whole number is rejected.
            Dim xArray() = _licenseNumber.Split("-")
            If xArray.Length = 4 Then
                ' Order matters: SN1 sets the edition, SN2 and SN3 check format, and
                ' tpValidateSerialNumber reads all four parts, so it must run after SN4 is stored.
                SN1 = xArray(0)
                SN2 = xArray(1)
                SN3 = xArray(2)
                SN4 = xArray(3)
                tpValidateSerialNumber()
            Else
                ' With the wrong number of parts, the SN parts and edition flags keep whatever
                ' values they had before; only these two flags change.
                Valid = False
                Evaluation = False
            End If
        End Set
    End Property

    Public Property SN1() As String
        Get
            Return _SN1
        End Get
        Set(ByVal value As String)
            _SN1 = value
            ' IsNumeric is checked first, so a non-numeric part never reaches the edition mapping.
            If Not IsNumeric(value) Then
                Valid = False
            Else
                ' Each pair of codes maps to one edition, and setting that edition's flag clears
                ' the other two. A numeric code outside the six listed, such as 5000, clears Valid
                ' but leaves the edition flags as they were.
                Select Case _SN1
                    Case "5005"
                        Retail = True
                    Case "5010"
                        Retail = True
                    Case "5020"
                        Professional = True
                    Case "5021"
                        Professional = True
                    Case "5030"
                        Enterprise = True
                    Case "5031"
                        Enterprise = True
                    Case Else
                        Valid = False
                End Select
            End If
        End Set
    End Property

    Public Property SN2() As String
        Get
            Return _SN2
        End Get
        Set(ByVal value As String)
            _SN2 = value
            ' An exact match on "Eval" marks an evaluation by writing the field directly.
            ' tpValidateSerialNumber tests with Contains instead, so "Eval1" fails here as
            ' non-numeric yet is still treated as an evaluation there.
            If _SN2 = "Eval" Then
                _evaluation = True
            Else
                If Not IsNumeric(_SN2) Then
                    Valid = False
                End If
            End If
        End Set
    End Property

    Public Property SN3() As String
        Get
            Return _SN3
        End Get
        Set(ByVal value As String)
            _SN3 = value
            ' The expected layout is a month letter, a two-digit day and a two-digit year. For
            ' example "C1524" becomes "2024-03-15", which IsDate accepts, while "B3024" becomes
            ' "2024-02-30" and is rejected.
            If _SN3.Length = 5 Then
                Dim xMonth As String = ""
                ' Letters A to L give months 1 to 12; any other letter gives month "00", which
                ' also makes the later IsDate test fail.
                Select Case _SN3.Substring(0, 1)
                    Case "A"
                        xMonth = "01"
                    Case "B"
                        xMonth = "02"
                    Case "C"
                        xMonth = "03"
                    Case "D"
                        xMonth = "04"
                    Case "E"
                        xMonth = "05"
                    Case "F"
                        xMonth = "06"
                    Case "G"
                        xMonth = "07"
                    Case "H"
                        xMonth = "08"
                    Case "I"
                        xMonth = "09"
                    Case "J"
                        xMonth = "10"
                    Case "K"
                        xMonth = "11"
                    Case "L"
                        xMonth = "12"
                    Case Else
                        Valid = False
                        xMonth = "00"
                End Select

                xMonth = xMonth + "-" + SN3.Substring(1, 2)
                ' The two year digits are always placed in the 2000s, and the date string is built
                ' year first.
                xMonth = "20" + SN3.Substring(3, 2) + "-" + xMonth
                If Not IsDate(xMonth) Then
                    Valid = False
                End If
            Else
                Valid = False
            End If
        End Set
    End Property
    Public Property SN4() As String
        Get
            Return _SN4
        End Get
        Set(ByVal value As String)
            ' Stored without checks; its format is verified only by tpValidateSerialNumber.
            _SN4 = value
        End Set
    End Property
    Public Property Evaluation() As Boolean
        Get
            Return _evaluation
        End Get
        Set(ByVal value As Boolean)
            _evaluation = value
        End Set
    End Property
    Public Property Valid() As Boolean
        Get
            Return _valid
        End Get
        Set(ByVal value As Boolean)
            _valid = value
        End Set
    End Property
    Public Property RegistrationDate() As Date
        Get
            Return _registrationDate
        End Get
        Set(ByVal value As Date)
            _registrationDate = value
        End Set
    End Property
    Public Property EvaluationMessage() As String
        Get
            If _evaluation Then
                ' DateDiff counts day boundaries from RegistrationDate to now. A registration 10
                ' days ago gives 30 - 10 = 20 days remaining, while 30 or more days gives the
                ' ended message.
                If 30 - DateDiff(DateInterval.Day, _registrationDate, Now) <= 0 Then
                    _evaluationMessage = "The evaluation period has ended."
                    ' Reading the message has a side effect: once the 30 days are used up,
                    ' Evaluation is cleared, so code that checks Evaluation after reading this
                    ' sees false.
                    Evaluation = False
                Else
                    _evaluationMessage = "There are " + CStr(30 - DateDiff(DateInterval.Day, _registrationDate, Now)) + " days remaining in the evaluation period."
                    Evaluation = True
                End If
            Else
                ' When Evaluation is false the message always says ended, including for a fully
                ' licensed system.
                _evaluationMessage = "The evaluation period has ended."
            End If
            Return _evaluationMessage
        End Get
        Set(ByVal value As String)
            _evaluationMessage = value
        End Set
    End Property
    Public Property FirstName() As String
        Get
            Return _firstName
        End Get
        Set(ByVal value As String)
            _firstName = value
        End Set
    End Property
    Public Property LastName() As String
        Get
            Return _lastName
        End Get
        Set(ByVal value As String)
            _lastName = value
        End Set
    End Property
    Public Property Company() As String
        Get
            Return _company
        End Get
        Set(ByVal value As String)
            _company = value
        End Set
    End Property
    Public Property Address1() As String
        Get
            Return _address1
        End Get
        Set(ByVal value As String)
            _address1 = value
        End Set
    End Property
    Public Property Address2() As String
        Get
            Return _address2
        End Get
        Set(ByVal value As String)
            _address2 = value
        End Set
    End Property
    Public Property City() As String
        Get
            Return _city
        End Get
        Set(ByVal value As String)
            _city = value
        End Set
    End Property
    Public Property State() As String
        Get
            Return _state
        End Get
        Set(ByVal value As String)
            _state = value
        End Set
    End Property
    Public Property PostalCode() As String
        Get
            Return _postalCode
        End Get
        Set(ByVal value As String)
            _postalCode = value
        End Set
    End Property
    Public Property Country() As String
        Get
            Return _country
        End Get
        Set(ByVal value As String)
            _country = value
        End Set
    End Property
    Public Property Email() As String
        Get
            Return _email
        End Get
        Set(ByVal value As String)
            _email = value
        End Set
    End Property
    Public Property Phone() As String
        Get
            Return _phone
        End Get
        Set(ByVal value As String)
            _phone = value
        End Set
    End Property
    Public Property SupportRegistration() As String
        Get
            Return _supportRegistration
        End Get
        Set(ByVal value As String)
            _supportRegistration = value
        End Set
    End Property
    Public Property EnableCloudConnection() As Boolean
        Get
            Return _enableCloudConnection
        End Get
        Set(ByVal value As Boolean)
            _enableCloudConnection = value
        End Set
    End Property
    Public Property Edition() As String
        Get
            Return _edition
        End Get
        Set(ByVal value As String)
            _edition = value
        End Set
    End Property
    Public Property Retail() As Boolean
        Get
            Return _retail
        End Get
        Set(ByVal value As Boolean)
            _retail = value
            ' Only a true value cascades: it sets Edition and clears the other two flags, whose
            ' setters do nothing more when given false, so the mutual calls cannot recurse.
            ' Setting false clears this flag alone and leaves Edition unchanged.
            If _retail Then
                Edition = "Retail"
                Professional = False
                Enterprise = False
            End If
        End Set
    End Property

    Public Property Professional() As Boolean
        Set(ByVal value As Boolean)
            _professional = value
            ' Same rule as Retail: true sets Edition and clears the other two flags, while false
            ' touches only this flag.
            If _professional Then
                Edition = "Professional"
                Retail = False
                Enterprise = False
            End If
        End Set
        Get
            Return _professional
        End Get
    End Property

    Public Property Enterprise() As Boolean
        Set(ByVal value As Boolean)
            _enterprise = value
            ' Same rule as Retail: true sets Edition and clears the other two flags, while false
            ' touches only this flag.
            If _enterprise Then
                Edition = "Enterprise"
                Retail = False
                Professional = False
            End If
        End Set
        Get
            Return _enterprise
        End Get
    End Property

    Public Property EmployeeLimit() As Integer
        Get
            Return _employeeLimit
        End Get
        Set(ByVal value As Integer)
            _employeeLimit = value
        End Set
    End Property

    Public Property SubscriptionPeriod() As String
        Get
            Return _subscriptionPeriod
        End Get
        Set(ByVal value As String)
            _subscriptionPeriod = value
        End Set
    End Property
    Public Property AutomaticRenewal() As Boolean
        Get
            Return _automaticRenewal
        End Get
        Set(ByVal value As Boolean)
            _automaticRenewal = value
        End Set
    End Property

    Public Property Expiration() As Date
        Get
            Return _Expiration
        End Get
        Set(ByVal value As Date)
            _Expiration = value
        End Set
    End Property
    Public Property HolidayFileNumber() As Integer
        Get
            Return _holidayFileNumber
        End Get
        Set(ByVal value As Integer)
            _holidayFileNumber = value
        End Set
    End Property
    Public Property Mailings() As Boolean
        Get
            Return _mailings
        End Get
        Set(ByVal value As Boolean)
            _mailings = value
        End Set
    End Property
    Public Property MailingsNew() As Boolean
        Get
            Return _mailingsNew
        End Get
        Set(ByVal value As Boolean)
            _mailingsNew = value
        End Set
    End Property
    Public Property VetroNetwork() As Boolean
        Get
            Return _vetroNetwork
        End Get
        Set(ByVal value As Boolean)
            _vetroNetwork = value
        End Set
    End Property
    Public Property QtyVetro() As Integer
        Get
            Return _qtyVetro
        End Get
        Set(ByVal value As Integer)
            _qtyVetro = value
        End Set
    End Property
    Public Property QtyExtremeBlue() As Integer
        Get
            Return _qtyExtremeBlue
        End Get
        Set(ByVal value As Integer)
            _qtyExtremeBlue = value
        End Set
    End Property
    Public Property QtyTap() As Integer
        Get
            Return _qtyTap
        End Get
        Set(ByVal value As Integer)
            _qtyTap = value
        End Set
    End Property
    Public Property QtyPC() As Integer
        Get
            Return _qtyPC
        End Get
        Set(ByVal value As Integer)
            _qtyPC = value
        End Set
    End Property
    Public Property QtySkyApp() As Integer
        Get
            Return _qtySqyApp
        End Get
        Set(ByVal value As Integer)
            _qtySqyApp = value
        End Set
    End Property
    Public Property QtyMobileApp() As Integer
        Get
            Return _qtyMobileApp
        End Get
        Set(ByVal value As Integer)
            _qtyMobileApp = value
        End Set
    End Property
    Public Property LastAccessed() As Date
        Get
            Return _lastAccessed
        End Get
        Set(ByVal value As Date)
            _lastAccessed = value
        End Set
    End Property
    Public Property SoftwareVersion() As String
        Get
            Return _softwareVersion
        End Get
        Set(ByVal value As String)
            _softwareVersion = value
        End Set
    End Property
    Public Property HourlyEmployeeCount() As Integer
        Get
            Return _hourlyEmployeeCount
        End Get
        Set(ByVal value As Integer)
            _hourlyEmployeeCount = value
        End Set
    End Property
    Public Property SalaryEmployeeCount() As Integer
        Get
            Return _salaryEmployeeCount
        End Get
        Set(ByVal value As Integer)
            _salaryEmployeeCount = value
        End Set
    End Property

    Public Sub CreateSerialNumber()
        ' Rebuilds the number from the current parts and sends it through the LicenseNumber
        ' setter, so the whole number is split and validated again rather than taken as is.
        LicenseNumber = SN1 + "-" + SN2 + "-" + SN3 + "-" + SN4
    End Sub
    ''' <summary>
    ''' Checks the fourth part against the other three. Unless SN2 contains "Eval", SN2 must be
    ''' numeric and SN3 must have at least five characters, because CInt and Substring are applied
    ''' to them without checks.
    ''' </summary>
    Public Sub tpValidateSerialNumber()
        If SN2.Contains("Eval") Then
            Evaluation = True
            ' An evaluation number is never Valid; that case is tracked by the Evaluation flag
            ' instead.
            Valid = False
        Else
            Evaluation = False
            ' Worked example for 5020-0003-C0125-T395: the four characters after the month letter
            ' give 125. Multiplied by SN2 (3) that is 375, and adding SN1 (5020) gives 5395. Its
            ' last three digits, "395", must match SN4 after its T.
            Dim xNumber As Integer = CInt(SN3.Substring(1, 4))
            Dim xMultiplier As Integer = CInt(SN2)
            ' SN1 is a string here and is converted to a number for the addition; the sum is then
            ' stored back as an Integer.
            xNumber = (xNumber * xMultiplier) + SN1
            Dim xStr As String = xNumber.ToString
            xStr = xStr.Substring(xStr.Length - 3, 3)
            ' SN4 must start with T and carry the three check digits in its next positions; a
            ' mismatch only clears Valid and never sets it.
            If SN4.Substring(0, 1) <> "T" Then Valid = False
            If xStr.PadLeft(3, "0") <> SN4.Substring(1, 3) Then Valid = False
        End If
    End Sub
    ''' <summary>
    ''' Fills the record from one database row by column name. Each named column must exist and hold
    ''' a value its conversion accepts, since CInt, CDate, CStr and CBool are applied directly and
    ''' throw on a database null.
    ''' </summary>
    Public Sub CreateSystemFromDataRow(ByVal dr As DataRow)
#Disable Warning BC42016 ' Conversion from 'Long' to 'Double' may result in a rounding of the fractional component.
        With dr
            UserIDLength = CInt(.Item("UserIDLength"))
            ' The licence number comes from cyroRexMod.tpDataPath, not from the row. Assigning it
            ' also resets Valid, Evaluation and the edition flags through the LicenseNumber
            ' setter.
            LicenseNumber = cyroRexMod.tpDataPath.LicenseNumber
            RegistrationDate = CDate(.Item("RegistrationDate"))
            FirstName = CStr(.Item("FirstName"))
            LastName = CStr(.Item("LastName"))
            Company = CStr(.Item("Company"))
            Address1 = CStr(.Item("Address1"))
            Address2 = CStr(.Item("Address2"))
            City = CStr(.Item("City"))
            State = CStr(.Item("State"))
            PostalCode = CStr(.Item("PostalCode"))
            Country = CStr(.Item("Country"))
            Email = CStr(.Item("Email"))
            Phone = CStr(.Item("Phone"))
            SupportRegistration = CStr(.Item("SupportRegistration"))
            EnableCloudConnection = CBool(.Item("EnableCloudConnection"))

            ' Subscription terms come from the row. The edition is not read from it; it was
            ' already derived from the licence number's first part.
            EmployeeLimit = CInt(.Item("EmployeeLimit"))
            SubscriptionPeriod = CStr(.Item("SubscriptionPeriod"))
            AutomaticRenewal = CBool(.Item("AutomaticRenewal"))
            Expiration = CDate(.Item("Expiration"))


            ' Fields not assigned in this method, such as the product counts and mailing flags,
            ' keep their previous values.
            HolidayFileNumber = CInt(.Item("HolidayFileNumber"))
        End With
#Enable Warning BC42016 ' Conversion from 'Long' to 'Double' may result in a rounding of the fractional component.
    End Sub
    Public Sub RenewLink()
        Dim xLink As String = "https://store.example/ProductDetails.asp?ProductCode="
        ' The period is read from the shared cyroRexMod.tpSystem object, not from this instance.
        ' Only the exact text "Yearly" picks the first product code, and any other value,
        ' including empty, picks the second.
        If cyroRexMod.tpSystem.SubscriptionPeriod = "Yearly" Then
            xLink = xLink + "6000AR"
        Else
            xLink = xLink + "6000MR"
        End If
        ' Returns as soon as the link is handed off; nothing in this method records the renewal.
        Process.Start(xLink)
    End Sub
End Class
