-- The Codice database on the Codice server (db.example) and the P2P server (p2p-db.example).
-- activate: one row per subscribed site, found by its activation code (SysMan Site_Name);
-- Form1_Load and codice_reset read site_db_name, table_prefix and isactive ("0" = off).
-- No activation row ships: without one the program runs with Codice off.
-- p: the P2P devices by MAC address; the program deletes its own row (Form1.19, SM_IP_config).
CREATE DATABASE IF NOT EXISTS `codice`;
USE `codice`;
CREATE TABLE IF NOT EXISTS `activate` (
  `id` INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `activation_code` VARCHAR(64) NOT NULL,
  `site_db_name` VARCHAR(64) NOT NULL,
  `table_prefix` VARCHAR(64) NOT NULL,
  `isactive` TINYINT NOT NULL DEFAULT 0,
  `codice_subdomain` VARCHAR(255) NOT NULL DEFAULT '',
  `latch_link` VARCHAR(255) NOT NULL DEFAULT ''
);
CREATE TABLE IF NOT EXISTS `p` (
  `tmac` VARCHAR(64) NOT NULL
);
-- The users that the connection strings name.
CREATE USER IF NOT EXISTS 'vkey'@'localhost' IDENTIFIED BY 'YOUR_DB_PASSWORD';
GRANT SELECT ON `codice`.* TO 'vkey'@'localhost';
CREATE USER IF NOT EXISTS 'YOUR_USER_ID'@'localhost' IDENTIFIED BY 'YOUR_PASSWORD';
GRANT SELECT, DELETE ON `codice`.`p` TO 'YOUR_USER_ID'@'localhost';
CREATE USER IF NOT EXISTS '<db_user>'@'localhost' IDENTIFIED BY '<db_password>';
GRANT SELECT, DELETE ON `codice`.`p` TO '<db_user>'@'localhost';
