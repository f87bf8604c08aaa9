-- STAND-IN: the accounting system ("Welneto") that this program is an add-on to is a host
-- program that is not here. This script gives its database only what the program reads:
-- the host tables (schema only) and the one `admin` user the login needs, both as a `users`
-- row and as a MariaDB account. The account's password is what the login dialog sends: the
-- typed password ("admin") with the code's suffix appended as it stands.
CREATE DATABASE IF NOT EXISTS citrussldb;
USE citrussldb;

CREATE TABLE IF NOT EXISTS users (
  idusers SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  user_name VARCHAR(50) NOT NULL,
  user_login VARCHAR(16) NOT NULL UNIQUE,
  closed TINYINT(1) NOT NULL DEFAULT 0,
  admin TINYINT(1) NOT NULL DEFAULT 0,
  blocked TINYINT(1) NOT NULL DEFAULT 0,
  password VARCHAR(45) NOT NULL
);

-- clients (Import Welneto Clients, Individuals)

-- loans (Import Welneto Loans, Contracts' Update Balances)
CREATE TABLE IF NOT EXISTS amort (
  idloan INT UNSIGNED NOT NULL
);

CREATE TABLE IF NOT EXISTS tran (
  idtran INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  doc_date DATE,
  posted TINYINT(1) NOT NULL DEFAULT 0,
  cancelled TINYINT(1) NOT NULL DEFAULT 0
);

CREATE TABLE IF NOT EXISTS trandet (
  idtrandet INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  idtran INT UNSIGNED NOT NULL,
  idgl4 SMALLINT UNSIGNED,
  debit DECIMAL(15,2) NOT NULL DEFAULT 0,
  credit DECIMAL(15,2) NOT NULL DEFAULT 0
);

CREATE TABLE IF NOT EXISTS trandet_loan (
  idtrandet INT UNSIGNED NOT NULL,
  idloan INT UNSIGNED NOT NULL
);

INSERT IGNORE INTO users (user_name, user_login, closed, admin, blocked, password)
  VALUES ('Administrator', 'admin', 0, 1, 0, 'admin');
CREATE USER IF NOT EXISTS 'admin'@'localhost' IDENTIFIED BY 'adminPASSWORD_SUFFIX_PLACEHOLDER';
CREATE USER IF NOT EXISTS 'admin'@'127.0.0.1' IDENTIFIED BY 'adminPASSWORD_SUFFIX_PLACEHOLDER';
GRANT ALL PRIVILEGES ON citrussldb.* TO 'admin'@'localhost';
GRANT ALL PRIVILEGES ON citrussldb.* TO 'admin'@'127.0.0.1';
