-- Stand-in for the tpCentral suite's main data-path database (tpData.mdb): company table.
CREATE TABLE tblCompany (
  idxCompany REAL PRIMARY KEY,
  NameCompany TEXT,
  PayCycle TEXT,
  WeekDefinition INTEGER,
  DayFirst INTEGER,
  DayLast INTEGER,
  TimePeriod DATETIME,
  Address TEXT,
  Phone TEXT,
  Fax TEXT,
  TaxID TEXT,
  FedID TEXT,
  StateID TEXT,
  SICCode INTEGER,
  InBuffer INTEGER,
  OutBuffer INTEGER,
  RoundingType INTEGER,
  RoundingMinutes INTEGER,
  SortPriority INTEGER,
  Deleted BOOLEAN
);
