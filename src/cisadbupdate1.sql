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
INSERT INTO lanlafen_header (RecordType)
  SELECT 'HD' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM lanlafen_header);

-- ID - Individual lookups
CREATE TABLE IF NOT EXISTS lanlafen_id_addresstype (
  idaddresstype INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_addresstype VARCHAR(2),
  desc_addresstype VARCHAR(50)
);

CREATE TABLE IF NOT EXISTS lanlafen_id_annualmonthly (
  idannualmonthly INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_annualmonthly CHAR(1),
  desc_annualmonthly VARCHAR(10)
);

CREATE TABLE IF NOT EXISTS lanlafen_id_civilstatus (
  idcivilstatus INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_civilstatus VARCHAR(1),
  desc_civilstatus VARCHAR(20)
);

CREATE TABLE IF NOT EXISTS lanlafen_id_contacttype (
  idcontacttype INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_contacttype VARCHAR(1),
  desc_contacttype VARCHAR(30)
);

CREATE TABLE IF NOT EXISTS lanlafen_id_country (
  idcountry INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  code_country VARCHAR(2),
  desc_country VARCHAR(50)
);

CREATE TABLE IF NOT EXISTS lanlafen_id_currency (
  idcurrency INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_currency VARCHAR(3),
  desc_currency VARCHAR(60)
);

CREATE TABLE IF NOT EXISTS lanlafen_id_gender (
  idgender INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_gender VARCHAR(1),
  desc_gender VARCHAR(10)
);

CREATE TABLE IF NOT EXISTS lanlafen_id_holtype (
  idholtype INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_holtype VARCHAR(1),
  desc_holtype VARCHAR(10)
);

CREATE TABLE IF NOT EXISTS lanlafen_id_identtype (
  ididenttype INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_idtype VARCHAR(2),
  desc_idtype VARCHAR(30)
);

CREATE TABLE IF NOT EXISTS lanlafen_id_idtype (
  ididtype INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_idcardtype VARCHAR(2),
  desc_idcardtype VARCHAR(50)
);

CREATE TABLE IF NOT EXISTS lanlafen_id_occupstatus (
  idoccupstatus INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_occupstatus VARCHAR(1),
  desc_occupstatus VARCHAR(40)
);

CREATE TABLE IF NOT EXISTS lanlafen_id_psic (
  idpsic INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_psic VARCHAR(5),
  desc_psic VARCHAR(200)
);

CREATE TABLE IF NOT EXISTS lanlafen_id_psoc (
  idpsoc INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_psoc VARCHAR(4),
  desc_psoc VARCHAR(100)
);

CREATE TABLE IF NOT EXISTS lanlafen_id_title (
  idtitle INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_title VARCHAR(2),
  desc_title VARCHAR(10)
);

CREATE TABLE IF NOT EXISTS lanlafen_id_yesno (
  idyesno INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_yesno VARCHAR(1),
  desc_yesno VARCHAR(10)
);


-- BD - Business Data and CI - Installment Contract lookups
CREATE TABLE IF NOT EXISTS lanlafen_bd_addresstype (
  idbdaddresstype INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_bdaddresstype VARCHAR(2),
  desc_bdaddresstype VARCHAR(30)
);

CREATE TABLE IF NOT EXISTS lanlafen_bd_firmsize (
  idfirmsize INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_firmsize VARCHAR(1),
  desc_firmsize VARCHAR(30)
);

CREATE TABLE IF NOT EXISTS lanlafen_bd_legalform (
  idlegalform INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_legalform VARCHAR(2),
  desc_legalform VARCHAR(50)
);

CREATE TABLE IF NOT EXISTS lanlafen_bd_yesno (
  idbdyesno INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_bdyesno VARCHAR(1),
  desc_bdyesno VARCHAR(10)
);

