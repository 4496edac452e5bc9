-- Database1.sdf: its tables, and the one row each settings screen shows and saves.

CREATE TABLE [reemb] (
  [polk] NVARCHAR(100),
  [kpk] NUMERIC NOT NULL PRIMARY KEY
);
INSERT INTO [reemb] ([polk], [kpk]) VALUES ('NOT ACTIVATED', 1);

CREATE TABLE [informa] (
  [statesname] NVARCHAR(100),
  [boxno] NVARCHAR(100),
  [regio] NVARCHAR(100),
  [telno] NVARCHAR(100),
  [emailno] NVARCHAR(100),
  [qt] NUMERIC NOT NULL PRIMARY KEY
);
INSERT INTO [informa] ([qt]) VALUES (1);

CREATE TABLE [wnforma] (
  [imag] IMAGE,
  [tims] NUMERIC NOT NULL PRIMARY KEY
);
INSERT INTO [wnforma] ([tims]) VALUES (1);

CREATE TABLE [sphot] (
  [idf] NVARCHAR(100),
  [spics] IMAGE,
  [rtpi] INTEGER PRIMARY KEY AUTOINCREMENT
);
-- The reference row (0) that the delete screen's photo pass starts from.
INSERT INTO [sphot] ([idf]) VALUES ('0');

CREATE TABLE [posted] (
  [clove] NVARCHAR(100),
  [river] NVARCHAR(100),
  [ides] NUMERIC NOT NULL PRIMARY KEY
);
INSERT INTO [posted] ([ides]) VALUES (1);
