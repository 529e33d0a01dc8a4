-- The playout database shared by ZalteVio (002) and Scheduler2 (007), in SQL Server's dialect.
-- Every table and column either program names (typed datasets, table adapters and direct SQL).
-- stubs/SqlServer creates a new database file from this script.

CREATE TABLE [dbo].[Audio] (
  [ID]                  INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_Audio] PRIMARY KEY,
  [AudioPath]           NTEXT          NOT NULL,
  [Artist]              NVARCHAR(MAX)  NOT NULL,
  [Title]               NVARCHAR(MAX)  NOT NULL,
  [Duration]            DECIMAL(18,2)  NULL,
  [PlayStartTime]       DECIMAL(18,2)  NULL,
  [Intro]               DECIMAL(18,2)  NULL,
  [Next]                DECIMAL(18,2)  NULL,
  [DateAdded]           DATETIME       NULL,
  [DateLastModified]    DATETIME       NULL,
  [DateLastPlayed]      DATETIME       NULL,
  [Genre]               NVARCHAR(50)   NULL,
  [Sex]                 NTEXT          NULL,
  [PRSInfo]             NTEXT          NULL,
  [Category]            NTEXT          NULL,
  [TriggerEvent]        NTEXT          NULL,
  [EventTime]           DECIMAL(18,2)  NULL,
  [AutoStop]            INT            NOT NULL DEFAULT 0,
  [XML]                 NVARCHAR(MAX)  NULL,
  [Genre2]              NTEXT          NULL,
  [Genre3]              NTEXT          NULL,
  [Year]                NVARCHAR(MAX)  NULL,
  [Album]               NTEXT          NULL,
  [Notes]               NTEXT          NULL,
  [GenreOrder]          INT            NULL,
  [CategoryOrder]       INT            NULL,
  [LastScheduledNextTo] INT            NULL,
  [DisplayTime]         NCHAR(10)      NULL,
  [DateValidFrom]       DATETIME       NULL,
  [DateValidTo]         DATETIME       NULL,
  [Dayparting]          NTEXT          NULL,
  [DateLastScheduled]   DATETIME       NULL,
  [DisabledInAuto]      INT            NULL DEFAULT 0,
  [Misc]                NVARCHAR(MAX)  NULL,
  [EndType]             NVARCHAR(MAX)  NULL,
  [Tempo]               NVARCHAR(MAX)  NULL,
  [Mood]                NVARCHAR(MAX)  NULL,
  [Theme]               NVARCHAR(MAX)  NULL,
  [ChartPosition]       NVARCHAR(MAX)  NULL,
  [MusicBrainzID]       NVARCHAR(MAX)  NULL,
  [IntroSweeper]        NVARCHAR(MAX)  NULL,
  [ISRC]                NVARCHAR(MAX)  NULL,
  [ReplayGain]          INT            NULL DEFAULT 0,
  [EndTime]             DECIMAL(18,2)  NULL,
  [TotalPlays]          INT            NULL DEFAULT 0,
  [SocialMessage]       NVARCHAR(MAX)  NULL,
  [URL]                 NVARCHAR(MAX)  NULL
);

CREATE TABLE [dbo].[Catagories] (
  [Catagories] NVARCHAR(450) NOT NULL CONSTRAINT [UQ_Catagories] UNIQUE,
  [PlayLevel]  INT NULL,
  [id]         INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_Catagories] PRIMARY KEY,
  [BackColour] NVARCHAR(MAX) NOT NULL DEFAULT N'',
  [ForeColour] NVARCHAR(MAX) NOT NULL DEFAULT N'',
  [Misc]       NVARCHAR(MAX) NOT NULL DEFAULT N'',
  [XML]        NVARCHAR(MAX) NOT NULL DEFAULT N''
);