CREATE TABLE IF NOT EXISTS lanlafen_ci_contractphase (
  idcontractphase INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_contractphase VARCHAR(2),
  desc_contractphase VARCHAR(20)
);

CREATE TABLE IF NOT EXISTS lanlafen_ci_contractstatus (
  idcicontractstatus INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_cicontractstatus VARCHAR(2),
  desc_cicontractstatus VARCHAR(80)
);

CREATE TABLE IF NOT EXISTS lanlafen_ci_goodtype (
  idgoodtype INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_goodtype VARCHAR(2),
  desc_goodtype VARCHAR(50)
);

CREATE TABLE IF NOT EXISTS lanlafen_ci_installmentcontracttype (
  idinstallmentcontracttype INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_instcontype VARCHAR(2),
  desc_instcontype VARCHAR(30),
  idgl4 INT UNSIGNED
);

CREATE TABLE IF NOT EXISTS lanlafen_ci_installmenttype (
  idinstallmenttype INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_installmenttype VARCHAR(1),
  desc_installmenttype VARCHAR(10)
);

CREATE TABLE IF NOT EXISTS lanlafen_ci_newused (
  idnewused INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_newused VARCHAR(1),
  desc_newused VARCHAR(10)
);

CREATE TABLE IF NOT EXISTS lanlafen_ci_overduedays (
  idoverduedays INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_overduedays VARCHAR(1),
  desc_overduedays VARCHAR(50)
);

CREATE TABLE IF NOT EXISTS lanlafen_ci_paymentmethod (
  idpaymentmethod INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_paymentmethod VARCHAR(3),
  desc_paymentmethod VARCHAR(50)
);

CREATE TABLE IF NOT EXISTS lanlafen_ci_paymentperiodicity (
  idpaymentperiodicity INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_paymentperiodicity VARCHAR(1),
  desc_paymentperiodicity VARCHAR(50)
);

CREATE TABLE IF NOT EXISTS lanlafen_ci_reorgcredit (
  idcireorgcredit INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_cireorgcredit VARCHAR(1),
  desc_cireorgcredit VARCHAR(200)
);

CREATE TABLE IF NOT EXISTS lanlafen_ci_role (
  idcirole INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_cirole VARCHAR(1),
  desc_cirole VARCHAR(20)
);

CREATE TABLE IF NOT EXISTS lanlafen_ci_transactiontype (
  idtxntype INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_txntype VARCHAR(3),
  desc_txntype VARCHAR(50)
);


-- CN, CC, NE, SL lookups; header and footer
CREATE TABLE IF NOT EXISTS lanlafen_cc_cardpremium (
  idcardpremium INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_cardpremium VARCHAR(1),
  desc_cardpremium VARCHAR(20)
);

CREATE TABLE IF NOT EXISTS lanlafen_cc_contractstatus (
  idcccontractstatus INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_cccontractstatus VARCHAR(2),
  desc_cccontractstatus VARCHAR(80)
);

CREATE TABLE IF NOT EXISTS lanlafen_cc_contracttype (
  idcccontracttype INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_cccontracttype VARCHAR(2),
  desc_cccontracttype VARCHAR(30)
);

CREATE TABLE IF NOT EXISTS lanlafen_cc_svc_contractstatus (
  idccsvccontractstatus INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_ccsvccontractstatus VARCHAR(2),
  desc_ccsvccontractstatus VARCHAR(50)
);

CREATE TABLE IF NOT EXISTS lanlafen_cn_contractstatus (
  idcncontractstatus INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_cncontractstatus VARCHAR(2),
  desc_cncontractstatus VARCHAR(80)
);

CREATE TABLE IF NOT EXISTS lanlafen_cn_contracttype (
  idcncontype INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_cncontype VARCHAR(2),
  desc_cncontype VARCHAR(50)
);

CREATE TABLE IF NOT EXISTS lanlafen_cn_creditpurpose (
  idcreditpurpose INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_creditpurpose VARCHAR(2),
  desc_creditpurpose VARCHAR(120)
);

