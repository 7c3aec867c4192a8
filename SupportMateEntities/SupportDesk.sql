CREATE TABLE [dbo].[MISProblems] (
    [ProbID]         INT           IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [ISPID]          INT           NULL,
    [CatID]          INT           NULL,
    [PRID]           INT           NULL,
    [ProbDetails]    VARCHAR (150) NULL,
    [ProblemStarted] DATETIME      NULL,
    [ProblemSolved]  DATETIME      NULL,
    [ActionsTaken]   VARCHAR (100) NULL,
    [StatusID]       INT           NULL,
    [StaffID]        INT           NULL,
    [Remarks]        VARCHAR (100) NULL
);