CREATE TABLE [dbo].[Genres] (
  [Genre]             VARCHAR(450) NOT NULL CONSTRAINT [UQ_Genres] UNIQUE,
  [id]                INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_Genres] PRIMARY KEY,
  [ArtistSeparation]  INT NULL,
  [TitleSeparation]   INT NULL,
  [SongSeparation]    INT NULL,
  [ShortArtistMatch]  INT NULL,
  [DaypartSeparation] INT NULL,
  [ScheduleOrder]     INT NULL,
  [DailyHistoryReset] INT NULL
);

CREATE TABLE [dbo].[Playlist] (
  [ID]              INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_Playlist] PRIMARY KEY,
  [Playtime]        DATETIME NULL,
  [Type]            TEXT NULL,
  [AudioPath]       TEXT NULL,
  [Artist]          TEXT NULL,
  [title]           TEXT NULL,
  [duration]        DECIMAL(18,2) NULL,
  [PlayStartTime]   DECIMAL(18,2) NULL,
  [Intro]           DECIMAL(18,2) NULL,
  [NextMarker]      DECIMAL(18,2) NULL,
  [AudioID]         INT NULL,
  [PlayedAt]        DATETIME NULL,
  [Completed]       TEXT NULL,
  [Category]        TEXT NULL,
  [PlayTimeDisplay] NCHAR(10) NULL,
  [PositionInHour]  INT NULL,
  [XML]             XML NULL
);

CREATE TABLE [dbo].[Users] (
  [ID]            INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_Users] PRIMARY KEY,
  [Username]      NVARCHAR(MAX) NULL,
  [Password]      NVARCHAR(MAX) NULL,
  [SecurityLevel] INT NULL
);

CREATE TABLE [dbo].[Collections] (
  [ID]              INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_Collections] PRIMARY KEY,
  [Name]            NVARCHAR(MAX) NULL,
  [Title]           NVARCHAR(MAX) NULL,
  [AverageDuration] DECIMAL(18,2) NULL,
  [ItemID01] INT NULL, [ItemID02] INT NULL, [ItemID03] INT NULL, [ItemID04] INT NULL, [ItemID05] INT NULL,
  [ItemID06] INT NULL, [ItemID07] INT NULL, [ItemID08] INT NULL, [ItemID09] INT NULL, [ItemID10] INT NULL,
  [ItemID11] INT NULL, [ItemID12] INT NULL, [ItemID13] INT NULL, [ItemID14] INT NULL, [ItemID15] INT NULL,
  [ItemID16] INT NULL, [ItemID17] INT NULL, [ItemID18] INT NULL, [ItemID19] INT NULL, [ItemID20] INT NULL,
  [ItemID21] INT NULL, [ItemID22] INT NULL, [ItemID23] INT NULL, [ItemID24] INT NULL, [ItemID25] INT NULL,
  [NextItemToPlay]  INT NULL
);

CREATE TABLE [dbo].[EventsTable] (
  [id]          INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_EventsTable] PRIMARY KEY,
  [Description] NVARCHAR(MAX) NULL
);

CREATE TABLE [dbo].[EventsUserDef] (
  [id]          INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_EventsUserDef] PRIMARY KEY,
  [description] NVARCHAR(MAX) NULL,
  [AltText]     NVARCHAR(MAX) NULL,
  [AltText2]    NVARCHAR(MAX) NULL
);

CREATE TABLE [dbo].[ButtonBoxNames] (
  [ButtonBoxName]       NTEXT NULL,
  [ButtonBoxPageNumber] INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_ButtonBoxNames] PRIMARY KEY
);

CREATE TABLE [dbo].[BigButtonBoxNames] (
  [ButtonBoxName]       NTEXT NULL,
  [ButtonBoxPageNumber] INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_BigButtonBoxNames] PRIMARY KEY
);

