-- dbase.mdb: the login accounts. Row 1 is the administrator the program cannot create itself
-- (only an administrator sets AdminLvl): user admin, password admin12345, stored as login hashes
-- it (MD5 hex of the lower-cased and of the typed password).
CREATE TABLE TBLLOGIN (
  IDNUMBER INTEGER PRIMARY KEY AUTOINCREMENT,
  USER_NAME TEXT COLLATE NOCASE NOT NULL,
  PASS_WORD TEXT COLLATE NOCASE,
  CasePassWord TEXT COLLATE NOCASE,
  AdminLvl INTEGER NOT NULL DEFAULT 0,
  RestrictAcc BOOLEAN NOT NULL DEFAULT 0,
  LastLogin DATETIME DEFAULT (datetime('now', 'localtime')),
  UserLogin BOOLEAN NOT NULL DEFAULT 0,
  HistoryLogs TEXT COLLATE NOCASE,
  MyReferralCode TEXT COLLATE NOCASE,
  NumberOfRefers INTEGER,
  RFIDCode TEXT COLLATE NOCASE
);
INSERT INTO TBLLOGIN (IDNUMBER, USER_NAME, PASS_WORD, CasePassWord, AdminLvl)
VALUES (1, 'admin', '7488e331b8b64e5794da3fa4eb10ad5d', '7488e331b8b64e5794da3fa4eb10ad5d', 3);
