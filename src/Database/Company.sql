-- A company-year database. Rows that the masters without a form in this program would have
-- written are seeded at the end.
CREATE TABLE tblCompany (FirmName TEXT COLLATE NOCASE, FAddress1 TEXT COLLATE NOCASE, FCity TEXT COLLATE NOCASE,
  FMobileNo2 TEXT COLLATE NOCASE, SoftCode TEXT COLLATE NOCASE, YearCode TEXT COLLATE NOCASE,
  FH5 TEXT COLLATE NOCASE, FF1 TEXT COLLATE NOCASE);
