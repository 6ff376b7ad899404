-- nordedor_QualeNor: the schema of the 23 tables that the typed DataSet nordedor_QualeNorDataSet reads and
-- writes through its table adapters (src/nordedor_QualeNorDataSetTableAdapters). Column names, order, types,
-- lengths and keys follow the DataSet's DataTables and the adapters' SqlDbType parameters.
-- LOGUsers.LOGIndex is the only AutoIncrement column; its key is declared on the column itself.

CREATE TABLE [dbo].[AfterCross] (
    [AC-Index] INT NOT NULL,
    [AC-Reference] TINYINT NULL,
    [AC-Feast] NVARCHAR(400) NULL,
    [AC-Class] TINYINT NULL,
    [AC-Short Name] NCHAR(100) NULL,
    [AC-Description] NTEXT NULL,
    [AC-Liturgy Gospel] NVARCHAR(150) NULL,
    [AC-Gospel_Text] NVARCHAR(MAX) NULL,
    PRIMARY KEY ([AC-Index])
);

CREATE TABLE [dbo].[CalculatedTable] (
    [CALid] SMALLINT NOT NULL,
    [MenaionQ] SMALLINT NULL,
    [TriodionQ] SMALLINT NULL,
    [AfterCrossQ] SMALLINT NULL,
    [DayQ] TINYINT NULL,
    [LiturgyCAL] NVARCHAR(100) NULL,
    [IsozikonCAL] NVARCHAR(500) NULL,
    [KondakionCAL] NVARCHAR(750) NULL,
    [TrisagionQ] NVARCHAR(1000) NULL,
    [HirmosCal] NVARCHAR(750) NULL,
    [ApolysisCAL] NVARCHAR(1000) NULL,
    [AscetismCAL] TINYINT NULL,
    PRIMARY KEY ([CALid])
);

CREATE TABLE [dbo].[CheckerBoard] (
    [CBId] INT NOT NULL,
    [CBMenaionQ] SMALLINT NULL,
    [CBTriodionQ] SMALLINT NULL,
    [CBAfterCrossQ] SMALLINT NULL,
    [CBDayQ] TINYINT NULL,
    [CBTrop1] NVARCHAR(5) NULL,
    [CBTrop2] NVARCHAR(5) NULL,
    [CBTrop3] NVARCHAR(5) NULL,
    [CBTitular] NVARCHAR(5) NULL,
    [CBKondakion] NVARCHAR(5) NULL,
    [CBAntiphons] NVARCHAR(5) NULL,
    [CBIsodhikon] NVARCHAR(5) NULL,
    [CBTrisagion] NVARCHAR(5) NULL,
    [CBHirmos] NVARCHAR(5) NULL,
    [CBKinonikon] NVARCHAR(5) NULL,
    [CBPostCom] NVARCHAR(5) NULL,
    [CBApolysis] NVARCHAR(5) NULL,
    [CBSpecial] NVARCHAR(5) NULL,
    [CBLiturgy] NVARCHAR(5) NULL,
    [CBGMA] NVARCHAR(MAX) NULL,
    [CBOrthros] NVARCHAR(5) NULL,
    [CBEpistle] NVARCHAR(5) NULL,
    [CBGospel] NVARCHAR(5) NULL,
    [CBEmpty1] NVARCHAR(5) NULL,
    [CBEmpty2] NVARCHAR(5) NULL,
    [CBEmpty3] NVARCHAR(5) NULL,
    [CBEmpty4] NVARCHAR(5) NULL,
    [CBEmpty5] NVARCHAR(5) NULL,
    [CBEmpty6] NVARCHAR(5) NULL,
    [CBEmpty7] NVARCHAR(5) NULL,
    [CBEmpty8] NVARCHAR(5) NULL,
    [CBEmpty9] NVARCHAR(5) NULL,
    [CBEmpty10] NVARCHAR(5) NULL,
    [CBEmpty11] NVARCHAR(5) NULL,
    PRIMARY KEY ([CBId])
);

