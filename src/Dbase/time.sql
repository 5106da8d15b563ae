-- time.dbf: template copied to Dbase\Time\<user>_.dbf for each player; it holds the time-card
-- seconds stored for that player. Both UPDATEs have no WHERE, so row 1 must exist.
CREATE TABLE timerlogs (
  ID INTEGER PRIMARY KEY,
  STOREDTIME INTEGER NOT NULL DEFAULT 0,
  ACTIVE BOOLEAN NOT NULL DEFAULT 0
);
INSERT INTO timerlogs (ID) VALUES (1);
