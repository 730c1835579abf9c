-- The mailbox-packages database (MailBox._MboxPackagesDb), for the Jet stand-in (stubs/OleDb): one row
-- a package received for a mailbox. Types as in 007_DbCode/src/DbSchema.sql.
CREATE TABLE MboxPackages ([ID] INTEGER PRIMARY KEY AUTOINCREMENT, [MailboxNumber] INTEGER DEFAULT 0,
  [Carrier] TEXT COLLATE NOCASE, [TrackingNo] TEXT COLLATE NOCASE, [Notes] TEXT COLLATE NOCASE,
  [Location] TEXT COLLATE NOCASE, [ReceivedDate] DATETIME, [ClerkID] TEXT COLLATE NOCASE);
