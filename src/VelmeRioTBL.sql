-- The table that VelmeRioTBLTableAdapter reads and saves. Run once in the VelmeRio database.
CREATE TABLE [VelmeRioTBL] (
    [TutorID]           INT            IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [AppName]           NVARCHAR (250) NULL,
    [AppGroup]          NVARCHAR (250) NULL,
    [AppChapterNo]      NVARCHAR (50)  NULL,
    [AppChapterName]    NVARCHAR (250) NULL,
    [AppDescription]    NVARCHAR (MAX) NULL,
    [AppLink]           NVARCHAR (MAX) NULL,
    [AppSearchAnyWhere] NVARCHAR (MAX) NULL,
    [SimularApp01]      NVARCHAR (250) NULL,
    [SimularLink01]     NVARCHAR (500) NULL,
    [SimularApp02]      NVARCHAR (250) NULL,
    [SimularLink02]     NVARCHAR (500) NULL,
    [SimularApp03]      NVARCHAR (250) NULL,
    [SimularLink03]     NVARCHAR (500) NULL,
    [SimularApp04]      NVARCHAR (250) NULL,
    [SimularLink04]     NVARCHAR (500) NULL,
    [SimularApp05]      NVARCHAR (250) NULL,
    [SimularLink05]     NVARCHAR (500) NULL
);
