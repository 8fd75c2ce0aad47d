-- The tables of the WIC database that the datasets load and save.
CREATE TABLE [dbo].[MasterSchedule] (
    [Id] uniqueidentifier NOT NULL PRIMARY KEY,
    [Cln_ID] uniqueidentifier NOT NULL,
    [ClosedReason] varchar(30) NULL,
    [HolidayName] varchar(30) NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    [MasterScheduleDt] datetimeoffset NULL,
    [OpenTime] datetimeoffset NULL,
    [CloseTime] datetimeoffset NULL
);

CREATE TABLE [dbo].[MasterScheduleColumn] (
    [ID] uniqueidentifier NOT NULL PRIMARY KEY,
    [MS_Id] uniqueidentifier NOT NULL CONSTRAINT [FK_MasterScheduleColumn_MasterSchedule] REFERENCES [dbo].[MasterSchedule] ([Id]),
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [SR_ID] int NOT NULL CONSTRAINT [FK_MasterScheduleColumn_ScheduleResource] REFERENCES [dbo].[ScheduleResource] ([Resource_Id]),
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL
);

CREATE TABLE [dbo].[ScheduleResource] (
    [ID] uniqueidentifier NOT NULL PRIMARY KEY,
    [Resource_Id] int IDENTITY(1,1) NOT NULL UNIQUE,
    [DisplayText] varchar(50) NULL,
    [StfP_ID] uniqueidentifier NULL,
    [AppointmentTypeCd] char(4) NULL,
    [SpokenLanguageCd] char(4) NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    [Cln_ID] uniqueidentifier NOT NULL
);

CREATE TABLE [dbo].[Appointment] (
    [ID] uniqueidentifier NOT NULL PRIMARY KEY,
    [BFam_ID] uniqueidentifier NULL,
    [Resource_ID] ntext NULL,
    [AppointmentTypeCd] char(4) NOT NULL,
    [WICAppointmentTypeCd] char(4) NULL,
    [Subject] varchar(200) NULL,
    [OverBookAllowIn] bit NOT NULL,
    [WalkInIn] bit NOT NULL,
    [ExceedProcStandardIn] bit NOT NULL,
    [ProcStandardReasonCd] char(4) NULL,
    [Note] varchar(max) NULL,
    [MaxStudentNr] int NULL,
    [UpdatedMaxStudentNr] int NULL,
    [OverBookReason] varchar(60) NULL,
    [AppointmentStatusCd] char(4) NULL,
    [RescheduledReason] varchar(30) NULL,
    [Stfp_ID] uniqueidentifier NULL,
    [Org_ID] uniqueidentifier NULL,
    [NEClass_ID] uniqueidentifier NULL,
    [AutoDialResult] varchar(10) NULL,
    [AutoDialPhoneNr] char(10) NULL,
    [AutoDialResponse] varchar(12) NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    [Cln_ID] uniqueidentifier NOT NULL,
    [StartTime] datetimeoffset NOT NULL,
    [EndTime] datetimeoffset NOT NULL,
    [AutoDialFileDt] datetimeoffset NULL
);

CREATE TABLE [dbo].[MasterScheduleUpdateHistory] (
    [Id] uniqueidentifier NOT NULL PRIMARY KEY,
    [Cln_ID] uniqueidentifier NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL
);

CREATE TABLE [dbo].[TemplateSchedule] (
    [Id] uniqueidentifier NOT NULL PRIMARY KEY,
    [Cln_ID] uniqueidentifier NOT NULL,
    [Name] varchar(100) NULL,
    [ClosedReason] varchar(30) NULL,
    [HolidayName] varchar(30) NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    [OpenTime] datetimeoffset NULL,
    [CloseTime] datetimeoffset NULL
);

CREATE TABLE [dbo].[TemplateScheduleColumn] (
    [ID] uniqueidentifier NOT NULL PRIMARY KEY,
    [TS_Id] uniqueidentifier NOT NULL,
    [SR_ID] int NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL
);

CREATE TABLE [dbo].[TemplateAppointment] (
    [ID] uniqueidentifier NOT NULL PRIMARY KEY,
    [TS_ID] uniqueidentifier NOT NULL,
    [Resource_ID] nvarchar(max) NULL,
    [Cln_ID] uniqueidentifier NOT NULL,
    [AppointmentTypeCd] char(4) NOT NULL,
    [WICAppointmentTypeCd] char(4) NULL,
    [Subject] varchar(200) NULL,
    [OverBookAllowIn] bit NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [StartTime] datetimeoffset NOT NULL,
    [EndTime] datetimeoffset NOT NULL
);

CREATE TABLE [dbo].[ProcessingStandard] (
    [ID] uniqueidentifier NOT NULL PRIMARY KEY,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    [RecordedDt] datetimeoffset NOT NULL,
    [EffectiveDt] datetimeoffset NOT NULL,
    [EndDt] datetimeoffset NULL
);

CREATE TABLE [dbo].[ProcessingStandardCategory] (
    [ID] uniqueidentifier NOT NULL PRIMARY KEY,
    [CPS_ID] uniqueidentifier NOT NULL,
    [ParticipantTypeCd] char(4) NOT NULL,
    [BeginningAgeCd] char(4) NULL,
    [EndingAgeCd] char(4) NULL,
    [HomelessMigrantCd] char(4) NULL,
    [WalkInCd] char(4) NULL,
    [DaysAllowedCD] char(4) NULL,
    [DaysAllowedExtendedCD] char(4) NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL
);

CREATE TABLE [dbo].[AppointmentDuration] (
    [ID] uniqueidentifier NOT NULL PRIMARY KEY,
    [Cln_ID] uniqueidentifier NOT NULL,
    [AppointmentTypeCd] char(4) NOT NULL,
    [ShortName] varchar(8) NOT NULL,
    [ExpectedDurationCd] char(4) NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL
);

CREATE TABLE [dbo].[CodeType] (
    [ID] uniqueidentifier NOT NULL PRIMARY KEY,
    [ShortDc] varchar(50) NOT NULL
);

CREATE TABLE [dbo].[Code] (
    [CT_ID] uniqueidentifier NOT NULL,
    [AssignedCd] char(4) NOT NULL,
    [Status] char(1) NOT NULL,
    [LongDc] varchar(100) NULL
);
