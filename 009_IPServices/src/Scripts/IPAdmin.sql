-- IPAdmin: the central account database the services reach with "USE IPAdmin" (008, 009, 010):
-- agency accounts, database servers, logins, reports, pending cloud syncs, desktop versions, FTP errors.
-- Run as a whole script on the server's master connection; GO lines separate the batches.
IF NOT EXISTS (SELECT name FROM sys.databases WHERE name = N'IPAdmin')
    CREATE DATABASE [IPAdmin]
GO
USE [IPAdmin]
GO
CREATE TABLE [dbo].[tblIPAccounts] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [sqlUserID] nvarchar(100),
    [sqlDatabaseName] nvarchar(128),
    [prisatroAccountNum] nvarchar(10),
    [usersAllowed] int NOT NULL DEFAULT (1),
    [accountActive] bit NOT NULL DEFAULT (1),
    [supportFlag] bit NOT NULL DEFAULT (0),
    [hostServer] nvarchar(100),
    [MaintenanceMode] bit NOT NULL DEFAULT (0),
    [SetupDate] datetime,
    [AgencyName] nvarchar(100),
    [SQLServer] nvarchar(100),
    [SQLPassword] nvarchar(100),
    [FTPUserName] nvarchar(100),
    [FTPPassword] nvarchar(100),
    [FTPDirectory] nvarchar(255),
    [Status] nvarchar(20) NOT NULL DEFAULT ('Active'),
    [AccountGUID] uniqueidentifier,
    [IntegrationUserID] nvarchar(100),
    [IntegrationPassword] nvarchar(100),
    [CloudCopyCompleted] bit NOT NULL DEFAULT (0),
    [CloudDeleted] bit NOT NULL DEFAULT (0)
)
GO
CREATE TABLE [dbo].[tblServers] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ServerName] nvarchar(100),
    [PortNumber] int,
    [TestServer] bit NOT NULL DEFAULT (0),
    [Deleted] bit NOT NULL DEFAULT (0)
)
GO
CREATE TABLE [dbo].[tblLoginLog] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [AgencyID] nvarchar(10),
    [UniqueID] uniqueidentifier,
    [ComputerName] nvarchar(100),
    [OSLogin] nvarchar(100),
    [IPLogin] nvarchar(100),
    [IPLoginLocationID] int,
    [Active] bit NOT NULL DEFAULT (1),
    [KillSwitch] bit NOT NULL DEFAULT (0),
    [Killer] varchar(250),
    [LastCheckinTime] datetime DEFAULT (GETDATE())
)
GO
CREATE TABLE [dbo].[tblReports] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Type] nvarchar(50),
    [SubType] nvarchar(50),
    [Name] nvarchar(200),
    [SumText] nvarchar(200),
    [SumFieldName] nvarchar(100),
    [Query] nvarchar(max),
    [LocationClause] nvarchar(max),
    [XAxisField] nvarchar(100),
    [YAxisField] nvarchar(100),
    [XAxisType] nvarchar(50),
    [YAxisType] nvarchar(50),
    [XAxisFieldFriendlyName] nvarchar(100),
    [YAxisFieldFriendlyName] nvarchar(100),
    [ReportResultType] int,
    [ReportTemplateURL] nvarchar(500),
    [ReportRowTemplateURL] nvarchar(500),
    [ReportTitle] nvarchar(200),
    [ToolTipText] nvarchar(500),
    [AgencyGUID] uniqueidentifier,
    [Deleted] bit NOT NULL DEFAULT (0),
    [DateDeleted] datetime,
    [DateModified] datetime DEFAULT (GETDATE()),
    [InTesting] bit NOT NULL DEFAULT (0)
)
GO
CREATE TABLE [dbo].[tblReportParameters] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ReportID] int,
    [TableName] nvarchar(100),
    [FieldName] nvarchar(100),
    [WhereClause] nvarchar(max),
    [Deleted] bit NOT NULL DEFAULT (0)
)
GO
CREATE TABLE [dbo].[tblPendingSync] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [accountId] nvarchar(10),
    [accountUniqueId] uniqueidentifier,
    [supplementalId] int,
    [timestamp] datetime DEFAULT (GETDATE()),
    [completed] bit NOT NULL DEFAULT (0),
    [completedTime] datetime,
    [errorCount] int NOT NULL DEFAULT (0),
    [lastErrorTime] datetime,
    [ActionDelete] bit NOT NULL DEFAULT (0)
)
GO
CREATE TABLE [dbo].[tblIPVersionDotNet] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [iMajor] int,
    [iMinor] int,
    [iBuild] int,
    [iRevision] int,
    [bIsActive] bit NOT NULL DEFAULT (0),
    [bInTesting] bit NOT NULL DEFAULT (0),
    [cRestrictionList] nvarchar(max) NOT NULL DEFAULT (''),
    [cUpdateURL] nvarchar(500),
    [bEnforceMajor] bit NOT NULL DEFAULT (1),
    [bEnforceMinor] bit NOT NULL DEFAULT (1),
    [bEnforceBuild] bit NOT NULL DEFAULT (1),
    [bEnforceRevision] bit NOT NULL DEFAULT (1),
    [iMaxMajorDiff] int NOT NULL DEFAULT (0),
    [iMaxMinorDiff] int NOT NULL DEFAULT (0),
    [iMaxBuildDiff] int NOT NULL DEFAULT (0),
    [iMaxRevisionDiff] int NOT NULL DEFAULT (0)
)
GO
CREATE TABLE [dbo].[tblFTPErrorLog] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ftpDateTime] datetime,
    [ftpUserName] nvarchar(100),
    [ftpErrorDesc] nvarchar(max),
    [prisatroAccountNum] nvarchar(10)
)
GO
-- sp_LoginPing (LoginStatusCheck): records a known login's check-in and hands back the check-in
-- time and whether another user has killed the login.
CREATE PROCEDURE [dbo].[sp_LoginPing]
    @LoginID int,
    @Active bit,
    @CheckinTime datetime OUTPUT,
    @ShouldKill bit OUTPUT,
    @KilledBy varchar(250) OUTPUT
