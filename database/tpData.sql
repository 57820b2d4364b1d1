-- tpData: the tables and columns that the table adapters and queries of Tap Manager (cyroRex)
-- and TransactionClass read or write. Plain T-SQL for SQL Server; the SQL Server stand-in under
-- stubs/SqlServerStandIn loads it as well. Pay period 0 is the current one.

CREATE TABLE tblCompany (
    idxCompany INT IDENTITY(1,1) PRIMARY KEY,
    NameCompany NVARCHAR(30) NULL,
    WeekDefinition INT NULL,
    PayCycle NVARCHAR(20) NULL,
    DayFirst INT NULL,
    DayLast INT NULL,
    TimePeriod DATETIME NULL,
    InBuffer SMALLINT NULL,
    OutBuffer SMALLINT NULL,
    RoundingType TINYINT NULL,
    RoundingMinutes INT NULL,
    AutoLunchMinTime INT NULL,
    AutoLunchMultiple BIT NULL
);

CREATE TABLE tblDepartment (
    idxDept INT IDENTITY(1,1) PRIMARY KEY,
    NameDepartment NVARCHAR(30) NOT NULL
);

CREATE TABLE tblLocation (
    idxLocation INT IDENTITY(1,1) PRIMARY KEY,
    idxLocation2 INT NOT NULL,
    NameLocation NVARCHAR(30) NOT NULL
);

CREATE TABLE ppLocation (
    IdxppLocation INT IDENTITY(1,1) PRIMARY KEY,
    idxLocation INT NOT NULL,
    idxPayPeriod INT NOT NULL,
    Active BIT NOT NULL
);

CREATE TABLE tblHolidaySchedule (
    IdxHolidaySchedule SMALLINT IDENTITY(1,1) PRIMARY KEY,
    NameHoliday NVARCHAR(50) NULL
);

CREATE TABLE tblShiftDef (
    IdxShiftDef INT IDENTITY(1,1) PRIMARY KEY,
    NameShift NVARCHAR(50) NOT NULL,
    DayBoundary DATETIME NOT NULL,
    EnablePenalty BIT NOT NULL,
    BreakTime SMALLINT NOT NULL,
    ExcessPenaltyTime SMALLINT NOT NULL
);

-- In and out times lie in the reference week of 1-7 January 2012 (Sunday to Saturday).
CREATE TABLE tblShiftPart (
    idxShiftPart INT IDENTITY(1,1) PRIMARY KEY,
    InTime DATETIME NOT NULL,
    OutTime DATETIME NOT NULL,
    InSnapToBeforeTime SMALLINT NOT NULL,
    InSnapToAfterTime SMALLINT NOT NULL,
    OutSnapToBeforeTime SMALLINT NOT NULL,
    OutSnapToAfterTime SMALLINT NOT NULL,
    InEarlyTime SMALLINT NOT NULL,
    InLateTime SMALLINT NOT NULL,
    OutEarlyTime SMALLINT NOT NULL,
    OutLateTime SMALLINT NOT NULL,
    idxShiftPart2 INT NOT NULL,
    idxShiftDef INT NOT NULL
);

