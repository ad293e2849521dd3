-- The database behind the connection strings that PRISATRO.Utilities (014) reads from appSettings
-- (inhouse/live ConnectionString, ModifyConnectionString, RUOKConnectionString,
-- ViewState*ConnectionString): RUOK account validation, page view state, web exception/event log,
-- and the text encryption procedures. Point those settings at this database.
-- Run as a whole script on the server's master connection; GO lines separate the batches.
IF NOT EXISTS (SELECT name FROM sys.databases WHERE name = N'PRISATROUtilities')
    CREATE DATABASE [PRISATROUtilities]
GO
USE [PRISATROUtilities]
GO
CREATE TABLE [dbo].[tblRUOKValidationAllen] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [AgAcctNum] varchar(10),
    [PPCode] varchar(10),
    [AgPrimaryAcct] char(1),
    [AgName] nvarchar(100),
    [AgAddress] nvarchar(100),
    [AgCity] nvarchar(50),
    [AgState] nvarchar(10),
    [AgZip] nvarchar(10),
    [AgEmailAddr] nvarchar(100),
    [btAgEmailAddr] nvarchar(100),
    [MaintDueDate] datetime
)
GO
CREATE TABLE [dbo].[tblAgencies] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [AgencyAccountNumber] varchar(10),
    [NumUnitsPurchased] int,
    [NumUsers] int,
    [NumActiveCompanies] int
)
GO
CREATE TABLE [dbo].[tblViewState] (
    [ViewStateId] uniqueidentifier NOT NULL PRIMARY KEY,
    [Value] text,
    [CompressedValue] image,
    [Page] varchar(200),
    [DateModified] datetime NOT NULL DEFAULT (GETDATE())
)
GO
CREATE TABLE [dbo].[tblExceptionLog] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [DateCreated] datetime NOT NULL DEFAULT (GETDATE()),
    [UserID] int,
    [Message] varchar(255),
    [ExceptionType] varchar(255),
    [Source] varchar(255),
    [StackTrace] varchar(1024),
    [TargetSite] varchar(255),
    [CustomData] varchar(255),
    [WhereHandled] varchar(25)
)
GO
CREATE TABLE [dbo].[tblEventLog] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [DateCreated] datetime NOT NULL DEFAULT (GETDATE()),
    [UserID] int,
    [Message] varchar(255),
    [CustomData] varchar(255)
)
GO
CREATE MASTER KEY ENCRYPTION BY PASSWORD = 'PRISATRO-utilities-master-key-1'
GO
CREATE CERTIFICATE PasswordFieldCertificate WITH SUBJECT = 'PRISATRO text encryption'
GO
CREATE SYMMETRIC KEY PasswordFieldSymmetricKey WITH ALGORITHM = AES_256 ENCRYPTION BY CERTIFICATE PasswordFieldCertificate
GO
-- ObjectSqlDbPersistence.GetEncryptedString / GetPlainTextString
CREATE PROCEDURE [dbo].[stpEncryptText]
    @plainText varchar(256)
AS
BEGIN
    SET NOCOUNT ON
    OPEN SYMMETRIC KEY PasswordFieldSymmetricKey DECRYPTION BY CERTIFICATE PasswordFieldCertificate
    SELECT CONVERT(varchar(256), EncryptByKey(Key_GUID('PasswordFieldSymmetricKey'), @plainText)) AS EncryptedText
    CLOSE SYMMETRIC KEY PasswordFieldSymmetricKey
END
GO
CREATE PROCEDURE [dbo].[stpDecryptText]
    @encryptedText varchar(256)
AS
BEGIN
    SET NOCOUNT ON
    OPEN SYMMETRIC KEY PasswordFieldSymmetricKey DECRYPTION BY CERTIFICATE PasswordFieldCertificate
    SELECT CONVERT(varchar(256), DecryptByKey(CONVERT(varbinary(256), @encryptedText))) AS PlainText
    CLOSE SYMMETRIC KEY PasswordFieldSymmetricKey
