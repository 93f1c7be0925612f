-- The CleanersMate database, from which the build makes the template Data/cleanersmate.mdb (an SQLite
-- file: sqlite3 -bail cleanersmate.mdb < cleanersmate.sql). The startup copies that template to the
-- data folder when there is no database yet. The programs reach it through stubs/OleDb, which
-- stands in for Access's Jet engine.
--
-- Types as Jet names them, which Mono.Data.Sqlite reads back as the typed dataset's types:
-- AutoNumber INTEGER PRIMARY KEY AUTOINCREMENT, Long INTEGER, Integer SMALLINT, Byte TINYINT,
-- Text(n) TEXT(n), Memo LONGTEXT, Currency CURRENCY, Double DOUBLE, Date/Time DATETIME (stored as
-- text 'yyyy-MM-dd HH:mm:ss'), OLE Object OLEOBJECT, and Yes/No YESNO: -1 for True, 0 for False,
-- never Null (a Null written becomes 0, as in Jet). See stubs/OleDb/JetSql.vb.

-- Tables

CREATE TABLE plClientType (
    plClientTypeID INTEGER PRIMARY KEY AUTOINCREMENT,
    plClientTypeValue TEXT(50),
    plClientTypeOrder INTEGER
);

CREATE TABLE plPaymentTerms (
    plPaymentTermsID INTEGER PRIMARY KEY AUTOINCREMENT,
    plPaymentTermsValue TEXT(50),
    plPaymentTermsOrder INTEGER,
    plPaymentTermsPaid YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE plService (
    plServiceID INTEGER PRIMARY KEY AUTOINCREMENT,
    plServiceValue TEXT(50),
    plServiceOrder INTEGER,
    plServiceDescription LONGTEXT,
    plServicePrice CURRENCY
);

CREATE TABLE plSource (
    plSourceID INTEGER PRIMARY KEY AUTOINCREMENT,
    plSourceValue TEXT(50),
    plSourceOrder INTEGER
);

CREATE TABLE plTitle (
    plTitleId INTEGER PRIMARY KEY AUTOINCREMENT,
    plTitleValue TEXT(25),
    plTitleOrder INTEGER
);

CREATE TABLE tblClient (
    cliClientID INTEGER PRIMARY KEY AUTOINCREMENT,
    cliClientFirstName TEXT(50),
    cliClientLastName TEXT(50),
    cliTitleID INTEGER,
    cliAdd1 TEXT(80),
    cliAdd2 TEXT(80),
    cliAdd3 TEXT(50),
    cliTown TEXT(50),
    cliCounty TEXT(50),
    cliPostCode TEXT(10),
    cliHomeTel TEXT(30),
    cliWorkTel TEXT(30),
    cliMobile TEXT(30),
    cliEmail TEXT(75),
    cliClientTypeOther TEXT(75),
    cliSourceID INTEGER,
    cliSourceOther TEXT(80),
    cliCreated_dt DATETIME,
    cliNotes LONGTEXT,
    cliClientRef TEXT(35),
    cliClientTotalSpend CURRENCY,
    cliClientTypeID INTEGER,
    cliNoMail YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    cliBusinessName TEXT(100),
    cliFaxNo TEXT(30),
    cliAccess TEXT(50),
    cliFilesLoc TEXT(250),
    cliDept TEXT(200)
);

CREATE TABLE tblInvoice (
    invInvoiceID INTEGER PRIMARY KEY AUTOINCREMENT,
    invClientID INTEGER,
    invInvoiceOurRef TEXT(30),
    invInvoiceTheirRef TEXT(30),
    invInvoiceCreated_dt DATETIME,
    invInvoiceSent_dt DATETIME,
    invInvoiceComments TEXT(250),
    invInvoiceNotes LONGTEXT,
    invInvoiceDeliveryCharge CURRENCY,
    invInvoiceTypeID INTEGER,
    invInvoiceTermsID INTEGER,
    invInvoiceTotal CURRENCY,
    invInvoiceSubTotal CURRENCY,
    invVatTotal CURRENCY,
    invInvoiceAddress LONGTEXT,
    invServicesSummary LONGTEXT,
    invInvoiceNumber TEXT(50),
    invInvoiceSourceID INTEGER,
    LastInsert YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    invVATValue CURRENCY,
    invPrintDelivery YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    invSeqInv INTEGER,
    invSeqQuo INTEGER,
    invInvoicePaid_dt DATETIME
);

CREATE TABLE tblInvoiceDetails (
    detDetailsID INTEGER PRIMARY KEY AUTOINCREMENT,
    detInvoiceID INTEGER,
    detDetailsServiceID INTEGER,
    detDetailsServiceDesc LONGTEXT,
    detDetailsServicePrice CURRENCY,
    detDetailsQuantity DOUBLE,
    detVat YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    detDetailsVAT CURRENCY,
    detDetailsTotal CURRENCY,
    detDetailsVATValue CURRENCY
);

CREATE TABLE plInvoiceType (
    plInvoiceTypeID INTEGER PRIMARY KEY AUTOINCREMENT,
    plInvoiceTypeValue TEXT(35),
    plInvoiceTypeOrder INTEGER
);

CREATE TABLE tblSettings (
    tblSetVAT YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    tblSetCompName TEXT(185),
    tblSetCompAdd1 TEXT(150),
    tblSetCompAdd2 TEXT(100),
    tblSetCompAdd3 TEXT(100),
    tblSetCompTown TEXT(75),
    tblSetCompCounty TEXT(75),
    tblSetCompPostCode TEXT(15),
    tblSetCompTel TEXT(25),
    tblSetCompFax TEXT(25),
    tblSetCompEmail TEXT(100),
    tblSetStartForm INTEGER,
    tblSetInvPrefix TEXT(25),
    tblSetInvStartNum INTEGER,
    tblSetInvFooter LONGTEXT,
    tblSetID INTEGER PRIMARY KEY AUTOINCREMENT,
    tblSetCompVATNum TEXT(30),
    tblSetCompNum TEXT(30),
    tblSetAddSummary LONGTEXT,
    tblInvNotes LONGTEXT,
    tblSetLogo OLEOBJECT,
    tblSetQuoPrefix TEXT(25),
    tblSetQuoStartNum INTEGER,
    tblSetQuoNotes LONGTEXT,
    tblSetQuoFooter LONGTEXT,
    tblSetInvEmailSubject TEXT(200),
    tblSetInvEmailBody LONGTEXT,
    tblSetQuoEmailSubject TEXT(200),
    tblSetQuoEmailBody LONGTEXT,
    tblSetInvShowZero YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    tblSetSMTPHost TEXT(75),
    tblSetSMPTUser TEXT(125),
    tblSetSMTPPass TEXT(75),
    tblSetSMTPFrom TEXT(125),
    tblSetSMTPMessDelay INTEGER,
    tblSetSMTPBlock INTEGER,
    tblSetSMTPBlockDelay INTEGER,
    tblSetExtra TEXT(10),
    tblSetSingLettLoc TEXT(255),
    tblSetTaxLabel TEXT(50),
    tblSetTaxValue CURRENCY,
    tblSetVersion INTEGER,
    tblSetCalWorkStart DATETIME,
    tblSetCalWorkEnd DATETIME,
    tblSetCalView TINYINT,
    tblSetRegionID SMALLINT,
    tblSetOE YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    tblSetInvlogo OLEOBJECT,
    tblSetCalShowUsers YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    tblSetQuoHideDimensions YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    tblSetSMTPPort INTEGER,
    tblSettxtUser TEXT(50),
    tblSettxtPass TEXT(50),
    tblSettxtURL TEXT(60),
    tblSettxtFrom TEXT(11),
    tblSettxtURLCredit TEXT(60),
    tblSetFilesLoc TEXT(250),
    tblSetCompMob TEXT(25)
);

CREATE TABLE tblUsers (
    tblUsersID INTEGER PRIMARY KEY AUTOINCREMENT,
    tblUsersName TEXT(50),
    tblUsersPosition TEXT(50),
    tblUsersPassword TEXT(50),
    tblUsersSignature OLEOBJECT,
    tblUsersRoleID INTEGER
);

CREATE TABLE plUserRole (
    plUserRoleId INTEGER PRIMARY KEY AUTOINCREMENT,
    plUserRoleValue TEXT(50),
    plUserRoleOrder INTEGER
);

CREATE TABLE plTotalAmt (
    plTotalAmtID INTEGER PRIMARY KEY AUTOINCREMENT,
    plTotalAmtValue TEXT(50),
    plTotalAmtMinValue DOUBLE,
    plTotalAmtMaxValue DOUBLE,
    plTotalAmtOrder INTEGER
);

CREATE TABLE tblPickListEditor (
    pckPiclistID INTEGER PRIMARY KEY AUTOINCREMENT,
    pckPicklistDesc TEXT(50),
    pckPicklistTable TEXT(50),
    pckPicklistNotes LONGTEXT,
    pckPicklistOrder INTEGER
);

CREATE TABLE tblMarketing (
    mrkMarketingID INTEGER PRIMARY KEY AUTOINCREMENT,
    mrkName TEXT(125),
    mrkDate DATETIME,
    mrkDocument TEXT(255),
    mrkMarketingTypeID INTEGER,
    mrkEmailID INTEGER,
    LastInsert YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE lnkClientMarketing (
    lnkCliMrkID INTEGER PRIMARY KEY AUTOINCREMENT,
    lnkCliMrkClientID INTEGER,
    lnkCliMrkMarkID INTEGER
);

CREATE TABLE tblEmail (
    emlEmailID INTEGER PRIMARY KEY AUTOINCREMENT,
    emlSubject TEXT(255),
    emlBody LONGTEXT,
    emlName TEXT(175),
    emlCreated_dt DATETIME,
    emlAttachLoc TEXT(255)
);

CREATE TABLE plMarketingType (
    plMarketingTypeID INTEGER PRIMARY KEY AUTOINCREMENT,
    plMarketingTypeValue TEXT(75),
    plMarketingTypeOrder INTEGER
);

CREATE TABLE plInvoiceSource (
    plSourceID INTEGER PRIMARY KEY AUTOINCREMENT,
    plSourceValue TEXT(50),
    plSourceOrder INTEGER,
    plSourceArchive YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE tblFranchise (
    tblFranchiseID INTEGER PRIMARY KEY AUTOINCREMENT,
    tblFranchiseEmail TEXT(100),
    tblFranchiseReport SMALLINT,
    tblFranchiseSubject TEXT(255)
);

CREATE TABLE tblAppointment (
    appAppointmentID INTEGER PRIMARY KEY AUTOINCREMENT,
    appSubject TEXT(100),
    appLocation TEXT(200),
    appStartDate DATETIME,
    appEndDate DATETIME,
    appDescription LONGTEXT,
    appAllDay YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    appLabel INTEGER,
    appStatus INTEGER,
    appReminderInfo LONGTEXT,
    appRecurrenceInfo LONGTEXT,
    appClientID INTEGER,
    appInvoiceID INTEGER,
    appType INTEGER,
    appResourceID INTEGER
);

CREATE TABLE plResources (
    resResourceID INTEGER PRIMARY KEY AUTOINCREMENT,
    resResourceName TEXT(50),
    resColour INTEGER,
    resImage OLEOBJECT
);

CREATE TABLE tblPackage (
    tblPackageID INTEGER PRIMARY KEY AUTOINCREMENT,
    tblPackageName TEXT(50),
    tblPackageOrder INTEGER,
    tblPackageTypeID INTEGER,
    tblPackageDefault YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    tblPackageAmt DOUBLE
);

CREATE TABLE tblPackageItem (
    plPackageItemID INTEGER PRIMARY KEY AUTOINCREMENT,
    plPackageItemValue TEXT(50),
    plPackageItemOrder INTEGER,
    plPackageItemAmt CURRENCY,
    plPackageItemTypeID INTEGER,
    plPackageItemPlace CURRENCY,
    plPackageItemBase CURRENCY,
    plPackageItemBack CURRENCY,
    plPackageItemWidth DOUBLE,
    plPackageItemLength DOUBLE,
    plPackageItemStairs YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE tblQuote (
    quoQuoteID INTEGER PRIMARY KEY AUTOINCREMENT,
    quoClientID INTEGER,
    quoTypeID INTEGER,
    quoQuoteCreated_dt DATETIME,
    quoQuoteJob_dt DATETIME,
    quoQuoteAddress LONGTEXT,
    quoQuoteNotes TEXT(250),
    quoSeqQuo INTEGER,
    quoMaintPlans TEXT(30),
    quoBulkDiscounts TEXT(30),
    quoQuoteNumber TEXT(50),
    quoPackages TEXT(50)
);

CREATE TABLE tblQuoteItem (
    qitItemID INTEGER PRIMARY KEY AUTOINCREMENT,
    qitQuoteID INTEGER,
    qitPackageLocationID INTEGER,
    qitLength DOUBLE,
    qitWidth DOUBLE,
    qitDiameter DOUBLE,
    qitPackageItemID INTEGER,
    qitNotes TEXT(200),
    qitPlaces INTEGER,
    qitSeats INTEGER,
    qitBacks INTEGER,
    qitLocation TEXT(75),
    qitSteps INTEGER,
    qitIsStairs YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    qitHidePrint YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    qitSubLength DOUBLE,
    qitSubWidth DOUBLE,
    qitSubType TEXT(50)
);

CREATE TABLE splPackageFeatures (
    plPackageFeaturesID INTEGER PRIMARY KEY AUTOINCREMENT,
    plPackageFeaturesValue TEXT(50),
    plPackageFeatures SMALLINT
);

CREATE TABLE tblPackageLocation (
    plPackageLocationID INTEGER PRIMARY KEY AUTOINCREMENT,
    plPackageLocationValue TEXT(50),
    plPackageLocationOrder INTEGER,
    plPackageLocationTypeID INTEGER,
    plPackageLocationPcnt DOUBLE
);

CREATE TABLE tblPackageType (
    plPackageTypeID INTEGER PRIMARY KEY AUTOINCREMENT,
    plPackageTypeValue TEXT(50) NOT NULL,
    plPackageTypeOrder INTEGER,
    plPackageTypeFeaturesID INTEGER NOT NULL,
    plPackageTypeDetailsLabel TEXT(50)
);

CREATE TABLE tblMaintenance (
    tblMaintenanceID INTEGER PRIMARY KEY AUTOINCREMENT,
    tblMaintenanceName TEXT(100),
    tblPackageTypeID INTEGER,
    tblMaintenanceDefault YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE tblMaintenanceItem (
    tblMaintenanceItemID INTEGER PRIMARY KEY AUTOINCREMENT,
    tblMaintenanceItemMaintenanceID INTEGER,
    tblMaintenanceItemName TEXT(50) NOT NULL,
    tblMaintenanceItemSplit INTEGER,
    tblMaintenanceItemPercent DOUBLE,
    tblMaintenanceItemPackageID INTEGER NOT NULL
);

CREATE TABLE tblBulkDiscount (
    tblBulkDiscountID INTEGER PRIMARY KEY AUTOINCREMENT,
    tblBulkDiscountName TEXT(100) NOT NULL,
    tblBulkDiscountMore INTEGER,
    tblBulkDiscountLess INTEGER,
    tblBulkDiscountAmt DOUBLE,
    tblBulkDiscountTypeID INTEGER NOT NULL,
    tblBulkDiscountArchive YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0
);

CREATE TABLE plSubtractionReason (
    plSubtractionReasonID INTEGER PRIMARY KEY AUTOINCREMENT,
    plSubtractionReasonValue TEXT(50),
    plSubtractionReasonOrder INTEGER
);

-- Relations whose deletes cascade in the database: a client's invoices go with the client
-- (Client: "delete this Client, and All associated Invoices"), an invoice's lines with the invoice.
-- A maintenance plan's items are deleted by the dataset (its relation cascades in memory and the
-- items' adapter sends the deletes), so the database does not cascade them: those deletes would
-- then find no row. Orphans are removed by Quote Master setup.

CREATE TRIGGER tblClienttblInvoice AFTER DELETE ON tblClient
BEGIN
    DELETE FROM tblInvoice WHERE invClientID = OLD.cliClientID;
END;

CREATE TRIGGER tblInvoicetblInvoiceDetails AFTER DELETE ON tblInvoice
BEGIN
    DELETE FROM tblInvoiceDetails WHERE detInvoiceID = OLD.invInvoiceID;
END;

-- A service on an invoice line is not deleted (frmServices: "the deleted Service is attached to
-- existing Invoices"), as Access refuses to delete a record with related records.
CREATE TRIGGER plServicetblInvoiceDetails BEFORE DELETE ON plService
WHEN EXISTS (SELECT 1 FROM tblInvoiceDetails WHERE detDetailsServiceID = OLD.plServiceID)
BEGIN
    SELECT RAISE(ABORT, 'The record cannot be deleted or changed because table ''tblInvoiceDetails'' includes related records.');
END;

-- The Access saved queries, as views returning the columns their DataTables and callers read.

-- Client search list: the first two columns are the hidden IDs (utils.FormatListView).
CREATE VIEW qrySearchResults AS
SELECT tblClient.cliClientID, plClientType.plClientTypeID, tblClient.cliClientRef AS Reference,
       tblClient.cliClientLastName AS [Last Name], tblClient.cliClientFirstName AS [First Name],
       tblClient.cliAdd1 AS [Address 1], tblClient.cliAdd2 AS [Address 2], tblClient.cliTown AS Town,
       tblClient.cliPostCode AS PostCode, plClientType.plClientTypeValue AS Type,
       tblClient.cliHomeTel AS [Home Tel], tblClient.cliWorkTel AS [Work Tel], tblClient.cliMobile AS Mobile,
       tblClient.cliCreated_dt
FROM tblClient LEFT JOIN plClientType ON tblClient.cliClientTypeID = plClientType.plClientTypeID
ORDER BY tblClient.cliClientLastName, tblClient.cliClientFirstName;

-- One row per invoice line (an invoice without lines still gives one), with the settings row.
CREATE VIEW qryInvoiceReport AS
SELECT tblInvoice.invInvoiceID, tblInvoice.invClientID, tblInvoice.invInvoiceOurRef,
       tblInvoice.invInvoiceTheirRef, tblInvoice.invInvoiceCreated_dt, tblInvoice.invInvoiceSent_dt,
       tblInvoice.invInvoiceComments, tblInvoice.invInvoiceNotes, tblInvoice.invInvoiceDeliveryCharge,
       tblInvoice.invInvoiceTypeID, tblInvoice.invInvoiceTermsID, tblInvoice.invInvoiceTotal,
       tblInvoice.invVatTotal, tblInvoice.invInvoiceSubTotal, tblInvoice.invInvoiceAddress,
       tblInvoice.invServicesSummary, tblInvoice.invInvoiceNumber, tblInvoice.LastInsert,
       tblInvoice.invInvoiceSourceID, tblInvoice.invVATValue, tblInvoiceDetails.detDetailsID,
       tblInvoiceDetails.detInvoiceID, tblInvoiceDetails.detDetailsServiceID,
       tblInvoiceDetails.detDetailsServiceDesc, tblInvoiceDetails.detDetailsServicePrice,
       tblInvoiceDetails.detDetailsQuantity, tblInvoiceDetails.detDetailsVAT,
       tblInvoiceDetails.detDetailsTotal, tblInvoiceDetails.detVat, tblInvoiceDetails.detDetailsVATValue,
       plService.plServiceValue, plPaymentTerms.plPaymentTermsValue, tblSettings.tblSetID,
       tblSettings.tblSetVAT, tblSettings.tblSetCompName, tblSettings.tblSetCompAdd1,
       tblSettings.tblSetCompAdd2, tblSettings.tblSetCompAdd3, tblSettings.tblSetCompTown,
       tblSettings.tblSetCompCounty, tblSettings.tblSetCompPostCode, tblSettings.tblSetCompTel,
       tblSettings.tblSetCompFax, tblSettings.tblSetCompEmail, tblSettings.tblSetCompVATNum,
       tblSettings.tblSetCompNum, tblSettings.tblSetStartForm, tblSettings.tblSetInvPrefix,
       tblSettings.tblSetInvStartNum, tblSettings.tblInvNotes, tblSettings.tblSetInvFooter,
       tblSettings.tblSetAddSummary, tblSettings.tblSetLogo, tblSettings.tblSetQuoPrefix,
       tblSettings.tblSetQuoStartNum, tblSettings.tblSetQuoNotes, tblSettings.tblSetQuoFooter,
       tblSettings.tblSetInvEmailSubject, tblSettings.tblSetInvEmailBody,
       tblSettings.tblSetQuoEmailSubject, tblSettings.tblSetQuoEmailBody, tblSettings.tblSetInvShowZero,
       tblSettings.tblSetSMTPHost, tblSettings.tblSetSMPTUser, tblSettings.tblSetSMTPPass,
       tblSettings.tblSetSMTPFrom, tblSettings.tblSetSMTPMessDelay, tblSettings.tblSetSMTPBlock,
       tblSettings.tblSetSMTPBlockDelay, tblSettings.tblSetExtra, tblSettings.tblSetSingLettLoc,
       tblSettings.tblSetTaxLabel, tblSettings.tblSetTaxValue, tblSettings.tblSetVersion,
       tblInvoice.invPrintDelivery, tblSettings.tblSetCalWorkStart, tblSettings.tblSetCalWorkEnd,
       tblSettings.tblSetCalView, tblSettings.tblSetRegionID, tblInvoice.invSeqInv, tblInvoice.invSeqQuo,
       plPaymentTerms.plPaymentTermsID, plPaymentTerms.plPaymentTermsOrder,
       plPaymentTerms.plPaymentTermsPaid, tblSettings.tblSetOE, tblSettings.tblSetInvlogo,
       tblSettings.tblSetCalShowUsers, tblInvoice.invInvoicePaid_dt, tblSettings.tblSetQuoHideDimensions,
       tblSettings.tblSetSMTPPort, tblSettings.tblSettxtUser, tblSettings.tblSettxtPass,
       tblSettings.tblSettxtURL, tblSettings.tblSettxtFrom, tblSettings.tblSettxtURLCredit,
       tblSettings.tblSetFilesLoc, tblSettings.tblSetCompMob
FROM tblSettings, ((tblInvoice LEFT JOIN tblInvoiceDetails ON tblInvoice.invInvoiceID = tblInvoiceDetails.detInvoiceID)
     LEFT JOIN plService ON tblInvoiceDetails.detDetailsServiceID = plService.plServiceID)
     LEFT JOIN plPaymentTerms ON tblInvoice.invInvoiceTermsID = plPaymentTerms.plPaymentTermsID;

-- The merge fields of a letter (Word's MergeLetter.doc names these).
CREATE VIEW qryClientLetter AS
SELECT tblClient.cliClientID AS ClientID, tblClient.cliClientRef AS ClientRef, plTitle.plTitleValue AS Title,
       tblClient.cliClientFirstName AS FirstName, substr(tblClient.cliClientFirstName, 1, 1) AS FirstInitial,
       tblClient.cliClientLastName AS LastName, tblClient.cliAdd1 AS Address1, tblClient.cliAdd2 AS Address2,
       tblClient.cliAdd3 AS Address3, tblClient.cliTown AS Town, tblClient.cliCounty AS County,
       tblClient.cliPostCode AS PostCode, tblClient.cliHomeTel AS HomeTel, tblClient.cliWorkTel AS WorkTel,
       tblClient.cliEmail AS Email, tblClient.cliBusinessName AS BusinessName
FROM tblClient LEFT JOIN plTitle ON tblClient.cliTitleID = plTitle.plTitleId;

-- The same for a mail merge, with what its filters need; clients marked "no mail" are left out.
CREATE VIEW qryClientMailMerge AS
SELECT tblClient.cliClientID AS ClientID, tblClient.cliClientRef AS ClientRef, plTitle.plTitleValue AS Title,
       tblClient.cliClientFirstName AS FirstName, substr(tblClient.cliClientFirstName, 1, 1) AS FirstInitial,
       tblClient.cliClientLastName AS LastName, tblClient.cliAdd1 AS Address1, tblClient.cliAdd2 AS Address2,
       tblClient.cliAdd3 AS Address3, tblClient.cliTown AS Town, tblClient.cliCounty AS County,
       tblClient.cliPostCode AS PostCode, tblClient.cliHomeTel AS HomeTel, tblClient.cliWorkTel AS WorkTel,
       tblClient.cliMobile AS Mobile, tblClient.cliEmail AS Email, tblClient.cliClientTotalSpend AS TotalSpend,
       tblClient.cliSourceID, tblClient.cliClientTypeID, tblClient.cliBusinessName AS BusinessName
FROM tblClient LEFT JOIN plTitle ON tblClient.cliTitleID = plTitle.plTitleId
WHERE tblClient.cliNoMail = 0;

-- Last(): the date of each client's last invoice entered (the row of the highest invoice ID).
CREATE VIEW qryLastInvoiceDate AS
SELECT invClientID, LastOfinvInvoiceCreated_dt
FROM (SELECT invClientID, invInvoiceCreated_dt AS LastOfinvInvoiceCreated_dt, Max(invInvoiceID) AS LastID
      FROM tblInvoice GROUP BY invClientID);

CREATE VIEW qryClientServices AS
SELECT DISTINCT tblInvoice.invClientID, tblInvoiceDetails.detDetailsServiceID
FROM tblInvoice INNER JOIN tblInvoiceDetails ON tblInvoice.invInvoiceID = tblInvoiceDetails.detInvoiceID;

CREATE VIEW qryInvoiceSources AS
SELECT DISTINCT tblInvoice.invClientID, tblInvoice.invInvoiceSourceID
FROM tblInvoice;

-- A client's marketing history (Client form).
CREATE VIEW qryMarketingSummary AS
SELECT tblMarketing.mrkMarketingID, lnkClientMarketing.lnkCliMrkClientID, plMarketingType.plMarketingTypeValue AS Type,
       tblMarketing.mrkName AS Name, tblMarketing.mrkDate AS [Date], tblMarketing.mrkDocument AS [Merge Document],
       tblEmail.emlName AS [Email Template]
FROM ((tblMarketing INNER JOIN lnkClientMarketing ON tblMarketing.mrkMarketingID = lnkClientMarketing.lnkCliMrkMarkID)
     LEFT JOIN plMarketingType ON tblMarketing.mrkMarketingTypeID = plMarketingType.plMarketingTypeID)
     LEFT JOIN tblEmail ON tblMarketing.mrkEmailID = tblEmail.emlEmailID;

-- Sales reports (Main): invoices only, by day, month and year, paid or due by their terms.
CREATE VIEW repInvoiceTotals AS
SELECT tblInvoice.invInvoiceID, tblInvoice.invClientID, tblInvoice.invInvoiceCreated_dt, tblInvoice.invInvoiceTotal,
       CAST(strftime('%d', tblInvoice.invInvoiceCreated_dt) AS INTEGER) AS invDay,
       CAST(strftime('%m', tblInvoice.invInvoiceCreated_dt) AS INTEGER) AS invMonth,
       CAST(strftime('%Y', tblInvoice.invInvoiceCreated_dt) AS INTEGER) AS invYear,
       tblInvoice.invInvoiceSourceID, tblInvoice.invInvoiceSubTotal, tblInvoice.invVatTotal,
       iif(plPaymentTerms.plPaymentTermsPaid = 0 OR plPaymentTerms.plPaymentTermsPaid IS NULL, 'Due', 'Paid') AS Status,
       plInvoiceSource.plSourceArchive
FROM (tblInvoice LEFT JOIN plPaymentTerms ON tblInvoice.invInvoiceTermsID = plPaymentTerms.plPaymentTermsID)
     LEFT JOIN plInvoiceSource ON tblInvoice.invInvoiceSourceID = plInvoiceSource.plSourceID
WHERE tblInvoice.invInvoiceTypeID = 1;

-- Main window's invoice and quote lists, with the client's phone numbers.
CREATE VIEW qryMainInvoiceList AS
SELECT tblInvoice.invInvoiceID, tblInvoice.invClientID, tblInvoice.invInvoiceOurRef, tblInvoice.invInvoiceTheirRef,
       tblInvoice.invInvoiceCreated_dt, tblInvoice.invInvoiceSent_dt, tblInvoice.invInvoiceComments,
       tblInvoice.invInvoiceNotes, tblInvoice.invInvoiceDeliveryCharge, tblInvoice.invInvoiceTypeID,
       tblInvoice.invInvoiceTermsID, tblInvoice.invInvoiceTotal, tblInvoice.invVatTotal, tblInvoice.invInvoiceSubTotal,
       tblInvoice.invInvoiceAddress, tblInvoice.invServicesSummary, tblInvoice.invInvoiceNumber, tblInvoice.LastInsert,
       tblInvoice.invInvoiceSourceID, tblInvoice.invVATValue, tblInvoice.invPrintDelivery, tblInvoice.invSeqInv,
       tblInvoice.invSeqQuo, tblInvoice.invInvoicePaid_dt, tblClient.cliHomeTel, tblClient.cliWorkTel, tblClient.cliMobile
FROM tblInvoice LEFT JOIN tblClient ON tblInvoice.invClientID = tblClient.cliClientID;

-- The rows the code assumes: the one settings row, user 1 (logged in without a password while the
-- only user), invoice types 1 Invoice and 2 Quote, the Letter, Email and SMS marketing types,
-- resource 1, title 1 (the blank title that an import's unknown titles get), franchise row 1, the
-- Quote Master's package types and features, and the pick lists behind the combo boxes.

INSERT INTO tblSettings (tblSetID, tblSetVAT, tblSetStartForm, tblSetInvPrefix, tblSetInvStartNum, tblSetQuoPrefix,
    tblSetQuoStartNum, tblSetInvShowZero, tblSetSMTPMessDelay, tblSetSMTPBlock, tblSetSMTPBlockDelay, tblSetTaxLabel,
    tblSetTaxValue, tblSetVersion, tblSetCalWorkStart, tblSetCalWorkEnd, tblSetCalView, tblSetRegionID, tblSetOE,
    tblSetCalShowUsers, tblSetQuoHideDimensions, tblSetSMTPPort, tblSetInvEmailSubject, tblSetInvEmailBody,
    tblSetQuoEmailSubject, tblSetQuoEmailBody, tblSettxtURL, tblSettxtURLCredit)
VALUES (1, 0, 0, 'INV', 1, 'QUO', 1, 0, 0, 10, 0, 'VAT', 20, 2, '1899-12-30 08:00:00', '1899-12-30 18:00:00', 0, NULL, 0,
    0, 0, 25, 'Invoice <InvoiceNum>', 'Dear <ClientName>,

Please find attached invoice <InvoiceNum>.

<CurrentUser>
<CompanyName>', 'Quote <QuoteNum>', 'Dear <ClientName>,

Please find attached quote <QuoteNum>.

<CurrentUser>
<CompanyName>', 'http://127.0.0.1:8470/send', 'http://127.0.0.1:8470/credits');

INSERT INTO plUserRole (plUserRoleId, plUserRoleValue, plUserRoleOrder) VALUES (1, 'Administrator', 1), (2, 'User', 2);
INSERT INTO tblUsers (tblUsersID, tblUsersName, tblUsersPosition, tblUsersPassword, tblUsersRoleID)
VALUES (1, 'Administrator', 'Administrator', '', 1);

INSERT INTO plInvoiceType (plInvoiceTypeID, plInvoiceTypeValue, plInvoiceTypeOrder) VALUES (1, 'Invoice', 1), (2, 'Quote', 2);
INSERT INTO plMarketingType (plMarketingTypeID, plMarketingTypeValue, plMarketingTypeOrder)
VALUES (1, 'Letter', 1), (2, 'Email', 2), (3, 'SMS', 3);
INSERT INTO plResources (resResourceID, resResourceName, resColour) VALUES (1, 'Staff 1', -16744193);
INSERT INTO tblFranchise (tblFranchiseID, tblFranchiseReport) VALUES (1, 0);

INSERT INTO plTitle (plTitleId, plTitleValue, plTitleOrder)
VALUES (1, '', 0), (2, 'Mr', 1), (3, 'Mrs', 2), (4, 'Miss', 3), (5, 'Ms', 4), (6, 'Dr', 5);
INSERT INTO plClientType (plClientTypeID, plClientTypeValue, plClientTypeOrder)
VALUES (1, 'Domestic', 1), (2, 'Commercial', 2), (3, 'Landlord', 3), (4, 'Other', 4);
INSERT INTO plSource (plSourceID, plSourceValue, plSourceOrder)
VALUES (1, 'Recommendation', 1), (2, 'Repeat Customer', 2), (3, 'Internet', 3), (4, 'Directory', 4), (5, 'Leaflet', 5), (6, 'Other', 6);
INSERT INTO plInvoiceSource (plSourceID, plSourceValue, plSourceOrder, plSourceArchive)
VALUES (1, 'Telephone', 1, 0), (2, 'Email', 2, 0), (3, 'Website', 3, 0), (4, 'Repeat Booking', 4, 0);
INSERT INTO plPaymentTerms (plPaymentTermsID, plPaymentTermsValue, plPaymentTermsOrder, plPaymentTermsPaid)
VALUES (1, 'Due on Completion', 1, 0), (2, '7 Days', 2, 0), (3, '30 Days', 3, 0), (4, 'Paid - Cash', 4, -1),
       (5, 'Paid - Cheque', 5, -1), (6, 'Paid - Card', 6, -1), (7, 'Paid - Bank Transfer', 7, -1);
INSERT INTO plService (plServiceID, plServiceValue, plServiceOrder, plServiceDescription, plServicePrice)
VALUES (1, 'Carpet Cleaning', 1, 'Hot water extraction carpet cleaning', 0), (2, 'Upholstery Cleaning', 2, 'Upholstery cleaning', 0),
       (3, 'Stain Removal', 3, 'Spot and stain removal', 0), (4, 'Stain Protection', 4, 'Stain protector applied', 0),
       (5, 'Hard Floor Cleaning', 5, 'Hard floor cleaning', 0);
INSERT INTO plSubtractionReason (plSubtractionReasonID, plSubtractionReasonValue, plSubtractionReasonOrder)
VALUES (1, 'Furniture', 1), (2, 'Fitted Units', 2), (3, 'Not Cleaned', 3);
INSERT INTO plTotalAmt (plTotalAmtID, plTotalAmtValue, plTotalAmtMinValue, plTotalAmtMaxValue, plTotalAmtOrder)
VALUES (1, 'Under 100', 0, 99.99, 1), (2, '100 to 250', 100, 249.99, 2), (3, '250 to 500', 250, 499.99, 3),
       (4, '500 and over', 500, 999999, 4);
INSERT INTO tblPickListEditor (pckPiclistID, pckPicklistDesc, pckPicklistTable, pckPicklistNotes, pckPicklistOrder)
VALUES (1, 'Titles', 'plTitle', 'Client titles', 1), (2, 'Client Types', 'plClientType', 'Types of client', 2),
       (3, 'Client Sources', 'plSource', 'How a client heard of you', 3),
       (4, 'Invoice Sources', 'plInvoiceSource', 'How a job came in', 4),
       (5, 'Payment Terms', 'plPaymentTerms', 'Terms of payment, and whether they mean paid', 5),
       (6, 'Marketing Types', 'plMarketingType', 'Kinds of marketing sent to clients', 6),
       (7, 'Subtraction Reasons', 'plSubtractionReason', 'Why an area of a quote is taken off', 7),
       (8, 'Spend Bands', 'plTotalAmt', 'Total spend bands for mail merges', 8);

INSERT INTO splPackageFeatures (plPackageFeaturesID, plPackageFeaturesValue, plPackageFeatures)
VALUES (1, 'Simple Pricing', 1), (2, 'Auto Increase on Item', 2), (3, 'Bases and Backs', 3);
INSERT INTO tblPackageType (plPackageTypeID, plPackageTypeValue, plPackageTypeOrder, plPackageTypeFeaturesID, plPackageTypeDetailsLabel)
VALUES (1, 'Carpets', 1, 1, 'Room'), (2, 'Hard Floors', 2, 2, 'Area'), (3, 'Upholstery', 3, 3, 'Item');
INSERT INTO tblPackage (tblPackageID, tblPackageName, tblPackageOrder, tblPackageTypeID, tblPackageDefault, tblPackageAmt)
VALUES (1, 'Standard Clean', 1, 1, -1, 0), (2, 'Standard Clean', 1, 2, -1, 0), (3, 'Standard Clean', 1, 3, -1, 0);
