-- basicPay: the pay records that basicPayDataSet and payTableAdapter read and write.
CREATE TABLE [dbo].[pay] (
    [idno]     NVARCHAR (4)   NOT NULL PRIMARY KEY,
    [nam]      NVARCHAR (30)  NULL,
    [paycode]  NCHAR (1)      NULL,
    [payperhr] DECIMAL (6, 2) NULL,
    [hours]    SMALLINT       NULL,
    [salary]   DECIMAL (8, 2) NULL
);
