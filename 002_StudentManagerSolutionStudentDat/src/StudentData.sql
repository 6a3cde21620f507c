-- The student manager's tables, as the table adapters read and write them.
CREATE TABLE [dbo].[Student] (
    [ID] VARCHAR(10) NOT NULL PRIMARY KEY,
    [GivenName] VARCHAR(50) NULL,
    [FamilyName] VARCHAR(50) NULL,
    [DateOfBirth] DATETIME NULL,
    [City] VARCHAR(50) NULL,
    [TutorID] VARCHAR(10) NULL
);

CREATE TABLE [dbo].[Course] (
    [CourseCode] VARCHAR(10) NOT NULL PRIMARY KEY,
    [CourseTitle] VARCHAR(100) NULL,
    [CourseLevel] VARCHAR(10) NULL,
    [CreditPoints] INT NULL,
    [CourseDescription] VARCHAR(500) NULL
);

CREATE TABLE [dbo].[Results] (
    [ID] VARCHAR(10) NOT NULL,
    [CourseCode] VARCHAR(10) NOT NULL,
    [TMA01] VARCHAR(10) NULL,
    [TMA02] VARCHAR(10) NULL,
    [Exam] VARCHAR(10) NULL,
    PRIMARY KEY ([ID], [CourseCode])
);
