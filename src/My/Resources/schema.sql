-- The team database: the schema a new team starts from.
CREATE TABLE Players (
  pl_id INTEGER PRIMARY KEY AUTOINCREMENT,
  pl_FirstName TEXT,
  pl_LastName TEXT,
  pl_Number TEXT,
  pl_Address TEXT,
  pl_City TEXT,
  pl_State TEXT,
  pl_Zipcode TEXT,
  pl_Email TEXT,
  pl_Notes TEXT,
  pl_Contact1 TEXT,
  pl_Phone1 TEXT,
  pl_Contact2 TEXT,
  pl_Phone2 TEXT,
  pl_Contact3 TEXT,
  pl_Phone3 TEXT,
  pl_BirthDate DATETIME,
  pl_Throws INTEGER,
  pl_Bats INTEGER
);
CREATE TABLE Stats (
  st_id INTEGER PRIMARY KEY AUTOINCREMENT,
  st_game_id INTEGER,
  st_player_id INTEGER,
  st_PA INTEGER,
  st_BB INTEGER,
  st_K INTEGER,
  st_1B INTEGER,
  st_2B INTEGER,
  st_3B INTEGER,
  st_HR INTEGER,
  st_R INTEGER,
  st_RBI INTEGER,
  st_HBP INTEGER,
  st_ROE INTEGER,
  st_FC INTEGER,
  st_SAC INTEGER,
  st_SB INTEGER,
  st_LOB INTEGER,
  st_CS INTEGER,
  st_GIDP INTEGER,
  st_PApp INTEGER,
  st_PIP INTEGER,
  st_PBF INTEGER,
  st_PR INTEGER,
  st_PER INTEGER,
  st_PK INTEGER,
  st_PBB INTEGER,
  st_P1B INTEGER,
  st_PBalk INTEGER,
  st_P2B INTEGER,
  st_P3B INTEGER,
  st_PHR INTEGER,
  st_PFB INTEGER,
  st_PGB INTEGER,
  st_PHBP INTEGER,
  st_PBalls INTEGER,
  st_PStrikes INTEGER,
  st_PWP INTEGER,
  st_PWins INTEGER,
  st_PBS INTEGER,
  st_PHold INTEGER,
  st_PLosses INTEGER,
  st_PSaves INTEGER,
  st_PCG INTEGER,
  st_FInn INTEGER,
  st_FPO INTEGER,
  st_FA INTEGER,
  st_FDP INTEGER,
  st_FPB INTEGER,
  st_FSB INTEGER,
  st_FCS INTEGER,
  st_FE INTEGER,
  st_G INTEGER,
  st_HitPlacement TEXT
);
CREATE TABLE Games (
  ga_id INTEGER PRIMARY KEY AUTOINCREMENT,
  ga_date DATETIME,
  ga_time TEXT,
  ga_opponent_id INTEGER,
  ga_field_id INTEGER,
  ga_gametype_id INTEGER,
  ga_hometeam BIT,
  ga_notes TEXT,
  ga_BattingOptions INTEGER,
  ga_FieldingOptions INTEGER,
  ga_Visitor1 INTEGER,
  ga_Visitor2 INTEGER,
  ga_Visitor3 INTEGER,
  ga_Visitor4 INTEGER,
  ga_Visitor5 INTEGER,
  ga_Visitor6 INTEGER,
  ga_Visitor7 INTEGER,
  ga_Visitor8 INTEGER,
  ga_Visitor9 INTEGER,
  ga_VisitorX INTEGER,
  ga_Home1 INTEGER,
  ga_Home2 INTEGER,
  ga_Home3 INTEGER,
  ga_Home4 INTEGER,
  ga_Home5 INTEGER,
  ga_Home6 INTEGER,
  ga_Home7 INTEGER,
  ga_Home8 INTEGER,
  ga_Home9 INTEGER,
  ga_HomeX INTEGER
);
CREATE TABLE Opponents (
  op_id INTEGER PRIMARY KEY AUTOINCREMENT,
  op_TeamName TEXT,
  op_Manager TEXT,
  op_ManagerPhone TEXT,
  op_Other TEXT,
  op_OtherPhone TEXT,
  op_Notes TEXT
);
CREATE TABLE Fields (
  fl_id INTEGER PRIMARY KEY AUTOINCREMENT,
  fl_Name TEXT,
  fl_Address TEXT,
  fl_City TEXT,
  fl_State TEXT,
  fl_ZipCode TEXT,
  fl_Contact TEXT,
  fl_ContactPhone TEXT,
  fl_Directions TEXT,
  fl_Notes TEXT
);
CREATE TABLE GameTypes (
  gt_id INTEGER PRIMARY KEY AUTOINCREMENT,
  gt_Type TEXT,
  gt_Year INTEGER
);
CREATE TABLE GameLineup (
  gl_id INTEGER PRIMARY KEY AUTOINCREMENT,
  gl_game_id INTEGER,
  gl_player_id INTEGER,
  gl_inning INTEGER,
  gl_position TEXT,
  gl_bat_order INTEGER
);
CREATE TABLE TEAMINFO (
  ti_name TEXT PRIMARY KEY,
  ti_value TEXT
);
CREATE TABLE Coaches (
  co_id INTEGER PRIMARY KEY AUTOINCREMENT,
  co_FirstName TEXT,
  co_LastName TEXT,
  co_Phone TEXT,
  co_Email TEXT,
  co_Notes TEXT
);
CREATE TABLE Practices (
  pr_id INTEGER PRIMARY KEY AUTOINCREMENT,
  pr_Date DATETIME,
  pr_Time TEXT,
  pr_field_id INTEGER,
  pr_Notes TEXT
);
INSERT INTO TEAMINFO (ti_name, ti_value) VALUES ('DBVersion', '2.1');
INSERT INTO TEAMINFO (ti_name, ti_value) VALUES ('Sport', 'BS');
INSERT INTO TEAMINFO (ti_name, ti_value) VALUES ('TeamName', '');
INSERT INTO TEAMINFO (ti_name, ti_value) VALUES ('ManagerName', '');
INSERT INTO TEAMINFO (ti_name, ti_value) VALUES ('Innings', '9');
INSERT INTO TEAMINFO (ti_name, ti_value) VALUES ('ERAInnings', '9');
INSERT INTO TEAMINFO (ti_name, ti_value) VALUES ('BatOptions', '1');
INSERT INTO TEAMINFO (ti_name, ti_value) VALUES ('FieldOptions', '1');
