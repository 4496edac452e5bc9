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
-- The reference row (0) that the delete screen's photo pass starts from, with a blank picture.
INSERT INTO [sphot] ([idf], [spics]) VALUES ('0', X'89504E470D0A1A0A0000000D494844520000001000000010080200000090916836000000144944415478DA63F84F226018D530AA61F86A0000AFADFD1F6DE8A0CA0000000049454E44AE426082');

CREATE TABLE [posted] (
  [clove] NVARCHAR(100),
  [river] NVARCHAR(100),
  [ides] NUMERIC NOT NULL PRIMARY KEY
);
INSERT INTO [posted] ([ides]) VALUES (1);
