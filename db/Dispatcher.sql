-- Dispatcher database (typed DataSet DispatcherDS) for SQLite: the tables the program uses and the
-- plainest seed rows it needs to start. Make the database file with
--     sqlite3 Dispatcher.accdb < db/Dispatcher.sql
-- (the OLE DB stand-in, stubs/OleDb, opens that file for Provider=Microsoft.ACE.OLEDB.12.0). For the
-- SQL Server stand-in run this script and db/ZenveraLib.sql into the one catalog file
--     <root>/<server>/dispatchGate.db   (<root>: environment variable DISPATCHGATE_SQLSERVER_ROOT)
-- Column types give the .NET types of the typed DataSet: INTEGER Integer (INTEGER PRIMARY KEY
-- AUTOINCREMENT for the auto-numbered keys), SMALLINT Short, REAL Single, CURRENCY Decimal,
-- BIT Boolean, DATETIME Date (stored as text 'yyyy-MM-dd HH:mm:ss'), VARCHAR(n)/TEXT String, BLOB
-- Byte(). BIT columns hold 1/0 and, like Access Yes/No fields, are never null (a null becomes 0).
-- Text compares and sorts case-insensitively (COLLATE NOCASE), as in Access and SQL Server.
-- Seeded login: user "admin", password "admin" (administrator access level 3).

-- Readers do not block the writer (the program keeps several connections open).
PRAGMA journal_mode = WAL;

CREATE TABLE Jobs (
    jobJobRID INTEGER PRIMARY KEY AUTOINCREMENT,
    jobJobNumber INTEGER,
    jobClientRef VARCHAR(50) COLLATE NOCASE,
    jobFromClient VARCHAR(50) COLLATE NOCASE,
    jobToClient VARCHAR(50) COLLATE NOCASE,
    jobPaymentBy VARCHAR(50) COLLATE NOCASE,
    jobCost CURRENCY,
    jobVehicle VARCHAR(50) COLLATE NOCASE,
    jobType VARCHAR(50) COLLATE NOCASE,
    jobNotes TEXT COLLATE NOCASE,
    jobRep VARCHAR(50) COLLATE NOCASE,
    jobSusRID INTEGER,
    jobZonRID INTEGER,
    jobDTScheduledTime DATETIME,
    jobDTNewJob DATETIME,
    jobDTPendingDispatch DATETIME,
    jobDTJobReceived DATETIME,
    jobDTJobStarted DATETIME,
    jobDTJobComplete DATETIME,
    jobDTJobClosed DATETIME,
    jobDTLatestStatus DATETIME,
    jobGroup VARCHAR(50) COLLATE NOCASE,
    jobText1 VARCHAR(255) COLLATE NOCASE,
    jobText2 VARCHAR(255) COLLATE NOCASE,
    jobText3 VARCHAR(255) COLLATE NOCASE,
    jobText4 VARCHAR(255) COLLATE NOCASE,
    jobText5 VARCHAR(255) COLLATE NOCASE,
    jobText6 VARCHAR(255) COLLATE NOCASE,
    jobText7 VARCHAR(255) COLLATE NOCASE,
    jobText8 VARCHAR(255) COLLATE NOCASE,
    jobText9 VARCHAR(255) COLLATE NOCASE,
    jobYesNo1 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobYesNo2 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobYesNo3 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobYesNo4 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobYesNo5 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobYesNo6 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobNumericLong1 INTEGER,
    jobNumericLong2 INTEGER,
    jobNumericLong3 INTEGER,
    jobNumericLong4 INTEGER,
    jobNumericLong5 INTEGER,
    jobNumericLong6 INTEGER,
    jobNumericLong7 INTEGER,
    jobNumericLong8 INTEGER,
    jobNumericLong9 INTEGER,
    jobNumericSng1 REAL,
    jobNumericSng2 REAL,
    jobNumericSng3 REAL,
    jobNumericSng4 REAL,
    jobNumericSng5 REAL,
    jobNumericSng6 REAL,
    jobNumericSng7 REAL,
    jobNumericSng8 REAL,
    jobNumericSng9 REAL,
    jobCurrency1 CURRENCY,
    jobCurrency2 CURRENCY,
    jobCurrency3 CURRENCY,
    jobCurrency4 CURRENCY,
    jobCurrency5 CURRENCY,
    jobCurrency6 CURRENCY,
    jobDate1 DATETIME,
    jobDate2 DATETIME,
    jobDate3 DATETIME,
    jobDateTime1 DATETIME,
    jobDateTime2 DATETIME,
    jobDateTime3 DATETIME,
    jobMemo1 TEXT COLLATE NOCASE,
    jobProducts TEXT COLLATE NOCASE,
    jobToContactName VARCHAR(50) COLLATE NOCASE,
    jobToContactTel VARCHAR(50) COLLATE NOCASE,
    jobToContactMob VARCHAR(50) COLLATE NOCASE,
    jobAccountNumber VARCHAR(20) COLLATE NOCASE,
    jobCustomID VARCHAR(20) COLLATE NOCASE,
    jobLog TEXT COLLATE NOCASE,
    jobAccAction SMALLINT,
    jobPS VARCHAR(100) COLLATE NOCASE,
    jobPO VARCHAR(100) COLLATE NOCASE,
    jobTenantName VARCHAR(50) COLLATE NOCASE,
    jobTenantPhone VARCHAR(50) COLLATE NOCASE,
    jobDTDispatch DATETIME,
    jobDTRequired DATETIME,
    jobToAddressLine1 VARCHAR(50) COLLATE NOCASE,
    jobToAddressLine2 VARCHAR(50) COLLATE NOCASE,
    jobToSuburb VARCHAR(50) COLLATE NOCASE,
    jobToCity VARCHAR(50) COLLATE NOCASE,
    jobSiteAddress TEXT COLLATE NOCASE,
    jobInvoiceRef VARCHAR(50) COLLATE NOCASE,
    jobEmailStatus SMALLINT,
    jobResponseTime VARCHAR(20) COLLATE NOCASE,
    jobDTJobAccepted DATETIME,
    jobFromAddressLine1 VARCHAR(50) COLLATE NOCASE,
    jobFromAddressLine2 VARCHAR(50) COLLATE NOCASE,
    jobFromSuburb VARCHAR(50) COLLATE NOCASE,
    jobFromCity VARCHAR(50) COLLATE NOCASE,
    jobFromContactName VARCHAR(50) COLLATE NOCASE,
    jobFromContactTel VARCHAR(50) COLLATE NOCASE,
    jobFromContactMob VARCHAR(50) COLLATE NOCASE,
    jobList1 VARCHAR(50) COLLATE NOCASE,
    jobList2 VARCHAR(50) COLLATE NOCASE,
    jobList3 VARCHAR(50) COLLATE NOCASE,
    jobList4 VARCHAR(50) COLLATE NOCASE,
    jobList5 VARCHAR(50) COLLATE NOCASE,
    jobList6 VARCHAR(50) COLLATE NOCASE,
    jobList7 VARCHAR(50) COLLATE NOCASE,
    jobList8 VARCHAR(50) COLLATE NOCASE,
    jobList9 VARCHAR(50) COLLATE NOCASE,
    jobDTEndTime DATETIME,
    jobClientRID INTEGER,
    jobExportStatus INTEGER,
    jobVehicleOrder INTEGER,
    jobEmailAddress VARCHAR(255) COLLATE NOCASE,
    jobToPostCode VARCHAR(50) COLLATE NOCASE,
    jobToState VARCHAR(50) COLLATE NOCASE,
    jobToCountry VARCHAR(50) COLLATE NOCASE,
    jobFromPostCode VARCHAR(50) COLLATE NOCASE,
    jobFromState VARCHAR(50) COLLATE NOCASE,
    jobFromCountry VARCHAR(50) COLLATE NOCASE,
    jobDispatchCentreRID INTEGER
);

