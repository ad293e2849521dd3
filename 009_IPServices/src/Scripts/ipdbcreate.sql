-- InsurancePro agency database (IP_<user>, IPTest): every table, the lookup rows and the stored
-- procedures the desktop (007), IPCoreLib (008) and the services (009, 010) use.
-- Database.FillDB runs this file batch by batch (GO lines split it) and puts "USE [<database>];"
-- before every batch, so each batch runs in the new agency database. Because of that USE, a
-- procedure is created through EXEC: CREATE PROCEDURE must be the first statement of its batch.
-- Column types follow the typed DataSet ipmainDataSet and its table adapters; tables and columns
-- only inline SQL names take the types their use implies.
CREATE TABLE [dbo].[accidentInfo] (
    [accID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [clientID] int,
    [accDate] datetime,
    [driverNum] int,
    [driverFName] nvarchar(255),
    [driverLName] nvarchar(20),
    [violation] nvarchar(250),
    [accNotes] ntext,
    [attr1] nvarchar(20),
    [attr2] nvarchar(20)
)
GO
CREATE TABLE [dbo].[Accounts] (
    [accountID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Account] nvarchar(100),
    [Type] nvarchar(10),
    [qbAccount] nvarchar(100),
    [defaultAmount] money,
    [defaultFee] money,
    [minAmount] money,
    [minFee] money
)
GO
CREATE TABLE [dbo].[agencyInfo] (
    [agencyID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [agencyName] nvarchar(50),
    [agencyAddressLine1] nvarchar(50),
    [agencyAddressLine2] nvarchar(20),
    [agencyAddressCity] nvarchar(20),
    [agencyAddressState] nvarchar(10),
    [agencyAddressZip] nvarchar(10),
    [agencyPhone1] nvarchar(15),
    [agencyPhone2] nvarchar(15),
    [agencyFax] nvarchar(15),
    [currentCheckNum] int,
    [first] smallint,
    [startBalance] nvarchar(50),
    [endBalance] nvarchar(50),
    [startDate] datetime,
    [count] int,
    [logo] nvarchar(200),
    [logonRequired] smallint,
    [expDate] datetime,
    [Registered] smallint,
    [codeName] nvarchar(100),
    [aaLocID] nvarchar(10),
    [demo] smallint,
    [DateDeleted] datetime,
    [DateModified] datetime,
    [Deleted] bit DEFAULT (0),
    [DeletedBy] int,
    [batchID] uniqueidentifier,
    [DateCreated] datetime,
    [DefaultBankAccountID] int,
    [AgencyBuzzLocationID] int
)
GO
CREATE TABLE [dbo].[agentInfo] (
    [agentID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [agentName] nvarchar(255),
    [agentAddressLine1] nvarchar(255),
    [agentAddressLine2] nvarchar(255),
    [agentAddressCity] nvarchar(255),
    [agentAddressState] nvarchar(255),
    [agentAddressZip] nvarchar(255),
    [agentPhone1] nvarchar(255),
    [agentPhone2] nvarchar(255),
    [agentNotes] nvarchar(255),
    [agentPayType] nvarchar(255),
    [agentRate] int,
    [agentCommPercent] float,
    [agentActive] smallint,
    [userID] nvarchar(255),
    [password] nvarchar(255),
    [adminAccess] smallint,
    [accessReport] smallint,
    [accessDeletePay] smallint,
    [accessDaily] smallint,
    [accessSetupAgency] smallint,
    [accessReconcile] smallint,
    [accessWriteCheck] smallint,
    [aaAgentID] nvarchar(255),
    [agencyID] int,
    [accessPost] smallint,
    [logged] smallint,
    [signPic] nvarchar(255),
    [prefill] smallint,
    [agentFlatFee] money,
    [password_enc] varchar(256),
    [batchID] uniqueidentifier,
    [DateCreated] datetime,
    [DateModified] datetime,
    [DateDeleted] datetime,
    [Deleted] bit DEFAULT (0),
    [DeletedBy] int,
    [bLocked] int,
    [AgencyBuzzID] int,
    [EZLynxID] nvarchar(50),
    [VelsaRioID] nvarchar(50),
    [DefaultBankAccountID] int
)
GO
CREATE TABLE [dbo].[AgentLocations] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [AgentId] int,
    [LocationId] int,
    [Deleted] bit DEFAULT (0)
)
GO
CREATE TABLE [dbo].[bankAccounts] (
    [bankID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [agencyID] int,
    [accName] nvarchar(200),
    [accType] nvarchar(200),
    [accBalance] money,
    [accStartBal] money,
    [startBalance] money,
    [endBalance] money
)
GO
CREATE TABLE [dbo].[bridgeInfo] (
    [clientID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [policyEffDate] datetime,
    [policyTerm] nvarchar(20),
    [policyTermIndex] int,
    [policyExpDate] datetime,
    [policyRenDate] datetime,
    [policyType] nvarchar(20),
    [policyTypeIndex] int,
    [applicantName] nvarchar(40),
    [addressStreet] nvarchar(60),
    [addressCity] nvarchar(20),
    [addressState] nvarchar(10),
    [addressZip] nvarchar(10),
    [homePhone] nvarchar(15),
    [workPhone] nvarchar(15),
    [ownHome] smallint,
    [priorInsurance] smallint,
    [priorMarket] nvarchar(50),
    [priorMarketIndex] int,
    [priorLapse] nvarchar(50),
    [priorLapseIndex] int,
    [numDrivers] int,
    [numVeh] int,
    [fName1] nvarchar(20),
    [lName1] nvarchar(20),
    [dob1] nvarchar(10),
    [gender1] nvarchar(6),
    [gender1index] int,
    [married1] nvarchar(10),
    [married1index] int,
    [relation1] nvarchar(10),
    [relation1index] int,
    [dl1] nvarchar(15),
    [dlstate1] nvarchar(10),
    [dlyear1] nvarchar(10),
    [ssn1] nvarchar(12),
    [fName2] nvarchar(20),
    [lName2] nvarchar(20),
    [dob2] nvarchar(10),
    [gender2] nvarchar(6),
    [married2] nvarchar(10),
    [relation2] nvarchar(10),
    [gender2index] int,
    [married2index] int,
    [relation2index] int,
    [dl2] nvarchar(15),
    [dlstate2] nvarchar(10),
    [dlyear2] nvarchar(10),
    [ssn2] nvarchar(12),
    [fName3] nvarchar(20),
    [lName3] nvarchar(20),
    [dob3] nvarchar(10),
    [gender3] nvarchar(6),
    [married3] nvarchar(10),
    [relation3] nvarchar(10),
    [gender3index] int,
    [married3index] int,
    [relation3index] int,
    [dl3] nvarchar(15),
    [dlstate3] nvarchar(10),
    [dlyear3] nvarchar(10),
    [ssn3] nvarchar(12),
    [fName4] nvarchar(20),
    [lName4] nvarchar(20),
    [dob4] nvarchar(10),
    [gender4] nvarchar(6),
    [married4] nvarchar(10),
    [relation4] nvarchar(10),
    [gender4index] int,
    [married4index] int,
    [relation4index] int,
    [dl4] nvarchar(15),
    [dlstate4] nvarchar(10),
    [dlyear4] nvarchar(10),
    [dlyear1Index] int,
    [dlyear2Index] int,
    [dlyear3Index] int,
    [dlyear4Index] int,
    [ssn4] nvarchar(12),
    [bodily] nvarchar(10),
    [property] nvarchar(10),
    [medical] nvarchar(10),
    [pip] nvarchar(10),
    [unbi] nvarchar(10),
    [unpd] nvarchar(10),
    [uimbi] nvarchar(10),
    [uimpd] nvarchar(10),
    [bodilyIndex] int,
    [propertyIndex] int,
    [medicalIndex] int,
    [pipIndex] int,
    [unbiIndex] int,
    [unpdIndex] int,
    [vin1] nvarchar(20),
    [year1] nvarchar(4),
    [make1] nvarchar(20),
    [model1] nvarchar(20),
    [style1] nvarchar(20),
    [coll1] nvarchar(10),
    [comp1] nvarchar(10),
    [rent1] nvarchar(10),
    [tow1] nvarchar(10),
    [vin2] nvarchar(20),
    [year2] nvarchar(4),
    [make2] nvarchar(20),
    [model2] nvarchar(20),
    [style2] nvarchar(20),
    [coll2] nvarchar(10),
    [comp2] nvarchar(10),
    [rent2] nvarchar(10),
    [tow2] nvarchar(10),
    [vin3] nvarchar(20),
    [year3] nvarchar(4),
    [make3] nvarchar(20),
    [model3] nvarchar(20),
    [style3] nvarchar(20),
    [coll3] nvarchar(10),
    [comp3] nvarchar(10),
    [rent3] nvarchar(10),
    [tow3] nvarchar(10),
    [vin4] nvarchar(20),
    [year4] nvarchar(4),
    [make4] nvarchar(20),
    [model4] nvarchar(20),
    [style4] nvarchar(20),
    [coll4] nvarchar(10),
    [comp4] nvarchar(10),
    [rent4] nvarchar(10),
    [tow4] nvarchar(10),
    [make1Index] int,
    [model1Index] int,
    [style1Index] int,
    [make2Index] int,
    [model2Index] int,
    [style2Index] int,
    [make3Index] int,
    [model3Index] int,
    [style3Index] int,
    [make4Index] int,
    [model4Index] int,
    [style4Index] int,
    [quoteStatus] nvarchar(10),
    [policyNum] nvarchar(15),
    [fileNum] nvarchar(50),
    [companyID] int,
    [agentID] int,
    [premium] money,
    [companyFee] money,
    [agencyFee] money,
    [agencyCommission] money,
    [agentCommission] money,
    [downPayment] money,
    [monthlyPayment] money,
    [polCanDate] datetime,
    [businessName] nvarchar(100),
    [uec] money,
    [DnPayType] nvarchar(255),
    [Coverage] nvarchar(255),
    [email] nvarchar(100),
    [sellDate] datetime,
    [clientEmail] nvarchar(200),
    [Assoc] int,
    [aaClientID] int,
    [AAcid] nvarchar(10),
    [AApid] nvarchar(10),
    [agencyID] int,
    [cellPhone] nvarchar(20),
    [otherPhone] nvarchar(20),
    [agentPaid] smallint DEFAULT (0),
    [MAddLine1] nvarchar(250),
    [MAddCity] nvarchar(50),
    [MAddSt] nvarchar(25),
    [MAddZip] nvarchar(10),
    [policyNum2] nvarchar(50),
    [Carrier1] nvarchar(100),
    [Carrier2] nvarchar(100),
    [pmtDueDay] smallint,
    [directDebit] smallint,
    [pmtType] smallint,
    [clientNote] nvarchar(max),
    [drExclude1] smallint,
    [drExclude2] smallint,
    [drExclude3] smallint,
    [drExclude4] smallint,
    [drSR22_1] smallint,
    [drSR22_2] smallint,
    [drSR22_3] smallint,
    [drSR22_4] smallint,
    [id] int,
    [dl1_enc] varchar(256),
    [dl2_enc] varchar(256),
    [dl3_enc] varchar(256),
    [dl4_enc] varchar(256),
    [dl5_enc] varchar(256),
    [dl6_enc] varchar(256),
    [ssn1_enc] varchar(256),
    [ssn2_enc] varchar(256),
    [ssn3_enc] varchar(256),
    [ssn4_enc] varchar(256),
    [ssn5_enc] varchar(256),
    [ssn6_enc] varchar(256),
    [fName5] nvarchar(20),
    [lName5] nvarchar(20),
    [dob5] nvarchar(10),
    [gender5] nvarchar(6),
    [married5] nvarchar(10),
    [relation5] nvarchar(10),
    [gender5index] int,
    [married5index] int,
    [relation5index] int,
    [dl5] nvarchar(15),
    [dlstate5] nvarchar(10),
    [dlyear5] nvarchar(10),
    [dlyear5Index] int,
    [ssn5] nvarchar(12),
    [vin5] nvarchar(20),
    [year5] nvarchar(4),
    [make5] nvarchar(20),
    [model5] nvarchar(20),
    [style5] nvarchar(20),
    [coll5] nvarchar(10),
    [comp5] nvarchar(10),
    [rent5] nvarchar(10),
    [tow5] nvarchar(10),
    [make5Index] int,
    [model5Index] int,
    [style5Index] int,
    [drExclude5] smallint,
    [drSR22_5] smallint,
    [fName6] nvarchar(20),
    [lName6] nvarchar(20),
    [dob6] nvarchar(10),
    [gender6] nvarchar(6),
    [married6] nvarchar(10),
    [relation6] nvarchar(10),
    [gender6index] int,
    [married6index] int,
    [relation6index] int,
    [dl6] nvarchar(15),
    [dlstate6] nvarchar(10),
    [dlyear6] nvarchar(10),
    [dlyear6Index] int,
    [ssn6] nvarchar(12),
    [vin6] nvarchar(20),
    [year6] nvarchar(4),
    [make6] nvarchar(20),
    [model6] nvarchar(20),
    [style6] nvarchar(20),
    [coll6] nvarchar(10),
    [comp6] nvarchar(10),
    [rent6] nvarchar(10),
    [tow6] nvarchar(10),
    [make6Index] int,
    [model6Index] int,
    [style6Index] int,
    [drExclude6] smallint,
    [drSR22_6] smallint
)
GO
CREATE TABLE [dbo].[Carriers] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [carrier] nvarchar(250)
)
GO
CREATE TABLE [dbo].[certInfo] (
    [lienID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [lienName] nvarchar(100),
    [lienType] nvarchar(100),
    [lienAddress] nvarchar(200),
    [lienPhone] nvarchar(100),
    [lienFax] nvarchar(100),
    [lienNotes] nvarchar(200),
    [binder] smallint,
    [clientID] int,
    [lienDate] datetime,
    [loanNum] nvarchar(100),
    [vehDesc] nvarchar(200),
    [CarNum] int,
    [bridgeID] int
)
GO
CREATE TABLE [dbo].[checkActive] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [checkFor] int,
    [checkBy] int
)
GO
CREATE TABLE [dbo].[checkSettings] (
    [dateTop] float,
    [dateLeft] float,
    [payeeTop] float,
    [payeeLeft] float,
    [namountTop] float,
    [namountLeft] float,
    [wamountTop] float,
    [wamountLeft] float,
    [memoTop] float,
    [memoLeft] float
)
GO
CREATE TABLE [dbo].[clientInfo] (
    [clientID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [policyEffDate] datetime,
    [policyTerm] nvarchar(20),
    [policyTermIndex] int,
    [policyExpDate] datetime,
    [policyRenDate] datetime,
    [policyType] nvarchar(20),
    [policyTypeIndex] int,
    [applicantName] nvarchar(40),
    [addressStreet] nvarchar(60),
    [addressCity] nvarchar(20),
    [addressState] nvarchar(10),
    [addressZip] nvarchar(10),
    [homePhone] nvarchar(15),
    [workPhone] nvarchar(15),
    [ownHome] smallint,
    [priorInsurance] smallint,
    [priorMarket] nvarchar(50),
    [priorMarketIndex] int,
    [priorLapse] nvarchar(50),
    [priorLapseIndex] int,
    [numDrivers] int,
    [numVeh] int,
    [fName1] nvarchar(20),
    [lName1] nvarchar(20),
    [dob1] nvarchar(10),
    [gender1] nvarchar(6),
    [gender1index] int,
    [married1] nvarchar(10),
    [married1index] int,
    [relation1] nvarchar(10),
    [relation1index] int,
    [dl1] nvarchar(15),
    [dlstate1] nvarchar(10),
    [dlyear1] nvarchar(10),
    [ssn1] nvarchar(12),
    [fName2] nvarchar(20),
    [lName2] nvarchar(20),
    [dob2] nvarchar(10),
    [gender2] nvarchar(6),
    [married2] nvarchar(10),
    [relation2] nvarchar(10),
    [gender2index] int,
    [married2index] int,
    [relation2index] int,
    [dl2] nvarchar(15),
    [dlstate2] nvarchar(10),
    [dlyear2] nvarchar(10),
    [ssn2] nvarchar(12),
    [fName3] nvarchar(20),
    [lName3] nvarchar(20),
    [dob3] nvarchar(10),
    [gender3] nvarchar(6),
    [married3] nvarchar(10),
    [relation3] nvarchar(10),
    [gender3index] int,
    [married3index] int,
    [relation3index] int,
    [dl3] nvarchar(15),
    [dlstate3] nvarchar(10),
    [dlyear3] nvarchar(10),
    [ssn3] nvarchar(12),
    [fName4] nvarchar(20),
    [lName4] nvarchar(20),
    [dob4] nvarchar(10),
    [gender4] nvarchar(6),
    [married4] nvarchar(10),
    [relation4] nvarchar(10),
    [gender4index] int,
    [married4index] int,
    [relation4index] int,
    [dl4] nvarchar(15),
    [dlstate4] nvarchar(10),
    [dlyear4] nvarchar(10),
    [dlyear1Index] int,
    [dlyear2Index] int,
    [dlyear3Index] int,
    [dlyear4Index] int,
    [ssn4] nvarchar(12),
    [bodily] nvarchar(10),
    [property] nvarchar(10),
    [medical] nvarchar(10),
    [pip] nvarchar(10),
    [unbi] nvarchar(10),
    [unpd] nvarchar(10),
    [bodilyIndex] int,
    [propertyIndex] int,
    [medicalIndex] int,
    [pipIndex] int,
    [unbiIndex] int,
    [unpdIndex] int,
    [vin1] nvarchar(20),
    [year1] nvarchar(4),
    [make1] nvarchar(20),
    [model1] nvarchar(20),
    [style1] nvarchar(20),
    [coll1] nvarchar(10),
    [comp1] nvarchar(10),
    [rent1] nvarchar(10),
    [tow1] nvarchar(10),
    [vin2] nvarchar(20),
    [year2] nvarchar(4),
    [make2] nvarchar(20),
    [model2] nvarchar(20),
    [style2] nvarchar(20),
    [coll2] nvarchar(10),
    [comp2] nvarchar(10),
    [rent2] nvarchar(10),
    [tow2] nvarchar(10),
    [vin3] nvarchar(20),
    [year3] nvarchar(4),
    [make3] nvarchar(20),
    [model3] nvarchar(20),
    [style3] nvarchar(20),
    [coll3] nvarchar(10),
    [comp3] nvarchar(10),
    [rent3] nvarchar(10),
    [tow3] nvarchar(10),
    [vin4] nvarchar(20),
    [year4] nvarchar(4),
    [make4] nvarchar(20),
    [model4] nvarchar(20),
    [style4] nvarchar(20),
    [coll4] nvarchar(10),
    [comp4] nvarchar(10),
    [rent4] nvarchar(10),
    [tow4] nvarchar(10),
    [make1Index] int,
    [model1Index] int,
    [style1Index] int,
    [make2Index] int,
    [model2Index] int,
    [style2Index] int,
    [make3Index] int,
    [model3Index] int,
    [style3Index] int,
    [make4Index] int,
    [model4Index] int,
    [style4Index] int,
    [quoteStatus] nvarchar(10),
    [policyNum] nvarchar(15),
    [fileNum] nvarchar(50),
    [companyID] int,
    [agentID] int,
    [premium] money,
    [companyFee] money,
    [agencyFee] money,
    [agencyCommission] money,
    [agentCommission] money,
    [downPayment] money,
    [monthlyPayment] money,
    [polCanDate] datetime,
    [businessName] nvarchar(100),
    [uec] money,
    [DnPayType] nvarchar(255),
    [Coverage] nvarchar(255),
    [email] nvarchar(100),
    [sellDate] datetime,
    [clientEmail] nvarchar(200),
    [Assoc] int,
    [aaClientID] int,
    [AAcid] nvarchar(10),
    [AApid] nvarchar(10),
    [agencyID] int,
    [cellPhone] nvarchar(20),
    [otherPhone] nvarchar(20),
    [agentPaid] smallint DEFAULT (0),
    [MAddLine1] nvarchar(250),
    [MAddCity] nvarchar(50),
    [MAddSt] nvarchar(25),
    [MAddZip] nvarchar(10),
    [policyNum2] nvarchar(50),
    [Carrier1] nvarchar(100),
    [Carrier2] nvarchar(100),
    [pmtDueDay] int,
    [directDebit] smallint,
    [pmtType] int,
    [clientNote] nvarchar(max),
    [SearchName] nvarchar(250),
    [edited] smallint,
    [finCo] nvarchar(250),
    [dateCreated] datetime,
    [dateModified] datetime,
    [dateAccessed] datetime,
    [agentID2] int,
    [agentCommission2] money,
    [drExclude1] smallint,
    [drExclude2] smallint,
    [drExclude3] smallint,
    [drExclude4] smallint,
    [drSR22_1] smallint,
    [drSR22_2] smallint,
    [drSR22_3] smallint,
    [drSR22_4] smallint,
    [ueprem] money,
    [ueCommAg1] money,
    [ueCommAg2] money,
    [agentPaid2] smallint DEFAULT (0),
    [dl1_enc] varchar(256),
    [dl2_enc] varchar(256),
    [dl3_enc] varchar(256),
    [dl4_enc] varchar(256),
    [dl5_enc] varchar(256),
    [dl6_enc] varchar(256),
    [ssn1_enc] varchar(256),
    [ssn2_enc] varchar(256),
    [ssn3_enc] varchar(256),
    [ssn4_enc] varchar(256),
    [ssn5_enc] varchar(256),
    [ssn6_enc] varchar(256),
    [deleted] bit DEFAULT (0),
    [uimbi] nvarchar(50),
    [uimpd] nvarchar(50),
    [AgencyCommissionRate] float,
    [AgencyBuzzID] nvarchar(50),
    [AgencyBuzzPolicyID] bigint,
    [fName5] nvarchar(20),
    [lName5] nvarchar(20),
    [dob5] nvarchar(10),
    [gender5] nvarchar(6),
    [married5] nvarchar(10),
    [relation5] nvarchar(10),
    [gender5index] int,
    [married5index] int,
    [relation5index] int,
    [dl5] nvarchar(15),
    [dlstate5] nvarchar(10),
    [dlyear5] nvarchar(10),
    [dlyear5Index] int,
    [ssn5] nvarchar(12),
    [vin5] nvarchar(20),
    [year5] nvarchar(4),
    [make5] nvarchar(20),
    [model5] nvarchar(20),
    [style5] nvarchar(20),
    [coll5] nvarchar(10),
    [comp5] nvarchar(10),
    [rent5] nvarchar(10),
    [tow5] nvarchar(10),
    [make5Index] int,
    [model5Index] int,
    [style5Index] int,
    [drExclude5] smallint,
    [drSR22_5] smallint,
    [fName6] nvarchar(20),
    [lName6] nvarchar(20),
    [dob6] nvarchar(10),
    [gender6] nvarchar(6),
    [married6] nvarchar(10),
    [relation6] nvarchar(10),
    [gender6index] int,
    [married6index] int,
    [relation6index] int,
    [dl6] nvarchar(15),
    [dlstate6] nvarchar(10),
    [dlyear6] nvarchar(10),
    [dlyear6Index] int,
    [ssn6] nvarchar(12),
    [vin6] nvarchar(20),
    [year6] nvarchar(4),
    [make6] nvarchar(20),
    [model6] nvarchar(20),
    [style6] nvarchar(20),
    [coll6] nvarchar(10),
    [comp6] nvarchar(10),
    [rent6] nvarchar(10),
    [tow6] nvarchar(10),
    [make6Index] int,
    [model6Index] int,
    [style6Index] int,
    [drExclude6] smallint,
    [drSR22_6] smallint
)
GO
CREATE TABLE [dbo].[CodesAL3] (
    [AL3ReferenceID] nvarchar(20),
    [AL3CodeValue] nvarchar(20),
    [AL3CodeDescription] nvarchar(255),
    [AL3CodeExpirationDate] datetime
)
GO
CREATE TABLE [dbo].[commercialCoverage] (
    [commID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [clientID] int,
    [business] nvarchar(100),
    [type] nvarchar(50),
    [building] money,
    [bpp] money,
    [businc] money,
    [extraexp] money,
    [genagg] money,
    [proagg] money,
    [personal] money,
    [eachocc] money,
    [fire] money,
    [med] money,
    [pump] money,
    [sign] money,
    [loe] money,
    [yrBuilt] nvarchar(10),
    [sqft] nvarchar(10),
    [Const] nvarchar(10),
    [roof] nvarchar(15),
    [alarm] nvarchar(10),
    [annRec] money,
    [ded] money,
    [gl] smallint,
    [prop] smallint,
    [glass] money,
    [numEmp] nvarchar(200),
    [payroll] money,
    [ownLease] nvarchar(200),
    [yrsBuss] nvarchar(200),
    [spcLic] nvarchar(200),
    [curIns] nvarchar(200)
)
GO
CREATE TABLE [dbo].[CommFollowUp] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [FollowDate] datetime
)
GO
CREATE TABLE [dbo].[commissionReport] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [effectiveDate] smalldatetime,
    [applicantName] nvarchar(50),
    [policyNum] nvarchar(50),
    [status] nvarchar(50),
    [premium] money,
    [commission] money
)
GO
CREATE TABLE [dbo].[Commissions] (
    [comID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [date] datetime,
    [clientID] int,
    [companyID] int,
    [Transaction] nvarchar(200),
    [premium] money,
    [commission] money,
    [paid] smallint DEFAULT (0),
    [rec] smallint DEFAULT (0),
    [pdDate] smalldatetime,
    [pdCheckNum] nvarchar(200),
    [Notes] ntext,
    [Deleted] bit DEFAULT (0),
    [DeletedBy] int,
    [agentID] int,
    [endID] int,
    [initialCommission] money,
    [pdAmount] money
)
GO
CREATE TABLE [dbo].[CommPer] (
    [comID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [companyID] int,
    [Type] nvarchar(255),
    [newPercent] float,
    [renewPercent] float
)
GO
CREATE TABLE [dbo].[companyInfo] (
    [companyID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [coName] nvarchar(50),
    [coAddressLine1] nvarchar(50),
    [coAddressLine2] nvarchar(50),
    [coAddressCity] nvarchar(max),
    [coAddressState] nvarchar(10),
    [coAddressZip] nvarchar(10),
    [coPhone1] nvarchar(20),
    [coPhone2] nvarchar(20),
    [coFax] nvarchar(20),
    [coContact] nvarchar(25),
    [commissionPercent] float,
    [companyNote] nvarchar(100),
    [coDirectDebit] smallint,
    [agencyCode] nvarchar(50),
    [coType] nvarchar(50),
    [commColl] int,
    [commBase] int,
    [coPayMethod] int,
    [email] nvarchar(100),
    [web] nvarchar(100),
    [coEmail1] nvarchar(100),
    [coWeb] nvarchar(100),
    [aaCoID] nvarchar(10),
    [MGA] smallint,
    [Memo] nvarchar(max),
    [ABCompanyID] int,
    [CollectCommOnFees] int DEFAULT (0),
    [CompFeeOptions] int,
    [DateDeleted] datetime,
    [DateModified] datetime,
    [Deleted] bit DEFAULT (0),
    [DeletedBy] int,
    [DateCreated] datetime
)
GO
CREATE TABLE [dbo].[companyLog] (
    [LogID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CompanyID] int,
    [CompanyMemo] nvarchar(max),
    [CreateDate] datetime,
    [CreateUser] nvarchar(100),
    [ModifyDate] datetime,
    [ModifyUser] nvarchar(100),
    [DeleteBit] bit DEFAULT (0),
    [LastLogID] int,
    [NextLogID] int,
    [PolicyEndSpace] nvarchar(100),
    [SpaceDelimited] nvarchar(100)
)
GO
CREATE TABLE [dbo].[contactCategory] (
    [catID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [contactCategory] nvarchar(50)
)
GO
CREATE TABLE [dbo].[contacts] (
    [contactID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [contactName] nvarchar(50),
    [contactAdd] nvarchar(50),
    [contactCity] nvarchar(25),
    [contactState] nvarchar(10),
    [contactZip] nvarchar(15),
    [contactPhone1] nvarchar(20),
    [contactPhone2] nvarchar(20),
    [contactWork] nvarchar(20),
    [contactCell] nvarchar(20),
    [Category] nvarchar(50),
    [contactEmail1] nvarchar(100),
    [contactWeb] nvarchar(100),
    [contactEmail2] nvarchar(100),
    [contactNotes] nvarchar(max),
    [cCategory] nvarchar(100)
)
GO
CREATE TABLE [dbo].[Coverages] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [cov] nvarchar(255)
)
GO
CREATE TABLE [dbo].[DownloadSummaries] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [supplementalid] int,
    [clientID] int,
    [DownloadSummary] nvarchar(max),
    [agentID] int,
    [AgencyId] int,
    [sysUTCDateCreated] datetime,
    [machineName] nvarchar(100)
)
GO
CREATE TABLE [dbo].[DownPayType] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [type] nvarchar(255)
)
GO
CREATE TABLE [dbo].[emailAccounts] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [accountName] nvarchar(100),
    [smtp] nvarchar(100),
    [pop] nvarchar(100),
    [userID] nvarchar(100),
    [password] nvarchar(100),
    [email] nvarchar(100),
    [notes] nvarchar(250),
    [del] smallint DEFAULT (0),
    [smtpAuthUserID] nvarchar(50),
    [smtpAuthPassword] nvarchar(50),
    [PopPort] nvarchar(10),
    [SmtpPort] nvarchar(10),
    [popEncryptType] nvarchar(10),
    [smtpEncryptType] nvarchar(10),
    [smtpUsesAuth] smallint,
    [useSmtpAuthSameAsPop] smallint,
    [useSmtpAuthLogonUsing] smallint,
    [popUseEncrypt] smallint,
    [smtpUseEncrypt] smallint,
    [password_enc] varchar(256),
    [smtpAuthPassword_enc] varchar(256)
)
GO
CREATE TABLE [dbo].[Endorsement] (
    [endID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [clientID] int,
    [companyID] int,
    [endDate] smalldatetime,
    [endType] nvarchar(100),
    [year] nvarchar(10),
    [make] nvarchar(50),
    [model] nvarchar(100),
    [vin] nvarchar(20),
    [last] nvarchar(25),
    [first] nvarchar(25),
    [premiumChange] money,
    [Memo] ntext
)
GO
CREATE TABLE [dbo].[Favorites] (
    [favID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Form] nvarchar(255),
    [FormDesc] nvarchar(255),
    [FileName] nvarchar(255),
    [dtCreated] datetime,
    [max] money
)
GO
CREATE TABLE [dbo].[FeeTypes] (
    [feeID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Fee] nvarchar(255),
    [AgencyFee] smallint,
    [CompanyFee] smallint,
    [def] money,
    [min] money,
    [max] money
)
GO
CREATE TABLE [dbo].[FeeValues] (
    [feeValueID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [feeID] int,
    [paymentID] int,
    [Fee] nvarchar(255),
    [Amount] money,
    [AgencyFee] smallint,
    [CompanyFee] smallint
)
GO
CREATE TABLE [dbo].[FeeValuesPolicy] (
    [feeValueID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [feeID] int,
    [clientID] int,
    [Fee] nvarchar(255),
    [Amount] money,
    [AgencyFee] smallint,
    [CompanyFee] smallint
)
GO
CREATE TABLE [dbo].[finCompany] (
    [finID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [finCo] nvarchar(255),
    [address1] nvarchar(255),
    [address2] nvarchar(255),
    [city] nvarchar(255),
    [state] nvarchar(255),
    [zip] nvarchar(255)
)
GO
CREATE TABLE [dbo].[Forms] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY
)
GO
CREATE TABLE [dbo].[homeCoverage] (
    [homeID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [clientID] int,
    [HoForm] nvarchar(50),
    [dwelling] money,
    [otherstruc] money,
    [prop] money,
    [AddLiv] money,
    [loss] money,
    [liab] money,
    [med] money,
    [const] nvarchar(50),
    [yrbuilt] nvarchar(50),
    [sqft] nvarchar(50),
    [room] nvarchar(50),
    [roof] nvarchar(50),
    [alarm] smallint,
    [swim] smallint,
    [fire] smallint,
    [replace] smallint,
    [usage] int,
    [ded] nvarchar(100)
)
GO
CREATE TABLE [dbo].[Images] (
    [imageID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [clientID] int,
    [description] nvarchar(255),
    [img] nvarchar(255),
    [scanDate] smalldatetime,
    [companyID] int,
    [batchID] uniqueidentifier
)
GO
CREATE TABLE [dbo].[Letters] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ltrName] nvarchar(255),
    [fileName] nvarchar(100)
)
GO
CREATE TABLE [dbo].[MailLog] (
    [mailID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [sentDate] datetime,
    [mailType] nvarchar(100),
    [agentID] int,
    [sentFromLoc] nvarchar(100),
    [sentTo] nvarchar(100),
    [clientID] int,
    [recBy] nvarchar(100),
    [memo] nvarchar(250),
    [checkNum] nvarchar(100),
    [amount] float,
    [recDate] smalldatetime
)
GO
CREATE TABLE [dbo].[Message] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [msgTime] smalldatetime,
    [msg] ntext,
    [sentBy] int,
    [sentByName] nvarchar(255),
    [sentTo] int,
    [msgRead] smallint
)
GO
CREATE TABLE [dbo].[MobileCoverage] (
    [mobileID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [clientID] int,
    [insideCity] smallint,
    [Make] nvarchar(200),
    [Model] nvarchar(200),
    [Year] nvarchar(50),
    [Length] nvarchar(200),
    [Tied] nvarchar(50),
    [Siding] nvarchar(200),
    [Park] nvarchar(200),
    [Skirted] nvarchar(50),
    [FirePlace] nvarchar(50),
    [Value] nvarchar(50),
    [Contents] nvarchar(50),
    [Theft] nvarchar(50),
    [Struct] nvarchar(50),
    [Replace] nvarchar(50),
    [Liability] nvarchar(50),
    [Flood] nvarchar(50),
    [Ded] nvarchar(50)
)
GO
CREATE TABLE [dbo].[NAICcodes] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [companyID] int,
    [NAIC] nvarchar(100),
    [Name] nvarchar(250)
)
GO
CREATE TABLE [dbo].[options] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [enterInContact] smallint,
    [askEnterInContact] smallint,
    [enterDownpayment] smallint,
    [enterMonthly] smallint,
    [merlinShow] smallint,
    [merlinHelpAll] smallint,
    [changeRec] smallint,
    [allowVoid] smallint,
    [recordCheck] smallint,
    [printReceipt] smallint,
    [agentCopy] smallint,
    [saveForm] smallint,
    [addRem] smallint,
    [remDays] int,
    [scanFolder] nvarchar(255),
    [MakeClientFieldsRequired] bit DEFAULT (0),
    [OnlyAdminsCanUpdate] bit DEFAULT (0),
    [displayAgencyFee] bit DEFAULT (0),
    [displayAgencyName] bit DEFAULT (0),
    [displayPrintAutoID] bit DEFAULT (0)
)
GO
CREATE TABLE [dbo].[paymentInfo] (
    [PaymentID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ClientID] int,
    [CompanyID] int,
    [AgentID] int,
    [payDate] datetime,
    [payType] nvarchar(20),
    [payName] nvarchar(100),
    [payMethod] nvarchar(20),
    [payAmount] money,
    [payFee] money,
    [payTotal] money,
    [payPaid] money,
    [payBalance] money,
    [payNotes] nvarchar(255),
    [void] smallint DEFAULT (0),
    [checkNum] nvarchar(10),
    [recCheck] smallint DEFAULT (0),
    [recConfirm] smallint DEFAULT (0),
    [agencyID] int,
    [nsf] smallint DEFAULT (0),
    [sentCo] smallint DEFAULT (0),
    [qbExport] smallint DEFAULT (0),
    [bankID] int,
    [chkNum2] nvarchar(10),
    [cash] money,
    [check1] money,
    [check2] money,
    [card] money,
    [Adjustment] money,
    [ProcessedDate] datetime,
    [Processor] nvarchar(100),
    [WithdrawalID] int,
    [bDeleted] bit DEFAULT (0)
)
GO
CREATE TABLE [dbo].[policyCov] (
    [covID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [clientID] int,
    [Coverage] nvarchar(200),
    [Value] nvarchar(200),
    [FieldID] int,
    [Index] int
)
GO
CREATE TABLE [dbo].[policyFields] (
    [fieldID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [typeID] int,
    [policyField] nvarchar(200),
    [fieldFormat] nvarchar(200),
    [tabID] int
)
GO
CREATE TABLE [dbo].[policyTabs] (
    [tabID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [typeID] int,
    [Name] nvarchar(200),
    [Heading] nvarchar(200),
    [multi] smallint
)
GO
CREATE TABLE [dbo].[policyTypes] (
    [typeID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [policyType] nvarchar(200),
    [Comm] smallint
)
GO
CREATE TABLE [dbo].[policyValues] (
    [valueID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [fieldID] int,
    [policyValue] nvarchar(200)
)
GO
CREATE TABLE [dbo].[qbExport] (
    [expDate] smalldatetime,
    [expStart] smalldatetime,
    [expEnd] smalldatetime,
    [expAccounts] smallint,
    [expClients] smallint,
    [expCompanies] smallint,
    [expChecks] smallint,
    [expPayments] smallint,
    [expDeposit] smallint
)
GO
CREATE TABLE [dbo].[Reminders] (
    [reminderID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [AgentID] int,
    [ClientID] int,
    [CompanyID] int,
    [postDate] datetime,
    [remDate] datetime,
    [comDate] datetime,
    [done] smallint DEFAULT (0),
    [remind] smallint DEFAULT (0),
    [category] nvarchar(255),
    [critical] smallint DEFAULT (0),
    [memo1] nvarchar(max),
    [quoteFollow] smallint,
    [quoteDate] datetime,
    [paymentFollow] smallint,
    [paymentDate] datetime,
    [renewFollow] smallint,
    [renewDate] datetime,
    [impDate] datetime,
    [AR] smallint,
    [AP] smallint,
    [ARPDone] smallint,
    [amount] float,
    [payTo] nvarchar(250),
    [Account] nvarchar(250),
    [Memo] nvarchar(max),
    [popup] smallint DEFAULT (0),
    [BridgeID] int
)
GO
CREATE TABLE [dbo].[SR22] (
    [srID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [clientID] int,
    [bridgeID] int,
    [drvNum] int,
    [srDate] datetime,
    [srState] nvarchar(50),
    [srCase] nvarchar(200),
    [srReason] nvarchar(200)
)
GO
CREATE TABLE [dbo].[SystemSettings] (
    [key] nvarchar(100),
    [value] nvarchar(max)
)
GO
CREATE TABLE [dbo].[tblAdditionalIncome] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [reportid] int,
    [agencyid] int,
    [agentid] int,
    [companyid] int,
    [CompanyName] nvarchar(100),
    [checkamt] money,
    [memo] nvarchar(max),
    [deleted] bit DEFAULT (0),
    [deletedDate] datetime,
    [deletedby] int,
    [sysUTCCreateDate] datetime,
    [sysUTCModifiedDate] datetime
)
GO
CREATE TABLE [dbo].[tblAFeesCommissions] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CommDate] datetime,
    [AgentID] int,
    [Agencyid] int,
    [AFeeAmt] money,
    [CommAmt] money,
    [PdAmount] money,
    [Paid] bit DEFAULT (0),
    [rec] bit DEFAULT (0),
    [pdDate] datetime,
    [Notes] nvarchar(max),
    [Deleted] bit DEFAULT (0)
)
GO
CREATE TABLE [dbo].[tblBankDeposits] (
    [BankDepositId] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ReportID] int,
    [AgencyID] int,
    [agentid] int,
    [BankID] int,
    [depDate] datetime,
    [cashamt] money,
    [checkamt] money,
    [totalamt] money,
    [Totitems] int,
    [memo] nvarchar(max),
    [deleted] bit DEFAULT (0),
    [deletedDate] datetime,
    [deletedby] int,
    [sysUTCModifiedDate] datetime
)
GO
CREATE TABLE [dbo].[tblCommissionPayments] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CommissionID] int,
    [PaymentID] int,
    [PayDate] datetime,
    [CommissionDate] datetime
)
GO
CREATE TABLE [dbo].[tblCompPayments] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [reportid] int,
    [agencyid] int,
    [agentid] int,
    [compid] int,
    [companyname] nvarchar(100),
    [PolicyNumber] nvarchar(50),
    [calcAmount] money,
    [enteredAmt] money,
    [diff] money,
    [cpnotes] nvarchar(max),
    [sysUTCModifiedDate] datetime,
    [deleted] bit DEFAULT (0),
    [deletedby] int,
    [deletedate] datetime
)
GO
CREATE TABLE [dbo].[tblCreditCardBatches] (
    [BatchID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ReportId] int,
    [agencyId] int,
    [agentid] int,
    [screenid] int,
    [BatchType] nvarchar(50),
    [batchNo] nvarchar(50),
    [BatAmount] money,
    [BatFee] money,
    [BatNet] money,
    [batMemo] nvarchar(max),
    [deleted] bit DEFAULT (0),
    [deletedDate] datetime,
    [deletedby] int,
    [sysUTCDateModifed] datetime
)
GO
CREATE TABLE [dbo].[tblEODAgencyFees] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [reportid] int,
    [Agencyid] int,
    [Agentid] int,
    [totAfCount] int,
    [calcAfeeAmt] money,
    [TotalAfeeAmt] money,
    [AfeeDiff] money,
    [deleted] bit DEFAULT (0),
    [sysUTCModifiedDate] datetime,
    [deletedby] int,
    [deleteddate] datetime
)
GO
CREATE TABLE [dbo].[tblEODReports] (
    [reportid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [agencyID] int,
    [agentid] int,
    [reportdate] datetime,
    [reportstatus] nvarchar(50),
    [reloadflag] bit DEFAULT (0),
    [Memo] nvarchar(max),
    [TotalIn] money,
    [totalOut] money,
    [shortOver] money,
    [totAddIncome] money,
    [totAgencyfee] money,
    [totAllDeposits] money,
    [totCreditCardbat] money,
    [totECheck] money,
    [totIOU] money,
    [totPayments] money,
    [totSweep] money,
    [totTitlTransOut] money,
    [totTitleTransIn] money,
    [totYouOweMe] money,
    [VerifierID] int,
    [VerifiedDateTime] datetime,
    [ZMVeridfiedid] int,
    [ZMVerifiedDateTime] datetime,
    [AttachmentSuppID] int,
    [deleted] bit DEFAULT (0)
)
GO
CREATE TABLE [dbo].[tblEODRptPayments] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [reportid] int,
    [paymentid] int,
    [companyid] int,
    [clientid] int,
    [policynum] nvarchar(50),
    [paytype] nvarchar(20),
    [paymethod] nvarchar(20),
    [payAmount] money,
    [payfee] money,
    [paydate] datetime,
    [deleted] bit DEFAULT (0)
)
GO
CREATE TABLE [dbo].[tblIOU_UOMe] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Paymentid] int,
    [agentid] int,
    [recAgencyID] int,
    [forAgencyID] int,
    [IOUAgencyReportid] int,
    [UOMAgencyReportid] int,
    [paydate] datetime,
    [amount] money,
    [memo] nvarchar(max),
    [deleted] bit DEFAULT (0),
    [deletedDate] datetime,
    [deletedby] int,
    [sysUTCModifiedDate] datetime,
    [AgencyFeeAmt] money,
    [PaymentTotal] money,
    [reportid] int,
    [PaymentBankID] int
)
GO
CREATE TABLE [dbo].[tblRecordLocks] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [LockedBy] nvarchar(100),
    [RecordID] int,
    [RecordType] nvarchar(50),
    [LockedByUserName] nvarchar(100),
    [LockedDate] datetime
)
GO
CREATE TABLE [dbo].[tblSupplementals] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OwnerID] int,
    [OwnerType] int,
    [ObjectType] int,
    [ObjectName] nvarchar(255),
    [FileName] nvarchar(255),
    [Description] nvarchar(max),
    [DateCreated] datetime,
    [DateModified] datetime,
    [Deleted] bit DEFAULT (0),
    [DeletedBy] int,
    [Agentid] int,
    [EmailFolder] nvarchar(255),
    [EmailUIDL] nvarchar(255),
    [Md5] nvarchar(50),
    [PrivateKey] varbinary(max),
    [Workstation] nvarchar(100),
    [ipaddress] nvarchar(50),
    [uploadcompleted] bit DEFAULT (0)
)
GO
CREATE TABLE [dbo].[tblSweeps] (
    [sweepid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [reportid] int,
    [AgencyID] int,
    [Agentid] int,
    [companyid] int,
    [companyName] nvarchar(100),
    [InvoiceNo] nvarchar(50),
    [SweepAmt] money,
    [deleted] bit DEFAULT (0),
    [deletedDate] datetime,
    [deletedby] int,
    [sysUTCDateModified] datetime
)
GO
CREATE TABLE [dbo].[tblTitleTransfers] (
    [Itemid] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Reportid] int,
    [agencyid] int,
    [agentid] int,
    [itemtype] nvarchar(20),
    [AccountName] nvarchar(100),
    [transAmount] money,
    [memo] nvarchar(max),
    [deleted] bit DEFAULT (0),
    [deletedDate] datetime,
    [deletedby] int,
    [sysUTCModifiedDate] datetime
)
GO
CREATE TABLE [dbo].[tblVersion] (
    [VersionID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CurrentVersion] nvarchar(50),
    [UpdatedBy] nvarchar(100),
    [UpdatedDateTime] datetime
)
GO
CREATE TABLE [dbo].[tempaccidentInfo] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [policyNum] nvarchar(50),
    [applicantName] nvarchar(100),
    [driverNum] int,
    [accDate] datetime,
    [violation] nvarchar(250),
    [accNotes] nvarchar(max),
    [newClient] bit DEFAULT (0)
)
GO
CREATE TABLE [dbo].[tempInfo] (
    [transID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [policyEffDate] datetime,
    [policyTerm] nvarchar(20),
    [policyTermIndex] int,
    [policyExpDate] datetime,
    [policyRenDate] datetime,
    [policyType] nvarchar(20),
    [policyTypeIndex] int,
    [applicantName] nvarchar(40),
    [addressStreet] nvarchar(60),
    [addressCity] nvarchar(20),
    [addressState] nvarchar(10),
    [addressZip] nvarchar(10),
    [homePhone] nvarchar(15),
    [workPhone] nvarchar(15),
    [ownHome] smallint,
    [priorInsurance] smallint,
    [priorMarket] nvarchar(50),
    [priorMarketIndex] int,
    [priorLapse] nvarchar(50),
    [priorLapseIndex] int,
    [numDrivers] int,
    [numVeh] int,
    [fName1] nvarchar(20),
    [lName1] nvarchar(20),
    [dob1] nvarchar(10),
    [gender1] nvarchar(6),
    [gender1index] int,
    [married1] nvarchar(10),
    [married1index] int,
    [relation1] nvarchar(10),
    [relation1index] int,
    [dl1] nvarchar(15),
    [dlstate1] nvarchar(10),
    [dlyear1] nvarchar(10),
    [ssn1] nvarchar(12),
    [fName2] nvarchar(20),
    [lName2] nvarchar(20),
    [dob2] nvarchar(10),
    [gender2] nvarchar(6),
    [married2] nvarchar(10),
    [relation2] nvarchar(10),
    [gender2index] int,
    [married2index] int,
    [relation2index] int,
    [dl2] nvarchar(15),
    [dlstate2] nvarchar(10),
    [dlyear2] nvarchar(10),
    [ssn2] nvarchar(12),
    [fName3] nvarchar(20),
    [lName3] nvarchar(20),
    [dob3] nvarchar(10),
    [gender3] nvarchar(6),
    [married3] nvarchar(10),
    [relation3] nvarchar(10),
    [gender3index] int,
    [married3index] int,
    [relation3index] int,
    [dl3] nvarchar(15),
    [dlstate3] nvarchar(10),
    [dlyear3] nvarchar(10),
    [ssn3] nvarchar(12),
    [fName4] nvarchar(20),
    [lName4] nvarchar(20),
    [dob4] nvarchar(10),
    [gender4] nvarchar(6),
    [married4] nvarchar(10),
    [relation4] nvarchar(10),
    [gender4index] int,
    [married4index] int,
    [relation4index] int,
    [dl4] nvarchar(15),
    [dlstate4] nvarchar(10),
    [dlyear4] nvarchar(10),
    [dlyear1Index] int,
    [dlyear2Index] int,
    [dlyear3Index] int,
    [dlyear4Index] int,
    [ssn4] nvarchar(12),
    [bodily] nvarchar(10),
    [property] nvarchar(10),
    [medical] nvarchar(10),
    [pip] nvarchar(10),
    [unbi] nvarchar(10),
    [unpd] nvarchar(10),
    [bodilyIndex] int,
    [propertyIndex] int,
    [medicalIndex] int,
    [pipIndex] int,
    [unbiIndex] int,
    [unpdIndex] int,
    [vin1] nvarchar(20),
    [year1] nvarchar(4),
    [make1] nvarchar(20),
    [model1] nvarchar(20),
    [style1] nvarchar(20),
    [coll1] nvarchar(10),
    [comp1] nvarchar(10),
    [rent1] nvarchar(10),
    [tow1] nvarchar(10),
    [vin2] nvarchar(20),
    [year2] nvarchar(4),
    [make2] nvarchar(20),
    [model2] nvarchar(20),
    [style2] nvarchar(20),
    [coll2] nvarchar(10),
    [comp2] nvarchar(10),
    [rent2] nvarchar(10),
    [tow2] nvarchar(10),
    [vin3] nvarchar(20),
    [year3] nvarchar(4),
    [make3] nvarchar(20),
    [model3] nvarchar(20),
    [style3] nvarchar(20),
    [coll3] nvarchar(10),
    [comp3] nvarchar(10),
    [rent3] nvarchar(10),
    [tow3] nvarchar(10),
    [vin4] nvarchar(20),
    [year4] nvarchar(4),
    [make4] nvarchar(20),
    [model4] nvarchar(20),
    [style4] nvarchar(20),
    [coll4] nvarchar(10),
    [comp4] nvarchar(10),
    [rent4] nvarchar(10),
    [tow4] nvarchar(10),
    [make1Index] int,
    [model1Index] int,
    [style1Index] int,
    [make2Index] int,
    [model2Index] int,
    [style2Index] int,
    [make3Index] int,
    [model3Index] int,
    [style3Index] int,
    [make4Index] int,
    [model4Index] int,
    [style4Index] int,
    [quoteStatus] nvarchar(10),
    [policyNum] nvarchar(15),
    [fileNum] nvarchar(50),
    [companyID] int,
    [agentID] int,
    [premium] money,
    [companyFee] money,
    [agencyFee] money,
    [agencyCommission] money,
    [agentCommission] money,
    [downPayment] money,
    [monthlyPayment] money,
    [polCanDate] datetime,
    [businessName] nvarchar(100),
    [uec] money,
    [DnPayType] nvarchar(255),
    [Coverage] nvarchar(255),
    [email] nvarchar(100),
    [sellDate] datetime,
    [clientEmail] nvarchar(200),
    [Assoc] int,
    [aaClientID] int,
    [AAcid] nvarchar(10),
    [AApid] nvarchar(10),
    [agencyID] int,
    [cellPhone] nvarchar(20),
    [otherPhone] nvarchar(20),
    [agentPaid] smallint DEFAULT (0),
    [MAddLine1] nvarchar(250),
    [MAddCity] nvarchar(50),
    [MAddSt] nvarchar(25),
    [MAddZip] nvarchar(10),
    [policyNum2] nvarchar(50),
    [Carrier1] nvarchar(100),
    [Carrier2] nvarchar(100),
    [pmtDueDay] int,
    [directDebit] smallint,
    [pmtType] int,
    [clientNote] nvarchar(max),
    [SearchName] nvarchar(250),
    [edited] smallint,
    [finCo] nvarchar(250),
    [dateCreated] datetime,
    [dateModified] datetime,
    [dateAccessed] datetime,
    [agentID2] int,
    [agentCommission2] money,
    [drExclude1] smallint,
    [drExclude2] smallint,
    [drExclude3] smallint,
    [drExclude4] smallint,
    [drSR22_1] smallint,
    [drSR22_2] smallint,
    [drSR22_3] smallint,
    [drSR22_4] smallint,
    [ueprem] money,
    [ueCommAg1] money,
    [ueCommAg2] money,
    [agentPaid2] smallint DEFAULT (0),
    [dl1_enc] varchar(256),
    [dl2_enc] varchar(256),
    [dl3_enc] varchar(256),
    [dl4_enc] varchar(256),
    [dl5_enc] varchar(256),
    [dl6_enc] varchar(256),
    [ssn1_enc] varchar(256),
    [ssn2_enc] varchar(256),
    [ssn3_enc] varchar(256),
    [ssn4_enc] varchar(256),
    [ssn5_enc] varchar(256),
    [ssn6_enc] varchar(256),
    [deleted] bit DEFAULT (0),
    [uimbi] nvarchar(50),
    [uimpd] nvarchar(50),
    [AgencyCommissionRate] float,
    [AgencyBuzzID] nvarchar(50),
    [AgencyBuzzPolicyID] bigint,
    [fName5] nvarchar(20),
    [lName5] nvarchar(20),
    [dob5] nvarchar(10),
    [gender5] nvarchar(6),
    [married5] nvarchar(10),
    [relation5] nvarchar(10),
    [gender5index] int,
    [married5index] int,
    [relation5index] int,
    [dl5] nvarchar(15),
    [dlstate5] nvarchar(10),
    [dlyear5] nvarchar(10),
    [dlyear5Index] int,
    [ssn5] nvarchar(12),
    [vin5] nvarchar(20),
    [year5] nvarchar(4),
    [make5] nvarchar(20),
    [model5] nvarchar(20),
    [style5] nvarchar(20),
    [coll5] nvarchar(10),
    [comp5] nvarchar(10),
    [rent5] nvarchar(10),
    [tow5] nvarchar(10),
    [make5Index] int,
    [model5Index] int,
    [style5Index] int,
    [drExclude5] smallint,
    [drSR22_5] smallint,
    [fName6] nvarchar(20),
    [lName6] nvarchar(20),
    [dob6] nvarchar(10),
    [gender6] nvarchar(6),
    [married6] nvarchar(10),
    [relation6] nvarchar(10),
    [gender6index] int,
    [married6index] int,
    [relation6index] int,
    [dl6] nvarchar(15),
    [dlstate6] nvarchar(10),
    [dlyear6] nvarchar(10),
    [dlyear6Index] int,
    [ssn6] nvarchar(12),
    [vin6] nvarchar(20),
    [year6] nvarchar(4),
    [make6] nvarchar(20),
    [model6] nvarchar(20),
    [style6] nvarchar(20),
    [coll6] nvarchar(10),
    [comp6] nvarchar(10),
    [rent6] nvarchar(10),
    [tow6] nvarchar(10),
    [make6Index] int,
    [model6Index] int,
    [style6Index] int,
    [drExclude6] smallint,
    [drSR22_6] smallint,
    [clientID] int,
    [Uploaded] bit DEFAULT (0),
    [UploadDate] datetime
)
GO
CREATE TABLE [dbo].[writeCheck] (
    [checkID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [checkDate] datetime,
    [checkNum] nvarchar(100),
    [chkNum] int,
    [payTo] nvarchar(100),
    [account] nvarchar(100),
    [amount] money,
    [memo] nvarchar(255),
    [recCheck] smallint DEFAULT (0),
    [recConfirm] smallint DEFAULT (0),
    [clientID] int,
    [printed] smallint DEFAULT (0),
    [printNoShow] smallint DEFAULT (0),
    [qbExport] smallint DEFAULT (0),
    [bankID] smallint
)
GO
-- Column encryption (modGlobal EncryptionPreQuery / FieldValueEncryptor / FieldValueDecryptor)
CREATE MASTER KEY ENCRYPTION BY PASSWORD = 'IP-agency-master-key-1'
GO
CREATE CERTIFICATE PasswordFieldCertificate WITH SUBJECT = 'InsurancePro password fields'
GO
CREATE SYMMETRIC KEY PasswordFieldSymmetricKey WITH ALGORITHM = AES_256 ENCRYPTION BY CERTIFICATE PasswordFieldCertificate
GO
-- The first agency location; the desktop reads the first agencyInfo row (first = 1 starts its
-- first-run setup), and Database.UpdateDBAgencyInfoAccount and Settings.Save update every row.
INSERT INTO agencyInfo (agencyName, agencyAddressLine1, agencyAddressLine2, agencyAddressCity, agencyAddressState, agencyAddressZip, agencyPhone1, agencyPhone2, agencyFax, currentCheckNum, [first], startBalance, endBalance, startDate, [count], logonRequired, Registered, codeName, aaLocID, demo, Deleted, DateCreated, DateModified)
VALUES ('My Agency', '', '', '', '', '', '', '', '', 1001, 1, '0', '0', GETDATE(), 0, 0, 0, '', '', 0, 0, GETDATE(), GETDATE())
GO
-- The placeholder company of a policy without a company: CompanySqlDbPersistence.Load falls back to
-- it, and frmEditPolicy / frmCompanies leave it out of their lists.
INSERT INTO companyInfo (coName, commissionPercent, coDirectDebit, commColl, commBase, coPayMethod, MGA, CollectCommOnFees, CompFeeOptions, Deleted, DateCreated, DateModified)
VALUES ('No Company Selected', 0, 0, 0, 0, 0, 0, 0, 0, 0, GETDATE(), GETDATE())
GO
-- The placeholder agent: AgentSqlDbPersistence.Load falls back to it (the row must exist), and
-- frmEditPolicy looks for it in the active agents.
INSERT INTO agentInfo (agentName, agentRate, agentCommPercent, agentFlatFee, agentActive, adminAccess, accessReport, accessDeletePay, accessDaily, accessSetupAgency, accessReconcile, accessWriteCheck, accessPost, agencyID, logged, prefill, bLocked, Deleted, DateCreated, DateModified)
VALUES ('No Agent Selected', 0, 0, 0, 1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, GETDATE(), GETDATE())
GO
-- Settings.New reads the first Options row and Settings.Save updates it; the values are the
-- defaults Settings.New uses for a missing value.
INSERT INTO options (enterInContact, askEnterInContact, enterDownpayment, enterMonthly, merlinShow, merlinHelpAll, changeRec, allowVoid, recordCheck, printReceipt, agentCopy, saveForm, addRem, remDays, scanFolder, MakeClientFieldsRequired, OnlyAdminsCanUpdate, displayAgencyFee, displayAgencyName, displayPrintAutoID)
VALUES (1, 1, 1, 1, 0, 0, 1, 1, 1, 1, 1, 1, 1, 7, '', 1, 1, 1, 0, 1)
GO
-- frmWriteCheck and frmWriteMCheck read the first row and update every row.
INSERT INTO checkSettings (dateTop, dateLeft, payeeTop, payeeLeft, namountTop, namountLeft, wamountTop, wamountLeft, memoTop, memoLeft)
VALUES (0, 0, 0, 0, 0, 0, 0, 0, 0, 0)
GO
-- Policy types: frmNewPolicyDialog needs at least one; these are the names PolicyHolder stores in
-- clientInfo.policyType (and frmFindClient filters on), which ObjectSqlDbPersistence dispatches on.
INSERT INTO policyTypes (policyType, Comm) VALUES ('Auto', 1)
INSERT INTO policyTypes (policyType, Comm) VALUES ('Home Owner', 1)
INSERT INTO policyTypes (policyType, Comm) VALUES ('Mobile Home', 1)
INSERT INTO policyTypes (policyType, Comm) VALUES ('Motorcycle', 1)
INSERT INTO policyTypes (policyType, Comm) VALUES ('Commercial', 1)
INSERT INTO policyTypes (policyType, Comm) VALUES ('Gen Liab', 1)
INSERT INTO policyTypes (policyType, Comm) VALUES ('Life', 1)
INSERT INTO policyTypes (policyType, Comm) VALUES ('Health', 1)
GO
-- stpSearchForPolicy: frmFindClient.CreateSearchQuery sends only the filters the user filled in.
EXEC('CREATE PROCEDURE [dbo].[stpSearchForPolicy]
    @MaxResults int = NULL,
    @NameSearchType nvarchar(20) = NULL,
    @Name nvarchar(100) = NULL,
    @PolicyNumber nvarchar(50) = NULL,
    @Cellphone nvarchar(20) = NULL,
    @homephone nvarchar(20) = NULL,
    @workphone nvarchar(20) = NULL,
    @DLNumber nvarchar(20) = NULL,
    @Company nvarchar(50) = NULL,
    @Address nvarchar(60) = NULL,
    @FileNumber nvarchar(20) = NULL,
    @PolicyType nvarchar(20) = NULL,
    @Locations nvarchar(4000) = NULL,
    @StartDate datetime = NULL,
    @enddate datetime = NULL,
    @AllStatus int = 1,
    @Active int = 0,
    @Cancelled int = 0,
    @Expired int = 0,
    @Prospect int = 0,
    @Quote int = 0,
    @SortOption nvarchar(20) = ''''
AS
BEGIN
    SET NOCOUNT ON
    DECLARE @NamePattern nvarchar(110)
    SET @NamePattern = CASE @NameSearchType WHEN ''Starts with'' THEN @Name + ''%'' WHEN ''Ends with'' THEN ''%'' + @Name ELSE ''%'' + @Name + ''%'' END
    IF @MaxResults IS NULL SET @MaxResults = 2147483647
    OPEN SYMMETRIC KEY PasswordFieldSymmetricKey DECRYPTION BY CERTIFICATE PasswordFieldCertificate
    SELECT TOP (@MaxResults)
        c.clientID, c.policyEffDate, c.policyExpDate, c.applicantName, c.businessName, c.fName1 AS fname1, c.SearchName AS searchName,
        c.policyType, co.coName, a.agentName, c.policyNum, c.quoteStatus, c.fileNum, c.homePhone
    FROM clientInfo AS c
        LEFT OUTER JOIN companyInfo AS co ON co.companyID = c.companyID
        LEFT OUTER JOIN agentInfo AS a ON a.agentID = c.agentID
    WHERE ISNULL(c.deleted, 0) = 0
        AND (@Name IS NULL OR c.applicantName LIKE @NamePattern OR c.SearchName LIKE @NamePattern OR c.businessName LIKE @NamePattern
             OR c.lName1 LIKE @NamePattern OR c.fName1 LIKE @NamePattern)
        AND (@PolicyNumber IS NULL OR c.policyNum LIKE ''%'' + @PolicyNumber + ''%'')
        AND (@Cellphone IS NULL OR c.cellPhone LIKE ''%'' + @Cellphone + ''%'')
        AND (@homephone IS NULL OR c.homePhone LIKE ''%'' + @homephone + ''%'')
        AND (@workphone IS NULL OR c.workPhone LIKE ''%'' + @workphone + ''%'')
        AND (@DLNumber IS NULL OR @DLNumber IN (c.dl1, c.dl2, c.dl3, c.dl4, c.dl5, c.dl6)
             OR @DLNumber IN (CONVERT(varchar(256), DecryptByKey(CONVERT(varbinary(256), c.dl1_enc))),
                              CONVERT(varchar(256), DecryptByKey(CONVERT(varbinary(256), c.dl2_enc))),
                              CONVERT(varchar(256), DecryptByKey(CONVERT(varbinary(256), c.dl3_enc))),
                              CONVERT(varchar(256), DecryptByKey(CONVERT(varbinary(256), c.dl4_enc))),
                              CONVERT(varchar(256), DecryptByKey(CONVERT(varbinary(256), c.dl5_enc))),
                              CONVERT(varchar(256), DecryptByKey(CONVERT(varbinary(256), c.dl6_enc)))))
        AND (@Company IS NULL OR co.coName LIKE ''%'' + @Company + ''%'')
        AND (@Address IS NULL OR c.addressStreet LIKE ''%'' + @Address + ''%'' OR c.MAddLine1 LIKE ''%'' + @Address + ''%'')
        AND (@FileNumber IS NULL OR c.fileNum = @FileNumber)
        AND (@PolicyType IS NULL OR c.policyType = @PolicyType)
        AND (@Locations IS NULL OR '','' + @Locations + '','' LIKE ''%,'' + CAST(c.agencyID AS varchar(11)) + '',%'')
        AND (@StartDate IS NULL OR c.policyEffDate >= @StartDate)
        AND (@enddate IS NULL OR c.policyEffDate <= @enddate)
        AND (@AllStatus = 1
             OR (@Active = 1 AND c.quoteStatus IN (''Active'', ''New Business'', ''Renewal'', ''Reinstate'', ''Rewrite''))
             OR (@Cancelled = 1 AND c.quoteStatus = ''Cancelled'')
             OR (@Expired = 1 AND c.quoteStatus = ''Expired'')
             OR (@Prospect = 1 AND c.quoteStatus = ''Prospect'')
             OR (@Quote = 1 AND c.quoteStatus = ''Quote''))
    ORDER BY
        CASE WHEN @SortOption = ''Effective Date'' THEN c.policyEffDate END,
        CASE WHEN @SortOption = ''Policy Type'' THEN c.policyType END,
        CASE WHEN @SortOption = ''File Number'' THEN c.fileNum END,
        CASE WHEN @SortOption = ''Company'' THEN co.coName END,
        CASE WHEN @SortOption = ''Last Name'' THEN COALESCE(NULLIF(LTRIM(c.fName1), ''''), NULLIF(LTRIM(c.SearchName), '',''), NULLIF(LTRIM(c.businessName), ''''), c.applicantName) END,
        c.applicantName
    CLOSE SYMMETRIC KEY PasswordFieldSymmetricKey
END')
GO
-- stpEodCompanyPayments: the money-in grid of frmEODReconciliation, one row per company with the
-- total of the day's customer payments (the payment sets of PopulatePaymentsTables) plus the late
-- entries since the last end-of-day report that the report did not save.
EXEC('CREATE PROCEDURE [dbo].[stpEodCompanyPayments]
    @paydate datetime,
    @paydate2 datetime,
    @Agencyid int,
    @LastReportDate datetime = NULL,
    @lastReportid int = -1
AS
BEGIN
    SET NOCOUNT ON
    SELECT p.CompanyID, p.CoName, SUM(p.payAmount) AS CompanyAmount, p.CoWeb
    FROM (
        SELECT pi.PaymentID, pi.CompanyID, COALESCE(ci.coName, ''No company Selected'') AS CoName, COALESCE(ci.coWeb, ''No Website'') AS CoWeb, pi.payAmount
        FROM paymentInfo AS pi LEFT OUTER JOIN companyInfo AS ci ON ci.companyID = pi.CompanyID
        WHERE pi.payDate BETWEEN @paydate AND @paydate2 AND pi.agencyID = @Agencyid AND pi.bDeleted = 0 AND pi.void = 0
            AND pi.payMethod NOT IN (''Check to Company'', ''Card to Company'', ''CC to Company'') AND pi.payType NOT IN (''NSF'', ''Title Transfer'', ''Return Fee'')
            AND pi.PaymentID NOT IN (SELECT iou.Paymentid FROM tblIOU_UOMe AS iou WHERE iou.recAgencyID = @Agencyid AND iou.paydate BETWEEN @paydate AND @paydate2)
        UNION
        SELECT pi.PaymentID, pi.CompanyID, COALESCE(ci.coName, ''No company Selected''), COALESCE(ci.coWeb, ''No Website''), pi.payAmount
        FROM paymentInfo AS pi LEFT OUTER JOIN companyInfo AS ci ON ci.companyID = pi.CompanyID
        WHERE pi.PaymentID IN (SELECT iou.Paymentid FROM tblIOU_UOMe AS iou WHERE iou.forAgencyID = @Agencyid AND iou.deleted = 0 AND iou.paydate BETWEEN @paydate AND @paydate2)
        UNION
        SELECT pi.PaymentID, -998, ''zzNSF'', '''', pi.payAmount
        FROM paymentInfo AS pi
        WHERE pi.payDate BETWEEN @paydate AND @paydate2 AND pi.agencyID = @Agencyid AND pi.bDeleted = 0 AND pi.void = 0
            AND pi.payMethod NOT IN (''Check to Company'', ''Card to Company'', ''CC to Company'') AND pi.payType = ''NSF''
        UNION
        SELECT pi.PaymentID, -999, ''zzTitle Transfer'', '''', pi.payAmount
        FROM paymentInfo AS pi
        WHERE pi.payDate BETWEEN @paydate AND @paydate2 AND pi.agencyID = @Agencyid AND pi.bDeleted = 0 AND pi.void = 0
            AND pi.payMethod NOT IN (''Check to Company'', ''Card to Company'', ''CC to Company'') AND pi.payType = ''Title Transfer''
        UNION
        SELECT pi.PaymentID, -997, ''zzReturn Fee'', '''', pi.payAmount
        FROM paymentInfo AS pi
        WHERE pi.payDate BETWEEN @paydate AND @paydate2 AND pi.agencyID = @Agencyid AND pi.bDeleted = 0 AND pi.void = 0
            AND pi.payMethod NOT IN (''Check to Company'', ''Card to Company'', ''CC to Company'') AND pi.payType = ''Return Fee''
        UNION
        SELECT pi.PaymentID, pi.CompanyID, COALESCE(ci.coName, ''No company Selected''), COALESCE(ci.coWeb, ''No Website''), pi.payAmount
        FROM paymentInfo AS pi LEFT OUTER JOIN companyInfo AS ci ON ci.companyID = pi.CompanyID
        WHERE @LastReportDate IS NOT NULL AND pi.payDate >= @LastReportDate AND pi.payDate < @paydate
            AND pi.agencyID = @Agencyid AND pi.bDeleted = 0 AND pi.void = 0
            AND pi.payMethod NOT IN (''Check to Company'', ''Card to Company'', ''CC to Company'') AND pi.payType NOT IN (''NSF'', ''Title Transfer'', ''Return Fee'')
            AND pi.PaymentID NOT IN (SELECT rp.paymentid FROM tblEODRptPayments AS rp WHERE rp.reportid = @lastReportid AND rp.deleted = 0)
    ) AS p
    GROUP BY p.CompanyID, p.CoName, p.CoWeb
    ORDER BY p.CoName
END')
GO