CREATE TABLE IF NOT EXISTS lanlafen_cn_guaranteecustomertype (
  idgteecustomertype INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_gteecustomertype CHAR(1),
  desc_gteecustomertype VARCHAR(10)
);

CREATE TABLE IF NOT EXISTS lanlafen_cn_guarantees (
  idguarantees INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_guarantees VARCHAR(3),
  desc_guarantees VARCHAR(100)
);

CREATE TABLE IF NOT EXISTS lanlafen_ne_eventstatus (
  ideventstatus INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_eventstatus VARCHAR(2),
  desc_eventstatus VARCHAR(20)
);

CREATE TABLE IF NOT EXISTS lanlafen_ne_subjectinfotype (
  idsubjectinfotype INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_subjectinfotype CHAR(1),
  desc_subjectinfotype VARCHAR(100)
);

CREATE TABLE IF NOT EXISTS lanlafen_sl_companyrole (
  idcompanyrole INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  val_companyrole VARCHAR(1),
  desc_companyrole VARCHAR(100)
);

CREATE TABLE IF NOT EXISTS lanlafen_footer (
  idfooter INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  RecordType CHAR(2),
  ProviderCode CHAR(8),
  FileReferenceDate DATE,
  Num_Records VARCHAR(8)
);
INSERT INTO lanlafen_footer (RecordType)
  SELECT 'FT' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM lanlafen_footer);