CREATE TABLE Types (
    typTypeRID INTEGER PRIMARY KEY AUTOINCREMENT,
    typTypeName VARCHAR(50) COLLATE NOCASE,
    typTypeAmount CURRENCY,
    typResponseTime INTEGER
);

CREATE TABLE Vehicles (
    vehRID INTEGER PRIMARY KEY AUTOINCREMENT,
    vehDisplayName VARCHAR(50) COLLATE NOCASE,
    vehPassword VARCHAR(20) COLLATE NOCASE,
    vehDriverName VARCHAR(50) COLLATE NOCASE,
    vehArea VARCHAR(50) COLLATE NOCASE,
    vehMobile VARCHAR(50) COLLATE NOCASE,
    vehTerminalID INTEGER,
    vehEmail VARCHAR(255) COLLATE NOCASE,
    vehScannerID VARCHAR(20) COLLATE NOCASE,
    vehZonRID INTEGER,
    vehBcgRID INTEGER,
    vehEngineType INTEGER,
    vehDTLogin DATETIME,
    vehDTLogout DATETIME
);

CREATE TABLE Clients (
    cliClientRID INTEGER PRIMARY KEY AUTOINCREMENT,
    cliContact VARCHAR(50) COLLATE NOCASE,
    cliCompany VARCHAR(50) COLLATE NOCASE,
    cliContactTel VARCHAR(50) COLLATE NOCASE,
    cliContactFax VARCHAR(50) COLLATE NOCASE,
    cliPhysicalAddress1 VARCHAR(50) COLLATE NOCASE,
    cliPhysicalAddress2 VARCHAR(50) COLLATE NOCASE,
    cliPhysicalCity VARCHAR(50) COLLATE NOCASE,
    cliState1 VARCHAR(50) COLLATE NOCASE,
    cliPostCode1 VARCHAR(50) COLLATE NOCASE,
    cliCountry1 VARCHAR(50) COLLATE NOCASE,
    cliInvoiceAddress1 VARCHAR(50) COLLATE NOCASE,
    cliInvoiceAddress2 VARCHAR(50) COLLATE NOCASE,
    cliInvoiceCity VARCHAR(50) COLLATE NOCASE,
    cliState2 VARCHAR(50) COLLATE NOCASE,
    cliPostCode2 VARCHAR(50) COLLATE NOCASE,
    cliCountry2 VARCHAR(50) COLLATE NOCASE,
    cliClientStatus VARCHAR(10) COLLATE NOCASE,
    cliCreditRating VARCHAR(10) COLLATE NOCASE,
    cliClientRating VARCHAR(10) COLLATE NOCASE,
    cliSpecialRate1 CURRENCY,
    cliSpecialRate2 CURRENCY,
    cliSpecialRate3 CURRENCY,
    cliAccountNumber VARCHAR(20) COLLATE NOCASE,
    cliLastInvoiceNumber VARCHAR(20) COLLATE NOCASE,
    cliZonRID INTEGER,
    cliContactMobile VARCHAR(50) COLLATE NOCASE,
    cliMemo TEXT COLLATE NOCASE,
    cliYesNo1 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    cliYesNo2 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    cliYesNo3 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    cliText1 VARCHAR(50) COLLATE NOCASE,
    cliText2 VARCHAR(50) COLLATE NOCASE,
    cliText3 VARCHAR(50) COLLATE NOCASE,
    cliCurrency1 CURRENCY,
    cliCurrency2 CURRENCY,
    cliCurrency3 CURRENCY,
    cliDate1 DATETIME,
    cliDate2 DATETIME,
    cliDate3 DATETIME,
    cliCustomID VARCHAR(20) COLLATE NOCASE,
    cliDefaultVehicle VARCHAR(50) COLLATE NOCASE,
    cliSuburb1 VARCHAR(50) COLLATE NOCASE,
    cliSuburb2 VARCHAR(50) COLLATE NOCASE,
    cliDefaultVehicle2 VARCHAR(50) COLLATE NOCASE,
    cliSendEmail BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    cliEmail VARCHAR(255) COLLATE NOCASE,
    cliDispatchCentreRID INTEGER
);

