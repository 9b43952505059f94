-- ZenveraLib database (typed DataSet ZenveraLibDS) for SQLite: the grid, label, import/export and
-- report definition tables the program uses, with the plainest seed rows it needs. Make the file with
--     sqlite3 ZenveraLib.accdb < db/ZenveraLib.sql
-- On the SQL Server stand-in this script runs into the same catalog as db/Dispatcher.sql
-- (<root>/<server>/dispatchGate.db); the only table both scripts make, LorrinixProperties, is made
-- with IF NOT EXISTS and identically. Types as in db/Dispatcher.sql.

-- Readers do not block the writer (the program keeps several connections open).
PRAGMA journal_mode = WAL;

CREATE TABLE zenveraGridOptions (
    grdRID INTEGER PRIMARY KEY AUTOINCREMENT,
    grdDisplayName VARCHAR(50) COLLATE NOCASE,
    grdListOrder INTEGER,
    grdColIndex INTEGER,
    grdGridName VARCHAR(20) COLLATE NOCASE,
    grdFormName VARCHAR(50) COLLATE NOCASE,
    grdColVisible BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    grdColWidth INTEGER,
    grdVisibleList BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    grdCustomLabel VARCHAR(20) COLLATE NOCASE,
    grdColPosition INTEGER,
    grdAggFunction INTEGER,
    grdReadOnly BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    grdControlName VARCHAR(20) COLLATE NOCASE,
    grdFieldTip VARCHAR(255) COLLATE NOCASE,
    grdLayRID INTEGER,
    grdCalcList BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    grdCalcFormula VARCHAR(255) COLLATE NOCASE,
    grdCalcDisplay TEXT COLLATE NOCASE,
    grdCalcErrorMsg VARCHAR(255) COLLATE NOCASE,
    grdFieldID INTEGER
);

