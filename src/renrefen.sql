-- renrefen.mdb, the program's data file, as the build makes it (sqlite3 renrefen.mdb < renrefen.sql).
-- Yes/No fields are BIT, Date/Time fields DATETIME; EmpID and PlaceHolder are AutoNumber keys.
BEGIN;

CREATE TABLE tblEmpCompanies (
    CompanyID INTEGER PRIMARY KEY, PrimaryEmpID INTEGER, CompanyName TEXT,
    ContactFirst TEXT, ContactLast TEXT, ContactTitle TEXT, Slogan TEXT,
    Street TEXT, Street2 TEXT, Suite TEXT, City TEXT, State TEXT, PostalCode TEXT, Country TEXT,
    TimeZone TEXT, OfficePhone TEXT, FaxPhone TEXT, FedTaxID TEXT,
    OTOption INTEGER, AutoLunch INTEGER, PRounding INTEGER, DisFormat INTEGER,
    MatchIP BIT NOT NULL DEFAULT 0, IsCust BIT NOT NULL DEFAULT 0,
    UserManual INTEGER, UserModify INTEGER, SupAccountCodes INTEGER,
    WkBeginDay TEXT, WkBeginTime DATETIME, ClockOutEmail TEXT, DemStart DATETIME, DemEnd DATETIME,
    ScreenOpt INTEGER, PinCode INTEGER);

CREATE TABLE tblEmpEmployees (
    EmpID INTEGER PRIMARY KEY AUTOINCREMENT, CompanyID INTEGER, EmployeeNumber TEXT,
    SupervisorID INTEGER, IsSup BIT NOT NULL DEFAULT 0, IsPrimaryContact BIT NOT NULL DEFAULT 0,
    Firstname TEXT, Middlename TEXT, Lastname TEXT, Addr1 TEXT, Addr2 TEXT, City TEXT, State TEXT,
    PostalCode TEXT, PhoneNumber TEXT, SSN TEXT, EmailAddr TEXT, JobTitle TEXT,
    BirthDate DATETIME, HireDate DATETIME, RegRate CURRENCY, Active BIT NOT NULL DEFAULT 0,
    EmpPassword TEXT, ZoneID INTEGER);

CREATE TABLE tblRenreFen (
    PlaceHolder INTEGER PRIMARY KEY AUTOINCREMENT, EmpID INTEGER,
    ClockIn DATETIME, ClockOut DATETIME, TransTypeID INTEGER, AcctCodeID INTEGER);

-- For each rounding choice of csCompany.LoadRounding, the minutes to add to a recorded minute to
-- reach the nearest mark (a half way rounds up).
CREATE TABLE tblEmpMinuteRounding (RoundingID INTEGER, RecordedMinute INTEGER, VarienceMinute INTEGER);

-- The company and its account holder, both filled in by account set-up (frmCreateAccount).
INSERT INTO tblEmpCompanies (CompanyID, PrimaryEmpID, OTOption, PRounding, UserManual, UserModify,
    SupAccountCodes, WkBeginDay, WkBeginTime, ScreenOpt, PinCode)
VALUES (1, 971, 0, 0, 0, 0, 0, 'Sunday', '1899-12-30 00:00:00', 1, 0);
INSERT INTO tblEmpEmployees (EmpID, CompanyID, IsSup, IsPrimaryContact, Active) VALUES (971, 1, 1, 1, 1);

WITH RECURSIVE Minutes(m) AS (SELECT 0 UNION ALL SELECT m + 1 FROM Minutes WHERE m < 59),
    Marks(id, step) AS (VALUES (1, 3), (2, 5), (3, 6), (4, 10), (5, 12), (6, 15))
INSERT INTO tblEmpMinuteRounding (RoundingID, RecordedMinute, VarienceMinute)
SELECT id, m, CASE WHEN 2 * (m % step) < step THEN -(m % step) ELSE step - m % step END
FROM Marks, Minutes ORDER BY id, m;

COMMIT;
