-- The schema of ResultCombinerDB.sdf (SQLite). The start command creates the database from it.
CREATE TABLE [RaceProgram] (
    [RaceName] TEXT,
    [RaceYear] TEXT,
    [RaceMonth] TEXT,
    [RaceCode] TEXT,
    [Lat] DECIMAL,
    [FKRaceProgramRacePoints] TEXT,
    [S1] TEXT,
    [S2] TEXT,
    [S3] TEXT,
    PRIMARY KEY ([RaceName])
);
CREATE TABLE [RacePoints] (
    [RacePoint] TEXT,
    [Latitude] DECIMAL,
    [Longitude] DECIMAL,
    PRIMARY KEY ([RacePoint])
);
CREATE TABLE [ClockDetail] (
    [RaceName] TEXT,
    [ClockStartDT] DATETIME,
    [ClockStopDT] DATETIME,
    [BirdClockDate] DATETIME,
    [ReleaseDT] DATETIME,
    [NightHours] DATETIME
);
CREATE TABLE [Members] (
    [MemberNo] INTEGER,
    [Surname] TEXT,
    [FullNames] TEXT,
    [Initials] TEXT,
    [IdNo] TEXT,
    [LoftName] TEXT,
    [LoftAddress1] TEXT,
    [LoftAddress2] TEXT,
    [LoftAddress3] TEXT,
    [LoftZip] TEXT,
    [PostalAdr1] TEXT,
    [PostalAdr2] TEXT,
    [PostalAdr3] TEXT,
    [PostalZip] TEXT,
    [TelH] TEXT,
    [TelW] TEXT,
    [Cell] TEXT,
    [Fax] TEXT,
    [Email] TEXT,
    [Latitude] DECIMAL,
    [Longitude] DECIMAL,
    [ClubAbrev] TEXT,
    [League] TEXT,
    [Position] TEXT,
    [ClockUsed] TEXT,
    [BenzingLiveUserName] TEXT,
    [BenzingLivePW] TEXT,
    [ClubFullName] TEXT,
    [OrgFullName] TEXT,
    [OrgAbrev] TEXT,
    PRIMARY KEY ([MemberNo])
);
CREATE TABLE [Clubs] (
    [ClubName] TEXT,
    [ClubAbrev] TEXT,
    [ClubFullName] TEXT,
    [Union] TEXT,
    [Fed] TEXT,
    [Combine2] TEXT,
    PRIMARY KEY ([ClubName])
);
CREATE TABLE [UnionInfo] (
    [UnionName] TEXT,
    [UnionAbrev] TEXT,
    [SecPerHour] INTEGER,
    [Password] TEXT,
    PRIMARY KEY ([UnionName])
);
CREATE TABLE [Participants] (
    [RaceName] TEXT,
    [Club] TEXT,
    [Members] INTEGER,
    [Birds] INTEGER,
    PRIMARY KEY ([RaceName], [Club])
);
CREATE TABLE [RaceResults] (
    [RaceName] TEXT,
    [MemberNo] INTEGER,
    [LoftName] TEXT,
    [RingNo] TEXT,
    [Letters] TEXT,
    [Year] TEXT,
    [Colour] TEXT,
    [Sex] TEXT,
    [Club] TEXT,
    [Union] TEXT,
    [Fed] TEXT,
    [Combine1] TEXT,
    [Combine2] TEXT,
    [League] TEXT,
    [Velocity] DECIMAL,
    [Distance] INTEGER,
    [Variation] INTEGER,
    [ReleaseDT] DATETIME,
    [ClockStartDT] DATETIME,
    [ClockStopDT] DATETIME,
    [BirdClockDT] DATETIME,
    [DarkHours] DATETIME,
    [ClubPools] TEXT,
    [FedPools] TEXT,
    [UnionPools] TEXT,
    [Special1] BOOLEAN,
    [Special2] BOOLEAN,
    [Special3] BOOLEAN,
    [Special4] BOOLEAN,
    [ClubSpecial] BOOLEAN,
    PRIMARY KEY ([RaceName], [RingNo], [Letters], [Year])
);
CREATE TABLE [Birds] (
    [MemberNo] INTEGER,
    [RingNo] TEXT,
    [RingNoVal] INTEGER,
    [Letters] TEXT,
    [Year] TEXT,
    [Colour] TEXT,
    [Sex] TEXT,
    PRIMARY KEY ([RingNo], [Letters], [Year])
);
CREATE TABLE [Combines] (
    [CombineName] TEXT,
    PRIMARY KEY ([CombineName])
);
