-- Schema of the VB program's MySQL/MariaDB database 'recordsdb' (tables as src/CMS/*.vb use them),
-- with the rows a first start needs. Loaded by .ci/mariadb, which also creates the user of My.Settings.recordsdb.
-- Dates and times are text on purpose (the code writes "MM/dd/yyyy", "hh:mm tt" and '' into them).
-- Most text columns are NOT NULL DEFAULT '' because the code reads them into String variables (DBNull throws).
-- Seed: sys_sequence rows 1 (external) and 2 (internal) for this year; one Administrator login admin/admin.
CREATE DATABASE IF NOT EXISTS recordsdb CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
USE recordsdb;
CREATE TABLE sys_sequence (
  ID INT NOT NULL PRIMARY KEY,
  Seq_Name VARCHAR(50) NOT NULL,
  Seq_Year INT NOT NULL,
  SequenceNo INT NOT NULL DEFAULT 0
);
INSERT INTO sys_sequence (ID, Seq_Name, Seq_Year, SequenceNo) VALUES (1,'EXTERNALLogNo',YEAR(CURDATE()),0),(2,'INTERNALLogNo',YEAR(CURDATE()),0);
CREATE TABLE table_login (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Name VARCHAR(150) NOT NULL DEFAULT '',
  UserName VARCHAR(100) NOT NULL DEFAULT '',
  Password VARCHAR(100) NOT NULL DEFAULT '',
  OfficeAssignment VARCHAR(150) NOT NULL DEFAULT '',
  Role VARCHAR(30) NOT NULL DEFAULT ''
);
INSERT INTO table_login (Name, UserName, Password, OfficeAssignment, Role) VALUES ('Administrator','admin','admin','','Administrator');
CREATE TABLE table_userpermission (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  User_ID INT NOT NULL,
  User_Name VARCHAR(100) NOT NULL DEFAULT '',
  PermissionType VARCHAR(20) NOT NULL,
  User_Permission VARCHAR(5) NOT NULL DEFAULT '1'
);
CREATE TABLE table_officeassignment (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  OfficeName VARCHAR(150) NOT NULL,
  Status VARCHAR(20) NOT NULL DEFAULT 'Active'
);
CREATE TABLE table_destinationoffice (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  OfficeName VARCHAR(150) NOT NULL,
  Status VARCHAR(20) NOT NULL DEFAULT 'Active'
);
CREATE TABLE table_receivedocu (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  LogName VARCHAR(20) NOT NULL DEFAULT 'EXTERNALLogNo',
  LogNo VARCHAR(30) NOT NULL DEFAULT '',
  FromOffice VARCHAR(255) NOT NULL DEFAULT '',
  LetterSubject TEXT NOT NULL,
  DateReceived VARCHAR(10) NOT NULL DEFAULT '',
  TimeReceived VARCHAR(8) NOT NULL DEFAULT '',
  ExecAxn VARCHAR(255) NOT NULL DEFAULT '',
  InternalRemarks TEXT NOT NULL,
  Status VARCHAR(20) NOT NULL DEFAULT 'Logged',
  Encoder VARCHAR(150) NOT NULL DEFAULT '',
  TimeStamp VARCHAR(40) NOT NULL DEFAULT '',
  NameOfReceiver VARCHAR(150) NOT NULL DEFAULT '',
  SeqYear INT NOT NULL DEFAULT 0,
  SeqNo INT NOT NULL DEFAULT 0
);
CREATE TABLE table_receivedinternaldocu (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  LogName VARCHAR(20) NOT NULL DEFAULT 'INTERNALLogNo',
  LogNo VARCHAR(30) NOT NULL DEFAULT '',
  DocuTitle VARCHAR(255) NOT NULL DEFAULT '',
  DocuSubject TEXT NOT NULL,
  DateReceived VARCHAR(10) NOT NULL DEFAULT '',
  TimeReceived VARCHAR(8) NOT NULL DEFAULT '',
  NameOfReceiver VARCHAR(150) NOT NULL DEFAULT '',
  InternalRemarks TEXT NOT NULL,
  Status VARCHAR(20) NOT NULL DEFAULT 'Logged',
  Encoder VARCHAR(150) NOT NULL DEFAULT '',
  TimeStamp VARCHAR(40) NOT NULL DEFAULT '',
  SeqYear INT NOT NULL DEFAULT 0,
  SeqNo INT NOT NULL DEFAULT 0
);
CREATE TABLE table_documentdestinationlog (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  LogNo VARCHAR(30) NOT NULL,
  LogName VARCHAR(20) NOT NULL,
  OfficeDestination VARCHAR(255) NOT NULL,
  Status VARCHAR(20) NOT NULL DEFAULT 'Pending',
  DateReceived VARCHAR(10) NOT NULL DEFAULT '',
  TimeReceived VARCHAR(8) NOT NULL DEFAULT '',
  NameOfReceiver VARCHAR(150) NOT NULL DEFAULT '',
  NameOfMessenger VARCHAR(150) NOT NULL DEFAULT ''
);
CREATE TABLE table_doculog (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  LogName VARCHAR(20) NOT NULL,
  LogNo VARCHAR(30) NOT NULL,
  ReceivedBy VARCHAR(150) NOT NULL DEFAULT '',
  TimeStamp VARCHAR(40) NOT NULL DEFAULT '',
  Status VARCHAR(20) NOT NULL DEFAULT '',
  Remarks TEXT
);
CREATE TABLE table_archiving (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  LogNo VARCHAR(30) NOT NULL,
  LogName VARCHAR(20) NOT NULL DEFAULT '',
  ShelfNo VARCHAR(50) NOT NULL DEFAULT '',
  DocType VARCHAR(255) NOT NULL DEFAULT '',
  Subject TEXT NOT NULL,
  Encoder VARCHAR(150) NOT NULL DEFAULT '',
  DateStamp VARCHAR(10) NULL,
  TimeStamp VARCHAR(8) NULL,
  Remarks TEXT
);
