-- iform_data database (SQL Server): the ErrorLog table that ErrorLog.LogError writes through
-- the iform_dataDataContext (mapping in ErrorLog.vb).

CREATE TABLE [dbo].[ErrorLog] (
    [ID] INT IDENTITY(1,1) PRIMARY KEY,
    [Source] VARCHAR(50),
    [Error] VARCHAR(8000),
    [Timestamp] SMALLDATETIME,
    [Username] VARCHAR(50)
);
