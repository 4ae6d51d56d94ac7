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
  `usemultisites` BOOLEAN DEFAULT 0,
  `CurrentSiteName` TEXT,
  `currentport` TEXT,
  `currentinterfacedir` TEXT
);
INSERT INTO `CurrentSite` (`CurrentSitePath`, `Currentsitecode`, `usemultisites`, `CurrentSiteName`, `currentport`, `currentinterfacedir`) VALUES ('c:\garnonor', '000', 0, 'Current Site', '1', 'C:\KPCgate');
