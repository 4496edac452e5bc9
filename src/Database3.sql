-- Database3.sdf: its tables, and the one row each settings screen shows and saves.

CREATE TABLE [tsubjects] (
  [Maths] NVARCHAR(100),
  [English] NVARCHAR(100),
  [Kiswahili] NVARCHAR(100),
  [Chemistry] NVARCHAR(100),
  [Biology] NVARCHAR(100),
  [Physics] NVARCHAR(100),
  [Geography] NVARCHAR(100),
  [History] NVARCHAR(100),
  [Religion] NVARCHAR(100),
  [Business] NVARCHAR(100),
  [Agriculture] NVARCHAR(100),
  [computer] NVARCHAR(100),
  [oth1] NVARCHAR(100),
  [oth2] NVARCHAR(100),
  [oth3] NVARCHAR(100),
  [oth4] NVARCHAR(100),
  [oth5] NVARCHAR(100),
  [oth6] NVARCHAR(100),
  [termsed] NVARCHAR(100),
  [kjhj] NUMERIC NOT NULL PRIMARY KEY
);
INSERT INTO [tsubjects] ([kjhj]) VALUES (1);

CREATE TABLE [verperf] (
  [ik1] NVARCHAR(100),
  [ik2] NVARCHAR(100),
  [ik3] NVARCHAR(100),
  [ik4] NVARCHAR(100),
  [ik5] NVARCHAR(100),
  [ik6] NVARCHAR(100),
  [ik7] NVARCHAR(100),
  [ik8] NVARCHAR(100),
  [ik9] NVARCHAR(100),
  [ik10] NVARCHAR(100),
  [ik11] NVARCHAR(100),
  [ik12] NVARCHAR(100),
  [lkjh] INTEGER PRIMARY KEY AUTOINCREMENT
);
-- The reference row (0) that the delete screen's performance pass starts from.
INSERT INTO [verperf] ([ik1]) VALUES ('0');

CREATE TABLE [texamin] (
  [exa1] NVARCHAR(100),
  [exa2] NVARCHAR(100),
  [exa3] NVARCHAR(100),
  [exa4] NVARCHAR(100),
  [bgfh] NUMERIC NOT NULL PRIMARY KEY
);
INSERT INTO [texamin] ([bgfh]) VALUES (1);

CREATE TABLE [rememb] (
  [cave1] NVARCHAR(100),
  [cave2] NVARCHAR(100),
  [cave3] NVARCHAR(100),
  [cave4] NVARCHAR(100),
  [cave5] NVARCHAR(100),
  [cave6] NVARCHAR(100),
  [catot] NVARCHAR(100),
  [etotal] NVARCHAR(100),
  [jamss] NVARCHAR(100),
  [bgft] NUMERIC NOT NULL PRIMARY KEY
);
INSERT INTO [rememb] ([bgft]) VALUES (1);