-- The column order after ID is the one of ZalteVio's INSERT … VALUES without a column list.
CREATE TABLE [dbo].[ButtonBoxDetails] (
  [ID]             INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_ButtonBoxDetails] PRIMARY KEY,
  [MemberOfPage]   INT NULL,
  [PositionOnPage] INT NULL,
  [AudioID]        INT NULL,
  [ButtonText]     NTEXT NULL,
  [IsAnotherPage]  INT NULL,
  [BackColour]     NTEXT NULL,
  [ForeColour]     NTEXT NULL
);

CREATE TABLE [dbo].[BigButtonBoxDetails] (
  [ID]             INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_BigButtonBoxDetails] PRIMARY KEY,
  [MemberOfPage]   INT NULL,
  [PositionOnPage] INT NULL,
  [AudioID]        INT NULL,
  [ButtonText]     NTEXT NULL,
  [IsAnotherPage]  INT NULL,
  [BackColour]     NTEXT NULL,
  [ForeColour]     NTEXT NULL
);

CREATE TABLE [dbo].[StackNames] (
  [ID]   INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_StackNames] PRIMARY KEY,
  [Name] NVARCHAR(MAX) NULL
);

CREATE TABLE [dbo].[StackDetails] (
  [ID]              INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_StackDetails] PRIMARY KEY,
  [MemberOfStack]   INT NULL,
  [PositionInStack] INT NULL,
  [AudioID]         INT NULL
);

CREATE TABLE [dbo].[SchedulerClock] (
  [ID]              INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_SchedulerClock] PRIMARY KEY,
  [DisplayText]     NTEXT NULL,
  [Category]        NCHAR(20) NULL,
  [Genre]           NCHAR(20) NULL,
  [ClockTime]       SMALLDATETIME NULL,
  [Type]            NCHAR(10) NULL,
  [Text]            NTEXT NULL,
  [XML]             XML NULL,
  [Other]           NCHAR(50) NULL,
  [MemberOfClock]   INT NULL,
  [PositionInClock] INT NULL
);

CREATE TABLE [dbo].[SchedulerClockAssignment] (
  [ID]          INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_SchedulerClockAssignment] PRIMARY KEY,
  [Monday]      INT NOT NULL,
  [Tuesday]     INT NOT NULL,
  [Wednesday]   INT NOT NULL,
  [Thursday]    INT NOT NULL,
  [Friday]      INT NOT NULL,
  [Saturday]    INT NOT NULL,
  [Sunday]      INT NOT NULL,
  [DisplayHour] NTEXT NULL
);

CREATE TABLE [dbo].[SchedulerClockList] (
  [ID]         INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_SchedulerClockList] PRIMARY KEY,
  [Clock Name] NVARCHAR(MAX) NOT NULL,
  [ClockID]    INT NOT NULL
);

CREATE TABLE [dbo].[AuditTransactions] (
  [ID]              INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_AuditTransactions] PRIMARY KEY,
  [DateTime]        DATETIME NULL,
  [EventType]       NVARCHAR(MAX) NULL,
  [WorkstationName] NVARCHAR(MAX) NULL,
  [AudioID]         INT NULL,
  [Artist]          NVARCHAR(MAX) NULL,
  [Title]           NVARCHAR(MAX) NULL,
  [FaderOpen]       NVARCHAR(MAX) NULL,
  [AirState]        NVARCHAR(MAX) NULL,
  [Duration]        INT NULL
);

CREATE TABLE [dbo].[ImportMetadataOverride] (
  [id]                         INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_ImportMetadataOverride] PRIMARY KEY,
  [Filename]                   NVARCHAR(MAX) NULL,
  [SecondsInFutureToExpire]    INT NULL,
  [SecondsBeforeEndNextMarker] DECIMAL(18,2) NULL,
  [Genre]                      NVARCHAR(MAX) NULL,
  [Genre2]                     NVARCHAR(MAX) NULL,
  [Genre3]                     NVARCHAR(MAX) NULL,
  [PlayStartTime]              DECIMAL(18,2) NULL,
  [Intro]                      DECIMAL(18,2) NULL,
  [Dayparting]                 NVARCHAR(MAX) NOT NULL
);