CREATE TABLE [dbo].[Daily] (
    [D-Index] INT NOT NULL,
    [D-Reference] TINYINT NULL,
    [D-Antiphons Prayer] TINYINT NULL,
    [D-Antiphons] NVARCHAR(150) NULL,
    [D-Isozikon] NVARCHAR(150) NULL,
    [D-Troparion1] NVARCHAR(150) NULL,
    [D-Troparion2] NVARCHAR(150) NULL,
    [D-Theotokion] NVARCHAR(150) NULL,
    [D-Kondakion1] NVARCHAR(150) NULL,
    [D-Kondakion2] NVARCHAR(150) NULL,
    [D-Trisagion] NVARCHAR(150) NULL,
    [D-Prokimenon] NVARCHAR(150) NULL,
    [D-Liturgy Epistle] NVARCHAR(150) NULL,
    [D-Alleluia] NVARCHAR(150) NULL,
    [D-Liturgy Gospel] NVARCHAR(150) NULL,
    [D-Hirmos] NVARCHAR(150) NULL,
    [D-Kinonikon] NVARCHAR(150) NULL,
    [D-Post Communion] NVARCHAR(150) NULL,
    [D-Apolysis] NVARCHAR(700) NULL,
    PRIMARY KEY ([D-Index])
);

CREATE TABLE [dbo].[DetailedDaily] (
    [dD-Index] INT NOT NULL,
    [dD-Antiphons Prayer] NVARCHAR(MAX) NULL,
    [dD-Antiphons] NVARCHAR(MAX) NULL,
    [dD-Isozikon] NVARCHAR(MAX) NULL,
    [dD-Troparion1] NVARCHAR(MAX) NULL,
    [dD-Troparion2] NVARCHAR(MAX) NULL,
    [dD-Theotokion] NVARCHAR(MAX) NULL,
    [dD-Kondakion1] NVARCHAR(MAX) NULL,
    [dD-Kondakion2] NVARCHAR(MAX) NULL,
    [dD-Trisagion] NVARCHAR(MAX) NULL,
    [dD-Prokimenon] NVARCHAR(MAX) NULL,
    [dD-Liturgy Epistle] NVARCHAR(MAX) NULL,
    [dD-Alleluia] NVARCHAR(MAX) NULL,
    [dD-Liturgy Gospel] NVARCHAR(MAX) NULL,
    [dD-Hirmos] NVARCHAR(MAX) NULL,
    [dD-Kinonikon] NVARCHAR(MAX) NULL,
    [dD-Post Communion] NVARCHAR(MAX) NULL,
    [dD-Apolysis] NVARCHAR(MAX) NULL,
    PRIMARY KEY ([dD-Index])
);

CREATE TABLE [dbo].[DetailedMenaion] (
    [dM-Index] INT NOT NULL,
    [dM-Antiphons] NVARCHAR(MAX) NULL,
    [dM-Isozikon] NVARCHAR(MAX) NULL,
    [dM-Troparion1] NVARCHAR(MAX) NULL,
    [dM-Troparion2] NVARCHAR(MAX) NULL,
    [dM-Troparion3] NVARCHAR(MAX) NULL,
    [dM-Kondakion1] NVARCHAR(MAX) NULL,
    [dM-Kondakion2] NVARCHAR(MAX) NULL,
    [dM-Trisagion] NVARCHAR(MAX) NULL,
    [dM-Liturgy Epistle] NVARCHAR(MAX) NULL,
    [dM-Liturgy Gospel] NVARCHAR(MAX) NULL,
    [dM-Hirmos] NVARCHAR(MAX) NULL,
    [dM-Kinonikon] NVARCHAR(MAX) NULL,
    [dM-Apolysis] NVARCHAR(MAX) NULL,
    [dM-Field1] NVARCHAR(MAX) NULL,
    [dM-Field2] NVARCHAR(MAX) NULL,
    [dM-Field3] NVARCHAR(MAX) NULL,
    PRIMARY KEY ([dM-Index])
);

