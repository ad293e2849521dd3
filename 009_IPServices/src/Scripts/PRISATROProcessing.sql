-- PRISATROProcessing: the usage ("TIPS") log that Tips.PostTips writes through stpInsertTIPSLog.
-- Run as a whole script on the server's master connection; GO lines separate the batches.
IF NOT EXISTS (SELECT name FROM sys.databases WHERE name = N'PRISATROProcessing')
    CREATE DATABASE [PRISATROProcessing]
GO
USE [PRISATROProcessing]
GO
CREATE TABLE [dbo].[tblTIPS] (
    [cRecordSerialNo] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [cDateTime] datetime,
    [cRevisionNumber] nvarchar(50),
    [cPRISATROAccountNumber] nvarchar(10),
    [cSourceIPAddress] nvarchar(50),
    [cMachineName] nvarchar(100),
    [cMachineIPAddress] nvarchar(50),
    [cDotNetVersion] nvarchar(50),
    [cOperatingSys] nvarchar(200),
    [cAgencyName] nvarchar(100),
    [cAgencyStreet] nvarchar(100),
    [cAgencyCity] nvarchar(50),
    [cAgencyState] nvarchar(10),
    [cAgencyZip] nvarchar(10),
    [cNumberOfUsers] int,
    [cNumberOfCompanies] int,
    [cNumberOfPolicies] int,
    [cNumberOfQuotes] int,
    [cNumberOfPayments] int,
    [cNumberOfChecks] int,
    [cNumberOfPrintedChecks] int,
    [cNumberOfImages] int,
    [cNumberOfNotes] int,
    [cNumberOfReminders] int,
    [cNumberOfForms] int,
    [cNumberOfCusLetters] int,
    [cNumberOfSavedLetters] int,
    [cNumberOfEmailAccounts] int,
    [cNumberOfEmailMsgs] int,
    [cNumberOfCertHolders] int,
    [cNumberOfEndorsements] int,
    [cNumberOfCancel] int,
    [cNumberOfContacts] int,
    [cStartDate] datetime,
    [cVendorID] nvarchar(10),
    [cTransactionType] nvarchar(10),
    [cPurchased] char(1)
)
GO
-- stpInsertTIPSLog: one usage row; the caller reads the new serial number from the first column.
CREATE PROCEDURE [dbo].[stpInsertTIPSLog]
    @cDateTime datetime, @cRevisionNumber nvarchar(50), @cPRISATROAccountNumber nvarchar(10),
    @cSourceIPAddress nvarchar(50), @cMachineName nvarchar(100), @cMachineIPAddress nvarchar(50),
    @cDotNetVersion nvarchar(50), @cOperatingSys nvarchar(200), @cAgencyName nvarchar(100),
    @cAgencyStreet nvarchar(100), @cAgencyCity nvarchar(50), @cAgencyState nvarchar(10), @cAgencyZip nvarchar(10),
    @cNumberOfUsers int, @cNumberOfCompanies int, @cNumberOfPolicies int, @cNumberOfQuotes int,
    @cNumberOfPayments int, @cNumberOfChecks int, @cNumberOfPrintedChecks int, @cNumberOfImages int,
    @cNumberOfNotes int, @cNumberOfReminders int, @cNumberOfForms int, @cNumberOfCusLetters int,
    @cNumberOfSavedLetters int, @cNumberOfEmailAccounts int, @cNumberOfEmailMsgs int,
    @cNumberOfCertHolders int, @cNumberOfEndorsements int, @cNumberOfCancel int, @cNumberOfContacts int,
    @cStartDate datetime, @cVendorID nvarchar(10), @cTransactionType nvarchar(10), @cPurchased char(1)
AS
BEGIN
    SET NOCOUNT ON
    INSERT INTO tblTIPS (cDateTime, cRevisionNumber, cPRISATROAccountNumber, cSourceIPAddress, cMachineName, cMachineIPAddress,
        cDotNetVersion, cOperatingSys, cAgencyName, cAgencyStreet, cAgencyCity, cAgencyState, cAgencyZip,
        cNumberOfUsers, cNumberOfCompanies, cNumberOfPolicies, cNumberOfQuotes, cNumberOfPayments, cNumberOfChecks,
        cNumberOfPrintedChecks, cNumberOfImages, cNumberOfNotes, cNumberOfReminders, cNumberOfForms, cNumberOfCusLetters,
        cNumberOfSavedLetters, cNumberOfEmailAccounts, cNumberOfEmailMsgs, cNumberOfCertHolders, cNumberOfEndorsements,
        cNumberOfCancel, cNumberOfContacts, cStartDate, cVendorID, cTransactionType, cPurchased)
    VALUES (@cDateTime, @cRevisionNumber, @cPRISATROAccountNumber, @cSourceIPAddress, @cMachineName, @cMachineIPAddress,
        @cDotNetVersion, @cOperatingSys, @cAgencyName, @cAgencyStreet, @cAgencyCity, @cAgencyState, @cAgencyZip,
        @cNumberOfUsers, @cNumberOfCompanies, @cNumberOfPolicies, @cNumberOfQuotes, @cNumberOfPayments, @cNumberOfChecks,
        @cNumberOfPrintedChecks, @cNumberOfImages, @cNumberOfNotes, @cNumberOfReminders, @cNumberOfForms, @cNumberOfCusLetters,
        @cNumberOfSavedLetters, @cNumberOfEmailAccounts, @cNumberOfEmailMsgs, @cNumberOfCertHolders, @cNumberOfEndorsements,
        @cNumberOfCancel, @cNumberOfContacts, @cStartDate, @cVendorID, @cTransactionType, @cPurchased)
    SELECT CAST(SCOPE_IDENTITY() AS int) AS Id
END
GO
