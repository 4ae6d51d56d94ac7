CREATE TABLE `Sites` (
  `ID` INTEGER PRIMARY KEY AUTOINCREMENT,
  `Site_path` TEXT,
  `Site_code` TEXT,
  `Site_name` TEXT,
  `Site_port` TEXT,
  `site_interfacedir` TEXT
);
CREATE TABLE `CurrentSite` (
  `ID` INTEGER PRIMARY KEY AUTOINCREMENT,
  `CurrentSitePath` TEXT,
  `Currentsitecode` TEXT,
  `usemultisites` BOOLEAN,
  `CurrentSiteName` TEXT,
  `currentport` TEXT,
  `currentinterfacedir` TEXT
);