CREATE TABLE [dbo].[DetailedSSat] (
    [dSt-Index] INT NOT NULL,
    [dSt-Antiphons] NVARCHAR(MAX) NULL,
    [dSt-Isozikon] NVARCHAR(MAX) NULL,
    [dSt-Troparion1] NVARCHAR(MAX) NULL,
    [dSt-Troparion2] NVARCHAR(MAX) NULL,
    [dSt-Troparion3] NVARCHAR(MAX) NULL,
    [dSt-Kondakion1] NVARCHAR(MAX) NULL,
    [dSt-Kondakion2] NVARCHAR(MAX) NULL,
    [dSt-Trisagion] NVARCHAR(MAX) NULL,
    [dSt-Liturgy Epistle] NVARCHAR(MAX) NULL,
    [dSt-Liturgy Gospel] NVARCHAR(MAX) NULL,
    [dSt-Hirmos] NVARCHAR(MAX) NULL,
    [dSt-Kinonikon] NVARCHAR(MAX) NULL,
    [dSt-Apolysis] NVARCHAR(MAX) NULL,
    [dSt-Field1] NVARCHAR(MAX) NULL,
    [dSt-Field2] NVARCHAR(MAX) NULL,
    [dSt-Field3] NVARCHAR(MAX) NULL,
    PRIMARY KEY ([dSt-Index])
);

CREATE TABLE [dbo].[DetailedSSun] (
    [dSS-Index] INT NOT NULL,
    [dSS-Antiphons] NVARCHAR(MAX) NULL,
    [dSS-Isozikon] NVARCHAR(MAX) NULL,
    [dSS-Troparion1] NVARCHAR(MAX) NULL,
    [dSS-Troparion2] NVARCHAR(MAX) NULL,
    [dSS-Troparion3] NVARCHAR(MAX) NULL,
    [dSS-Kondakion1] NVARCHAR(MAX) NULL,
    [dSS-Kondakion2] NVARCHAR(MAX) NULL,
    [dSS-Trisagion] NVARCHAR(MAX) NULL,
    [dSS-Liturgy Epistle] NVARCHAR(MAX) NULL,
    [dSS-Liturgy Gospel] NVARCHAR(MAX) NULL,
    [dSS-Hirmos] NVARCHAR(MAX) NULL,
    [dSS-Kinonikon] NVARCHAR(MAX) NULL,
    [dSS-Apolysis] NVARCHAR(MAX) NULL,
    [dSS-Field1] NVARCHAR(MAX) NULL,
    [dSS-Field2] NVARCHAR(MAX) NULL,
    [dSS-Field3] NVARCHAR(MAX) NULL,
    PRIMARY KEY ([dSS-Index])
);

CREATE TABLE [dbo].[DetailedTriodion] (
    [dt-Index] INT NOT NULL,
    [dt-Antiphons] NVARCHAR(MAX) NULL,
    [dt-Isozikon] NVARCHAR(MAX) NULL,
    [dt-Troparion1] NVARCHAR(MAX) NULL,
    [dt-Troparion2] NVARCHAR(MAX) NULL,
    [dt-Troparion3] NVARCHAR(MAX) NULL,
    [dt-Kondakion1] NVARCHAR(MAX) NULL,
    [dt-Kondakion2] NVARCHAR(MAX) NULL,
    [dt-Trisagion] NVARCHAR(MAX) NULL,
    [dt-Liturgy Epistle] NVARCHAR(MAX) NULL,
    [dt-Liturgy Gospel] NVARCHAR(MAX) NULL,
    [dt-Hirmos] NVARCHAR(MAX) NULL,
    [dt-Kinonikon] NVARCHAR(MAX) NULL,
    [dt-Apolysis] NVARCHAR(MAX) NULL,
    [dt-Field1] NVARCHAR(MAX) NULL,
    [dt-Field2] NVARCHAR(MAX) NULL,
    [dt-Field3] NVARCHAR(MAX) NULL,
    PRIMARY KEY ([dt-Index])
);