-- Individuals
CREATE TABLE IF NOT EXISTS lanlafen_individual (
  idindividual INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  idclient INT UNSIGNED,
  RecordType VARCHAR(2),
  ProviderCode VARCHAR(8),
  BranchCode VARCHAR(5),
  SubjectReferenceDate DATE,
  ProviderSubjectNo VARCHAR(38),
  idtitle INT UNSIGNED,
  FirstName VARCHAR(70),
  LastName VARCHAR(70),
  MiddleName VARCHAR(70),
  SuffixName VARCHAR(40),
  NickName VARCHAR(40),
  PreviousLastName VARCHAR(70),
  idgender INT UNSIGNED,
  DateOfBirth DATE,
  PlaceOfBirth VARCHAR(100),
  idcountryBirth INT UNSIGNED,
  idcountryNationality INT UNSIGNED,
  idyesnoResident INT UNSIGNED,
  idcivilstatus INT UNSIGNED,
  NumDependants INT UNSIGNED,
  NumCarsOwned INT UNSIGNED,
  SpouseFirstName VARCHAR(70),
  SpouseLastName VARCHAR(70),
  SpouseMiddleName VARCHAR(70),
  MothersMaidenFirstName VARCHAR(70),
  MothersMaidenLastName VARCHAR(70),
  MothersMaidenMiddleName VARCHAR(70),
  FatherFirstName VARCHAR(70),
  FatherLastName VARCHAR(70),
  FatherMiddleName VARCHAR(70),
  FatherSuffixName VARCHAR(40),
  idaddress1type INT UNSIGNED,
  Address1FullAddress VARCHAR(400),
  Address1StreetNo VARCHAR(100),
  Address1PostalCode VARCHAR(4),
  Address1Subdivision VARCHAR(100),
  Address1Barangay VARCHAR(60),
  Address1City VARCHAR(50),
  Address1Province VARCHAR(50),
  idcountryAddress1 INT UNSIGNED,
  idholtypeAddress1 INT UNSIGNED,
  Address1OccupiedSince DATE,
  idaddress2type INT UNSIGNED,
  Address2FullAddress VARCHAR(400),
  Address2StreetNo VARCHAR(100),
  Address2PostalCode VARCHAR(4),
  Address2Subdivision VARCHAR(100),
  Address2Barangay VARCHAR(60),
  Address2City VARCHAR(50),
  Address2Province VARCHAR(50),
  idcountryAddress2 INT UNSIGNED,
  idholtypeAddress2 INT UNSIGNED,
  Address2OccupiedSince DATE,
  idIdent1Type1 INT UNSIGNED,
  Ident1Number VARCHAR(20),
  idIdentType2 INT UNSIGNED,
  Ident2Number VARCHAR(20),
  idIdentType3 INT UNSIGNED,
  Ident3Number VARCHAR(20),
  idIdType1 INT UNSIGNED,
  ID1Number VARCHAR(20),
  ID1IssueDate DATE,
  idcountryID1Issue INT UNSIGNED,
  ID1ExpDate DATE,
  ID1IssuedBy VARCHAR(250),
  idIdType2 INT UNSIGNED,
  ID2Number VARCHAR(20),
  ID2IssueDate DATE,
  idcountryID2Issue INT UNSIGNED,
  ID2ExpDate DATE,
  ID2IssuedBy VARCHAR(250),
  idIdType3 INT UNSIGNED,
  ID3Number VARCHAR(20),
  ID3IssueDate DATE,
  idcountryID3Issue INT UNSIGNED,
  ID3ExpDate DATE,
  ID3IssuedBy VARCHAR(250),
  idcontacttype1 INT UNSIGNED,
  Contact1Value VARCHAR(100),
  idcontacttype2 INT UNSIGNED,
  Contact2Value VARCHAR(100),
  EmpCompanyName VARCHAR(120),
  EmployerTIN VARCHAR(20),
  EmpPhoneNo VARCHAR(20),
  idpsicEmployer INT UNSIGNED,
  EmpGrossIncome VARCHAR(15),
  idannualmonthlyEmp INT UNSIGNED,
  idcurrencyEmp INT UNSIGNED,
  idoccupstatusEmp INT UNSIGNED,
  EmpDateHiredFrom DATE,
  EmpDateHiredTo DATE,
  idpsocEmpOccupType INT UNSIGNED,
  SoleTraderName VARCHAR(120),
  idaddresstypeSoleTrade1 INT UNSIGNED,
  SoleTrader1FullAddress VARCHAR(400),
  SoleTrader1StreetNo VARCHAR(100),
  SoleTrader1PostalCode VARCHAR(4),
  SoleTrader1Subdivision VARCHAR(100),
  SoleTrader1Barangay VARCHAR(60),
  SoleTrader1City VARCHAR(50),
  SoleTrader1Province VARCHAR(50),
  idcountrySoleTraderr1 INT UNSIGNED,
  idHOLTypeSoleTrader1 INT UNSIGNED,
  SoleTrader1OccupiedSince DATE,
  idaddresstypeSoleTrader2 INT UNSIGNED,
  SoleTrader2FullAddress VARCHAR(400),
  SoleTrader2StreetNo VARCHAR(100),
  SoleTrader2PostalCode VARCHAR(4),
  SoleTrader2Subdivision VARCHAR(100),
  SoleTrader2Barangay VARCHAR(60),
  SoleTrader2City VARCHAR(50),
  SoleTrader2Province VARCHAR(50),
  idcountrySoleTrader2 INT UNSIGNED,
  idHOLTypeSoleTrader2 INT UNSIGNED,
  SoleTrader2OccupiedSince DATE,
  ididenttypeSoleTrader1 INT UNSIGNED,
  SoleTrader1IdentNo VARCHAR(20),
  ididenttypeSoleTrader2 INT UNSIGNED,
  SoleTrader2IdentNo VARCHAR(20),
  idcontracttypeSoleTrader1 INT UNSIGNED,
  SoleTrader1ContactValue VARCHAR(100),
  idcontacttypeSoleTrader2 INT UNSIGNED,
  SoleTrader2ContactValue VARCHAR(100)
);


