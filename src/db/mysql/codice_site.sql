-- One site's database on the Codice server: its name is activate.site_db_name (SITE_DB here) and
-- its tables start with activate.table_prefix (PREFIX here). For a site:
--   sed -e 's/SITE_DB/<site_db_name>/g' -e 's/PREFIX/<table_prefix>/g' codice_site.sql | mysql
-- PREFIX_request: the requests from Codice, taken oldest first (lowest MyIndex) and deleted.
--   Standard mode reads code and gate; codice2 mode (ProcessCodiceDatabaseRequest) reads them all.
-- PREFIX_response: the program's answers; sysman_index is given by the server.
CREATE DATABASE IF NOT EXISTS `SITE_DB`;
USE `SITE_DB`;
CREATE TABLE IF NOT EXISTS `PREFIX_request` (
  `code` VARCHAR(20) NOT NULL DEFAULT '',
  `gate` VARCHAR(20) NOT NULL DEFAULT '',
  `site` VARCHAR(64) NOT NULL DEFAULT '',
  `MyIndex` BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `unit` VARCHAR(20) NOT NULL DEFAULT '',
  `name` VARCHAR(64) NOT NULL DEFAULT '',
  `status` VARCHAR(20) NOT NULL DEFAULT '',
  `tz` VARCHAR(64) NOT NULL DEFAULT '',
  `az` VARCHAR(64) NOT NULL DEFAULT '',
  `vip` VARCHAR(5) NOT NULL DEFAULT '',
  `expo` VARCHAR(20) NOT NULL DEFAULT '',
  `oldcode` VARCHAR(20) NOT NULL DEFAULT '',
  `oldunit` VARCHAR(20) NOT NULL DEFAULT '',
  `user` VARCHAR(64) NOT NULL DEFAULT ''
);
CREATE TABLE IF NOT EXISTS `PREFIX_response` (
  `code` VARCHAR(20),
  `name` VARCHAR(64),
  `unit` VARCHAR(20),
  `location` VARCHAR(64),
  `status` VARCHAR(20),
  `tz` VARCHAR(64),
  `az` VARCHAR(64),
  `vip` VARCHAR(5),
  `expo` VARCHAR(20),
  `message` VARCHAR(64),
  `sysman_index` INT NOT NULL AUTO_INCREMENT PRIMARY KEY
);
GRANT SELECT, INSERT, DELETE ON `SITE_DB`.* TO 'vkey'@'localhost';