CREATE TABLE [dbo].[Eothena] (
    [EO-Index] INT NOT NULL,
    [EO-Reference] TINYINT NULL,
    [EO-Orthros Gospel] NVARCHAR(150) NULL,
    [EO-Orthros Gospel Text] NVARCHAR(MAX) NULL,
    PRIMARY KEY ([EO-Index])
);

CREATE TABLE [dbo].[LOGUsers] (
    [LOGIndex] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [LOGDate] NVARCHAR(50) NULL,
    [LOGTime] NVARCHAR(50) NULL,
    [LOGUserName] NVARCHAR(50) NULL,
    [LOGPCName] NVARCHAR(50) NULL,
    [LOGOS] NVARCHAR(50) NULL,
    [LOGVersion] NVARCHAR(50) NULL,
    [LOGPlatform] NVARCHAR(50) NULL
);

CREATE TABLE [dbo].[Menaion] (
    [M-Index] INT NOT NULL,
    [M-Reference] INT NULL,
    [M-Feast] NVARCHAR(400) NULL,
    [M-Class] TINYINT NULL,
    [M-Orthros Gospel] NVARCHAR(150) NULL,
    [M-Liturgy Type] TINYINT NULL,
    [M-Antiphons] NVARCHAR(150) NULL,
    [M-Isozikon] NVARCHAR(150) NULL,
    [M-Troparion1] NVARCHAR(150) NULL,
    [M-Troparion2] NVARCHAR(150) NULL,
    [M-Troparion3] NVARCHAR(150) NULL,
    [M-Kondakion1] NVARCHAR(150) NULL,
    [M-Kondakion2] NVARCHAR(150) NULL,
    [M-Trisagion] NVARCHAR(150) NULL,
    [M-Liturgy Epistle] NVARCHAR(150) NULL,
    [M-Liturgy Gospel] NVARCHAR(150) NULL,
    [M-Hirmos] NVARCHAR(150) NULL,
    [M-Kinonikon] NVARCHAR(150) NULL,
    [M-Post Communion] NVARCHAR(150) NULL,
    [M-Apolysis] NVARCHAR(700) NULL,
    [M-Special Blessings] NVARCHAR(150) NULL,
    PRIMARY KEY ([M-Index])
);

CREATE TABLE [dbo].[mvReadings] (
    [mvIndex] INT NOT NULL,
    [mvReading1] NVARCHAR(300) NULL,
    [mvReading2] NVARCHAR(300) NULL,
    [mvReading3] NVARCHAR(300) NULL,
    [mvReading4] NVARCHAR(300) NULL,
    [mvReading5] NVARCHAR(300) NULL,
    [mvReading6] NVARCHAR(300) NULL,
    [mvReading7] NVARCHAR(300) NULL,
    [mvReading8] NVARCHAR(300) NULL,
    [mvReading9] NVARCHAR(300) NULL,
    PRIMARY KEY ([mvIndex])
);

CREATE TABLE [dbo].[OCTOECHOS] (
    [OCTO-Index] INT NOT NULL,
    [OCTO-Troparion] NVARCHAR(50) NULL,
    [OCTO-Hypacoi] NVARCHAR(50) NULL,
    [OCTO-Theotokion] NVARCHAR(50) NULL,
    [OCTO-Kondakion] NVARCHAR(50) NULL,
    [OCTO-Prokimenon] NVARCHAR(150) NULL,
    [OCTO-Alleluia] NVARCHAR(150) NULL,
    [OCTO-Kinonikon] NVARCHAR(100) NULL,
    [OCTO-Apolysis] NVARCHAR(200) NULL,
    [OCTO-TroparionText] NVARCHAR(MAX) NULL,
    [OCTO-AntiphonsTEXT] NVARCHAR(MAX) NULL,
    [OCTO-AntiphonsPRAYER] NVARCHAR(MAX) NULL,
    PRIMARY KEY ([OCTO-Index])
);

