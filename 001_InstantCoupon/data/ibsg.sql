-- The program's own file ibsg.accdb (served through stubs/OleDb.vb), with its one settings row.
CREATE TABLE ibsgsetting (
  ID INTEGER PRIMARY KEY,
  f1_name TEXT, f1_id TEXT, f2_name TEXT, f2_id TEXT, f3_name TEXT, f3_id TEXT,
  f4_name TEXT, f4_id TEXT, f5_name TEXT, f5_id TEXT, f6_name TEXT, f6_id TEXT,
  constring TEXT, ip TEXT, port TEXT, testconnection BOOLEAN,
  f1_reg BOOLEAN, f2_reg BOOLEAN, f3_reg BOOLEAN, f4_reg BOOLEAN, f5_reg BOOLEAN, f6_reg BOOLEAN,
  CPlen TEXT, CPPrefix TEXT, lastCPno TEXT, iprinter TEXT, ifont TEXT, isize TEXT,
  ipapersize INTEGER, lastnumber INTEGER, placename TEXT, internetmessage TEXT, adpass TEXT, rpass TEXT
);
INSERT INTO ibsgsetting (ID, f1_name, f1_id, f2_name, f2_id, f3_name, f3_id, f4_name, f4_id, f5_name, f5_id,
  f6_name, f6_id, ip, port, testconnection, f1_reg, f2_reg, f3_reg, f4_reg, f5_reg, f6_reg,
  CPlen, CPPrefix, iprinter, ifont, isize, ipapersize, lastnumber, placename, internetmessage, adpass, rpass)
VALUES (1, '', '', '', '', '', '', '', '', '', '', '', '', '', '', 0, 0, 0, 0, 0, 0, 0,
  '6', '', '', 'DejaVu Sans Mono', '10', 1, 0, '', '', '', '');
CREATE TABLE ibsguser (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  datecreate DATETIME DEFAULT CURRENT_TIMESTAMP,
  userid TEXT, concurrent INTEGER, paperid TEXT
);
CREATE TABLE lic (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  licky TEXT, custid TEXT, prog TEXT, licotp TEXT, email TEXT, licno TEXT, status INTEGER, description TEXT
);
INSERT INTO lic (prog, licky, custid, licno) VALUES ('ITCP', '', '', '0');