END
GO
-- SqlPageStatePersister: view state kept per page request id, as text or compressed bytes.
CREATE PROCEDURE [dbo].[stpLoadViewState]
    @viewStateId uniqueidentifier
AS
BEGIN
    SET NOCOUNT ON
    SELECT [Value] FROM tblViewState WHERE ViewStateId = @viewStateId
END
GO
CREATE PROCEDURE [dbo].[stpSaveViewState]
    @guidViewStateId uniqueidentifier,
    @txtValue text,
    @strPage varchar(200)
AS
BEGIN
    SET NOCOUNT ON
    DELETE FROM tblViewState WHERE ViewStateId = @guidViewStateId
    INSERT INTO tblViewState (ViewStateId, [Value], [Page], DateModified) VALUES (@guidViewStateId, @txtValue, @strPage, GETDATE())
END
GO
CREATE PROCEDURE [dbo].[stpLoadViewStateCompressed]
    @viewStateId uniqueidentifier
AS
BEGIN
    SET NOCOUNT ON
    SELECT CompressedValue AS [Value] FROM tblViewState WHERE ViewStateId = @viewStateId
END
GO
CREATE PROCEDURE [dbo].[stpSaveViewStateCompressed]
    @guidViewStateId uniqueidentifier,
    @imgValue image,
    @strPage varchar(200)
AS
BEGIN
    SET NOCOUNT ON
    DELETE FROM tblViewState WHERE ViewStateId = @guidViewStateId
    INSERT INTO tblViewState (ViewStateId, CompressedValue, [Page], DateModified) VALUES (@guidViewStateId, @imgValue, @strPage, GETDATE())
END
GO
-- WebLogger.LogException / LogEvent
CREATE PROCEDURE [dbo].[stpInsertException]
    @UserID int,
    @Message varchar(255),
    @ExceptionType varchar(255),
    @Source varchar(255),
    @StackTrace varchar(1024),
    @TargetSite varchar(255),
    @CustomData varchar(255),
    @WhereHandled varchar(25)
AS
BEGIN
    SET NOCOUNT ON
    INSERT INTO tblExceptionLog (UserID, [Message], ExceptionType, [Source], StackTrace, TargetSite, CustomData, WhereHandled)
    VALUES (@UserID, @Message, @ExceptionType, @Source, @StackTrace, @TargetSite, @CustomData, @WhereHandled)
END
GO
CREATE PROCEDURE [dbo].[stpInsertEvent]
    @UserID int,
    @Message varchar(255),
    @CustomData varchar(255)
AS
BEGIN
    SET NOCOUNT ON
    INSERT INTO tblEventLog (UserID, [Message], CustomData) VALUES (@UserID, @Message, @CustomData)
END
GO
-- RUOKValidator: the product codes an account holds (PPCODE; characters 3-4 name the state,
-- e.g. CPTXSW). Web products end in WB, homeowner web products start with HO.
CREATE PROCEDURE [dbo].[stpGetProductsForAgency]
    @strAgencyAccountNumber varchar(10)
AS
BEGIN
    SET NOCOUNT ON
    SELECT DISTINCT PPCode AS PPCODE FROM tblRUOKValidationAllen WHERE AgAcctNum = @strAgencyAccountNumber
END
GO
CREATE PROCEDURE [dbo].[stpGetWebProductsForAgency]
    @strAgencyAccountNumber varchar(10)
AS
BEGIN
    SET NOCOUNT ON
    SELECT DISTINCT PPCode AS PPCODE FROM tblRUOKValidationAllen WHERE AgAcctNum = @strAgencyAccountNumber AND PPCode LIKE '____WB'
END
GO
CREATE PROCEDURE [dbo].[stpGetHOWebProductsForAgency]
    @strAgencyAccountNumber varchar(10)
AS
BEGIN
    SET NOCOUNT ON
    SELECT DISTINCT PPCode AS PPCODE FROM tblRUOKValidationAllen WHERE AgAcctNum = @strAgencyAccountNumber AND PPCode LIKE 'HO__WB'
END
GO
