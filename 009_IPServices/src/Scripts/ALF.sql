-- ALF: the application log the ALFService writes and lists (tblLog errors, tblAudit changes,
-- tblApplication names of the logging applications).
-- Run as a whole script on the server's master connection; GO lines separate the batches.
IF NOT EXISTS (SELECT name FROM sys.databases WHERE name = N'ALF')
    CREATE DATABASE [ALF]
GO
USE [ALF]
GO
CREATE TABLE [dbo].[tblApplication] (
    [AppID] uniqueidentifier NOT NULL PRIMARY KEY,
    [cAppName] nvarchar(100)
)
GO
CREATE TABLE [dbo].[tblLog] (
    [iLogID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [dCreated] datetime NOT NULL DEFAULT (GETDATE()),
    [cPRISATROAccount] nvarchar(50),
    [AppID] uniqueidentifier,
    [cAppVersion] nvarchar(50),
    [cAppLocation] nvarchar(255),
    [cUserName] nvarchar(100),
    [cMachineName] nvarchar(100),
    [cMachineIPAddress] nvarchar(50),
    [cSourceIPAddress] nvarchar(50),
    [cOperatingSystem] nvarchar(100),
    [cType] nvarchar(100),
    [iErrSeverity] int,
    [cErrMessage] nvarchar(max),
    [cErrDesc] nvarchar(max),
    [cStackTrace] nvarchar(max),
    [cFilePath] nvarchar(500)
)
GO
CREATE TABLE [dbo].[tblAudit] (
    [iAuditID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [dCreated] datetime NOT NULL DEFAULT (GETDATE()),
    [cPRISATROAccount] nvarchar(50),
    [AppID] uniqueidentifier,
    [cAppVersion] nvarchar(50),
    [cAppLocation] nvarchar(255),
    [cUserName] nvarchar(100),
    [cMachineName] nvarchar(100),
    [cMachineIPAddress] nvarchar(50),
    [cSourceIPAddress] nvarchar(50),
    [cOperatingSystem] nvarchar(100),
    [cType] nvarchar(100),
    [cOrigValues] nvarchar(max),
    [cNewValues] nvarchar(max)
)
GO
-- The applications that log: the desktop (modGlobal IPAlfProductID) and the services, whose
-- logging GUID is left empty (Globals.IPServicesLoggingGUID).
INSERT INTO tblApplication (AppID, cAppName) VALUES ('00000000-0000-0000-0000-000000000003', 'InsurancePro')
INSERT INTO tblApplication (AppID, cAppName) VALUES ('00000000-0000-0000-0000-000000000000', 'IPServices')
GO
