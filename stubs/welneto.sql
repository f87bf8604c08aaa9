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
CREATE TABLE IF NOT EXISTS client (
  idclient INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  idproject TINYINT,
  client_code VARCHAR(20),
  account_name VARCHAR(60),
  client_category VARCHAR(11),
  head_account INT UNSIGNED,
  employee_id VARCHAR(20),
  atm_number VARCHAR(16),
  lastname VARCHAR(30),
  firstname VARCHAR(30),
  midname VARCHAR(30),
  birthdate DATE,
  gender VARCHAR(6),
  civilstatus VARCHAR(9),
  spousename VARCHAR(45),
  education VARCHAR(30),
  occupation VARCHAR(30),
  street VARCHAR(30),
  town VARCHAR(30),
  city VARCHAR(30),
  country VARCHAR(30),
  zipcode VARCHAR(10),
  businessname VARCHAR(30),
  businesstype VARCHAR(30),
  businessstreet VARCHAR(30),
  businesstown VARCHAR(30),
  businesscity VARCHAR(30),
  businesscountry VARCHAR(30),
  businesszipcode VARCHAR(10),
  businesstelephone VARCHAR(30),
  businessfax VARCHAR(30),
  telephonehome VARCHAR(30),
  mobilephone VARCHAR(30),
  email VARCHAR(30),
  withvehicle TINYINT(1),
  exclude TINYINT(1),
  idgroup_area INT UNSIGNED,
  idcluster INT UNSIGNED,
  idrank INT UNSIGNED,
  idusers SMALLINT UNSIGNED,
  membership DATE,
  closed TINYINT(1),
  date_created DATE,
  last_update DATE,
  idclient_category INT UNSIGNED,
  idcivil_status INT UNSIGNED,
  idgender INT UNSIGNED,
  supplier TINYINT(1),
  idclient_type INT UNSIGNED,
  idclient_branch INT UNSIGNED,
  incase_name VARCHAR(45),
  incase_address VARCHAR(45),
  incase_telephone VARCHAR(45),
  incase_relation VARCHAR(45),
  idno_tin VARCHAR(45),
  idno_sss VARCHAR(45),
  idno_passport VARCHAR(45),
  in_good_standing VARCHAR(45),
  voting_right VARCHAR(45),
  idbank_branch INT UNSIGNED,
  damayan_member TINYINT(1),
  subscribed_capital DECIMAL(15,2),
  password VARCHAR(20),
  date_closed DATE,
  date_change_status DATE,
  idcollector INT UNSIGNED
);
CREATE TABLE IF NOT EXISTS gender (
  idgender INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  gender VARCHAR(45)
);
CREATE TABLE IF NOT EXISTS civil_status (
  idcivil_status INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  civil_status VARCHAR(45)
);
CREATE TABLE IF NOT EXISTS client_category (
  idclient_category INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  client_category VARCHAR(45)
);

-- loans (Import Welneto Loans, Contracts' Update Balances)
CREATE TABLE IF NOT EXISTS loan (
  idloan INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  idproject TINYINT UNSIGNED NOT NULL DEFAULT 0,
  iddoc_num INT UNSIGNED NOT NULL DEFAULT 0,
  doc_date DATE NOT NULL DEFAULT '2000-01-01',
  idgl4 SMALLINT UNSIGNED NOT NULL DEFAULT 0,
  idclient INT UNSIGNED NOT NULL DEFAULT 0,
  idusers SMALLINT UNSIGNED NOT NULL DEFAULT 0,
  idloan_charges_type INT UNSIGNED,
  loan_amount DECIMAL(15,2) NOT NULL DEFAULT 0,
  interest_rate DECIMAL(15,2),
  service_rate DECIMAL(15,2) NOT NULL DEFAULT 0,
  amortization DECIMAL(15,2) NOT NULL DEFAULT 0,
  numberpayment INT UNSIGNED NOT NULL DEFAULT 0,
  idmodepayment TINYINT UNSIGNED NOT NULL DEFAULT 0,
  principal DECIMAL(15,2) NOT NULL DEFAULT 0,
  interest DECIMAL(15,2) NOT NULL DEFAULT 0,
  service_fee DECIMAL(15,2) NOT NULL DEFAULT 0,
  service_amortize TINYINT UNSIGNED NOT NULL DEFAULT 0,
  terms DECIMAL(15,2) NOT NULL DEFAULT 0,
  date_granted DATE NOT NULL DEFAULT '2000-01-01',
  first_paydate DATE NOT NULL DEFAULT '2000-01-01',
  maturity DATE NOT NULL DEFAULT '2000-01-01',
  notes VARCHAR(300),
  released TINYINT(1) NOT NULL DEFAULT 0,
  restructured TINYINT(1) NOT NULL DEFAULT 0,
  litigation TINYINT(1) NOT NULL DEFAULT 0,
  closed TINYINT(1) NOT NULL DEFAULT 0,
  diminishing TINYINT(1) NOT NULL DEFAULT 0,
  addon TINYINT(1) NOT NULL DEFAULT 0,
  deducted TINYINT(1) NOT NULL DEFAULT 0,
  posted TINYINT(1) NOT NULL DEFAULT 0,
  cancelled TINYINT(1) NOT NULL DEFAULT 0,
  last_update DATE NOT NULL DEFAULT '2000-01-01',
  date_created DATE NOT NULL DEFAULT '2000-01-01',
  loan_status VARCHAR(1),
  loan_balance DECIMAL(15,2) NOT NULL DEFAULT 0,
  interest_forward DECIMAL(15,2) NOT NULL DEFAULT 0,
  service_forward DECIMAL(15,2) NOT NULL DEFAULT 0,
  declining TINYINT(1) NOT NULL DEFAULT 0,
  payroll TINYINT(1) NOT NULL DEFAULT 0,
  total_loan_amount DECIMAL(15,2),
  salary DECIMAL(15,2),
  payslip_deduction DECIMAL(15,2),
  service_add_on TINYINT(1) NOT NULL DEFAULT 0,
  service_amount DECIMAL(15,2),
  idtran INT UNSIGNED,
  share_amort DECIMAL(15,2),
  savings_amort DECIMAL(15,2)
);
CREATE TABLE IF NOT EXISTS doc_num (
  iddoc_num INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  doc_number VARCHAR(10)
);
CREATE TABLE IF NOT EXISTS modepayment (
  idmodepayment TINYINT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  modepayment VARCHAR(12)
);
CREATE TABLE IF NOT EXISTS gl4 (
  idgl4 SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  gl4_code VARCHAR(8),
  short_name VARCHAR(15),
  debit TINYINT(1) NOT NULL DEFAULT 0,
  subsidiary TINYINT(1) NOT NULL DEFAULT 0,
  account TINYINT(1) NOT NULL DEFAULT 0
);
CREATE TABLE IF NOT EXISTS amort (
  idamort INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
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