-- Installment contracts
CREATE TABLE IF NOT EXISTS lanlafen_inscontract (
  idinscontract INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  RecordType VARCHAR(2),
  ProviderCode VARCHAR(8),
  BranchCode VARCHAR(5),
  ContractRefDate DATE,
  ProvSubjectNo VARCHAR(38),
  idcirole INT UNSIGNED,
  ProvContractNo VARCHAR(38),
  idinstallmentcontracttype INT UNSIGNED,
  idcontractphase INT UNSIGNED,
  idcicontractstatus INT UNSIGNED,
  idcurrency INT UNSIGNED,
  idorigcurrency INT UNSIGNED,
  ContractStartDate DATE,
  ContractRequestDate DATE,
  ContractEndPlannedDate DATE,
  ContractEndActualDate DATE,
  LastPaymentDate DATE,
  idcireorgcredit INT UNSIGNED,
  idyesnoBoardResFlag INT UNSIGNED,
  FinancedAmount VARCHAR(15),
  InstallmentsNumber INT UNSIGNED,
  idtxntype INT UNSIGNED,
  idcreditpurpose INT UNSIGNED,
  idpaymentperiodicity INT UNSIGNED,
  idpaymentmethod INT UNSIGNED,
  MonthlyPaymentAmount VARCHAR(15),
  FirstPaymentDate DATE,
  LastPaymentAmount VARCHAR(15),
  NextPaymentDate DATE,
  NextPaymentAmount VARCHAR(15),
  OutstandingPaymentsNumber INT UNSIGNED,
  OutstandingBalance VARCHAR(15),
  OverduePaymentsNumber INT UNSIGNED,
  OverduePaymentsAmount VARCHAR(15),
  idoverduedays INT UNSIGNED,
  idgoodtype INT UNSIGNED,
  GoodValue VARCHAR(15),
  idnewused INT UNSIGNED,
  GoodBrand VARCHAR(100),
  ManufacturingDate DATE,
  RegistrationNumber VARCHAR(20),
  GT1ProvGuaranteeNo VARCHAR(38),
  GT1ProvSubjectNoGuarantor VARCHAR(38),
  GT1GuarantorName VARCHAR(220),
  GT1GuaranteedAmount VARCHAR(15),
  GT1idcurrencyGuarantee INT UNSIGNED,
  GT1ValidityStartDate DATE,
  GT1ValidityEndDate DATE,
  GT1idguaranteestype INT UNSIGNED,
  GT1AssetCode VARCHAR(20),
  GT1AssetDescription VARCHAR(160),
  GT1AssetLocation VARCHAR(200),
  GT1AssetAppraisedValue VARCHAR(15),
  GT1AssetRegistryExtLink VARCHAR(100),
  GT1idgteecustomertype INT UNSIGNED,
  GT2ProvGuaranteeNo VARCHAR(38),
  GT2ProvSubjectNoGuarantor VARCHAR(38),
  GT2GuarantorName VARCHAR(220),
  GT2GuaranteedAmount VARCHAR(15),
  GT2idcurrencyGuarantee INT UNSIGNED,
  GT2ValidityStartDate DATE,
  GT2ValidityEndDate DATE,
  GT2idguaranteestype INT UNSIGNED,
  GT2AssetCode VARCHAR(20),
  GT2AssetDescription VARCHAR(160),
  GT2AssetLocation VARCHAR(200),
  GT2AssetAppraisedValue VARCHAR(15),
  GT2AssetRegistryExtLink VARCHAR(100),
  GT2idgteecustomertype INT UNSIGNED,
  GT3ProvGuaranteeNo VARCHAR(38),
  GT3ProvSubjectNoGuarantor VARCHAR(38),
  GT3GuarantorName VARCHAR(220),
  GT3GuaranteedAmount VARCHAR(15),
  GT3idcurrencyGuarantee INT UNSIGNED,
  GT3ValidityStartDate DATE,
  GT3ValidityEndDate DATE,
  GT3idguaranteestype INT UNSIGNED,
  GT3AssetCode VARCHAR(20),
  GT3AssetDescription VARCHAR(160),
  GT3AssetLocation VARCHAR(200),
  GT3AssetAppraisedValue VARCHAR(15),
  GT3AssetRegistryExtLink VARCHAR(100),
  GT3idgteecustomertype INT UNSIGNED,
  GT4ProvGuaranteeNo VARCHAR(38),
  GT4ProvSubjectNoGuarantor VARCHAR(38),
  GT4GuarantorName VARCHAR(220),
  GT4GuaranteedAmount VARCHAR(15),
  GT4idcurrencyGuarantee INT UNSIGNED,
  GT4ValidityStartDate DATE,
  GT4ValidityEndDate DATE,
  GT4idguaranteestype INT UNSIGNED,
  GT4AssetCode VARCHAR(20),
  GT4AssetDescription VARCHAR(160),
  GT4AssetLocation VARCHAR(200),
  GT4AssetAppraisedValue VARCHAR(15),
  GT4AssetRegistryExtLink VARCHAR(100),
  GT4idgteecustomertype INT UNSIGNED,
  GT5ProvGuaranteeNo VARCHAR(38),
  GT5ProvSubjectNoGuarantor VARCHAR(38),
  GT5GuarantorName VARCHAR(220),
  GT5GuaranteedAmount VARCHAR(15),
  GT5idcurrencyGuarantee INT UNSIGNED,
  GT5ValidityStartDate DATE,
  GT5ValidityEndDate DATE,
  GT5idguaranteestype INT UNSIGNED,
  GT5AssetCode VARCHAR(20),
  GT5AssetDescription VARCHAR(160),
  GT5AssetLocation VARCHAR(200),
  GT5AssetAppraisedValue VARCHAR(15),
  GT5AssetRegistryExtLink VARCHAR(100),
  GT5idgteecustomertype INT UNSIGNED,
  GT6ProvGuaranteeNo VARCHAR(38),
  GT6ProvSubjectNoGuarantor VARCHAR(38),
  GT6GuarantorName VARCHAR(220),
  GT6GuaranteedAmount VARCHAR(15),
  GT6idcurrencyGuarantee INT UNSIGNED,
  GT6ValidityStartDate DATE,
  GT6ValidityEndDate DATE,
  GT6idguaranteestype INT UNSIGNED,
  GT6AssetCode VARCHAR(20),
  GT6AssetDescription VARCHAR(160),
  GT6AssetLocation VARCHAR(200),
  GT6AssetAppraisedValue VARCHAR(15),
  GT6AssetRegistryExtLink VARCHAR(100),
  GT6idgteecustomertype INT UNSIGNED,
  LS1ProvSubjectNoLink VARCHAR(38),
  LS1idciroleSubject INT UNSIGNED,
  LS1NameLinkSubject VARCHAR(220),
  LS2ProvSubjectNoLink VARCHAR(38),
  LS2idciroleSubject INT UNSIGNED,
  LS2NameLinkSubject VARCHAR(220),
  LS3ProvSubjectNoLink VARCHAR(38),
  LS3idciroleSubject INT UNSIGNED,
  LS3NameLinkSubject VARCHAR(220),
  LS4ProvSubjectNoLink VARCHAR(38),
  LS4idciroleSubject INT UNSIGNED,
  LS4NameLinkSubject VARCHAR(220),
  LS5ProvSubjectNoLink VARCHAR(38),
  LS5idciroleSubject INT UNSIGNED,
  LS5NameLinkSubject VARCHAR(220),
  LS6ProvSubjectNoLink VARCHAR(38),
  LS6idciroleSubject INT UNSIGNED,
  LS6NameLinkSubject VARCHAR(220),
  idloan INT UNSIGNED,
  idclient INT UNSIGNED,
  client_code VARCHAR(255),
  client_name VARCHAR(60),
  idgl4 SMALLINT UNSIGNED,
  loan_gl4_code VARCHAR(8),
  loan_short_name VARCHAR(15)
);

