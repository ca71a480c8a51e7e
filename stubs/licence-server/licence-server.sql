-- Stands in for the vendor's MySQL licence server (Mod_u.conn_ls). Makes, on the local MariaDB,
-- the database license_db with the tables the program reads and writes there, and the program's
-- account ehms_licence, which may only read (SELECT). No key row is made, so the program finds no
-- licence for this machine, and its trial registration (INSERTs) is refused for that account:
-- this licence server always refuses. Safe to run again: what exists is kept.
-- Load as MariaDB's root: mysql < licence-server.sql

CREATE DATABASE IF NOT EXISTS license_db CHARACTER SET utf8mb4;
USE license_db;

-- Read: Mod_u.dt_licence / Insert_into_License_key, frmWelcome, frmAbout (newest row by id for
-- pc_ref_no). Written by frmTrialRegistration without activation_date, hence its default.
CREATE TABLE IF NOT EXISTS `t_license_key` (
  `id` INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `pc_ref_no` VARCHAR(100) DEFAULT NULL,
  `company_name` VARCHAR(100) DEFAULT NULL,
  `licence_key` VARCHAR(100) DEFAULT NULL,
  `activation_date` DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  `key_validity` INT DEFAULT NULL,
  `grace_days` INT DEFAULT NULL
);

-- Written by frmTrialRegistration only.
CREATE TABLE IF NOT EXISTS `t_company_details` (
  `id` INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `pc_ref_no` VARCHAR(100) DEFAULT NULL,
  `registration_date` DATETIME DEFAULT NULL,
  `company_name` VARCHAR(100) DEFAULT NULL,
  `business_type` VARCHAR(100) DEFAULT NULL,
  `address_line_1` VARCHAR(200) DEFAULT NULL,
  `address_line_2` VARCHAR(200) DEFAULT NULL,
  `city` VARCHAR(100) DEFAULT NULL,
  `state` VARCHAR(100) DEFAULT NULL,
  `pin_code` VARCHAR(20) DEFAULT NULL,
  `country` VARCHAR(100) DEFAULT NULL,
  `email` VARCHAR(100) DEFAULT NULL,
  `website` VARCHAR(200) DEFAULT NULL,
  `contact_person_name` VARCHAR(100) DEFAULT NULL,
  `contact_number` VARCHAR(50) DEFAULT NULL,
  `how_come_to_know` VARCHAR(100) DEFAULT NULL,
  `download_from_url` VARCHAR(200) DEFAULT NULL,
  `marketing_person_name` VARCHAR(100) DEFAULT NULL,
  `marketing_contact_no` VARCHAR(50) DEFAULT NULL
);

-- Read: Mod_u.dt_update (newest row by id), Home, frmUpdateCheck. app_version is "V" followed by
-- the program's version.
CREATE TABLE IF NOT EXISTS `t_update_link` (
  `id` INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `app_version` VARCHAR(50) DEFAULT NULL,
  `application_name` VARCHAR(100) DEFAULT NULL,
  `release_notes` TEXT DEFAULT NULL,
  `download_url` VARCHAR(300) DEFAULT NULL
);

CREATE OR REPLACE USER 'ehms_licence'@'127.0.0.1' IDENTIFIED BY 'ehms_licence_pw';
GRANT SELECT ON license_db.* TO 'ehms_licence'@'127.0.0.1';