CREATE TABLE [dbo].[RelatedArtists] (
  [ID]               INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_RelatedArtists] PRIMARY KEY,
  [PrimaryArtist]    NVARCHAR(MAX) NULL,
  [SecondaryArtists] NVARCHAR(MAX) NULL
);

-- The cluster id must stay the first column: ZalteVio reads it as Item(0).
CREATE TABLE [dbo].[AdvertClusterTimes] (
  [ID]          INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_AdvertClusterTimes] PRIMARY KEY,
  [ClusterTime] NVARCHAR(5) NULL,
  [Monday]      INT NULL,
  [Tuesday]     INT NULL,
  [Wednesday]   INT NULL,
  [Thursday]    INT NULL,
  [Friday]      INT NULL,
  [Saturday]    INT NULL,
  [Sunday]      INT NULL
);

CREATE TABLE [dbo].[AdvertClusters] (
  [ID]              INT IDENTITY(1,1) NOT NULL CONSTRAINT [PK_AdvertClusters] PRIMARY KEY,
  [ClusterTimeID]   INT NULL,
  [ClusterPriority] INT NULL,
  [AdvertID]        INT NULL
);

CREATE TABLE [dbo].[EXTERNALUPDATE] (
  [Variable] NVARCHAR(100) NOT NULL CONSTRAINT [PK_EXTERNALUPDATE] PRIMARY KEY,
  [Value]    NVARCHAR(MAX) NULL
);

-- ZalteVio refuses any schema version but 1.04; the other variables with the defaults the programs use.
INSERT INTO [dbo].[EXTERNALUPDATE] ([Variable], [Value]) VALUES (N'DatabaseSchema', N'1.04');
INSERT INTO [dbo].[EXTERNALUPDATE] ([Variable], [Value]) VALUES (N'MaxSongFillDuration', N'60');
INSERT INTO [dbo].[EXTERNALUPDATE] ([Variable], [Value]) VALUES (N'FadeDuration', N'2000');
INSERT INTO [dbo].[EXTERNALUPDATE] ([Variable], [Value]) VALUES (N'ButtonBoxColumns', N'3');
INSERT INTO [dbo].[EXTERNALUPDATE] ([Variable], [Value]) VALUES (N'ButtonBoxRows', N'5');
INSERT INTO [dbo].[EXTERNALUPDATE] ([Variable], [Value]) VALUES (N'VTDucking', N'0');
INSERT INTO [dbo].[EXTERNALUPDATE] ([Variable], [Value]) VALUES (N'VTFolder', N'');
INSERT INTO [dbo].[EXTERNALUPDATE] ([Variable], [Value]) VALUES (N'AudioSearchPath', N'');
INSERT INTO [dbo].[EXTERNALUPDATE] ([Variable], [Value]) VALUES (N'AudioSubstitutionPath', N'');
INSERT INTO [dbo].[EXTERNALUPDATE] ([Variable], [Value]) VALUES (N'AudioUpdate', N'0');
INSERT INTO [dbo].[EXTERNALUPDATE] ([Variable], [Value]) VALUES (N'Names_Tempo', N'');
INSERT INTO [dbo].[EXTERNALUPDATE] ([Variable], [Value]) VALUES (N'Names_Theme', N'');
INSERT INTO [dbo].[EXTERNALUPDATE] ([Variable], [Value]) VALUES (N'Names_Mood', N'');

-- The categories the playout's own SQL names, at full level.
INSERT INTO [dbo].[Catagories] ([Catagories], [PlayLevel]) VALUES (N'Music', 100);
INSERT INTO [dbo].[Catagories] ([Catagories], [PlayLevel]) VALUES (N'Fillers', 100);

-- One full administrator (level 3 of No Access / Audio Manager / Playlist & Clock Editor / Full Administrator).
INSERT INTO [dbo].[Users] ([Username], [Password], [SecurityLevel]) VALUES (N'admin', N'admin', 3);
