-- Database5.sdf: its tables, and the one row each settings screen shows and saves.

CREATE TABLE [grset] (
  [thecs] NVARCHAR(100),
  [astd] NVARCHAR(100),
  [aminus] NVARCHAR(100),
  [bplus] NVARCHAR(100),
  [bstd] NVARCHAR(100),
  [bminus] NVARCHAR(100),
  [cplus] NVARCHAR(100),
  [cstd] NVARCHAR(100),
  [cminus] NVARCHAR(100),
  [dplus] NVARCHAR(100),
  [dstd] NVARCHAR(100),
  [dminus] NVARCHAR(100),
  [estd] NVARCHAR(100),
  [hlk] NUMERIC NOT NULL PRIMARY KEY
);
INSERT INTO [grset] ([hlk]) VALUES (1);
