-- DonorDB: the donor records that DonorDBDataSet and DonorTableAdapter read and write.
CREATE TABLE [dbo].[Donor] (
    [DIdno]    NCHAR (5)     NOT NULL PRIMARY KEY,
    [DName]    NVARCHAR (50) NULL,
    [DStAdr]   NVARCHAR (50) NULL,
    [DCity]    NVARCHAR (30) NULL,
    [DState]   NCHAR (2)     NULL,
    [DZip]     NCHAR (10)    NULL,
    [DYrFirst] NCHAR (4)     NULL,
    [DContact] NVARCHAR (50) NULL
);