CREATE TABLE zenveraImportExportDef (
    iedRID INTEGER PRIMARY KEY AUTOINCREMENT,
    iedIetRID INTEGER,
    iedDBFldName VARCHAR(50) COLLATE NOCASE,
    iedDBDisplayName VARCHAR(50) COLLATE NOCASE,
    iedFileIndex INTEGER,
    iedListOrder INTEGER,
    iedInclude BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    iedCampaignNumber INTEGER,
    iedFileHeaderName VARCHAR(50) COLLATE NOCASE,
    iedFieldLabel VARCHAR(50) COLLATE NOCASE,
    iedColIdx INTEGER,
    iedVisibleList BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE zenveraFieldLabels (
    flbRID INTEGER PRIMARY KEY AUTOINCREMENT,
    flbFieldID INTEGER,
    flbFieldLabel VARCHAR(50) COLLATE NOCASE,
    flbFieldTip VARCHAR(255) COLLATE NOCASE,
    flbFieldReadOnly BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    flbLayRID INTEGER
);

CREATE TABLE zenveraFieldSource (
    fsrRID INTEGER PRIMARY KEY AUTOINCREMENT,
    fsrDisplayName VARCHAR(50) COLLATE NOCASE,
    fsrTableName VARCHAR(50) COLLATE NOCASE,
    fsrFieldName VARCHAR(255) COLLATE NOCASE,
    fsrFieldType VARCHAR(50) COLLATE NOCASE,
    fsrListOrder SMALLINT,
    fsrMMExclude BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    fsrMainExclude BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    fsrValueList TEXT COLLATE NOCASE,
    fsrFieldID INTEGER,
    fsrNonDbField BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE zenveraSupportTables (
    supSupportRID INTEGER PRIMARY KEY AUTOINCREMENT,
    supSupportDisplayName VARCHAR(50) COLLATE NOCASE,
    supListOrder INTEGER,
    supTableName VARCHAR(50) COLLATE NOCASE,
    supOrderByName VARCHAR(50) COLLATE NOCASE,
    supShow BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    supHideFirstCol BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    supRowHeight INTEGER,
    supAllowAddNew BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    supColWidths VARCHAR(255) COLLATE NOCASE,
    supColTitles VARCHAR(255) COLLATE NOCASE,
    supColValueLists TEXT COLLATE NOCASE,
    supAllowDelete BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    supColEditType VARCHAR(255) COLLATE NOCASE
);

CREATE TABLE zenveraGridReports (
    grpUseReport BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    grpReportID SMALLINT,
    grpGridKeyName VARCHAR(50) COLLATE NOCASE,
    grpDisplayName VARCHAR(50) COLLATE NOCASE,
    grpAllowGrouping BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    grpAllowSorting BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    grpShowFilter BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    grpGroup1Col SMALLINT,
    grpGroup2Col SMALLINT,
    grpGroup3Col SMALLINT,
    grpGroup4Col SMALLINT,
    grpSort1Col SMALLINT,
    grpSort2Col SMALLINT,
    grpSort3Col SMALLINT,
    grpSort4Col SMALLINT,
    grpRID INTEGER PRIMARY KEY AUTOINCREMENT
);

CREATE TABLE IF NOT EXISTS LorrinixProperties (
    ipsRID INTEGER PRIMARY KEY AUTOINCREMENT,
    ipsProperty VARCHAR(50) COLLATE NOCASE,
    ipsValue VARCHAR(255) COLLATE NOCASE
);

CREATE TABLE zenveraReports (
    rptReportRID INTEGER PRIMARY KEY AUTOINCREMENT,
    rptReportDisplayName VARCHAR(50) COLLATE NOCASE,
    rptCategoryName VARCHAR(50) COLLATE NOCASE,
    rptTooltip VARCHAR(255) COLLATE NOCASE,
    rptListOrder INTEGER,
    rptReportNumber INTEGER,
    rptReport BLOB,
    rptDisplayIcon BLOB,
    UNIQUE (rptReportNumber)
);

CREATE TABLE zenveraReportSelection (
    rpsSelectionRID INTEGER PRIMARY KEY AUTOINCREMENT,
    rpsReportNumber INTEGER,
    rpsSelectionDisplayName VARCHAR(50) COLLATE NOCASE,
    rpsListOrder INTEGER,
    rpsFieldName VARCHAR(50) COLLATE NOCASE,
    rpsDataType VARCHAR(5) COLLATE NOCASE,
    rpsControlSQL VARCHAR(255) COLLATE NOCASE,
    rpsControlSQLDatabase VARCHAR(50) COLLATE NOCASE,
    rpsControlSQLOptions VARCHAR(255) COLLATE NOCASE
);

CREATE TABLE zenveraReportSortOrder (
    rpoSortRID INTEGER PRIMARY KEY AUTOINCREMENT,
    rpoReportNumber INTEGER,
    rpoFieldIndex INTEGER,
    rpoFieldName VARCHAR(50) COLLATE NOCASE,
    rpoSortOrder INTEGER,
    rpoListOrder INTEGER
);

-- ===== Seed rows =====

-- Every field of Jobs (fsrFieldID 1-119) and Clients (201-248): the fields the grids, custom labels
-- and import/export definitions refer to.
INSERT INTO zenveraFieldSource (fsrDisplayName, fsrTableName, fsrFieldName, fsrFieldType, fsrListOrder, fsrMMExclude, fsrMainExclude, fsrFieldID, fsrNonDbField) VALUES
    ('Job RID', 'Jobs', 'jobJobRID', 'Int32', 1, 0, 0, 1, 0),
    ('Job Number', 'Jobs', 'jobJobNumber', 'Int32', 2, 0, 0, 2, 0),
    ('Client Ref', 'Jobs', 'jobClientRef', 'String', 3, 0, 0, 3, 0),
    ('From Client', 'Jobs', 'jobFromClient', 'String', 4, 0, 0, 4, 0),
    ('To Client', 'Jobs', 'jobToClient', 'String', 5, 0, 0, 5, 0),
    ('Payment By', 'Jobs', 'jobPaymentBy', 'String', 6, 0, 0, 6, 0),
    ('Cost', 'Jobs', 'jobCost', 'Decimal', 7, 0, 0, 7, 0),
    ('Vehicle', 'Jobs', 'jobVehicle', 'String', 8, 0, 0, 8, 0),
    ('Type', 'Jobs', 'jobType', 'String', 9, 0, 0, 9, 0),
    ('Notes', 'Jobs', 'jobNotes', 'String', 10, 0, 0, 10, 0),
    ('Rep', 'Jobs', 'jobRep', 'String', 11, 0, 0, 11, 0),
    ('Status', 'Jobs', 'jobSusRID', 'Int32', 12, 0, 0, 12, 0),
    ('Zone', 'Jobs', 'jobZonRID', 'Int32', 13, 0, 0, 13, 0),
    ('Scheduled Time', 'Jobs', 'jobDTScheduledTime', 'DateTime', 14, 0, 0, 14, 0),
    ('New Job Time', 'Jobs', 'jobDTNewJob', 'DateTime', 15, 0, 0, 15, 0),
    ('Pending Dispatch Time', 'Jobs', 'jobDTPendingDispatch', 'DateTime', 16, 0, 0, 16, 0),
    ('Job Received Time', 'Jobs', 'jobDTJobReceived', 'DateTime', 17, 0, 0, 17, 0),
    ('Job Started Time', 'Jobs', 'jobDTJobStarted', 'DateTime', 18, 0, 0, 18, 0),
    ('Job Complete Time', 'Jobs', 'jobDTJobComplete', 'DateTime', 19, 0, 0, 19, 0),
    ('Job Closed Time', 'Jobs', 'jobDTJobClosed', 'DateTime', 20, 0, 0, 20, 0),
    ('Latest Status Time', 'Jobs', 'jobDTLatestStatus', 'DateTime', 21, 0, 0, 21, 0),
    ('Group', 'Jobs', 'jobGroup', 'String', 22, 0, 0, 22, 0),
    ('Text 1', 'Jobs', 'jobText1', 'String', 23, 0, 0, 23, 0),
    ('Text 2', 'Jobs', 'jobText2', 'String', 24, 0, 0, 24, 0),
    ('Text 3', 'Jobs', 'jobText3', 'String', 25, 0, 0, 25, 0),
    ('Text 4', 'Jobs', 'jobText4', 'String', 26, 0, 0, 26, 0),
    ('Text 5', 'Jobs', 'jobText5', 'String', 27, 0, 0, 27, 0),
    ('Text 6', 'Jobs', 'jobText6', 'String', 28, 0, 0, 28, 0),
    ('Text 7', 'Jobs', 'jobText7', 'String', 29, 0, 0, 29, 0),
    ('Text 8', 'Jobs', 'jobText8', 'String', 30, 0, 0, 30, 0),
    ('Text 9', 'Jobs', 'jobText9', 'String', 31, 0, 0, 31, 0),
    ('Yes/No 1', 'Jobs', 'jobYesNo1', 'Boolean', 32, 0, 0, 32, 0),
    ('Yes/No 2', 'Jobs', 'jobYesNo2', 'Boolean', 33, 0, 0, 33, 0),
    ('Yes/No 3', 'Jobs', 'jobYesNo3', 'Boolean', 34, 0, 0, 34, 0),
    ('Yes/No 4', 'Jobs', 'jobYesNo4', 'Boolean', 35, 0, 0, 35, 0),
    ('Yes/No 5', 'Jobs', 'jobYesNo5', 'Boolean', 36, 0, 0, 36, 0),
    ('Yes/No 6', 'Jobs', 'jobYesNo6', 'Boolean', 37, 0, 0, 37, 0),
    ('Numeric Long 1', 'Jobs', 'jobNumericLong1', 'Int32', 38, 0, 0, 38, 0),
    ('Numeric Long 2', 'Jobs', 'jobNumericLong2', 'Int32', 39, 0, 0, 39, 0),
    ('Numeric Long 3', 'Jobs', 'jobNumericLong3', 'Int32', 40, 0, 0, 40, 0),
    ('Numeric Long 4', 'Jobs', 'jobNumericLong4', 'Int32', 41, 0, 0, 41, 0),
    ('Numeric Long 5', 'Jobs', 'jobNumericLong5', 'Int32', 42, 0, 0, 42, 0),
    ('Numeric Long 6', 'Jobs', 'jobNumericLong6', 'Int32', 43, 0, 0, 43, 0),
    ('Numeric Long 7', 'Jobs', 'jobNumericLong7', 'Int32', 44, 0, 0, 44, 0),
    ('Numeric Long 8', 'Jobs', 'jobNumericLong8', 'Int32', 45, 0, 0, 45, 0),
    ('Numeric Long 9', 'Jobs', 'jobNumericLong9', 'Int32', 46, 0, 0, 46, 0),
    ('Numeric Sng 1', 'Jobs', 'jobNumericSng1', 'Single', 47, 0, 0, 47, 0),
    ('Numeric Sng 2', 'Jobs', 'jobNumericSng2', 'Single', 48, 0, 0, 48, 0),
    ('Numeric Sng 3', 'Jobs', 'jobNumericSng3', 'Single', 49, 0, 0, 49, 0),
    ('Numeric Sng 4', 'Jobs', 'jobNumericSng4', 'Single', 50, 0, 0, 50, 0),
    ('Numeric Sng 5', 'Jobs', 'jobNumericSng5', 'Single', 51, 0, 0, 51, 0),
    ('Numeric Sng 6', 'Jobs', 'jobNumericSng6', 'Single', 52, 0, 0, 52, 0),
    ('Numeric Sng 7', 'Jobs', 'jobNumericSng7', 'Single', 53, 0, 0, 53, 0),
    ('Numeric Sng 8', 'Jobs', 'jobNumericSng8', 'Single', 54, 0, 0, 54, 0),
    ('Numeric Sng 9', 'Jobs', 'jobNumericSng9', 'Single', 55, 0, 0, 55, 0),
    ('Currency 1', 'Jobs', 'jobCurrency1', 'Decimal', 56, 0, 0, 56, 0),
    ('Currency 2', 'Jobs', 'jobCurrency2', 'Decimal', 57, 0, 0, 57, 0),
    ('Currency 3', 'Jobs', 'jobCurrency3', 'Decimal', 58, 0, 0, 58, 0),
    ('Currency 4', 'Jobs', 'jobCurrency4', 'Decimal', 59, 0, 0, 59, 0),
    ('Currency 5', 'Jobs', 'jobCurrency5', 'Decimal', 60, 0, 0, 60, 0),
    ('Currency 6', 'Jobs', 'jobCurrency6', 'Decimal', 61, 0, 0, 61, 0),
    ('Date 1', 'Jobs', 'jobDate1', 'DateTime', 62, 0, 0, 62, 0),
    ('Date 2', 'Jobs', 'jobDate2', 'DateTime', 63, 0, 0, 63, 0),
    ('Date 3', 'Jobs', 'jobDate3', 'DateTime', 64, 0, 0, 64, 0),
    ('Date Time 1', 'Jobs', 'jobDateTime1', 'DateTime', 65, 0, 0, 65, 0),
    ('Date Time 2', 'Jobs', 'jobDateTime2', 'DateTime', 66, 0, 0, 66, 0),
    ('Date Time 3', 'Jobs', 'jobDateTime3', 'DateTime', 67, 0, 0, 67, 0),
    ('Memo 1', 'Jobs', 'jobMemo1', 'String', 68, 0, 0, 68, 0),
    ('Products', 'Jobs', 'jobProducts', 'String', 69, 0, 0, 69, 0),
    ('To Contact Name', 'Jobs', 'jobToContactName', 'String', 70, 0, 0, 70, 0),
    ('To Contact Tel', 'Jobs', 'jobToContactTel', 'String', 71, 0, 0, 71, 0),
    ('To Contact Mob', 'Jobs', 'jobToContactMob', 'String', 72, 0, 0, 72, 0),
    ('Account Number', 'Jobs', 'jobAccountNumber', 'String', 73, 0, 0, 73, 0),
    ('Custom ID', 'Jobs', 'jobCustomID', 'String', 74, 0, 0, 74, 0),
    ('Log', 'Jobs', 'jobLog', 'String', 75, 0, 0, 75, 0),
    ('Account Action', 'Jobs', 'jobAccAction', 'Int16', 76, 0, 0, 76, 0),
    ('PS', 'Jobs', 'jobPS', 'String', 77, 0, 0, 77, 0),
    ('PO', 'Jobs', 'jobPO', 'String', 78, 0, 0, 78, 0),
    ('Tenant Name', 'Jobs', 'jobTenantName', 'String', 79, 0, 0, 79, 0),
    ('Tenant Phone', 'Jobs', 'jobTenantPhone', 'String', 80, 0, 0, 80, 0),
    ('Dispatch Time', 'Jobs', 'jobDTDispatch', 'DateTime', 81, 0, 0, 81, 0),
    ('Required Time', 'Jobs', 'jobDTRequired', 'DateTime', 82, 0, 0, 82, 0),
    ('To Address Line 1', 'Jobs', 'jobToAddressLine1', 'String', 83, 0, 0, 83, 0),
    ('To Address Line 2', 'Jobs', 'jobToAddressLine2', 'String', 84, 0, 0, 84, 0),
    ('To Suburb', 'Jobs', 'jobToSuburb', 'String', 85, 0, 0, 85, 0),
    ('To City', 'Jobs', 'jobToCity', 'String', 86, 0, 0, 86, 0),
    ('Site Address', 'Jobs', 'jobSiteAddress', 'String', 87, 0, 0, 87, 0),
    ('Invoice Ref', 'Jobs', 'jobInvoiceRef', 'String', 88, 0, 0, 88, 0),
    ('Email Status', 'Jobs', 'jobEmailStatus', 'Int16', 89, 0, 0, 89, 0),
    ('Response Time', 'Jobs', 'jobResponseTime', 'String', 90, 0, 0, 90, 0),
    ('Job Accepted Time', 'Jobs', 'jobDTJobAccepted', 'DateTime', 91, 0, 0, 91, 0),
    ('From Address Line 1', 'Jobs', 'jobFromAddressLine1', 'String', 92, 0, 0, 92, 0),
    ('From Address Line 2', 'Jobs', 'jobFromAddressLine2', 'String', 93, 0, 0, 93, 0),
    ('From Suburb', 'Jobs', 'jobFromSuburb', 'String', 94, 0, 0, 94, 0),
    ('From City', 'Jobs', 'jobFromCity', 'String', 95, 0, 0, 95, 0),
    ('From Contact Name', 'Jobs', 'jobFromContactName', 'String', 96, 0, 0, 96, 0),
    ('From Contact Tel', 'Jobs', 'jobFromContactTel', 'String', 97, 0, 0, 97, 0),
    ('From Contact Mob', 'Jobs', 'jobFromContactMob', 'String', 98, 0, 0, 98, 0),
    ('List 1', 'Jobs', 'jobList1', 'String', 99, 0, 0, 99, 0),
    ('List 2', 'Jobs', 'jobList2', 'String', 100, 0, 0, 100, 0),
    ('List 3', 'Jobs', 'jobList3', 'String', 101, 0, 0, 101, 0),
    ('List 4', 'Jobs', 'jobList4', 'String', 102, 0, 0, 102, 0),
    ('List 5', 'Jobs', 'jobList5', 'String', 103, 0, 0, 103, 0),
    ('List 6', 'Jobs', 'jobList6', 'String', 104, 0, 0, 104, 0),
    ('List 7', 'Jobs', 'jobList7', 'String', 105, 0, 0, 105, 0),
    ('List 8', 'Jobs', 'jobList8', 'String', 106, 0, 0, 106, 0),
    ('List 9', 'Jobs', 'jobList9', 'String', 107, 0, 0, 107, 0),
    ('End Time', 'Jobs', 'jobDTEndTime', 'DateTime', 108, 0, 0, 108, 0),
    ('Client RID', 'Jobs', 'jobClientRID', 'Int32', 109, 0, 0, 109, 0),
    ('Export Status', 'Jobs', 'jobExportStatus', 'Int32', 110, 0, 0, 110, 0),
    ('Vehicle Order', 'Jobs', 'jobVehicleOrder', 'Int32', 111, 0, 0, 111, 0),
    ('Email Address', 'Jobs', 'jobEmailAddress', 'String', 112, 0, 0, 112, 0),
    ('To Post Code', 'Jobs', 'jobToPostCode', 'String', 113, 0, 0, 113, 0),
    ('To State', 'Jobs', 'jobToState', 'String', 114, 0, 0, 114, 0),
    ('To Country', 'Jobs', 'jobToCountry', 'String', 115, 0, 0, 115, 0),
    ('From Post Code', 'Jobs', 'jobFromPostCode', 'String', 116, 0, 0, 116, 0),
    ('From State', 'Jobs', 'jobFromState', 'String', 117, 0, 0, 117, 0),
    ('From Country', 'Jobs', 'jobFromCountry', 'String', 118, 0, 0, 118, 0),
    ('Dispatch Centre', 'Jobs', 'jobDispatchCentreRID', 'Int32', 119, 0, 0, 119, 0),
    ('Client RID', 'Clients', 'cliClientRID', 'Int32', 1, 0, 0, 201, 0),
    ('Contact', 'Clients', 'cliContact', 'String', 2, 0, 0, 202, 0),
    ('Company', 'Clients', 'cliCompany', 'String', 3, 0, 0, 203, 0),
    ('Contact Tel', 'Clients', 'cliContactTel', 'String', 4, 0, 0, 204, 0),
    ('Contact Fax', 'Clients', 'cliContactFax', 'String', 5, 0, 0, 205, 0),
    ('Physical Address 1', 'Clients', 'cliPhysicalAddress1', 'String', 6, 0, 0, 206, 0),
    ('Physical Address 2', 'Clients', 'cliPhysicalAddress2', 'String', 7, 0, 0, 207, 0),
    ('Physical City', 'Clients', 'cliPhysicalCity', 'String', 8, 0, 0, 208, 0),
    ('State 1', 'Clients', 'cliState1', 'String', 9, 0, 0, 209, 0),
    ('Post Code 1', 'Clients', 'cliPostCode1', 'String', 10, 0, 0, 210, 0),
    ('Country 1', 'Clients', 'cliCountry1', 'String', 11, 0, 0, 211, 0),
    ('Invoice Address 1', 'Clients', 'cliInvoiceAddress1', 'String', 12, 0, 0, 212, 0),
    ('Invoice Address 2', 'Clients', 'cliInvoiceAddress2', 'String', 13, 0, 0, 213, 0),
    ('Invoice City', 'Clients', 'cliInvoiceCity', 'String', 14, 0, 0, 214, 0),
    ('State 2', 'Clients', 'cliState2', 'String', 15, 0, 0, 215, 0),
    ('Post Code 2', 'Clients', 'cliPostCode2', 'String', 16, 0, 0, 216, 0),
    ('Country 2', 'Clients', 'cliCountry2', 'String', 17, 0, 0, 217, 0),
    ('Client Status', 'Clients', 'cliClientStatus', 'String', 18, 0, 0, 218, 0),
    ('Credit Rating', 'Clients', 'cliCreditRating', 'String', 19, 0, 0, 219, 0),
    ('Client Rating', 'Clients', 'cliClientRating', 'String', 20, 0, 0, 220, 0),
    ('Special Rate 1', 'Clients', 'cliSpecialRate1', 'Decimal', 21, 0, 0, 221, 0),
    ('Special Rate 2', 'Clients', 'cliSpecialRate2', 'Decimal', 22, 0, 0, 222, 0),
    ('Special Rate 3', 'Clients', 'cliSpecialRate3', 'Decimal', 23, 0, 0, 223, 0),
    ('Account Number', 'Clients', 'cliAccountNumber', 'String', 24, 0, 0, 224, 0),
    ('Last Invoice Number', 'Clients', 'cliLastInvoiceNumber', 'String', 25, 0, 0, 225, 0),
    ('Zone', 'Clients', 'cliZonRID', 'Int32', 26, 0, 0, 226, 0),
    ('Contact Mobile', 'Clients', 'cliContactMobile', 'String', 27, 0, 0, 227, 0),
    ('Memo', 'Clients', 'cliMemo', 'String', 28, 0, 0, 228, 0),
    ('Yes/No 1', 'Clients', 'cliYesNo1', 'Boolean', 29, 0, 0, 229, 0),
    ('Yes/No 2', 'Clients', 'cliYesNo2', 'Boolean', 30, 0, 0, 230, 0),
    ('Yes/No 3', 'Clients', 'cliYesNo3', 'Boolean', 31, 0, 0, 231, 0),
    ('Text 1', 'Clients', 'cliText1', 'String', 32, 0, 0, 232, 0),
    ('Text 2', 'Clients', 'cliText2', 'String', 33, 0, 0, 233, 0),
    ('Text 3', 'Clients', 'cliText3', 'String', 34, 0, 0, 234, 0),
    ('Currency 1', 'Clients', 'cliCurrency1', 'Decimal', 35, 0, 0, 235, 0),
    ('Currency 2', 'Clients', 'cliCurrency2', 'Decimal', 36, 0, 0, 236, 0),
    ('Currency 3', 'Clients', 'cliCurrency3', 'Decimal', 37, 0, 0, 237, 0),
    ('Date 1', 'Clients', 'cliDate1', 'DateTime', 38, 0, 0, 238, 0),
    ('Date 2', 'Clients', 'cliDate2', 'DateTime', 39, 0, 0, 239, 0),
    ('Date 3', 'Clients', 'cliDate3', 'DateTime', 40, 0, 0, 240, 0),
    ('Custom ID', 'Clients', 'cliCustomID', 'String', 41, 0, 0, 241, 0),
    ('Default Vehicle', 'Clients', 'cliDefaultVehicle', 'String', 42, 0, 0, 242, 0),
    ('Suburb 1', 'Clients', 'cliSuburb1', 'String', 43, 0, 0, 243, 0),
    ('Suburb 2', 'Clients', 'cliSuburb2', 'String', 44, 0, 0, 244, 0),
    ('Default Vehicle 2', 'Clients', 'cliDefaultVehicle2', 'String', 45, 0, 0, 245, 0),
    ('Send Email', 'Clients', 'cliSendEmail', 'Boolean', 46, 0, 0, 246, 0),
    ('Email', 'Clients', 'cliEmail', 'String', 47, 0, 0, 247, 0),
    ('Dispatch Centre', 'Clients', 'cliDispatchCentreRID', 'Int32', 48, 0, 0, 248, 0);

-- One label row per field for layout 1; no custom label is set (the display name is used).
INSERT INTO zenveraFieldLabels (flbFieldID, flbFieldLabel, flbFieldTip, flbFieldReadOnly, flbLayRID)
SELECT fsrFieldID, NULL, '', 0, 1 FROM zenveraFieldSource ORDER BY fsrFieldID;

-- Grid layouts for the grids of DispatchGateEnums.GridName (DoGridOptions loads grdGridName = grid
-- name, grdFormName = '', grdLayRID = 1; the grid reports use gexReport1-3): every
-- field of the grid's table is listed (and offered in the field chooser); the columns named in
-- seedVisible are shown, in that order and width, the rest are hidden.
CREATE TEMP TABLE seedGrid (kind TEXT, gridName TEXT, tableName TEXT);
INSERT INTO seedGrid VALUES
    ('board', 'gexToDispatch', 'Jobs'), ('board', 'gexDispatched', 'Jobs'), ('board', 'gexSearch', 'Jobs'),
    ('board', 'gexClosed', 'Jobs'), ('board', 'gexArchived', 'Jobs'), ('board', 'gexRecurring', 'Jobs'),
    ('board', 'gexReport1', 'Jobs'), ('board', 'gexReport2', 'Jobs'), ('board', 'gexReport3', 'Jobs'),
    ('card', 'gexJobRecord', 'Jobs'), ('clients', 'gexClients', 'Clients');
CREATE TEMP TABLE seedVisible (kind TEXT, fieldName TEXT, pos INTEGER, width INTEGER);
INSERT INTO seedVisible VALUES
    ('board', 'jobJobNumber', 0, 70), ('board', 'jobSusRID', 1, 100), ('board', 'jobDTRequired', 2, 120),
    ('board', 'jobPaymentBy', 3, 150), ('board', 'jobFromClient', 4, 150), ('board', 'jobFromSuburb', 5, 100),
    ('board', 'jobToClient', 6, 150), ('board', 'jobToSuburb', 7, 100), ('board', 'jobType', 8, 100),
    ('board', 'jobVehicle', 9, 100), ('board', 'jobZonRID', 10, 80), ('board', 'jobNotes', 11, 200),
    ('card', 'jobJobNumber', 0, 150), ('card', 'jobSusRID', 1, 150), ('card', 'jobDTRequired', 2, 150),
    ('card', 'jobPaymentBy', 3, 150), ('card', 'jobClientRef', 4, 150), ('card', 'jobType', 5, 150),
    ('card', 'jobVehicle', 6, 150), ('card', 'jobZonRID', 7, 150), ('card', 'jobCost', 8, 150),
    ('card', 'jobFromClient', 9, 150), ('card', 'jobFromAddressLine1', 10, 150), ('card', 'jobFromAddressLine2', 11, 150),
    ('card', 'jobFromSuburb', 12, 150), ('card', 'jobFromCity', 13, 150), ('card', 'jobFromContactName', 14, 150),
    ('card', 'jobFromContactTel', 15, 150), ('card', 'jobToClient', 16, 150), ('card', 'jobToAddressLine1', 17, 150),
    ('card', 'jobToAddressLine2', 18, 150), ('card', 'jobToSuburb', 19, 150), ('card', 'jobToCity', 20, 150),
    ('card', 'jobToContactName', 21, 150), ('card', 'jobToContactTel', 22, 150), ('card', 'jobNotes', 23, 150),
    ('clients', 'cliCompany', 0, 180), ('clients', 'cliContact', 1, 150), ('clients', 'cliContactTel', 2, 110),
    ('clients', 'cliContactMobile', 3, 110), ('clients', 'cliPhysicalAddress1', 4, 180), ('clients', 'cliPhysicalCity', 5, 110),
    ('clients', 'cliAccountNumber', 6, 100), ('clients', 'cliEmail', 7, 180);
INSERT INTO zenveraGridOptions (grdDisplayName, grdListOrder, grdColIndex, grdGridName, grdFormName, grdColVisible,
    grdColWidth, grdVisibleList, grdColPosition, grdAggFunction, grdReadOnly, grdFieldTip, grdLayRID, grdCalcList, grdFieldID)
SELECT f.fsrDisplayName, f.fsrListOrder, f.fsrListOrder - 1, g.gridName, '', v.fieldName IS NOT NULL,
    COALESCE(v.width, 100), 1, COALESCE(v.pos, 100 + f.fsrListOrder), 0, 0, '', 1, 0, f.fsrFieldID
FROM seedGrid g
    INNER JOIN zenveraFieldSource f ON f.fsrTableName = g.tableName
    LEFT JOIN seedVisible v ON v.kind = g.kind AND v.fieldName = f.fsrFieldName
ORDER BY g.gridName, f.fsrListOrder;

-- Grid reports 1-3 on the toolbar (each opens its own grid layout above).
INSERT INTO zenveraGridReports (grpUseReport, grpReportID, grpGridKeyName, grpDisplayName, grpAllowGrouping, grpAllowSorting,
    grpShowFilter, grpGroup1Col, grpGroup2Col, grpGroup3Col, grpGroup4Col, grpSort1Col, grpSort2Col, grpSort3Col, grpSort4Col) VALUES
    (1, 1, 'gexReport1', 'Report 1', 1, 1, 1, 0, 0, 0, 0, 0, 0, 0, 0),
    (1, 2, 'gexReport2', 'Report 2', 1, 1, 1, 0, 0, 0, 0, 0, 0, 0, 0),
    (1, 3, 'gexReport3', 'Report 3', 1, 1, 1, 0, 0, 0, 0, 0, 0, 0, 0);

-- Import/export field lists (iedIetRID = DispatchGateEnums.ImportExportTemplate: 1 import clients,
-- 2 export clients, 3 import jobs, 4 export jobs). Imports offer the fields the import code
-- (frmImportClients, frmImportJobs) can write, exports every field; no field is placed in the file yet (iedFileIndex 0).
INSERT INTO zenveraImportExportDef (iedIetRID, iedDBFldName, iedDBDisplayName, iedFileIndex, iedListOrder, iedInclude,
    iedCampaignNumber, iedColIdx, iedVisibleList)
SELECT t.ietRID, f.fsrFieldName, f.fsrDisplayName, 0, f.fsrListOrder, 0, 0, 0, 1
FROM (SELECT 1 AS ietRID, 'Clients' AS tableName UNION ALL SELECT 2, 'Clients' UNION ALL SELECT 3, 'Jobs' UNION ALL SELECT 4, 'Jobs') t
    INNER JOIN zenveraFieldSource f ON f.fsrTableName = t.tableName
WHERE t.ietRID IN (2, 4)
   OR (t.ietRID = 1 AND f.fsrFieldName IN ('cliAccountNumber', 'cliClientRating', 'cliClientStatus', 'cliCompany', 'cliContact',
        'cliContactFax', 'cliContactMobile', 'cliContactTel', 'cliCountry1', 'cliCountry2', 'cliCreditRating', 'cliCurrency1',
        'cliCurrency2', 'cliCurrency3', 'cliCustomID', 'cliDate1', 'cliDate2', 'cliDate3', 'cliDefaultVehicle', 'cliDefaultVehicle2',
        'cliEmail', 'cliInvoiceAddress1', 'cliInvoiceAddress2', 'cliInvoiceCity', 'cliLastInvoiceNumber', 'cliMemo',
        'cliPhysicalAddress1', 'cliPhysicalAddress2', 'cliPhysicalCity', 'cliPostCode1', 'cliPostCode2', 'cliSendEmail',
        'cliSpecialRate1', 'cliSpecialRate2', 'cliSpecialRate3', 'cliState1', 'cliState2', 'cliSuburb1', 'cliSuburb2',
        'cliText1', 'cliText2', 'cliText3', 'cliYesNo1', 'cliYesNo2', 'cliYesNo3', 'cliZonRID'))
   OR (t.ietRID = 3 AND f.fsrFieldName IN ('jobAccAction', 'jobAccountNumber', 'jobClientRef', 'jobCost', 'jobCurrency1', 'jobCurrency2',
        'jobCurrency3', 'jobCurrency4', 'jobCurrency5', 'jobCurrency6', 'jobCustomID', 'jobDTDispatch',
        'jobDTRequired', 'jobDTScheduledTime', 'jobDate1', 'jobDate2', 'jobDate3', 'jobDateTime1', 'jobDateTime2',
        'jobDateTime3', 'jobEmailAddress', 'jobEmailStatus', 'jobFromAddressLine1', 'jobFromAddressLine2',
        'jobFromCity', 'jobFromClient', 'jobFromContactMob', 'jobFromContactName', 'jobFromContactTel',
        'jobFromCountry', 'jobFromPostCode', 'jobFromState', 'jobFromSuburb', 'jobGroup', 'jobInvoiceRef',
        'jobList1', 'jobList2', 'jobList3', 'jobList4', 'jobList5', 'jobList6', 'jobList7', 'jobList8', 'jobList9',
        'jobMemo1', 'jobNotes', 'jobNumericLong1', 'jobNumericLong2', 'jobNumericLong3', 'jobNumericLong4',
        'jobNumericLong5', 'jobNumericLong6', 'jobNumericLong7', 'jobNumericLong8', 'jobNumericLong9',
        'jobNumericSng1', 'jobNumericSng2', 'jobNumericSng3', 'jobNumericSng4', 'jobNumericSng5', 'jobNumericSng6',
        'jobNumericSng7', 'jobNumericSng8', 'jobNumericSng9', 'jobPO', 'jobPS', 'jobPaymentBy', 'jobProducts',
        'jobRep', 'jobResponseTime', 'jobSiteAddress', 'jobSusRID', 'jobTenantName', 'jobTenantPhone', 'jobText1',
        'jobText2', 'jobText3', 'jobText4', 'jobText5', 'jobText6', 'jobText7', 'jobText8', 'jobText9',
        'jobToAddressLine1', 'jobToAddressLine2', 'jobToCity', 'jobToClient', 'jobToContactMob', 'jobToContactName',
        'jobToContactTel', 'jobToCountry', 'jobToPostCode', 'jobToState', 'jobToSuburb', 'jobType', 'jobVehicle',
        'jobYesNo1', 'jobYesNo2', 'jobYesNo3', 'jobYesNo4', 'jobYesNo5', 'jobYesNo6', 'jobZonRID'))
ORDER BY t.ietRID, f.fsrListOrder;

-- The lookup tables the Support Tables editor offers (key column first, shown hidden).
INSERT INTO zenveraSupportTables (supSupportDisplayName, supListOrder, supTableName, supOrderByName, supShow, supHideFirstCol,
    supRowHeight, supAllowAddNew, supColWidths, supColTitles, supAllowDelete) VALUES
    ('Job Types', 1, 'Types', 'typTypeName', 1, 1, 0, 1, '0;200;100;100', 'ID;Job Type;Amount;Response Time', 1),
    ('Vehicles', 2, 'Vehicles', 'vehDisplayName', 1, 1, 0, 1, NULL, 'ID;Vehicle;Password;Driver;Area;Mobile;Terminal ID;Email;Scanner ID;Zone;Broadcast Group;Engine Type;Login;Logout', 1),
    ('Zones', 3, 'Zones', 'zonDisplayName', 1, 1, 0, 1, '0;200', 'ID;Zone', 1),
    ('Cities', 4, 'City', 'ctyCityName', 1, 1, 0, 1, '0;200', 'ID;City', 1),
    ('Suburbs', 5, 'Suburb', 'subSuburbName', 1, 1, 0, 1, '0;200;100', 'ID;Suburb;Lead Time', 1),
    ('List 1', 6, 'List1', 'lstListOrder', 1, 1, 0, 1, '0;200;80', 'ID;Description;Order', 1),
    ('List 2', 7, 'List2', 'lstListOrder', 1, 1, 0, 1, '0;200;80', 'ID;Description;Order', 1),
    ('List 3', 8, 'List3', 'lstListOrder', 1, 1, 0, 1, '0;200;80', 'ID;Description;Order', 1),
    ('List 4', 9, 'List4', 'lstListOrder', 1, 1, 0, 1, '0;200;80', 'ID;Description;Order', 1),
    ('List 5', 10, 'List5', 'lstListOrder', 1, 1, 0, 1, '0;200;80', 'ID;Description;Order', 1),
    ('List 6', 11, 'List6', 'lstListOrder', 1, 1, 0, 1, '0;200;80', 'ID;Description;Order', 1),
    ('List 7', 12, 'List7', 'lstListOrder', 1, 1, 0, 1, '0;200;80', 'ID;Description;Order', 1),
    ('List 8', 13, 'List8', 'lstListOrder', 1, 1, 0, 1, '0;200;80', 'ID;Description;Order', 1),
    ('List 9', 14, 'List9', 'lstListOrder', 1, 1, 0, 1, '0;200;80', 'ID;Description;Order', 1),
    ('Broadcast Groups', 15, 'BroadcastGroups', 'bcgGroupName', 1, 1, 0, 1, '0;200', 'ID;Broadcast Group', 1),
    ('Client Ratings', 16, 'ClientRating', 'craDisplayName', 1, 1, 0, 1, '0;200', 'ID;Client Rating', 1),
    ('Client Statuses', 17, 'ClientStatus', 'cstDisplayName', 1, 1, 0, 1, '0;200', 'ID;Client Status', 1),
    ('Credit Ratings', 18, 'CreditRating', 'creDisplayName', 1, 1, 0, 1, '0;200', 'ID;Credit Rating', 1),
    ('Dispatch Centres', 19, 'DispatchCentre', 'dcrName', 1, 1, 0, 1, '0;200', 'ID;Dispatch Centre', 1);