CREATE TABLE [dbo].[SimilarCodeTank] (
    [Index] INT NOT NULL,
    [RecordDate] DATE NOT NULL,
    [SimilarCode] INT NULL,
    PRIMARY KEY ([Index])
);

CREATE TABLE [dbo].[SpecialSaturday] (
    [SSAT-Index] INT NOT NULL,
    [SSAT-Reference] INT NULL,
    [SSAT-Feast] NVARCHAR(400) NULL,
    [SSAT-Class] TINYINT NULL,
    [SSAT-Orthros Gospel] NVARCHAR(150) NULL,
    [SSAT-Liturgy Type] TINYINT NULL,
    [SSAT-Antiphons] NVARCHAR(150) NULL,
    [SSAT-Isozikon] NVARCHAR(150) NULL,
    [SSAT-Troparion1] NVARCHAR(150) NULL,
    [SSAT-Troparion2] NVARCHAR(150) NULL,
    [SSAT-Troparion3] NVARCHAR(150) NULL,
    [SSAT-Kondakion1] NVARCHAR(150) NULL,
    [SSAT-Kondakion2] NVARCHAR(150) NULL,
    [SSAT-Trisagion] TINYINT NULL,
    [SSAT-Liturgy Epistle] NVARCHAR(150) NULL,
    [SSAT-Liturgy Gospel] NVARCHAR(150) NULL,
    [SSAT-Hirmos] TINYINT NULL,
    [SSAT-Kinonikon] NVARCHAR(150) NULL,
    [SSAT-Post Communion] NVARCHAR(150) NULL,
    [SSAT-Apolysis] NVARCHAR(700) NULL,
    [SSAT-Special Blessings] TINYINT NULL,
    PRIMARY KEY ([SSAT-Index])
);

CREATE TABLE [dbo].[SpecialSun] (
    [SSUN-Index] INT NOT NULL,
    [SSUN-Reference] INT NULL,
    [SSUN-Feast] NVARCHAR(400) NULL,
    [SSUN-Class] TINYINT NULL,
    [SSUN-Orthros Gospel] NVARCHAR(150) NULL,
    [SSUN-Liturgy Type] TINYINT NULL,
    [SSUN-Antiphons] NVARCHAR(150) NULL,
    [SSUN-Isozikon] NVARCHAR(150) NULL,
    [SSUN-Troparion1] NVARCHAR(150) NULL,
    [SSUN-Troparion2] NVARCHAR(150) NULL,
    [SSUN-Troparion3] NVARCHAR(150) NULL,
    [SSUN-Kondakion1] NVARCHAR(150) NULL,
    [SSUN-Kondakion2] NVARCHAR(150) NULL,
    [SSUN-Trisagion] TINYINT NULL,
    [SSUN-Liturgy Epistle] NVARCHAR(150) NULL,
    [SSUN-Liturgy Gospel] NVARCHAR(150) NULL,
    [SSUN-Hirmos] TINYINT NULL,
    [SSUN-Kinonikon] NVARCHAR(150) NULL,
    [SSUN-Post Communion] NVARCHAR(150) NULL,
    [SSUN-Apolysis] NVARCHAR(700) NULL,
    [SSUN-Special Blessings] TINYINT NULL,
    PRIMARY KEY ([SSUN-Index])
);

