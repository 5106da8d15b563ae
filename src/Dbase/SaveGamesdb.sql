-- SaveGamesdb.mdb: the shared catalogue of known games (the same columns as SaveGames.mdb
-- without GPUBoost/CPUBoost).
-- Switches are bound as CheckState numbers 0/1/2 and read back as Boolean (non-zero is True).
CREATE TABLE SvGLocation (
  IDNUMBER INTEGER PRIMARY KEY AUTOINCREMENT,
  GameTitle TEXT COLLATE NOCASE,
  GameApp TEXT COLLATE NOCASE,
  Arguments TEXT COLLATE NOCASE,
  GameDirectory TEXT COLLATE NOCASE,
  SvFldrSwitch BOOLEAN NOT NULL DEFAULT 0,
  OriginalSavePath TEXT COLLATE NOCASE,
  Folder TEXT COLLATE NOCASE,
  SvFldrSwitch2 BOOLEAN NOT NULL DEFAULT 0,
  OriginalSavePath2 TEXT COLLATE NOCASE,
  Folder2 TEXT COLLATE NOCASE,
  SvFldrSwitch3 BOOLEAN NOT NULL DEFAULT 0,
  OriginalSavePath3 TEXT COLLATE NOCASE,
  Folder3 TEXT COLLATE NOCASE,
  ActiveSaveFileSwitch BOOLEAN NOT NULL DEFAULT 0,
  ActiveSavePath TEXT COLLATE NOCASE,
  ActiveRegSaveSwitch BOOLEAN NOT NULL DEFAULT 0,
  ActiveRegSavePath TEXT COLLATE NOCASE,
  GameCategory TEXT COLLATE NOCASE,
  RunCMDfirst BOOLEAN NOT NULL DEFAULT 0,
  RunREGfirst BOOLEAN NOT NULL DEFAULT 0,
  GameHashID TEXT COLLATE NOCASE,
  GameHash TEXT COLLATE NOCASE,
  ShowOnGM BOOLEAN NOT NULL DEFAULT 0
);
