-- The program's own tables (lanlafen_*). Setup > Setup LANLAFEN Database feeds this file to mysql.
CREATE DATABASE IF NOT EXISTS citrussldb;
USE citrussldb;

CREATE TABLE IF NOT EXISTS lanlafen_settings (
  idcisasetting INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  lanlafen_set_key VARCHAR(30),
  lanlafen_set_value VARCHAR(30)
);
INSERT INTO lanlafen_settings (lanlafen_set_key, lanlafen_set_value)
  SELECT 'PROVIDERCODE', '' FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM lanlafen_settings WHERE lanlafen_set_key = 'PROVIDERCODE');

CREATE TABLE IF NOT EXISTS lanlafen_branch_codes (
  idbranch INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  branchcode VARCHAR(5),
  branchname VARCHAR(30)
);

CREATE TABLE IF NOT EXISTS lanlafen_header (
  idheader INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  RecordType CHAR(2),
  ProviderCode CHAR(8),
  FileReferenceDate DATE,
  Version VARCHAR(12),
  SubmissionType CHAR(1),
  ProviderComments VARCHAR(100)
);

-- ID - Individual lookups

-- BD - Business Data and CI - Installment Contract lookups

-- CN, CC, NE, SL lookups; header and footer

-- Individuals

-- Installment contracts

-- Negative events

-- Imports

-- Views: the display queries join the same lookup table again under these names
