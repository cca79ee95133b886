-- Prirolio system database (csPrirolioSystem, My.Settings.csPrirolioSystem): logins, instances, sessions, exception log.
-- Load into an empty database on a server started with lower_case_table_names=1 (see start-db.sh).
CREATE TABLE IF NOT EXISTS `User` (
  `UserId` VARCHAR(100) NOT NULL,
  `UserDefInstance` VARCHAR(100) NULL,
  `UserPw` VARCHAR(255) NULL,
  `UserStatus` INT NULL,
  PRIMARY KEY (`UserId`)
);

CREATE TABLE IF NOT EXISTS `Instance` (
  `InstanceId` VARCHAR(100) NOT NULL,
  `DatabaseLastUpdateId` INT NULL,
  `InstanceDbPw` VARCHAR(255) NULL,
  `InstanceDbUser` VARCHAR(100) NULL,
  `InstanceDesc` TEXT NULL,
  `InstancePort` INT NULL,
  `InstanceServer` VARCHAR(255) NULL,
  `LicenseExpiration` DATETIME NULL,
  `MinimumVersion` VARCHAR(50) NULL,
  PRIMARY KEY (`InstanceId`)
);

CREATE TABLE IF NOT EXISTS `session` (
  `SessionId` INT NOT NULL AUTO_INCREMENT,
  `SessionEnd` DATETIME NULL,
  `SessionInstance` VARCHAR(100) NULL,
  `SessionIp` VARCHAR(255) NULL,
  `SessionMemory` DECIMAL(20,8) NULL,
  `SessionStart` DATETIME NULL,
  `SessionStartUp` DECIMAL(20,8) NULL,
  `SessionStatus` INT NULL,
  `SessionUser` VARCHAR(100) NULL,
  `SessionVersion` VARCHAR(50) NULL,
  PRIMARY KEY (`SessionId`)
);

CREATE TABLE IF NOT EXISTS `seiexceptions` (
  `AlvariaExceptionsId` INT NOT NULL AUTO_INCREMENT,
  `AddCoNu` INT NULL,
  `AlvariaExceptionsDate` DATETIME NULL,
  `AlvariaExceptionsDetail` TEXT NULL,
  `AlvariaExceptionsForm` VARCHAR(255) NULL,
  `AlvariaExceptionsNotes` TEXT NULL,
  `AlvariaExceptionsPcName` VARCHAR(255) NULL,
  `AlvariaExceptionsProcedure` VARCHAR(255) NULL,
  `AlvariaExceptionsStatusId` INT NULL,
  `AlvariaExceptionsUser` VARCHAR(255) NULL,
  `AlvariaExceptionsVersion` VARCHAR(50) NULL,
  `Instance` VARCHAR(100) NULL,
  PRIMARY KEY (`AlvariaExceptionsId`)
);

CREATE TABLE IF NOT EXISTS `masterformat` (
  `MasterFormatId` INT NOT NULL,
  `Code` VARCHAR(100) NULL,
  `MasterFormatCode` VARCHAR(100) NULL,
  `ParentId` INT NULL,
  `MasterFormatDesc` TEXT NULL,
  PRIMARY KEY (`MasterFormatId`)
);

CREATE TABLE IF NOT EXISTS `seiexceptionsstatus` (
  `AlvariaExceptionsStatusId` INT NOT NULL,
  `AlvariaExceptionsStatusDesc` TEXT NULL,
  PRIMARY KEY (`AlvariaExceptionsStatusId`)
);

CREATE TABLE IF NOT EXISTS `sqlupdates` (
  `AlvariaSqlId` INT NOT NULL AUTO_INCREMENT,
  `AlvariaSqlDesc` TEXT NULL,
  `AlvariaSqlNotes` TEXT NULL,
  `AlvariaSqlStatement` TEXT NULL,
  `AlvariaSqlVersion` VARCHAR(50) NULL,
  PRIMARY KEY (`AlvariaSqlId`)
);

-- frmSqlUpdates: which sqlupdates scripts ran for a company and instance, and how (status 1 started, 2 failed, 3 done).
CREATE TABLE IF NOT EXISTS `sqlupdateresults` (
  `AlvariaSqlId` INT NOT NULL,
  `AlvariaCompany` VARCHAR(100) NOT NULL,
  `AlvariaInstance` VARCHAR(100) NOT NULL,
  `AlvariaSqlVersion` VARCHAR(50) NULL,
  `AlvariaSqlDesc` TEXT NULL,
  `AlvariaSqlStatement` TEXT NULL,
  `AlvariaSqlNotes` TEXT NULL,
  `AlvariaUser` VARCHAR(100) NULL,
  `AlvariaSqlStatus` INT NULL,
  `AlvariaSqlDateUpdated` DATETIME NULL,
  PRIMARY KEY (`AlvariaSqlId`, `AlvariaCompany`, `AlvariaInstance`)
);

-- Which instances (company databases) a login may open; vwUserInstance adds the instance description.
CREATE TABLE IF NOT EXISTS userinstance (
  UserId VARCHAR(100) NOT NULL,
  InstanceId VARCHAR(100) NOT NULL,
  CompanyId INT NOT NULL,
  PRIMARY KEY (UserId, InstanceId)
);
CREATE OR REPLACE VIEW vwUserInstance AS
  SELECT u.UserId, u.InstanceId, u.CompanyId, i.InstanceDesc
  FROM userinstance u JOIN Instance i ON i.InstanceId = u.InstanceId;

DELIMITER $$
-- frmAddressBook.3.vb: registers a new client instance for a company (address-book company id) and returns its id.
-- The new instance takes the server and logins of the instance registered first, and the vendor's users (company
-- 1092) may open it to add its users; start-db.sh makes its database (schema, procedures, seed) at the next start.
CREATE OR REPLACE PROCEDURE Prirolio_CreateInstanceSettings(IN CompanyId INT, OUT Instance VARCHAR(100))
BEGIN
  SET Instance = CONCAT('prirolio_', CompanyId);
  IF NOT EXISTS (SELECT 1 FROM Instance i WHERE i.InstanceId = Instance) THEN
    INSERT INTO Instance (InstanceId, InstanceDesc, InstanceServer, InstancePort, InstanceDbUser, InstanceDbPw, MinimumVersion, LicenseExpiration)
    SELECT Instance, CONCAT('Company ', CompanyId), InstanceServer, InstancePort, InstanceDbUser, InstanceDbPw, MinimumVersion, LicenseExpiration
    FROM Instance ORDER BY InstanceId LIMIT 1;
  END IF;
  INSERT IGNORE INTO userinstance (UserId, InstanceId, CompanyId)
  SELECT DISTINCT u.UserId, Instance, 1092 FROM userinstance u WHERE u.CompanyId = 1092;
END$$
DELIMITER ;
