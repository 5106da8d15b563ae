-- General.mdb: folder links made for every player (GameList "General Folder Links").
CREATE TABLE GLinkLocation (
  IDNUMBER INTEGER PRIMARY KEY AUTOINCREMENT,
  LinkName TEXT COLLATE NOCASE,
  LinkFolder TEXT COLLATE NOCASE,
  LocationPath TEXT COLLATE NOCASE
);