CREATE TABLE [dbo].[SSnReadings] (
    [SSnIndex] INT NOT NULL,
    [SSnReading1] NVARCHAR(300) NULL,
    [SSnReading2] NVARCHAR(300) NULL,
    [SSnReading3] NVARCHAR(300) NULL,
    [SSnReading4] NVARCHAR(300) NULL,
    [SSnReading5] NVARCHAR(300) NULL,
    [SSnReading6] NVARCHAR(300) NULL,
    [SSnReading7] NVARCHAR(300) NULL,
    [SSnReading8] NVARCHAR(300) NULL,
    [SSnReading9] NVARCHAR(300) NULL,
    PRIMARY KEY ([SSnIndex])
);

CREATE TABLE [dbo].[SStReadings] (
    [SStIndex] INT NOT NULL,
    [SStReading1] NVARCHAR(300) NULL,
    [SStReading2] NVARCHAR(300) NULL,
    [SStReading3] NVARCHAR(300) NULL,
    [SStReading4] NVARCHAR(300) NULL,
    [SStReading5] NVARCHAR(300) NULL,
    [SStReading6] NVARCHAR(300) NULL,
    [SStReading7] NVARCHAR(300) NULL,
    [SStReading8] NVARCHAR(300) NULL,
    [SStReading9] NVARCHAR(300) NULL,
    PRIMARY KEY ([SStIndex])
);

CREATE TABLE [dbo].[Triodion] (
    [T-Index] INT NOT NULL,
    [T-Reference] INT NULL,
    [T-Feast] NVARCHAR(400) NULL,
    [T-Class] TINYINT NULL,
    [T-Orthros Gospel] NVARCHAR(150) NULL,
    [T-Liturgy Type] TINYINT NULL,
    [T-Antiphons] NVARCHAR(150) NULL,
    [T-Isozikon] NVARCHAR(150) NULL,
    [T-Troparion1] NVARCHAR(150) NULL,
    [T-Troparion2] NVARCHAR(150) NULL,
    [T-Troparion3] NVARCHAR(150) NULL,
    [T-Kondakion1] NVARCHAR(150) NULL,
    [T-Kondakion2] NVARCHAR(150) NULL,
    [T-Trisagion] NVARCHAR(150) NULL,
    [T-Liturgy Epistle] NVARCHAR(150) NULL,
    [T-Liturgy Gospel] NVARCHAR(150) NULL,
    [T-Hirmos] NVARCHAR(150) NULL,
    [T-Kinonikon] NVARCHAR(150) NULL,
    [T-Post Communion] NVARCHAR(150) NULL,
    [T-Apolysis] NVARCHAR(150) NULL,
    [T-Special Blessings] NVARCHAR(700) NULL,
    PRIMARY KEY ([T-Index])
);

CREATE TABLE [dbo].[TRISAGIONtext] (
    [index] SMALLINT NOT NULL,
    [TrisagionINDEX] SMALLINT NULL,
    [TrisagionTXT] NVARCHAR(1000) NULL,
    PRIMARY KEY ([index])
);

CREATE TABLE [dbo].[tvReadings] (
    [tvIndex] INT NOT NULL,
    [tvReading1] NVARCHAR(300) NULL,
    [tvReading2] NVARCHAR(300) NULL,
    [tvReading3] NVARCHAR(300) NULL,
    [tvReading4] NVARCHAR(300) NULL,
    [tvReading5] NVARCHAR(300) NULL,
    [tvReading6] NVARCHAR(300) NULL,
    [tvReading7] NVARCHAR(300) NULL,
    [tvReading8] NVARCHAR(300) NULL,
    [tvReading9] NVARCHAR(300) NULL,
    PRIMARY KEY ([tvIndex])
);

CREATE TABLE [dbo].[WorkMenaion] (
    [Id] INT NOT NULL,
    [Cellength] NVARCHAR(1) NULL,
    [Middle] NVARCHAR(100) NULL,
    [Bottom] NVARCHAR(100) NULL,
    [ClassFeast] TINYINT NULL,
    [Synaxarion] NVARCHAR(MAX) NULL,
    PRIMARY KEY ([Id])
);
