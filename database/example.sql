-- A small example for ./start.sh, loaded after tpData.sql: a company, a shift, two locations, two
-- jobsites, pay period 0 and two employees with iButtons. No clock: the example clock registers
-- itself when it is first attached.
INSERT INTO tblCompany (NameCompany, WeekDefinition, PayCycle, DayFirst, DayLast, TimePeriod, InBuffer, OutBuffer,
    RoundingType, RoundingMinutes, AutoLunchMinTime, AutoLunchMultiple)
    VALUES (N'Example Company', 1, N'Weekly', 1, 7, '2026-12-06 00:00:00.000', 0, 0, 0, 15, 300, 0);
INSERT INTO tblDepartment (NameDepartment) VALUES (N'Production');
INSERT INTO tblLocation (idxLocation2, NameLocation) VALUES (1, N'Main Office'), (2, N'Warehouse');
INSERT INTO ppLocation (idxLocation, idxPayPeriod, Active) VALUES (1, 0, 1), (2, 0, 1);
INSERT INTO tblHolidaySchedule (NameHoliday) VALUES (N'Standard');
INSERT INTO tblShiftDef (NameShift, DayBoundary, EnablePenalty, BreakTime, ExcessPenaltyTime)
    VALUES (N'Day Shift', '1900-01-01 00:00:00.000', 0, 0, 0);
INSERT INTO tblShiftPart (InTime, OutTime, InSnapToBeforeTime, InSnapToAfterTime, OutSnapToBeforeTime, OutSnapToAfterTime,
    InEarlyTime, InLateTime, OutEarlyTime, OutLateTime, idxShiftPart2, idxShiftDef) VALUES
    ('2012-01-02 08:00:00.000', '2012-01-02 17:00:00.000', 10, 5, 5, 10, 5, 5, 5, 5, 1, 1),
    ('2012-01-03 08:00:00.000', '2012-01-03 17:00:00.000', 10, 5, 5, 10, 5, 5, 5, 5, 2, 1),
    ('2012-01-04 08:00:00.000', '2012-01-04 17:00:00.000', 10, 5, 5, 10, 5, 5, 5, 5, 3, 1),
    ('2012-01-05 08:00:00.000', '2012-01-05 17:00:00.000', 10, 5, 5, 10, 5, 5, 5, 5, 4, 1),
    ('2012-01-06 08:00:00.000', '2012-01-06 17:00:00.000', 10, 5, 5, 10, 5, 5, 5, 5, 5, 1);
INSERT INTO tblOvertime (
    Rate1Multiplier, Rate1DayEnable, Rate1DayHours, Rate1WeekEnable, Rate1WeekHours, Rate1HolidayEnable, Rate1HolidayHours,
    Rate17thDayEnable, Rate17thDayHours, Rate16thDayEnable, Rate16thDayHours, Rate1SatEnable, Rate1SatHours, Rate1SunEnable, Rate1SunHours,
    Rate2Multiplier, Rate2DayEnable, Rate2DayHours, Rate2WeekEnable, Rate2WeekHours, Rate2HolidayEnable, Rate2HolidayHours,
    Rate27thDayEnable, Rate27thDayHours, Rate26thDayEnable, Rate26thDayHours, Rate2SatEnable, Rate2SatHours, Rate2SunEnable, Rate2SunHours,
    Rate3Multiplier, Rate3DayEnable, Rate3DayHours, Rate3WeekEnable, Rate3WeekHours, Rate3HolidayEnable, Rate3HolidayHours,
    Rate37thDayEnable, Rate37thDayHours, Rate36thDayEnable, Rate36thDayHours, Rate3SatEnable, Rate3SatHours, Rate3SunEnable, Rate3SunHours)
    VALUES (1.5, 1, 8, 1, 40, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0,
            2.0, 1, 12, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0,
            3.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);
INSERT INTO ppOvertime (idxOvertime, idxPayPeriod, Active) VALUES (1, 0, 1);
INSERT INTO tblOTPayTypeIncludeList (idxTransType, idxOvertime) VALUES (1, 1);
INSERT INTO tblPayClass (NamePayClass, Hourly, SalaryFixed, SalaryHours, OTQualify, idxOvertime) VALUES (N'Hourly', 1, 0, 0, 1, 1);
INSERT INTO tblPayTypeQualifyList (idxTransType, idxPayClass) VALUES (1, 1);
INSERT INTO tblProfile (idxProfile2, UserID, ProfileName, idxPayClass, idxHoliday, Exception, Active) VALUES (1, 0, N'Hourly Staff', 1, 1, 0, 1);
INSERT INTO tblPayPeriod (idxPayPeriod, StartDate, EndDate, InBuffer, OutBuffer, AMPM, NeedsToBeCalculated, SuppressSalaryInsert,
    AllowMultipleAutoLunch, TimeBeforeAutoLunch, EnableFixedPayRateAmount, idxCompany, idxCompany2)
    VALUES (0, '2026-12-06 00:00:00.000', '2026-12-19 00:00:00.000', 0, 0, 0, 0, 0, 0, 0, 0, 1, 1);
INSERT INTO tblTransTypes (IdxTransType, ShortDescription, Color) VALUES (0, N'Out', N'Red'), (1, N'In', N'Green');
INSERT INTO tblID (IdxID2, PrimaryProID, PrimaryJobID, idxProfile, idxJob, UserID, IDName, iButton, iButtonFamily, iButtonCS, iButtonColor,
    PayrollEnable, IDEnable, PIN, PINEnable, AutoLunch, AutoLunchTime, SnapToEnable, OnTimeEnable, AltID, Payrate,
    idxCompany, idxShift, idxDepartment, idxLocation, Active) VALUES
    (1, 1, 0, 1, NULL, 1001, N'Ann Able', N'00000ABC1234', N'01', N'7F', N'Blue', 1, 1, 1111, 0, 0, 30, 1, 1, NULL, 15.00, 1, 1, 1, 1, 1),
    (2, 1, 0, 1, NULL, 1002, N'Ben Baker', N'00000DEF5678', N'01', N'3A', N'Red', 1, 1, 2222, 0, 1, 30, 0, 0, NULL, 20.00, 1, 1, 1, 1, 1);
INSERT INTO ppID (idxID, idxPayPeriod, Active) VALUES (1, 0, 1), (2, 0, 1);
INSERT INTO tblJobSite (IdxJobSite2, NameJobSite, AltID, GeofenceEnable, Address, Geofence, GPSx, GPSy)
    VALUES (1, N'Main Site', NULL, 0, N'', 0, N'', N''), (2, N'North Site', NULL, 0, N'', 0, N'', N'');
INSERT INTO ppJobSite (idxJobSite, idxPayPeriod, Active) VALUES (1, 0, 1), (2, 0, 1);