CREATE TABLE IF NOT EXISTS lanlafen_loanplus (
  idloan INT UNSIGNED,
  loan_balance DECIMAL(15,2),
  amort_count INT
);


-- Negative events
CREATE TABLE IF NOT EXISTS lanlafen_negaevents (
  idnegaevents INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  RecordType VARCHAR(2),
  ProviderCode VARCHAR(8),
  BranchCode VARCHAR(5),
  NegEvRefDate DATE,
  ProviderSubjectNo VARCHAR(38),
  idsubjectinfotype INT UNSIGNED,
  EventDetail VARCHAR(400),
  EventDate DATE,
  ideventstatus INT UNSIGNED,
  EventStatusDate DATE
);

-- Imports
CREATE TABLE IF NOT EXISTS lanlafen_loantypes (
  idloantype INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  idgl4 INT UNSIGNED,
  glshortname VARCHAR(15),
  idinstallmentcontracttype INT UNSIGNED,
  gl4_code VARCHAR(8)
);
CREATE TABLE IF NOT EXISTS lanlafen_xlclients (
  idxlclient INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ClientCode VARCHAR(38),
  ClientName VARCHAR(200),
  FirstName VARCHAR(70),
  LastName VARCHAR(70),
  MiddleName VARCHAR(70),
  SuffixName VARCHAR(40),
  Gender VARCHAR(10),
  DateOfBirth DATE,
  CivilStatus VARCHAR(20),
  AddressFullAddress VARCHAR(400),
  AddressStreetNo VARCHAR(100),
  AddressSubdivision VARCHAR(100),
  AddressBarangay VARCHAR(60),
  AddressCity VARCHAR(50),
  AddressProvince VARCHAR(50),
  AddressCountry VARCHAR(20),
  AddressPostalCode VARCHAR(4)
);