CREATE TABLE Zones (
    zonRID INTEGER PRIMARY KEY AUTOINCREMENT,
    zonDisplayName VARCHAR(50) COLLATE NOCASE
);

CREATE TABLE City (
    ctyRID INTEGER PRIMARY KEY AUTOINCREMENT,
    ctyCityName VARCHAR(50) COLLATE NOCASE
);

CREATE TABLE List1 (
    lstRID INTEGER PRIMARY KEY AUTOINCREMENT,
    lstDescription VARCHAR(50) COLLATE NOCASE,
    lstListOrder INTEGER
);

CREATE TABLE List2 (
    lstRID INTEGER PRIMARY KEY AUTOINCREMENT,
    lstDescription VARCHAR(50) COLLATE NOCASE,
    lstListOrder INTEGER
);

CREATE TABLE List3 (
    lstRID INTEGER PRIMARY KEY AUTOINCREMENT,
    lstDescription VARCHAR(50) COLLATE NOCASE,
    lstListOrder INTEGER
);

CREATE TABLE List4 (
    lstRID INTEGER PRIMARY KEY AUTOINCREMENT,
    lstDescription VARCHAR(50) COLLATE NOCASE,
    lstListOrder INTEGER
);

CREATE TABLE List5 (
    lstRID INTEGER PRIMARY KEY AUTOINCREMENT,
    lstDescription VARCHAR(50) COLLATE NOCASE,
    lstListOrder INTEGER
);

CREATE TABLE List6 (
    lstRID INTEGER PRIMARY KEY AUTOINCREMENT,
    lstDescription VARCHAR(50) COLLATE NOCASE,
    lstListOrder INTEGER
);

CREATE TABLE List7 (
    lstRID INTEGER PRIMARY KEY AUTOINCREMENT,
    lstDescription VARCHAR(50) COLLATE NOCASE,
    lstListOrder INTEGER
);

CREATE TABLE List8 (
    lstRID INTEGER PRIMARY KEY AUTOINCREMENT,
    lstDescription VARCHAR(50) COLLATE NOCASE,
    lstListOrder INTEGER
);

CREATE TABLE List9 (
    lstRID INTEGER PRIMARY KEY AUTOINCREMENT,
    lstDescription VARCHAR(50) COLLATE NOCASE,
    lstListOrder INTEGER
);

CREATE TABLE Suburb (
    subRID INTEGER PRIMARY KEY AUTOINCREMENT,
    subSuburbName VARCHAR(50) COLLATE NOCASE,
    subLeadTime INTEGER
);

CREATE TABLE Memos (
    mmoRID INTEGER PRIMARY KEY AUTOINCREMENT,
    mmoStatusID INTEGER,
    mmoDateTime DATETIME,
    mmoNote TEXT COLLATE NOCASE,
    mmoUser VARCHAR(50) COLLATE NOCASE,
    mmoDisplayName VARCHAR(50) COLLATE NOCASE,
    mmoBroadcastGrp BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    mmoBcgRID INTEGER,
    mmoVehicleID INTEGER
);

