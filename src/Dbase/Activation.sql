-- Activation.code: row 1 holds the registered owner's name in ACTIVE; activation and licence
-- keys go to Field1 in further rows. No key is seeded: the program runs as a free trial.
CREATE TABLE ACT (
  IDNUMBER INTEGER PRIMARY KEY AUTOINCREMENT,
  Field1 TEXT COLLATE NOCASE,
  ACTIVE TEXT COLLATE NOCASE
);
INSERT INTO ACT (IDNUMBER, ACTIVE) VALUES (1, 'Cafe Owner');
