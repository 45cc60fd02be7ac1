-- The tables and columns that Form2 (bull.vb) and Form9 read and write.
CREATE TABLE IF NOT EXISTS member (
  mac VARCHAR(64) NOT NULL,
  p_name VARCHAR(64),
  comp_id VARCHAR(32),
  opption VARCHAR(64),
  firstname VARCHAR(100),
  lastname VARCHAR(100),
  email VARCHAR(100),
  phone VARCHAR(50),
  version VARCHAR(50),
  ip VARCHAR(64),
  plan_day VARCHAR(10),
  s_date VARCHAR(50),
  e_date VARCHAR(50),
  acc VARCHAR(20),
  se_key VARCHAR(50),
  altdt VARCHAR(50)
);

CREATE TABLE IF NOT EXISTS company (
  id VARCHAR(32) NOT NULL PRIMARY KEY,
  name VARCHAR(100),
  phone VARCHAR(50),
  email VARCHAR(100),
  website VARCHAR(200)
);

CREATE TABLE IF NOT EXISTS info (
  value_op VARCHAR(64) NOT NULL PRIMARY KEY,
  e_in TEXT
);
