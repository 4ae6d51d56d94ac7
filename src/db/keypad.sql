CREATE TABLE `codes` (
  `ID` INTEGER PRIMARY KEY AUTOINCREMENT,
  `unit` TEXT,
  `code` TEXT,
  `name` TEXT,
  `status` TEXT,
  `TZ` TEXT,
  `AccessZone` TEXT,
  `Expire` TEXT,
  `Start` TEXT,
  `maxcnt` INTEGER,
  `currentcnt` INTEGER,
  `VIP` BOOLEAN DEFAULT 0,
  `Nontenant` TEXT,
  `Account` TEXT,
  `custom_msg` BOOLEAN DEFAULT 0,
  `track` BOOLEAN DEFAULT 0,
  `Codice_enabled` BOOLEAN DEFAULT 0
);
CREATE TABLE `changes` (
  `ID` INTEGER PRIMARY KEY AUTOINCREMENT,
  `changecode` TEXT,
  `unit` TEXT,
  `code` TEXT,
  `name` TEXT,
  `fname` TEXT,
  `status` TEXT,
  `tz` TEXT,
  `AccessZone` TEXT,
  `expire` TEXT,
  `start` TEXT,
  `maxcnt` INTEGER,
  `currentcnt` INTEGER,
  `VIP` BOOLEAN DEFAULT 0,
  `Nontenant` TEXT
);
CREATE TABLE `Account` (
  `ID` INTEGER PRIMARY KEY AUTOINCREMENT,
  `Account_name` TEXT,
  `Contact_name` TEXT,
  `phone1` TEXT,
  `phone2` TEXT,
  `email` TEXT,
  `street` TEXT,
  `city` TEXT,
  `state` TEXT,
  `zip` TEXT,
  `notes` TEXT,
  `monthly_fee` TEXT,
  `balance` TEXT,
  `start_date` DATETIME,
  `billing_cycle_on_first` BOOLEAN DEFAULT 0,
  `Grace_days` INTEGER,
  `late_fee` TEXT,
  `master_unit` TEXT
);
CREATE TABLE `delinquents` (
  `ID` INTEGER PRIMARY KEY AUTOINCREMENT,
  `unit` TEXT,
  `code` TEXT,
  `name` TEXT
);
CREATE TABLE `OnSite` (
  `ID` INTEGER PRIMARY KEY AUTOINCREMENT,
  `code` TEXT,
  `status` TEXT,
  `lastlocation` TEXT,
  `lastusetime` TEXT,
  `onsitetime` TEXT,
  `entrydate` TEXT,
  `Count` INTEGER,
  `UserName` TEXT,
  `Unit` TEXT,
  `VIP` BOOLEAN DEFAULT 0
);
CREATE TABLE `TempTZ` (
  `ID` INTEGER PRIMARY KEY AUTOINCREMENT,
  `unit` TEXT,
  `code` TEXT,
  `name` TEXT,
  `status` TEXT,
  `TZ` TEXT,
  `AccessZone` TEXT,
  `Expire` TEXT,
  `Start` TEXT,
  `maxcnt` INTEGER,
  `currentcnt` INTEGER,
  `VIP` BOOLEAN DEFAULT 0,
  `TZtemp` TEXT,
  `expireTZ` DATETIME
);