CREATE TABLE tblOvertime (
    idxOvertime INT IDENTITY(1,1) PRIMARY KEY,
    Rate1Multiplier FLOAT NOT NULL,
    Rate1DayEnable BIT NOT NULL,
    Rate1DayHours SMALLINT NOT NULL,
    Rate1WeekEnable BIT NOT NULL,
    Rate1WeekHours SMALLINT NOT NULL,
    Rate1HolidayEnable BIT NOT NULL,
    Rate1HolidayHours SMALLINT NOT NULL,
    Rate17thDayEnable BIT NOT NULL,
    Rate17thDayHours SMALLINT NOT NULL,
    Rate16thDayEnable BIT NOT NULL,
    Rate16thDayHours SMALLINT NOT NULL,
    Rate1SatEnable BIT NOT NULL,
    Rate1SatHours SMALLINT NOT NULL,
    Rate1SunEnable BIT NOT NULL,
    Rate1SunHours SMALLINT NOT NULL,
    Rate2Multiplier FLOAT NOT NULL,
    Rate2DayEnable BIT NOT NULL,
    Rate2DayHours SMALLINT NOT NULL,
    Rate2WeekEnable BIT NOT NULL,
    Rate2WeekHours SMALLINT NOT NULL,
    Rate2HolidayEnable BIT NOT NULL,
    Rate2HolidayHours SMALLINT NOT NULL,
    Rate27thDayEnable BIT NOT NULL,
    Rate27thDayHours SMALLINT NOT NULL,
    Rate26thDayEnable BIT NOT NULL,
    Rate26thDayHours SMALLINT NOT NULL,
    Rate2SatEnable BIT NOT NULL,
    Rate2SatHours SMALLINT NOT NULL,
    Rate2SunEnable BIT NOT NULL,
    Rate2SunHours SMALLINT NOT NULL,
    Rate3Multiplier FLOAT NOT NULL,
    Rate3DayEnable BIT NOT NULL,
    Rate3DayHours SMALLINT NOT NULL,
    Rate3WeekEnable BIT NOT NULL,
    Rate3WeekHours SMALLINT NOT NULL,
    Rate3HolidayEnable BIT NOT NULL,
    Rate3HolidayHours SMALLINT NOT NULL,
    Rate37thDayEnable BIT NOT NULL,
    Rate37thDayHours SMALLINT NOT NULL,
    Rate36thDayEnable BIT NOT NULL,
    Rate36thDayHours SMALLINT NOT NULL,
    Rate3SatEnable BIT NOT NULL,
    Rate3SatHours SMALLINT NOT NULL,
    Rate3SunEnable BIT NOT NULL,
    Rate3SunHours SMALLINT NOT NULL
);

CREATE TABLE ppOvertime (
    idxPPOvertime INT IDENTITY(1,1) PRIMARY KEY,
    idxOvertime INT NOT NULL,
    idxPayPeriod INT NOT NULL,
    Active BIT NOT NULL
);

CREATE TABLE tblOTPayTypeIncludeList (
    IdxOTPayTypeIncludeList INT IDENTITY(1,1) PRIMARY KEY,
    idxTransType INT NOT NULL,
    idxOvertime INT NOT NULL
);

CREATE TABLE tblPayClass (
    idxPayClass SMALLINT IDENTITY(1,1) PRIMARY KEY,
    NamePayClass NVARCHAR(30) NULL,
    Hourly BIT NOT NULL,
    SalaryFixed BIT NOT NULL,
    SalaryHours FLOAT NULL,
    OTQualify BIT NOT NULL,
    idxOvertime INT NOT NULL
);

CREATE TABLE tblPayTypeQualifyList (
    IdxPayTypeQualifyList INT IDENTITY(1,1) PRIMARY KEY,
    idxTransType SMALLINT NOT NULL,
    idxPayClass SMALLINT NOT NULL
);

CREATE TABLE tblProfile (
    idxProfile SMALLINT IDENTITY(1,1) PRIMARY KEY,
    idxProfile2 SMALLINT NULL,
    UserID INT NULL,
    ProfileName NVARCHAR(75) NULL,
    AltID NVARCHAR(20) NULL,
    Title NVARCHAR(20) NULL,
    idxPayClass SMALLINT NULL,
    idxHoliday SMALLINT NULL,
    Exception BIT NULL,
    NameLast NVARCHAR(25) NULL,
    NameFirst NVARCHAR(25) NULL,
    NameMiddle NVARCHAR(25) NULL,
    Address NVARCHAR(100) NULL,
    SSN NVARCHAR(15) NULL,
    Phone NVARCHAR(15) NULL,
    DateBirth DATETIME NULL,
    DateStart DATETIME NULL,
    DateEnd DATETIME NULL,
    Active BIT NULL
);

CREATE TABLE tblJob (
    idxJob BIGINT IDENTITY(1,1) PRIMARY KEY,
    idxJob2 BIGINT NULL,
    JobID INT NULL,
    JobName NVARCHAR(25) NULL,
    JobDescription NVARCHAR(50) NULL,
    Active BIT NULL
);