CREATE TABLE RecurrencePattern (
    repRID INTEGER PRIMARY KEY AUTOINCREMENT,
    repJobRID INTEGER,
    repRequiredTime DATETIME,
    repJobDuration INTEGER,
    repInitiateTime INTEGER,
    repPattern INTEGER,
    repDailyPattern INTEGER,
    repDailyNumOfDays INTEGER,
    repDaysOfWeek INTEGER,
    repWeeklyNumOfWeeks INTEGER,
    repMonthlyPattern INTEGER,
    repMonthlyDate INTEGER,
    repMonthlyNumOfMonths INTEGER,
    repMonthlyDay INTEGER,
    repMonthlyWeekDay INTEGER,
    repYearlyPattern INTEGER,
    repYearlyMonth INTEGER,
    repNextOccurrence DATETIME,
    repLastOccurrence DATETIME,
    repDisabled BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    repRecurrenceRange INTEGER,
    repRecurrenceOccurrence INTEGER,
    repRecurrenceCount INTEGER,
    repRecurrenceEndDate DATETIME
);

CREATE TABLE Users (
    usrRID INTEGER PRIMARY KEY AUTOINCREMENT,
    usrName VARCHAR(50) COLLATE NOCASE,
    usrPassword VARCHAR(50) COLLATE NOCASE,
    usrAccLvUsers SMALLINT,
    usrLoggedIn SMALLINT,
    usrLoginDateTime DATETIME,
    usrLogoutDateTime DATETIME,
    usrDesktopAccLv INTEGER,
    usrWebAccLv INTEGER,
    usrDispatchCentreRID INTEGER,
    usrViewAllDispatchCentres BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE Options (
    optRID INTEGER PRIMARY KEY AUTOINCREMENT,
    optSendJobTimer INTEGER,
    optAutoPurgeComLog BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optSendJobPolling BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optShowJRVehicles BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optShowJRTypes BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optJRAutoCost BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optUseFromDDL BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optUseToDDL BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optUsePaymentByDDL BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optAllowFromFreeText BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optAllowToFreeText BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optAllowPaymentByFreeText BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optHostAddress VARCHAR(50) COLLATE NOCASE,
    optPort VARCHAR(50) COLLATE NOCASE,
    optAutoStart BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optVersionGTE120 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optCustomerName VARCHAR(50) COLLATE NOCASE,
    optLastNonJobTranID INTEGER,
    optProcessJobs BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optProcessMemos BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optProcessTimerInterval INTEGER,
    optClientDetails INTEGER,
    optFullAddress INTEGER,
    optUserName VARCHAR(50) COLLATE NOCASE,
    optPassword VARCHAR(50) COLLATE NOCASE,
    optDispatchTimeEscaln BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optRequiredTimeEscaln BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optShowJobsAlert BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optCalcLeadTime BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optCalcResponseTime BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optCalcJobResponseTime BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optClientsDetailsToNotes BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optResponseStatus SMALLINT,
    optFirstWarning SMALLINT,
    optSecondWarning SMALLINT,
    optThirdWarning SMALLINT,
    optFinalWarning SMALLINT,
    optSuburbLeadtime SMALLINT,
    optZoneDetails SMALLINT,
    optAccNumWarning BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optIntlPrefix VARCHAR(10) COLLATE NOCASE,
    optJobDuration INTEGER,
    optUseWarnings BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optWarningsSearchPrecision INTEGER,
    optWarningsExpiryTime INTEGER,
    optWarningsTargetField INTEGER,
    optWarningsSearchField INTEGER,
    optWarningsFromField INTEGER,
    optProtectClients BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optClientEmailAddress INTEGER,
    optUseDispatchCentre BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    optRequireUserLogin BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE ArchivedJobs (
    jobJobRID INTEGER PRIMARY KEY AUTOINCREMENT,
    jobJobNumber INTEGER,
    jobClientRef VARCHAR(50) COLLATE NOCASE,
    jobFromClient VARCHAR(50) COLLATE NOCASE,
    jobToClient VARCHAR(50) COLLATE NOCASE,
    jobPaymentBy VARCHAR(50) COLLATE NOCASE,
    jobCost CURRENCY,
    jobVehicle VARCHAR(50) COLLATE NOCASE,
    jobType VARCHAR(50) COLLATE NOCASE,
    jobNotes TEXT COLLATE NOCASE,
    jobRep VARCHAR(50) COLLATE NOCASE,
    jobSusRID INTEGER,
    jobZonRID INTEGER,
    jobDTScheduledTime DATETIME,
    jobDTNewJob DATETIME,
    jobDTPendingDispatch DATETIME,
    jobDTJobReceived DATETIME,
    jobDTJobStarted DATETIME,
    jobDTJobComplete DATETIME,
    jobDTJobClosed DATETIME,
    jobDTLatestStatus DATETIME,
    jobGroup VARCHAR(50) COLLATE NOCASE,
    jobText1 VARCHAR(255) COLLATE NOCASE,
    jobText2 VARCHAR(255) COLLATE NOCASE,
    jobText3 VARCHAR(255) COLLATE NOCASE,
    jobText4 VARCHAR(255) COLLATE NOCASE,
    jobText5 VARCHAR(255) COLLATE NOCASE,
    jobText6 VARCHAR(255) COLLATE NOCASE,
    jobText7 VARCHAR(255) COLLATE NOCASE,
    jobText8 VARCHAR(255) COLLATE NOCASE,
    jobText9 VARCHAR(255) COLLATE NOCASE,
    jobYesNo1 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobYesNo2 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobYesNo3 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobYesNo4 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobYesNo5 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobYesNo6 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobNumericLong1 INTEGER,
    jobNumericLong2 INTEGER,
    jobNumericLong3 INTEGER,
    jobNumericLong4 INTEGER,
    jobNumericLong5 INTEGER,
    jobNumericLong6 INTEGER,
    jobNumericLong7 INTEGER,
    jobNumericLong8 INTEGER,
    jobNumericLong9 INTEGER,
    jobNumericSng1 REAL,
    jobNumericSng2 REAL,
    jobNumericSng3 REAL,
    jobNumericSng4 REAL,
    jobNumericSng5 REAL,
    jobNumericSng6 REAL,
    jobNumericSng7 REAL,
    jobNumericSng8 REAL,
    jobNumericSng9 REAL,
    jobCurrency1 CURRENCY,
    jobCurrency2 CURRENCY,
    jobCurrency3 CURRENCY,
    jobCurrency4 CURRENCY,
    jobCurrency5 CURRENCY,
    jobCurrency6 CURRENCY,
    jobDate1 DATETIME,
    jobDate2 DATETIME,
    jobDate3 DATETIME,
    jobDateTime1 DATETIME,
    jobDateTime2 DATETIME,
    jobDateTime3 DATETIME,
    jobMemo1 TEXT COLLATE NOCASE,
    jobProducts TEXT COLLATE NOCASE,
    jobToContactName VARCHAR(50) COLLATE NOCASE,
    jobToContactTel VARCHAR(50) COLLATE NOCASE,
    jobToContactMob VARCHAR(50) COLLATE NOCASE,
    jobAccountNumber VARCHAR(20) COLLATE NOCASE,
    jobCustomID VARCHAR(20) COLLATE NOCASE,
    jobLog TEXT COLLATE NOCASE,
    jobAccAction SMALLINT,
    jobPS VARCHAR(100) COLLATE NOCASE,
    jobPO VARCHAR(100) COLLATE NOCASE,
    jobTenantName VARCHAR(50) COLLATE NOCASE,
    jobTenantPhone VARCHAR(50) COLLATE NOCASE,
    jobDTDispatch DATETIME,
    jobDTRequired DATETIME,
    jobToAddressLine1 VARCHAR(50) COLLATE NOCASE,
    jobToAddressLine2 VARCHAR(50) COLLATE NOCASE,
    jobToSuburb VARCHAR(50) COLLATE NOCASE,
    jobToCity VARCHAR(50) COLLATE NOCASE,
    jobSiteAddress TEXT COLLATE NOCASE,
    jobInvoiceRef VARCHAR(50) COLLATE NOCASE,
    jobEmailStatus SMALLINT,
    jobResponseTime VARCHAR(20) COLLATE NOCASE,
    jobDTJobAccepted DATETIME,
    jobFromAddressLine1 VARCHAR(50) COLLATE NOCASE,
    jobFromAddressLine2 VARCHAR(50) COLLATE NOCASE,
    jobFromSuburb VARCHAR(50) COLLATE NOCASE,
    jobFromCity VARCHAR(50) COLLATE NOCASE,
    jobFromContactName VARCHAR(50) COLLATE NOCASE,
    jobFromContactTel VARCHAR(50) COLLATE NOCASE,
    jobFromContactMob VARCHAR(50) COLLATE NOCASE,
    jobList1 VARCHAR(50) COLLATE NOCASE,
    jobList2 VARCHAR(50) COLLATE NOCASE,
    jobList3 VARCHAR(50) COLLATE NOCASE,
    jobList4 VARCHAR(50) COLLATE NOCASE,
    jobList5 VARCHAR(50) COLLATE NOCASE,
    jobList6 VARCHAR(50) COLLATE NOCASE,
    jobList7 VARCHAR(50) COLLATE NOCASE,
    jobList8 VARCHAR(50) COLLATE NOCASE,
    jobList9 VARCHAR(50) COLLATE NOCASE,
    jobDTEndTime DATETIME,
    jobClientRID INTEGER,
    jobExportStatus INTEGER,
    jobVehicleOrder INTEGER,
    jobEmailAddress VARCHAR(255) COLLATE NOCASE,
    jobToPostCode VARCHAR(50) COLLATE NOCASE,
    jobToState VARCHAR(50) COLLATE NOCASE,
    jobToCountry VARCHAR(50) COLLATE NOCASE,
    jobFromPostCode VARCHAR(50) COLLATE NOCASE,
    jobFromState VARCHAR(50) COLLATE NOCASE,
    jobFromCountry VARCHAR(50) COLLATE NOCASE,
    jobDispatchCentreRID INTEGER
);

CREATE TABLE ArchivedStatusHistory (
    sthRID INTEGER PRIMARY KEY AUTOINCREMENT,
    sthJobRID INTEGER,
    sthSusRID INTEGER,
    sthDTStatus DATETIME,
    sthReason VARCHAR(255) COLLATE NOCASE
);

CREATE TABLE RecurringJobs (
    jobJobRID INTEGER PRIMARY KEY AUTOINCREMENT,
    jobJobNumber INTEGER,
    jobClientRef VARCHAR(50) COLLATE NOCASE,
    jobFromClient VARCHAR(50) COLLATE NOCASE,
    jobToClient VARCHAR(50) COLLATE NOCASE,
    jobPaymentBy VARCHAR(50) COLLATE NOCASE,
    jobCost CURRENCY,
    jobVehicle VARCHAR(50) COLLATE NOCASE,
    jobType VARCHAR(50) COLLATE NOCASE,
    jobNotes TEXT COLLATE NOCASE,
    jobRep VARCHAR(50) COLLATE NOCASE,
    jobSusRID INTEGER,
    jobZonRID INTEGER,
    jobDTScheduledTime DATETIME,
    jobDTNewJob DATETIME,
    jobDTPendingDispatch DATETIME,
    jobDTJobReceived DATETIME,
    jobDTJobStarted DATETIME,
    jobDTJobComplete DATETIME,
    jobDTJobClosed DATETIME,
    jobDTLatestStatus DATETIME,
    jobGroup VARCHAR(50) COLLATE NOCASE,
    jobText1 VARCHAR(255) COLLATE NOCASE,
    jobText2 VARCHAR(255) COLLATE NOCASE,
    jobText3 VARCHAR(255) COLLATE NOCASE,
    jobText4 VARCHAR(255) COLLATE NOCASE,
    jobText5 VARCHAR(255) COLLATE NOCASE,
    jobText6 VARCHAR(255) COLLATE NOCASE,
    jobText7 VARCHAR(255) COLLATE NOCASE,
    jobText8 VARCHAR(255) COLLATE NOCASE,
    jobText9 VARCHAR(255) COLLATE NOCASE,
    jobYesNo1 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobYesNo2 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobYesNo3 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobYesNo4 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobYesNo5 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobYesNo6 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    jobNumericLong1 INTEGER,
    jobNumericLong2 INTEGER,
    jobNumericLong3 INTEGER,
    jobNumericLong4 INTEGER,
    jobNumericLong5 INTEGER,
    jobNumericLong6 INTEGER,
    jobNumericLong7 INTEGER,
    jobNumericLong8 INTEGER,
    jobNumericLong9 INTEGER,
    jobNumericSng1 REAL,
    jobNumericSng2 REAL,
    jobNumericSng3 REAL,
    jobNumericSng4 REAL,
    jobNumericSng5 REAL,
    jobNumericSng6 REAL,
    jobNumericSng7 REAL,
    jobNumericSng8 REAL,
    jobNumericSng9 REAL,
    jobCurrency1 CURRENCY,
    jobCurrency2 CURRENCY,
    jobCurrency3 CURRENCY,
    jobCurrency4 CURRENCY,
    jobCurrency5 CURRENCY,
    jobCurrency6 CURRENCY,
    jobDate1 DATETIME,
    jobDate2 DATETIME,
    jobDate3 DATETIME,
    jobDateTime1 DATETIME,
    jobDateTime2 DATETIME,
    jobDateTime3 DATETIME,
    jobMemo1 TEXT COLLATE NOCASE,
    jobProducts TEXT COLLATE NOCASE,
    jobToContactName VARCHAR(50) COLLATE NOCASE,
    jobToContactTel VARCHAR(50) COLLATE NOCASE,
    jobToContactMob VARCHAR(50) COLLATE NOCASE,
    jobAccountNumber VARCHAR(20) COLLATE NOCASE,
    jobCustomID VARCHAR(20) COLLATE NOCASE,
    jobLog TEXT COLLATE NOCASE,
    jobAccAction SMALLINT,
    jobPS VARCHAR(100) COLLATE NOCASE,
    jobPO VARCHAR(100) COLLATE NOCASE,
    jobTenantName VARCHAR(50) COLLATE NOCASE,
    jobTenantPhone VARCHAR(50) COLLATE NOCASE,
    jobDTDispatch DATETIME,
    jobDTRequired DATETIME,
    jobToAddressLine1 VARCHAR(50) COLLATE NOCASE,
    jobToAddressLine2 VARCHAR(50) COLLATE NOCASE,
    jobToSuburb VARCHAR(50) COLLATE NOCASE,
    jobToCity VARCHAR(50) COLLATE NOCASE,
    jobSiteAddress TEXT COLLATE NOCASE,
    jobInvoiceRef VARCHAR(50) COLLATE NOCASE,
    jobEmailStatus SMALLINT,
    jobResponseTime VARCHAR(20) COLLATE NOCASE,
    jobDTJobAccepted DATETIME,
    jobFromAddressLine1 VARCHAR(50) COLLATE NOCASE,
    jobFromAddressLine2 VARCHAR(50) COLLATE NOCASE,
    jobFromSuburb VARCHAR(50) COLLATE NOCASE,
    jobFromCity VARCHAR(50) COLLATE NOCASE,
    jobFromContactName VARCHAR(50) COLLATE NOCASE,
    jobFromContactTel VARCHAR(50) COLLATE NOCASE,
    jobFromContactMob VARCHAR(50) COLLATE NOCASE,
    jobList1 VARCHAR(50) COLLATE NOCASE,
    jobList2 VARCHAR(50) COLLATE NOCASE,
    jobList3 VARCHAR(50) COLLATE NOCASE,
    jobList4 VARCHAR(50) COLLATE NOCASE,
    jobList5 VARCHAR(50) COLLATE NOCASE,
    jobList6 VARCHAR(50) COLLATE NOCASE,
    jobList7 VARCHAR(50) COLLATE NOCASE,
    jobList8 VARCHAR(50) COLLATE NOCASE,
    jobList9 VARCHAR(50) COLLATE NOCASE,
    jobDTEndTime DATETIME,
    jobClientRID INTEGER,
    jobExportStatus INTEGER,
    jobVehicleOrder INTEGER,
    jobEmailAddress VARCHAR(255) COLLATE NOCASE,
    jobToPostCode VARCHAR(50) COLLATE NOCASE,
    jobToState VARCHAR(50) COLLATE NOCASE,
    jobToCountry VARCHAR(50) COLLATE NOCASE,
    jobFromPostCode VARCHAR(50) COLLATE NOCASE,
    jobFromState VARCHAR(50) COLLATE NOCASE,
    jobFromCountry VARCHAR(50) COLLATE NOCASE,
    jobDispatchCentreRID INTEGER
);

CREATE TABLE FormatStyles (
    fmsRID INTEGER PRIMARY KEY AUTOINCREMENT,
    fmsStyleName VARCHAR(50) COLLATE NOCASE,
    fmsBackColorA INTEGER,
    fmsBackColorR INTEGER,
    fmsBackColorG INTEGER,
    fmsBackColorB INTEGER,
    fmsForeColorA INTEGER,
    fmsForeColorR INTEGER,
    fmsForeColorG INTEGER,
    fmsForeColorB INTEGER,
    fmsFontBold BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE StatusHistory (
    sthRID INTEGER PRIMARY KEY AUTOINCREMENT,
    sthJobRID INTEGER,
    sthSusRID INTEGER,
    sthDTStatus DATETIME,
    sthReason VARCHAR(255) COLLATE NOCASE
);

CREATE TABLE BroadcastGroups (
    bcgRID INTEGER PRIMARY KEY AUTOINCREMENT,
    bcgGroupName VARCHAR(50) COLLATE NOCASE
);

CREATE TABLE Price (
    prcRID INTEGER PRIMARY KEY AUTOINCREMENT,
    prcTypeRID INTEGER,
    prcClientRID INTEGER,
    prcAmount CURRENCY
);

CREATE TABLE Warnings (
    wrnRID INTEGER PRIMARY KEY AUTOINCREMENT,
    wrnSearchText VARCHAR(255) COLLATE NOCASE,
    wrnMessage VARCHAR(255) COLLATE NOCASE,
    wrnExpiryTime INTEGER,
    wrnAddedBy VARCHAR(20) COLLATE NOCASE,
    wrnDateAdded DATETIME
);

CREATE TABLE ClientRating (
    craRID INTEGER PRIMARY KEY AUTOINCREMENT,
    craDisplayName VARCHAR(50) COLLATE NOCASE
);

CREATE TABLE ClientStatus (
    cstRID INTEGER PRIMARY KEY AUTOINCREMENT,
    cstDisplayName VARCHAR(50) COLLATE NOCASE
);

CREATE TABLE CreditRating (
    creRID INTEGER PRIMARY KEY AUTOINCREMENT,
    creDisplayName VARCHAR(50) COLLATE NOCASE
);

CREATE TABLE JobStatus (
    susRID INTEGER PRIMARY KEY,
    susDisplayName VARCHAR(50) COLLATE NOCASE,
    susOfficialName VARCHAR(20) COLLATE NOCASE,
    susGP1 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    susGP2 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    susShowInList BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    susStatusOrder INTEGER,
    susGP3 BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE IF NOT EXISTS LorrinixProperties (
    ipsRID INTEGER PRIMARY KEY AUTOINCREMENT,
    ipsProperty VARCHAR(50) COLLATE NOCASE,
    ipsValue VARCHAR(255) COLLATE NOCASE
);

CREATE TABLE LorrinixObjects (
    objRID INTEGER PRIMARY KEY AUTOINCREMENT,
    objTypeID INTEGER,
    objName VARCHAR(50) COLLATE NOCASE,
    objData BLOB
);

CREATE TABLE DispatchCentre (
    dcrRID INTEGER PRIMARY KEY AUTOINCREMENT,
    dcrName VARCHAR(50) COLLATE NOCASE
);

CREATE TABLE Lock (
    locClientsRID INTEGER,
    locLastJobNumber INTEGER,
    locNoneBcgRID INTEGER,
    locRID INTEGER PRIMARY KEY AUTOINCREMENT,
    locDispatchCentreRID INTEGER
);

CREATE TABLE EngineType (
    engRID INTEGER PRIMARY KEY AUTOINCREMENT,
    engEngineID INTEGER,
    engEngineName VARCHAR(50) COLLATE NOCASE,
    engAllowEngine BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

-- ===== Seed rows =====

-- The one Options row (GetOptionsDatabaseSettings / IsUserLoginRequired read Rows(0)); user login on.
INSERT INTO Options (optRID, optSendJobTimer, optAutoPurgeComLog, optSendJobPolling, optShowJRVehicles, optShowJRTypes,
    optJRAutoCost, optUseFromDDL, optUseToDDL, optUsePaymentByDDL, optAllowFromFreeText, optAllowToFreeText,
    optAllowPaymentByFreeText, optHostAddress, optPort, optAutoStart, optVersionGTE120, optCustomerName,
    optLastNonJobTranID, optProcessJobs, optProcessMemos, optProcessTimerInterval, optClientDetails, optFullAddress,
    optUserName, optPassword, optDispatchTimeEscaln, optRequiredTimeEscaln, optShowJobsAlert, optCalcLeadTime,
    optCalcResponseTime, optCalcJobResponseTime, optClientsDetailsToNotes, optResponseStatus, optFirstWarning,
    optSecondWarning, optThirdWarning, optFinalWarning, optSuburbLeadtime, optZoneDetails, optAccNumWarning,
    optIntlPrefix, optJobDuration, optUseWarnings, optWarningsSearchPrecision, optWarningsExpiryTime,
    optWarningsTargetField, optWarningsSearchField, optWarningsFromField, optProtectClients, optClientEmailAddress,
    optUseDispatchCentre, optRequireUserLogin)
VALUES (1, 0, 0, 0, 0, 0,
    0, 0, 0, 0, 1, 1,
    1, '', '', 0, 1, '',
    0, 0, 0, 0, 0, 0,
    '', '', 0, 0, 0, 1,
    0, 0, 0, 5, 0,
    0, 0, 0, 0, 0, 0,
    '', 60, 0, 0, 0,
    0, 0, 0, 0, 0,
    0, 1);

-- Job statuses: susRID = DispatchGateEnums.JobStatus. susGP1 = To Dispatch board, susGP2 = Dispatched
-- board, susGP3 = Closed board; susShowInList = offered in the status pick lists.
INSERT INTO JobStatus (susRID, susDisplayName, susOfficialName, susGP1, susGP2, susShowInList, susStatusOrder, susGP3) VALUES
    (0, 'None', 'None', 0, 0, 0, 0, 0),
    (1, 'New Job', 'NewJob', 1, 0, 1, 1, 0),
    (2, 'Dispatch', 'Dispatch', 0, 1, 1, 2, 0),
    (3, 'Received', 'Received', 0, 1, 1, 3, 0),
    (4, 'Declined', 'Declined', 1, 0, 1, 4, 0),
    (5, 'Accepted', 'Accepted', 0, 1, 1, 5, 0),
    (6, 'Started', 'Started', 0, 1, 1, 6, 0),
    (7, 'Complete', 'Complete', 0, 0, 1, 7, 1),
    (8, 'Closed', 'Closed', 0, 0, 1, 8, 1),
    (9, 'Recall', 'Recall', 0, 1, 1, 9, 0),
    (10, 'Recalled', 'Recalled', 1, 0, 1, 10, 0),
    (11, 'Cancelled', 'Cancelled', 0, 0, 1, 11, 1),
    (12, 'Stalled', 'Stalled', 1, 0, 1, 12, 0),
    (13, 'Immediate', 'Immediate', 1, 0, 1, 13, 0),
    (14, 'User Defined 1', 'UserDefined1', 0, 0, 0, 14, 0),
    (15, 'User Defined 2', 'UserDefined2', 0, 0, 0, 15, 0),
    (16, 'User Defined 3', 'UserDefined3', 0, 0, 0, 16, 0),
    (17, 'User Defined 4', 'UserDefined4', 0, 0, 0, 17, 0),
    (18, 'User Defined 5', 'UserDefined5', 0, 0, 0, 18, 0),
    (20, 'Failed', 'Failed', 1, 0, 0, 20, 0),
    (21, 'No Show', 'NoShow', 0, 0, 0, 21, 0),
    (22, 'No Debtor', 'NoDebtor', 0, 0, 0, 22, 0),
    (23, 'Dispatching', 'Dispatching', 0, 1, 0, 23, 0),
    (24, 'Recalling', 'Recalling', 0, 1, 0, 24, 0),
    (25, 'Deleted', 'Deleted', 0, 0, 0, 25, 0),
    (26, 'Waiting On Device', 'WaitingOnDevice', 0, 1, 0, 26, 0);

-- Dispatch centre 1 (Options and users refer to it).
INSERT INTO DispatchCentre (dcrRID, dcrName) VALUES (1, 'Main');

-- The login: user admin, password admin, desktop access level 3 (DispatchGateEnums.AccessLevel.Administrator).
INSERT INTO Users (usrName, usrPassword, usrAccLvUsers, usrLoggedIn, usrDesktopAccLv, usrWebAccLv, usrDispatchCentreRID, usrViewAllDispatchCentres)
VALUES ('admin', 'admin', 3, 0, 3, 0, 1, 1);

-- Message engines: engEngineID = DispatchGateEnums.EngineType; none is enabled.
INSERT INTO EngineType (engEngineID, engEngineName, engAllowEngine) VALUES
    (1, 'MessageMedia', 0),
    (2, 'Email', 0),
    (3, 'Navman', 0),
    (4, 'Wipath', 0),
    (5, 'SmarTrak', 0),
    (6, 'Scanner', 0),
    (7, 'ScannerII', 0),
    (8, 'EmailAlerts', 0),
    (9, 'FieldAgent', 0),
    (62, 'ScannerAndEmail', 0);
