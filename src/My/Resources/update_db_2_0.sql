-- Brings a 2.0 database to 2.1: adds coaches and practices.
CREATE TABLE IF NOT EXISTS Coaches (
  co_id INTEGER PRIMARY KEY AUTOINCREMENT,
  co_FirstName TEXT,
  co_LastName TEXT,
  co_Phone TEXT,
  co_Email TEXT,
  co_Notes TEXT
);
CREATE TABLE IF NOT EXISTS Practices (
  pr_id INTEGER PRIMARY KEY AUTOINCREMENT,
  pr_Date DATETIME,
  pr_Time TEXT,
  pr_field_id INTEGER,
  pr_Notes TEXT
);
UPDATE TEAMINFO SET ti_value = '2.1' WHERE ti_name = 'DBVersion';