CREATE TABLE tblID (
    IdxID INT IDENTITY(1,1) PRIMARY KEY,
    IdxID2 INT NOT NULL,
    PrimaryProID BIT NOT NULL,
    PrimaryJobID BIT NOT NULL,
    idxProfile SMALLINT NULL,
    idxJob INT NULL,
    UserID INT NOT NULL,
    IDName NVARCHAR(32) NOT NULL,
    iButton NVARCHAR(16) NOT NULL,
    iButtonFamily NVARCHAR(2) NOT NULL,
    iButtonCS NVARCHAR(2) NOT NULL,
    iButtonColor NVARCHAR(16) NOT NULL,
    PayrollEnable BIT NOT NULL,
    IDEnable BIT NOT NULL,
    PIN INT NOT NULL,
    PINEnable BIT NOT NULL,
    AutoLunch BIT NOT NULL,
    AutoLunchTime INT NOT NULL,
    SnapToEnable BIT NOT NULL,
    OnTimeEnable BIT NOT NULL,
    AltID NVARCHAR(50) NULL,
    Payrate MONEY NOT NULL,
    idxCompany INT NOT NULL,
    idxShift INT NOT NULL,
    idxDepartment INT NOT NULL,
    idxLocation INT NOT NULL,
    Active BIT NOT NULL
);

CREATE TABLE ppID (
    IdxPPID BIGINT IDENTITY(1,1) PRIMARY KEY,
    idxID INT NOT NULL,
    idxPayPeriod INT NOT NULL,
    Active BIT NOT NULL
);

CREATE TABLE tblPayPeriod (
    idxPayPeriod SMALLINT NOT NULL PRIMARY KEY,
    StartDate SMALLDATETIME NOT NULL,
    EndDate SMALLDATETIME NOT NULL,
    InBuffer SMALLINT NOT NULL,
    OutBuffer SMALLINT NOT NULL,
    AMPM BIT NOT NULL,
    NeedsToBeCalculated BIT NOT NULL,
    SuppressSalaryInsert BIT NOT NULL,
    AllowMultipleAutoLunch BIT NOT NULL,
    TimeBeforeAutoLunch SMALLINT NOT NULL,
    EnableFixedPayRateAmount BIT NOT NULL,
    idxCompany SMALLINT NOT NULL,
    idxCompany2 SMALLINT NOT NULL
);

CREATE TABLE tblTransTypes (
    IdxTransType SMALLINT NOT NULL PRIMARY KEY,
    ShortDescription NVARCHAR(50) NULL,
    Color NVARCHAR(25) NULL
);

CREATE TABLE tblTransactions (
    idxTransaction BIGINT IDENTITY(1,1) PRIMARY KEY,
    idxPayPeriod SMALLINT NOT NULL,
    idxID INT NULL,
    idxID2 INT NULL,
    Status TINYINT NULL,
    TransDate DATETIME NULL,
    CalcAsTransDate SMALLDATETIME NULL,
    OnTimeStatus TINYINT NULL,
    OnTimeAmount SMALLINT NULL,
    Snapped BIT NULL,
    idxTransType SMALLINT NULL,
    idxGeneratedBy SMALLINT NULL,
    AutoLunchValue SMALLINT NULL,
    idxDept SMALLINT NULL,
    idxShift SMALLINT NULL,
    idxLocation SMALLINT NULL,
    idxCompany SMALLINT NULL,
    idxClock INT NULL,
    idxJobSite INT NULL,
    TransTotal INT NULL,
    OutTransTotal INT NULL,
    DailyTotal INT NULL,
    WeekTotal INT NULL,
    RunningTotal INT NULL,
    Deleted BIT NULL,
    Modified BIT NULL,
    Inserted BIT NULL,
    idxAccessUser SMALLINT NULL,
    idxJob BIGINT NULL,
    idxPrevTrans BIGINT NULL,
    idxModified BIGINT NULL,
    DollarAmount MONEY NULL,
    NotCurrent BIT NULL,
    TimeAmount SMALLINT NULL,
    ModifiedDate SMALLDATETIME NULL,
    LeaveUnSnapped BIT NULL,
    RegularTotal INT NULL,
    OT1Total INT NULL,
    OT2Total INT NULL,
    OT3Total INT NULL,
    RegularTime INT NULL,
    OT1 INT NULL,
    OT2 INT NULL,
    OT3 INT NULL,
    Ignore BIT NULL,
    Approved BIT NULL,
    ApprovedBy SMALLINT NULL,
    SuppressLunch BIT NULL,
    PR4Total INT NULL,
    PR5Total INT NULL,
    PR6Total INT NULL,
    PR4 INT NULL,
    PR5 INT NULL,
    PR6 INT NULL,
    idxPair BIGINT NULL,
    GPSx VARCHAR(MAX) NULL,
    GPSy VARCHAR(MAX) NULL,
    idxNotes INT NULL
);

