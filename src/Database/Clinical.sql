-- Clinical database (SQL Server): the tables the library reads and the ErrorLog it writes to.

-- Written by ServerReportExecution when the report server fails; its positional INSERT
-- gives the values in the order Source, Error, Timestamp, Username.
CREATE TABLE [dbo].[ErrorLog] (
    [ID] INT IDENTITY(1,1) PRIMARY KEY,
    [Source] VARCHAR(50),
    [Error] VARCHAR(8000),
    [Timestamp] DATETIME,
    [Username] VARCHAR(50)
);

-- A visit received from iForm (MySQL_RNVisitID) and the RN visit it was matched to.
CREATE TABLE [dbo].[RNVisits_processed] (
    [ID] INT IDENTITY(1,1) PRIMARY KEY,
    [MySQL_RNVisitID] INT,
    [MatchedToRNVisitID] INT,
    [InsertedOn] DATETIME
);

-- Scheduled visits; MasterRNVisitIDCreated is the RN visit created for the schedule entry.
CREATE TABLE [dbo].[ScheduleOfVisits] (
    [ID] INT PRIMARY KEY,
    [MasterRNVisitIDCreated] INT
);

-- The forms of a scheduled visit (FormID 95 is the health assessment).
CREATE TABLE [dbo].[ScheduleOfVisits_Forms] (
    [ID] INT PRIMARY KEY,
    [ScheduleOfVisitID] INT,
    [FormID] INT,
    [FormDefinitionID] INT
);

-- Form catalogue: each form and its current definition.
CREATE TABLE [dbo].[Forms] (
    [ID] INT PRIMARY KEY,
    [FormDefinitionID] INT
);

-- The fields of a form definition, named as the iForm element they come from.
CREATE TABLE [dbo].[Forms_definitions_fields] (
    [ID] INT PRIMARY KEY,
    [FormDefinitionID] INT,
    [MySQL_ZCElement_Name] NVARCHAR(255)
);

-- The answers given on a scheduled visit's form, one row per field.
CREATE TABLE [dbo].[ScheduleOfVisits_Forms_data] (
    [ID] INT IDENTITY(1,1) PRIMARY KEY,
    [ScheduleOfVisits_FormID] INT,
    [FormsDefinitionsFieldID] INT,
    [Value] NVARCHAR(4000)
);
