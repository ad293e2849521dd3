-- IPForms: the forms library the IPForms web service lists and maintains (tblForms, tblApplications).
-- Run as a whole script on the server's master connection; GO lines separate the batches.
IF NOT EXISTS (SELECT name FROM sys.databases WHERE name = N'IPForms')
    CREATE DATABASE [IPForms]
GO
USE [IPForms]
GO
CREATE TABLE [dbo].[tblApplications] (
    [id] uniqueidentifier NOT NULL DEFAULT (NEWID()) PRIMARY KEY,
    [ApplicationName] nvarchar(100),
    [Active] bit NOT NULL DEFAULT (1)
)
GO
CREATE TABLE [dbo].[tblForms] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [FormName] nvarchar(200),
    [FormFilename] nvarchar(500),
    [FormType] nvarchar(20),
    [Mapped] bit NOT NULL DEFAULT (0),
    [ApplicationID] uniqueidentifier,
    [FormDescription] nvarchar(max),
    [Misc1] nvarchar(255) NOT NULL DEFAULT (''),
    [Misc2] nvarchar(255) NOT NULL DEFAULT (''),
    [Misc3] nvarchar(255) NOT NULL DEFAULT (''),
    [FormURL] nvarchar(500) NOT NULL DEFAULT (''),
    [Active] bit NOT NULL DEFAULT (1),
    [CreationDate] datetime NOT NULL DEFAULT (GETDATE()),
    [LastModifiedDate] datetime NOT NULL DEFAULT (GETDATE())
)
GO