CREATE TABLE tblTotals (
    idxTotals BIGINT IDENTITY(1,1) PRIMARY KEY,
    idxPayPeriod INT NULL,
    idxID2 INT NULL,
    Exception BIT NULL,
    TransTotal INT NULL,
    OutTransTotal INT NULL,
    DailyTotal INT NULL,
    RegularTotal INT NULL,
    WeekTotal INT NULL,
    RunningTotal INT NULL,
    OT1Total INT NULL,
    OT2Total INT NULL,
    OT3Total INT NULL,
    PR4Total INT NULL,
    PR5Total INT NULL,
    PR6Total INT NULL,
    idxTransaction BIGINT NULL
);

CREATE TABLE tblNotes (
    IdxNotes INT IDENTITY(1,1) PRIMARY KEY,
    NoteDate DATETIME NOT NULL,
    idxID INT NOT NULL,
    Note NVARCHAR(MAX) NOT NULL,
    idxNoteType INT NOT NULL,
    idxIDFrom INT NOT NULL,
    TimeRequest BIT NOT NULL,
    ReqDateFrom DATETIME NOT NULL,
    ReqDateTo DATETIME NOT NULL,
    ReqidxTransType INT NOT NULL
);

CREATE TABLE tblJobSite (
    IdxJobSite INT IDENTITY(1,1) PRIMARY KEY,
    IdxJobSite2 INT NOT NULL,
    NameJobSite NVARCHAR(30) NOT NULL,
    AltID NVARCHAR(50) NULL,
    GeofenceEnable BIT NOT NULL,
    Address NVARCHAR(MAX) NULL,
    Geofence INT NULL,
    GPSx NVARCHAR(MAX) NULL,
    GPSy NVARCHAR(MAX) NULL
);

CREATE TABLE ppJobSite (
    IdxppJobSite INT IDENTITY(1,1) PRIMARY KEY,
    idxJobSite INT NOT NULL,
    idxPayPeriod INT NOT NULL,
    Active BIT NOT NULL
);

CREATE TABLE tblClocks (
    IdxClock INT IDENTITY(1,1) PRIMARY KEY,
    NameClock NVARCHAR(30) NOT NULL,
    ProductNumber NVARCHAR(4) NOT NULL,
    SerialNumber NVARCHAR(6) NOT NULL,
    MfgDate NVARCHAR(30) NOT NULL,
    FirmwareVersion NVARCHAR(6) NOT NULL,
    LastImportDate NVARCHAR(30) NOT NULL,
    CloudEnabled BIT NOT NULL,
    idxJobsite INT NOT NULL,
    Location NVARCHAR(30) NOT NULL,
    LocationEnable BIT NOT NULL
);

CREATE TABLE ppClocks (
    IdxppClocks INT IDENTITY(1,1) PRIMARY KEY,
    idxClock INT NOT NULL,
    idxPayPeriod INT NOT NULL,
    Active BIT NOT NULL
);

CREATE TABLE tblClkTap (
    IdxClkTap INT IDENTITY(1,1) PRIMARY KEY,
    SecureTransactions BIT NOT NULL,
    SyncTime BIT NOT NULL,
    PasswordEnable BIT NOT NULL,
    idxClock INT NOT NULL
);
