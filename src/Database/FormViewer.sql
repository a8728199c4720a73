-- FormViewer database (SQL Server): the verification-visit forms whose geocoded address
-- the MHC and UAS verification renderers store in [Location Address].

CREATE TABLE [dbo].[data2_mhc_verification_form] (
    [ID] INT PRIMARY KEY,
    [Location Address] NVARCHAR(500)
);

CREATE TABLE [dbo].[data2_uas_verification_form] (
    [ID] INT PRIMARY KEY,
    [Location Address] NVARCHAR(500)
);
