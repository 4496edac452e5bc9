-- Database2.sdf: its tables, and the one row each settings screen shows and saves.

CREATE TABLE [veri] (
  [st1] NVARCHAR(100),
  [st2] NVARCHAR(100),
  [st3] NVARCHAR(100),
  [st4] NVARCHAR(100),
  [st5] NVARCHAR(100),
  [st6] NVARCHAR(100),
  [st7] NVARCHAR(100),
  [st8] NVARCHAR(100),
  [zv] NUMERIC NOT NULL PRIMARY KEY
);
INSERT INTO [veri] ([zv]) VALUES (1);

CREATE TABLE [mentsa] (
  [A] NVARCHAR(100),
  [Aminus] NVARCHAR(100),
  [Bplus] NVARCHAR(100),
  [B] NVARCHAR(100),
  [Bminus] NVARCHAR(100),
  [Cplus] NVARCHAR(100),
  [C] NVARCHAR(100),
  [Cminus] NVARCHAR(100),
  [Dplus] NVARCHAR(100),
  [D] NVARCHAR(100),
  [Dminus] NVARCHAR(100),
  [E] NVARCHAR(100),
  [kA] NVARCHAR(100),
  [kAminus] NVARCHAR(100),
  [kBplus] NVARCHAR(100),
  [kB] NVARCHAR(100),
  [kBminus] NVARCHAR(100),
  [kCplus] NVARCHAR(100),
  [kC] NVARCHAR(100),
  [kCminus] NVARCHAR(100),
  [kDplus] NVARCHAR(100),
  [kD] NVARCHAR(100),
  [kDminus] NVARCHAR(100),
  [kE] NVARCHAR(100),
  [nopr] NUMERIC NOT NULL PRIMARY KEY
);
INSERT INTO [mentsa] ([nopr]) VALUES (1);

CREATE TABLE [passw] (
  [password] NVARCHAR(100),
  [id] NUMERIC NOT NULL PRIMARY KEY
);
INSERT INTO [passw] ([password], [id]) VALUES ('1234', 1);

CREATE TABLE [resetp] (
  [managep] NVARCHAR(100),
  [pdelete] NVARCHAR(100),
  [id] NUMERIC NOT NULL PRIMARY KEY
);
INSERT INTO [resetp] ([managep], [pdelete], [id]) VALUES ('4321', '1111', 1);
