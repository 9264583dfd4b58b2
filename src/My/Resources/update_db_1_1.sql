-- Brings a 1.1 database to 2.1: adds hit placements, the manager name, the game lineups, the game options, the line score, coaches and practices.
ALTER TABLE Games ADD COLUMN ga_BattingOptions INTEGER;
ALTER TABLE Games ADD COLUMN ga_FieldingOptions INTEGER;
ALTER TABLE Games ADD COLUMN ga_Visitor1 INTEGER;
ALTER TABLE Games ADD COLUMN ga_Visitor2 INTEGER;
ALTER TABLE Games ADD COLUMN ga_Visitor3 INTEGER;
ALTER TABLE Games ADD COLUMN ga_Visitor4 INTEGER;
ALTER TABLE Games ADD COLUMN ga_Visitor5 INTEGER;
ALTER TABLE Games ADD COLUMN ga_Visitor6 INTEGER;
ALTER TABLE Games ADD COLUMN ga_Visitor7 INTEGER;
ALTER TABLE Games ADD COLUMN ga_Visitor8 INTEGER;
ALTER TABLE Games ADD COLUMN ga_Visitor9 INTEGER;
ALTER TABLE Games ADD COLUMN ga_VisitorX INTEGER;
ALTER TABLE Games ADD COLUMN ga_Home1 INTEGER;
ALTER TABLE Games ADD COLUMN ga_Home2 INTEGER;
ALTER TABLE Games ADD COLUMN ga_Home3 INTEGER;
ALTER TABLE Games ADD COLUMN ga_Home4 INTEGER;
ALTER TABLE Games ADD COLUMN ga_Home5 INTEGER;
ALTER TABLE Games ADD COLUMN ga_Home6 INTEGER;
ALTER TABLE Games ADD COLUMN ga_Home7 INTEGER;
ALTER TABLE Games ADD COLUMN ga_Home8 INTEGER;
ALTER TABLE Games ADD COLUMN ga_Home9 INTEGER;
ALTER TABLE Games ADD COLUMN ga_HomeX INTEGER;
ALTER TABLE Stats ADD COLUMN st_HitPlacement TEXT;
CREATE TABLE IF NOT EXISTS GameLineup (
  gl_id INTEGER PRIMARY KEY AUTOINCREMENT,
  gl_game_id INTEGER,
  gl_player_id INTEGER,
  gl_inning INTEGER,
  gl_position TEXT,
  gl_bat_order INTEGER
);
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
INSERT INTO TEAMINFO (ti_name, ti_value) VALUES ('ManagerName', '');
INSERT INTO TEAMINFO (ti_name, ti_value) VALUES ('BatOptions', '1');
INSERT INTO TEAMINFO (ti_name, ti_value) VALUES ('FieldOptions', '1');
UPDATE TEAMINFO SET ti_value = '2.1' WHERE ti_name = 'DBVersion';