AS
BEGIN
    SET NOCOUNT ON
    UPDATE tblLoginLog SET LastCheckinTime = GETDATE(), Active = @Active WHERE ID = @LoginID
    SET @CheckinTime = GETDATE()
    SET @ShouldKill = 0
    SET @KilledBy = ''
    SELECT @CheckinTime = LastCheckinTime, @ShouldKill = KillSwitch, @KilledBy = ISNULL(Killer, '')
    FROM tblLoginLog WHERE ID = @LoginID
END
GO
-- sp_AddPendingSyncRecord (SupplementalSqlDbPersistence.UpdateSyncTable): queues a saved or
-- deleted supplemental file of an account for the cloud copy; an open entry for the same file is
-- reused.
CREATE PROCEDURE [dbo].[sp_AddPendingSyncRecord]
    @accountId nvarchar(10),
    @uniqueId nvarchar(36),
    @supplementalId int,
    @actionDelete bit
AS
BEGIN
    SET NOCOUNT ON
    IF EXISTS (SELECT id FROM tblPendingSync WHERE accountId = @accountId AND accountUniqueId = @uniqueId AND supplementalId = @supplementalId AND completed = 0)
        UPDATE tblPendingSync SET ActionDelete = @actionDelete, [timestamp] = GETDATE()
        WHERE accountId = @accountId AND accountUniqueId = @uniqueId AND supplementalId = @supplementalId AND completed = 0
    ELSE
        INSERT INTO tblPendingSync (accountId, accountUniqueId, supplementalId, [timestamp], completed, errorCount, ActionDelete)
        VALUES (@accountId, @uniqueId, @supplementalId, GETDATE(), 0, 0, @actionDelete)
END
GO
-- sp_PurgePendingSyncFiles (PendingSyncFileUtilities.PurgeSyncFiles): removes finished entries.
CREATE PROCEDURE [dbo].[sp_PurgePendingSyncFiles]
AS
BEGIN
    DELETE FROM tblPendingSync WHERE completed = 1
END
GO
INSERT INTO tblServers (ServerName, PortNumber, TestServer, Deleted) VALUES ('IPA1', 1855, 0, 0)
GO