-- Views: the display queries join the same lookup table again under these names
CREATE OR REPLACE VIEW lanlafen_id_country2 AS SELECT * FROM lanlafen_id_country;
CREATE OR REPLACE VIEW lanlafen_id_country3 AS SELECT * FROM lanlafen_id_country;
CREATE OR REPLACE VIEW lanlafen_id_country4 AS SELECT * FROM lanlafen_id_country;
CREATE OR REPLACE VIEW lanlafen_id_country5 AS SELECT * FROM lanlafen_id_country;
CREATE OR REPLACE VIEW lanlafen_id_country6 AS SELECT * FROM lanlafen_id_country;
CREATE OR REPLACE VIEW lanlafen_id_country7 AS SELECT * FROM lanlafen_id_country;
CREATE OR REPLACE VIEW lanlafen_id_country8 AS SELECT * FROM lanlafen_id_country;
CREATE OR REPLACE VIEW lanlafen_id_country9 AS SELECT * FROM lanlafen_id_country;
CREATE OR REPLACE VIEW lanlafen_id_addresstype2 AS SELECT * FROM lanlafen_id_addresstype;
CREATE OR REPLACE VIEW lanlafen_id_addresstype3 AS SELECT * FROM lanlafen_id_addresstype;
CREATE OR REPLACE VIEW lanlafen_id_addresstype4 AS SELECT * FROM lanlafen_id_addresstype;
CREATE OR REPLACE VIEW lanlafen_id_holtype2 AS SELECT * FROM lanlafen_id_holtype;
CREATE OR REPLACE VIEW lanlafen_id_holtype3 AS SELECT * FROM lanlafen_id_holtype;
CREATE OR REPLACE VIEW lanlafen_id_holtype4 AS SELECT * FROM lanlafen_id_holtype;
CREATE OR REPLACE VIEW lanlafen_id_identtype2 AS SELECT * FROM lanlafen_id_identtype;
CREATE OR REPLACE VIEW lanlafen_id_identtype3 AS SELECT * FROM lanlafen_id_identtype;
CREATE OR REPLACE VIEW lanlafen_id_identtype4 AS SELECT * FROM lanlafen_id_identtype;
CREATE OR REPLACE VIEW lanlafen_id_identtype5 AS SELECT * FROM lanlafen_id_identtype;
CREATE OR REPLACE VIEW lanlafen_id_idtype2 AS SELECT * FROM lanlafen_id_idtype;
CREATE OR REPLACE VIEW lanlafen_id_idtype3 AS SELECT * FROM lanlafen_id_idtype;
CREATE OR REPLACE VIEW lanlafen_id_contacttype2 AS SELECT * FROM lanlafen_id_contacttype;
CREATE OR REPLACE VIEW lanlafen_id_contacttype3 AS SELECT * FROM lanlafen_id_contacttype;
CREATE OR REPLACE VIEW lanlafen_id_contacttype4 AS SELECT * FROM lanlafen_id_contacttype;
CREATE OR REPLACE VIEW lanlafen_ci_role2 AS SELECT * FROM lanlafen_ci_role;
CREATE OR REPLACE VIEW lanlafen_ci_role3 AS SELECT * FROM lanlafen_ci_role;
CREATE OR REPLACE VIEW lanlafen_ci_role4 AS SELECT * FROM lanlafen_ci_role;
CREATE OR REPLACE VIEW lanlafen_ci_role5 AS SELECT * FROM lanlafen_ci_role;
CREATE OR REPLACE VIEW lanlafen_ci_role6 AS SELECT * FROM lanlafen_ci_role;
CREATE OR REPLACE VIEW lanlafen_ci_role7 AS SELECT * FROM lanlafen_ci_role;
CREATE OR REPLACE VIEW lanlafen_id_currency2 AS SELECT * FROM lanlafen_id_currency;
CREATE OR REPLACE VIEW lanlafen_id_currency3 AS SELECT * FROM lanlafen_id_currency;
CREATE OR REPLACE VIEW lanlafen_id_currency4 AS SELECT * FROM lanlafen_id_currency;
CREATE OR REPLACE VIEW lanlafen_id_currency5 AS SELECT * FROM lanlafen_id_currency;
CREATE OR REPLACE VIEW lanlafen_id_currency6 AS SELECT * FROM lanlafen_id_currency;
CREATE OR REPLACE VIEW lanlafen_id_currency7 AS SELECT * FROM lanlafen_id_currency;
CREATE OR REPLACE VIEW lanlafen_id_currency8 AS SELECT * FROM lanlafen_id_currency;
CREATE OR REPLACE VIEW lanlafen_cn_guarantees2 AS SELECT * FROM lanlafen_cn_guarantees;
CREATE OR REPLACE VIEW lanlafen_cn_guarantees3 AS SELECT * FROM lanlafen_cn_guarantees;
CREATE OR REPLACE VIEW lanlafen_cn_guarantees4 AS SELECT * FROM lanlafen_cn_guarantees;
CREATE OR REPLACE VIEW lanlafen_cn_guarantees5 AS SELECT * FROM lanlafen_cn_guarantees;
CREATE OR REPLACE VIEW lanlafen_cn_guarantees6 AS SELECT * FROM lanlafen_cn_guarantees;
CREATE OR REPLACE VIEW lanlafen_cn_guaranteecustomertype2 AS SELECT * FROM lanlafen_cn_guaranteecustomertype;
CREATE OR REPLACE VIEW lanlafen_cn_guaranteecustomertype3 AS SELECT * FROM lanlafen_cn_guaranteecustomertype;
CREATE OR REPLACE VIEW lanlafen_cn_guaranteecustomertype4 AS SELECT * FROM lanlafen_cn_guaranteecustomertype;
CREATE OR REPLACE VIEW lanlafen_cn_guaranteecustomertype5 AS SELECT * FROM lanlafen_cn_guaranteecustomertype;
CREATE OR REPLACE VIEW lanlafen_cn_guaranteecustomertype6 AS SELECT * FROM lanlafen_cn_guaranteecustomertype;
