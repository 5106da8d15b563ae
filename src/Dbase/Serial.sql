-- Serial.code: the serial code registered for each client PC.
CREATE TABLE SerialCode (
  PCName TEXT COLLATE NOCASE,
  SERIALCODE TEXT COLLATE NOCASE,
  MAC TEXT COLLATE NOCASE,
  ACTIVE TEXT COLLATE NOCASE
);
