-- doree.mdb as SQLite: tables of doreeDataSet (school league); no rows.

CREATE TABLE Tab_DOREE (
  Mobarah_id INTEGER,
  Team_1 TEXT,
  Team_2 TEXT,
  aldor INTEGER,
  group_team INTEGER,
  Mobarah_date TEXT,
  Mobarah_Result TEXT,
  Team_winning TEXT,
  HKM_no INTEGER,
  doree_type TEXT,
  doree_type2 INTEGER
);

CREATE TABLE Tab_DOREE_Group (
  Mobarah_id INTEGER,
  Team_1 TEXT,
  Team_2 TEXT,
  aldor INTEGER,
  group_team INTEGER,
  Mobarah_date TEXT,
  Mobarah_Result TEXT,
  Team_winning TEXT,
  HKM_no INTEGER,
  doree_type TEXT,
  doree_type2 INTEGER
);

CREATE TABLE Tab_DOREE_SHROOT (
  Shroot_id INTEGER PRIMARY KEY,
  Shroot TEXT
);

CREATE TABLE Tab_Group (
  Group_ID INTEGER PRIMARY KEY,
  Name_Group TEXT
);

CREATE TABLE Tab_Shart_doree (
  id_shart INTEGER PRIMARY KEY,
  team1 TEXT,
  team2 TEXT,
  team3 TEXT,
  team4 TEXT,
  team5 TEXT,
  team6 TEXT,
  team7 TEXT,
  team8 TEXT,
  team9 TEXT,
  team10 TEXT,
  team11 TEXT,
  team12 TEXT,
  team13 TEXT,
  team14 TEXT,
  team15 TEXT,
  team16 TEXT,
  team17 TEXT,
  team18 TEXT,
  team19 TEXT,
  team20 TEXT,
  team21 TEXT,
  team22 TEXT,
  team23 TEXT,
  team24 TEXT,
  team25 TEXT,
  team26 TEXT,
  team27 TEXT,
  team28 TEXT,
  team29 TEXT,
  team30 TEXT,
  team31 TEXT,
  team32 TEXT
);

CREATE TABLE Tab_teams (
  Team_id INTEGER PRIMARY KEY,
  name_teams TEXT,
  group_team TEXT,
  x_team TEXT
);

CREATE TABLE Tab_teams_group (
  Team_id INTEGER PRIMARY KEY,
  name_teams TEXT,
  group_team INTEGER,
  x_team TEXT
);
