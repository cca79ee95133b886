-- Prirolio instance (company) database: tables, views and functions the code names.
-- The database name is the Instance row's InstanceId. Procedures are in procedures.sql.
-- Flags are INT (the code compares them with = 1); keys and the columns joined to them are INT.
CREATE TABLE IF NOT EXISTS `usersettings` (
  `UserId` VARCHAR(100) NOT NULL,
  `ActiveSkinName` VARCHAR(100) NULL,
  `ActiveSvgPalletteName` VARCHAR(100) NULL,
  `AlvariaUserName` VARCHAR(100) NULL,
  `AlvariaUserPw` VARCHAR(100) NULL,
  `ContactId` INT NULL,
  `CostItemCostSource` INT NULL,
  `CostModelTemplate` INT NULL,
  `CostModelUnit` VARCHAR(20) NULL,
  `CostModelViewMode` INT NULL,
  `DashboardId` INT NULL,
  `EmailApplication` INT NULL,
  `LayoutChangeOrder` INT NULL,
  `LayoutCostModel` INT NULL,
  `LayoutPrirolioHome` INT NULL,
  `LayoutTask` INT NULL,
  `LoadProjectStatus` VARCHAR(20) NULL,
  `NewProjectStatus` INT NULL,
  `PayItemCostSource` INT NULL,
  `PayItemIncrement` INT NULL,
  `ProjectHomeDashboard` INT NULL,
  `ProposalEmailStatement` TEXT NULL,
  `ProposalHideTotals` INT NULL,
  `ProposalSendHtml` INT NULL,
  `ProposalUnitPrice` INT NULL,
  `ResourceId` INT NULL,
  `UserDirectory` VARCHAR(500) NULL,
  `UserDefInstance` VARCHAR(100) NULL,
  `Admin` INT NULL,
  PRIMARY KEY (`UserId`)
);

CREATE TABLE IF NOT EXISTS `settings_instance` (
  `SettingId` VARCHAR(100) NOT NULL,
  `SettingModule` VARCHAR(100) NULL,
  `SettingValue` TEXT NULL,
  `SettingDataType` VARCHAR(50) NULL,
  `SettingNote` TEXT NULL,
  PRIMARY KEY (`SettingId`)
);

CREATE TABLE IF NOT EXISTS `settings_user` (
  `UserId` VARCHAR(100) NOT NULL,
  `SettingId` VARCHAR(100) NOT NULL,
  `SettingType` INT NULL,
  `SettingValue` TEXT NULL,
  `SettingDataType` VARCHAR(50) NULL,
  `SettingModule` VARCHAR(100) NULL,
  `SettingNote` TEXT NULL,
  PRIMARY KEY (`UserId`, `SettingId`)
);

CREATE TABLE IF NOT EXISTS `alvaria_grid` (
  `alvaria_grid_Id` INT NOT NULL AUTO_INCREMENT,
  `alvaria_grid_AddCoCnId` INT NULL,
  `alvaria_grid_Default` INT NULL,
  `alvaria_grid_Desc` TEXT NULL,
  `alvaria_grid_Form` VARCHAR(255) NULL,
  `alvaria_grid_Global` INT NULL,
  `alvaria_grid_Global_Default` INT NULL,
  `alvaria_grid_Layout` LONGTEXT NULL,
  `AlvariaGridName` VARCHAR(255) NULL,
  `GlobalEdit` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `alvaria_grid_Layout_Child_1` LONGTEXT NULL,
  `alvaria_grid_Layout_Child_2` LONGTEXT NULL,
  PRIMARY KEY (`alvaria_grid_Id`)
);

CREATE TABLE IF NOT EXISTS `addcoty` (
  `AddCoTyId` INT NOT NULL,
  `AddCoTyDe` TEXT NULL,
  PRIMARY KEY (`AddCoTyId`)
);

CREATE TABLE IF NOT EXISTS `addcolicl` (
  `AddCoLiClId` INT NOT NULL,
  `AddCoLiClCo` VARCHAR(255) NULL,
  `AddCoLiClDe` TEXT NULL,
  PRIMARY KEY (`AddCoLiClId`)
);

CREATE TABLE IF NOT EXISTS `addcoma` (
  `AddCoNu` INT NOT NULL AUTO_INCREMENT,
  `AddCoAbb` VARCHAR(50) NULL,
  `AddCoNm` VARCHAR(255) NULL,
  `AddCoPh` VARCHAR(255) NULL,
  `ParentId` INT NULL,
  `AccountingId` VARCHAR(100) NULL,
  `AddCoAdd` VARCHAR(255) NULL,
  `AddCoCi` VARCHAR(255) NULL,
  `AddCoFa` VARCHAR(255) NULL,
  `AddCoSt` VARCHAR(50) NULL,
  `AddCoTy` INT NULL,
  `AddCoWeb` VARCHAR(500) NULL,
  `AddCoWebLog` VARCHAR(255) NULL,
  `AddCoWebPw` VARCHAR(255) NULL,
  `AddCoZi` VARCHAR(255) NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `CompanyNotes` TEXT NULL,
  `CustomerSince` DATETIME NULL,
  `DiscountDays` INT NULL,
  `DiscountPercent` DECIMAL(20,8) NULL,
  `Inactive` INT NULL,
  `LocationCoordinates` VARCHAR(255) NULL,
  `ShipAddress1` VARCHAR(255) NULL,
  `ShipAddress2` VARCHAR(255) NULL,
  `ShipName` VARCHAR(255) NULL,
  `ShippingCity` VARCHAR(255) NULL,
  `ShipPostalCode` VARCHAR(255) NULL,
  `ShipState` VARCHAR(255) NULL,
  `VendorCode` VARCHAR(100) NULL,
  PRIMARY KEY (`AddCoNu`)
);

CREATE TABLE IF NOT EXISTS `addcocn` (
  `AddCoCnId` INT NOT NULL AUTO_INCREMENT,
  `AddCnEm` VARCHAR(255) NULL,
  `AddCnFn` VARCHAR(255) NULL,
  `AddCnInAct` INT NULL,
  `AddCnLn` VARCHAR(255) NULL,
  `AddCnPhDirect` VARCHAR(255) NULL,
  `AddCnPhFax` VARCHAR(255) NULL,
  `AddCnPhMob` VARCHAR(255) NULL,
  `AddCoNu` INT NULL,
  `AddCnFnLn` VARCHAR(255) NULL,
  `AddCnNo` VARCHAR(100) NULL,
  `AddCnSupv` INT NULL,
  `AddCnTi` VARCHAR(255) NULL,
  `AddCoNm` VARCHAR(255) NULL,
  `AddEmpId` VARCHAR(100) NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `AlvariaUser` INT NULL,
  `ResourceId` INT NULL,
  `ResourceTracking` INT NULL,
  PRIMARY KEY (`AddCoCnId`)
);

CREATE TABLE IF NOT EXISTS `addcoli` (
  `AddCoLiId` INT NOT NULL AUTO_INCREMENT,
  `AddCoNu` INT NULL,
  `AddCoId` INT NULL,
  `AddCoLiDaEx` DATETIME NULL,
  `AddCoLiDaOb` DATETIME NULL,
  `AddCoLiNu` VARCHAR(100) NULL,
  `AddCoLiShow` INT NULL,
  `AddCoLiWeb` VARCHAR(500) NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  PRIMARY KEY (`AddCoLiId`)
);

CREATE TABLE IF NOT EXISTS `addcotde` (
  `AddCoTdeId` INT NOT NULL AUTO_INCREMENT,
  `AddCoNu` INT NULL,
  `AddCoId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `TdeId` INT NULL,
  PRIMARY KEY (`AddCoTdeId`)
);

CREATE TABLE IF NOT EXISTS `event_history` (
  `EventId` INT NOT NULL AUTO_INCREMENT,
  `EventDate` DATETIME NULL,
  `EventDescription` TEXT NULL,
  `EventNote` TEXT NULL,
  `EventType` VARCHAR(100) NULL,
  `NewValue` TEXT NULL,
  `ObjectId` VARCHAR(100) NULL,
  `ObjectName` VARCHAR(255) NULL,
  `OldValue` TEXT NULL,
  `ProjectId` VARCHAR(100) NULL,
  `SessionId` VARCHAR(100) NULL,
  `UserId` VARCHAR(100) NULL,
  `UserName` VARCHAR(100) NULL,
  PRIMARY KEY (`EventId`)
);

CREATE TABLE IF NOT EXISTS `entity` (
  `EntityId` INT NOT NULL,
  `EntityCode` VARCHAR(100) NULL,
  `EntityDescription` TEXT NULL,
  `EntityNotes` TEXT NULL,
  `EntitySystem` INT NULL,
  `EntityTable` VARCHAR(255) NULL,
  PRIMARY KEY (`EntityId`)
);

-- An item's id is its value within its list (EntityId): lists reuse the small values the code names (a closed task 1,
-- RFQ types 1-3, soft-cost calculation types 1-4, ...).
CREATE TABLE IF NOT EXISTS `entityitems` (
  `EntityItemId` INT NOT NULL AUTO_INCREMENT,
  `EntityId` INT NOT NULL,
  `EntityInActive` INT NULL,
  `EntityItemDesc` TEXT NULL,
  `EntityItemSequence` INT NULL,
  `EntityItemSystem` INT NULL,
  `EntityItemCode` VARCHAR(100) NULL,
  `EntityItemNotes` TEXT NULL,
  PRIMARY KEY (`EntityItemId`, `EntityId`)
);

CREATE TABLE IF NOT EXISTS `rptmaster` (
  `rptId` INT NOT NULL AUTO_INCREMENT,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `Module` VARCHAR(100) NULL,
  `rptDataSourceType` INT NULL,
  `rptDescription` TEXT NULL,
  `rptFile` LONGBLOB NULL,
  `rptNotes` TEXT NULL,
  PRIMARY KEY (`rptId`)
);

CREATE TABLE IF NOT EXISTS `dashboard` (
  `DashboardId` INT NOT NULL AUTO_INCREMENT,
  `DashboardDataSource` INT NULL,
  `DashboardDesc` TEXT NULL,
  `DocumentId` INT NULL,
  `Module` VARCHAR(100) NULL,
  `CreatedBy` INT NULL,
  `CreatedDate` DATETIME NULL,
  `DashboardNotes` TEXT NULL,
  `dbd_xml_data` LONGTEXT NULL,
  `ModifiedBy` INT NULL,
  `ModifiedDate` DATETIME NULL,
  PRIMARY KEY (`DashboardId`)
);

CREATE TABLE IF NOT EXISTS `docmaster` (
  `DocMaId` INT NOT NULL AUTO_INCREMENT,
  `AddCoCnId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `asset_ma_Id` INT NULL,
  `BluMaId` INT NULL,
  `CorMaId` INT NULL,
  `DocMaBlob` LONGBLOB NULL,
  `DocMaDa` DATETIME NULL,
  `DocMaDe` TEXT NULL,
  `DocMaHy` VARCHAR(1000) NULL,
  `DocMaLoc` VARCHAR(1000) NULL,
  `DocMaNo` VARCHAR(100) NULL,
  `DocMaTyId` INT NULL,
  `DocumentFileExtension` VARCHAR(20) NULL,
  `OrdItemId` INT NULL,
  `OrdMaId` INT NULL,
  `PrjMaId` INT NULL,
  `PrjProId` INT NULL,
  `RfiMaId` INT NULL,
  `SubMaId` INT NULL,
  PRIMARY KEY (`DocMaId`)
);

-- A document assigned to a row: DocAssignId is that row's id in the table DocAssignTable names.
CREATE TABLE IF NOT EXISTS `docassignment` (
  `DocAssignId` INT NOT NULL,
  `DocAssignTable` VARCHAR(255) NOT NULL,
  `DocMaId` INT NOT NULL,
  PRIMARY KEY (`DocAssignId`, `DocAssignTable`, `DocMaId`)
);

CREATE TABLE IF NOT EXISTS `prjst` (
  `PrjStId` INT NOT NULL,
  `PrjStDe` TEXT NULL,
  PRIMARY KEY (`PrjStId`)
);

CREATE TABLE IF NOT EXISTS `prjstph` (
  `PrjStPhId` INT NOT NULL AUTO_INCREMENT,
  `PrjStId` INT NULL,
  `PrjStPhDe` TEXT NULL,
  `PrjStPhSequence` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaGridViewId` INT NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  PRIMARY KEY (`PrjStPhId`)
);

CREATE TABLE IF NOT EXISTS `projectfolders` (
  `ProjectFolderId` INT NOT NULL,
  `ProjectFolderDesc` TEXT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  PRIMARY KEY (`ProjectFolderId`)
);

CREATE TABLE IF NOT EXISTS `prjty` (
  `PrjTyId` INT NOT NULL,
  `PrjTyDe` TEXT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `PrjTyCode` VARCHAR(100) NULL,
  PRIMARY KEY (`PrjTyId`)
);

CREATE TABLE IF NOT EXISTS `umid` (
  `UmId` VARCHAR(100) NOT NULL,
  `UmDesc` TEXT NULL,
  `UmPsConversion` DECIMAL(20,8) NULL,
  `UmPsType` VARCHAR(50) NULL,
  `UmTypeId` VARCHAR(100) NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoByDa` DATETIME NULL,
  PRIMARY KEY (`UmId`)
);

CREATE TABLE IF NOT EXISTS `seicolumns` (
  `ColFieldName` VARCHAR(100) NOT NULL,
  `ColCaption` VARCHAR(255) NULL,
  PRIMARY KEY (`ColFieldName`)
);

CREATE TABLE IF NOT EXISTS `cmocostsource` (
  `CmoCostSourceId` INT NOT NULL,
  `CmoCostSourceDesc` TEXT NULL,
  PRIMARY KEY (`CmoCostSourceId`)
);

CREATE TABLE IF NOT EXISTS `prjma` (
  `PrjMaId` INT NOT NULL AUTO_INCREMENT,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `ItDirId` VARCHAR(100) NULL,
  `LocationCoordinates` VARCHAR(255) NULL,
  `MapBookId` VARCHAR(100) NULL,
  `PrjCostVersion` INT NULL,
  `PrjMaBidDate` DATETIME NULL,
  `PrjMaChgPrice` DECIMAL(20,8) NULL,
  `PrjMaContBilled` DECIMAL(20,8) NULL,
  `PrjMaContInv` DECIMAL(20,8) NULL,
  `PrjMaContPrice` DECIMAL(20,8) NULL,
  `PrjMaContPriceOriginal` DECIMAL(20,8) NULL,
  `PrjMaContract` VARCHAR(255) NULL,
  `PrjMaContractDate` DATETIME NULL,
  `PrjMaContRem` DECIMAL(20,8) NULL,
  `PrjMaDe` TEXT NULL,
  `PrjMaDirCost` DECIMAL(20,8) NULL,
  `PrjMaDirCostEqp` DECIMAL(20,8) NULL,
  `PrjMaDirCostLab` DECIMAL(20,8) NULL,
  `PrjMaDirCostLabHr` DECIMAL(20,8) NULL,
  `PrjMaDirCostMat` DECIMAL(20,8) NULL,
  `PrjMaDirCostOth` DECIMAL(20,8) NULL,
  `PrjMaDirCostSub` DECIMAL(20,8) NULL,
  `PrjMaEstAssId` INT NULL,
  `PrjMaEstFee` DECIMAL(20,8) NULL,
  `PrjMaEstId` INT NULL,
  `PrjMaEstMargin` DECIMAL(20,8) NULL,
  `PrjMaLoc` VARCHAR(255) NULL,
  `PrjMaLocCity` VARCHAR(255) NULL,
  `PrjMaLocParcel` VARCHAR(255) NULL,
  `PrjMaLocState` VARCHAR(255) NULL,
  `PrjMaLocZip` VARCHAR(255) NULL,
  `PrjMaNo` VARCHAR(100) NULL,
  `PrjMaOhCost` DECIMAL(20,8) NULL,
  `PrjMaOwn` INT NULL,
  `PrjMaOwnNu` VARCHAR(100) NULL,
  `PrjMaPreBidDate` DATETIME NULL,
  `PrjMaPreBidMan` INT NULL,
  `PrjMaPrjManId` INT NULL,
  `PrjMaRetDef` DECIMAL(20,8) NULL,
  `PrjMaRetTotal` DECIMAL(20,8) NULL,
  `PrjMaSco` TEXT NULL,
  `PrjMaTarget` DECIMAL(20,8) NULL,
  `PrjMaTotCost` DECIMAL(20,8) NULL,
  `PrjPayItemLockPw` VARCHAR(100) NULL,
  `PrjStateId` VARCHAR(100) NULL,
  `PrjStPhId` INT NULL,
  `PrjTyId` INT NULL,
  `Addenda` VARCHAR(255) NULL,
  `PrjBidAvg` DECIMAL(20,8) NULL,
  `PrjBidders` INT NULL,
  `PrjBidLow` DECIMAL(20,8) NULL,
  `PrjMaAccId` INT NULL,
  `PrjMaActCost` DECIMAL(20,8) NULL,
  `PrjMaActCostEqp` DECIMAL(20,8) NULL,
  `PrjMaActCostLab` DECIMAL(20,8) NULL,
  `PrjMaActCostLabHr` DECIMAL(20,8) NULL,
  `PrjMaActCostMat` DECIMAL(20,8) NULL,
  `PrjMaActCostOth` DECIMAL(20,8) NULL,
  `PrjMaActCostSub` DECIMAL(20,8) NULL,
  `PrjMaActEndDate` DATETIME NULL,
  `PrjMaActMargin` DECIMAL(20,8) NULL,
  `PrjMaActStartDate` DATETIME NULL,
  `PrjMaBidDateOnly` DATETIME NULL,
  `PrjMaBidTime` VARCHAR(50) NULL,
  `PrjMaBillingDetailReport` INT NULL,
  `PrjMaBillingDetailType` INT NULL,
  `PrjMaBond` VARCHAR(255) NULL,
  `PrjMaChgPriceMTD` DECIMAL(20,8) NULL,
  `PrjMaDur` DECIMAL(20,8) NULL,
  `PrjMaDurTy` INT NULL,
  `PrjMaEstCostEqp` DECIMAL(20,8) NULL,
  `PrjMaEstCostLab` DECIMAL(20,8) NULL,
  `PrjMaEstCostLabHr` DECIMAL(20,8) NULL,
  `PrjMaEstCostMat` DECIMAL(20,8) NULL,
  `PrjMaEstCostOth` DECIMAL(20,8) NULL,
  `PrjMaEstCostSub` DECIMAL(20,8) NULL,
  `PrjMaEstVal` DECIMAL(20,8) NULL,
  `PrjMaLender` VARCHAR(255) NULL,
  `PrjMaLiqDam` VARCHAR(255) NULL,
  `PrjMaLocGoogle` VARCHAR(500) NULL,
  `PrjMaOhCostEqp` DECIMAL(20,8) NULL,
  `PrjMaOhCostLab` DECIMAL(20,8) NULL,
  `PrjMaOhCostLabHr` DECIMAL(20,8) NULL,
  `PrjMaOhCostMat` DECIMAL(20,8) NULL,
  `PrjMaOhCostOth` DECIMAL(20,8) NULL,
  `PrjMaOhCostSub` DECIMAL(20,8) NULL,
  `PrjMaPlanRoomLink` VARCHAR(500) NULL,
  `PrjMaSchEndDate` DATETIME NULL,
  `PrjMaSchStartDate` DATETIME NULL,
  `PrjMaTargetFee` DECIMAL(20,8) NULL,
  `PrjMaTargetPrice` DECIMAL(20,8) NULL,
  `PrjMaTotBilledStoredMat` DECIMAL(20,8) NULL,
  `PrjPlStId` INT NULL,
  `PrjPriority` INT NULL,
  `PrjSoftCost` DECIMAL(20,8) NULL,
  `PrjMaEstPrice` DECIMAL(20,8) NULL,
  PRIMARY KEY (`PrjMaId`),
  -- A status that projects use can't be deleted: the save is refused (Project Status, frmPrjStatus).
  CONSTRAINT `fk_prjma_prjstph` FOREIGN KEY (`PrjStPhId`) REFERENCES `prjstph` (`PrjStPhId`)
);

CREATE TABLE IF NOT EXISTS `cmopayma` (
  `CmoPayId` INT NOT NULL AUTO_INCREMENT,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `AriCalcType` INT NULL,
  `CmoCosAccId` INT NULL,
  `CmoPayCl` VARCHAR(100) NULL,
  `CmoPayCostDetailEqpUp` DECIMAL(20,8) NULL,
  `CmoPayCostDetailLabUp` DECIMAL(20,8) NULL,
  `CmoPayCostEqp` DECIMAL(20,8) NULL,
  `CmoPayCostEqpHr` DECIMAL(20,8) NULL,
  `CmoPayCostLab` DECIMAL(20,8) NULL,
  `CmoPayCostLabHr` DECIMAL(20,8) NULL,
  `CmoPayCostMargin` DECIMAL(20,8) NULL,
  `CmoPayCostMat` DECIMAL(20,8) NULL,
  `CmoPayCostOth` DECIMAL(20,8) NULL,
  `CmoPayCostPlug` DECIMAL(20,8) NULL,
  `CmoPayCostPlugEqpTot` DECIMAL(20,8) NULL,
  `CmoPayCostPlugEqpUp` DECIMAL(20,8) NULL,
  `CmoPayCostPlugLabTot` DECIMAL(20,8) NULL,
  `CmoPayCostPlugLabUp` DECIMAL(20,8) NULL,
  `CmoPayCostPlugMatTot` DECIMAL(20,8) NULL,
  `CmoPayCostPlugMatUp` DECIMAL(20,8) NULL,
  `CmoPayCostPlugOthTot` DECIMAL(20,8) NULL,
  `CmoPayCostPlugOthUp` DECIMAL(20,8) NULL,
  `CmoPayCostPlugSubTot` DECIMAL(20,8) NULL,
  `CmoPayCostPlugSubUp` DECIMAL(20,8) NULL,
  `CmoPayCostPlugUp` DECIMAL(20,8) NULL,
  `CmoPayCostQuote` DECIMAL(20,8) NULL,
  `CmoPayCostQuoteMatTot` DECIMAL(20,8) NULL,
  `CmoPayCostQuoteMatUp` DECIMAL(20,8) NULL,
  `CmoPayCostQuoteSubTot` DECIMAL(20,8) NULL,
  `CmoPayCostQuoteSubUp` DECIMAL(20,8) NULL,
  `CmoPayCostQuoteUp` DECIMAL(20,8) NULL,
  `CmoPayCostSource` INT NULL,
  `CmoPayCostSub` DECIMAL(20,8) NULL,
  `CmoPayCostTot` DECIMAL(20,8) NULL,
  `CmoPayCostUp` DECIMAL(20,8) NULL,
  `CmoPayDe` TEXT NULL,
  `CmoPayDetailTot` DECIMAL(20,8) NULL,
  `CmoPayDetailUp` DECIMAL(20,8) NULL,
  `CmoPayExcTot` DECIMAL(20,8) NULL,
  `CmoPayLibId` INT NULL,
  `CmoPayNo` VARCHAR(100) NULL,
  `CmoPayNotes` TEXT NULL,
  `CmoPayPlanswiftFormula` TEXT NULL,
  `CmoPayQt` DECIMAL(20,8) NULL,
  `CmoPayQtyBilled` DECIMAL(20,8) NULL,
  `CmoPayQtyRem` DECIMAL(20,8) NULL,
  `CmoPayRetTot` DECIMAL(20,8) NULL,
  `CmoPaySt` INT NULL,
  `CmoPaySuId` INT NULL,
  `CmoPayTakTot` DECIMAL(20,8) NULL,
  `CmoPayTot` DECIMAL(20,8) NULL,
  `CmoPayTotBilled` DECIMAL(20,8) NULL,
  `CmoPayTotRem` DECIMAL(20,8) NULL,
  `CmoPayType` INT NULL,
  `CmoPayUm` VARCHAR(50) NULL,
  `CmoPayUnitBal` DECIMAL(20,8) NULL,
  `CmoPayUp` DECIMAL(20,8) NULL,
  `CmoPayUpLock` INT NULL,
  `CmoRetPer` DECIMAL(20,8) NULL,
  `CmoRetTot` DECIMAL(20,8) NULL,
  `CorMaId` INT NULL,
  `PayItemMarkupPercent` DECIMAL(20,8) NULL,
  `PayItemPriceAvg` DECIMAL(20,8) NULL,
  `PayItemPriceMax` DECIMAL(20,8) NULL,
  `PayItemPriceMin` DECIMAL(20,8) NULL,
  `PayItemType` INT NULL,
  `PrjMaId` INT NULL,
  `PrjQuantity` INT NULL,
  `RfqCnId` INT NULL,
  `RfqMaId` INT NULL,
  `TdeId` INT NULL,
  `AllocatedOhCost` DECIMAL(20,8) NULL,
  `AllocatedTotalCost` DECIMAL(20,8) NULL,
  `AllocatedUnitCost` DECIMAL(20,8) NULL,
  `AriItemQty` DECIMAL(20,8) NULL,
  `AriItemTot` DECIMAL(20,8) NULL,
  `AriItemRetTot` DECIMAL(20,8) NULL,
  `AriItemTotStoredMat` DECIMAL(20,8) NULL,
  `AriItemType` INT NULL,
  `AssetMaId` INT NULL,
  `CmoPayActEndDate` DATETIME NULL,
  `CmoPayActStartDate` DATETIME NULL,
  `CmoPayClId` INT NULL,
  `CmoPayCopyId` INT NULL,
  `CmoPayCostEqpUp` DECIMAL(20,8) NULL,
  `CmoPayCostLabUp` DECIMAL(20,8) NULL,
  `CmoPayCostMatUp` DECIMAL(20,8) NULL,
  `CmoPayCostOthUp` DECIMAL(20,8) NULL,
  `CmoPayCostSubUp` DECIMAL(20,8) NULL,
  `CmoPayFiscal` INT NULL,
  `CmoPayLibDORNENIA` VARCHAR(100) NULL,
  `CmoPayPerBilled` DECIMAL(20,8) NULL,
  `CmoPayPerComplete` DECIMAL(20,8) NULL,
  `CmoPayPrevBilled` DECIMAL(20,8) NULL,
  `CmoPayPrevQty` DECIMAL(20,8) NULL,
  `CmoPayRentMonthQty` DECIMAL(20,8) NULL,
  `CmoPayRentMonthTotal` DECIMAL(20,8) NULL,
  `CmoPayRentWeekQty` DECIMAL(20,8) NULL,
  `CmoPayRentWeekTotal` DECIMAL(20,8) NULL,
  `CmoPayRvwStatus` INT NULL,
  `CmoPaySchEndDate` DATETIME NULL,
  `CmoPayRetPer` DECIMAL(20,8) NULL,
  `CmoPaySchRem` DECIMAL(20,8) NULL,
  `CmoPaySchStartDate` DATETIME NULL,
  `CmoPaySchTot` DECIMAL(20,8) NULL,
  `CmoPaySu` VARCHAR(255) NULL,
  `CmoPayTotBilledStoredMat` DECIMAL(20,8) NULL,
  `CostAccount` VARCHAR(255) NULL,
  `ExpirationDate` DATETIME NULL,
  `InstallUnit` DECIMAL(20,8) NULL,
  `ItemOrigination` VARCHAR(100) NULL,
  `LeadEstimator` INT NULL,
  `LocationId` INT NULL,
  `ManhoursPlug` DECIMAL(20,8) NULL,
  `ManhoursQty` DECIMAL(20,8) NULL,
  `ManhoursQtyPlug` DECIMAL(20,8) NULL,
  `MarkupTotalAmount` DECIMAL(20,8) NULL,
  `MarkupUnitAmount` DECIMAL(20,8) NULL,
  `MasterFormat` VARCHAR(100) NULL,
  `PayItemScope` TEXT NULL,
  `PayItemSoftCostAmount` DECIMAL(20,8) NULL,
  `PaySub` INT NULL,
  `PlugLaborRate` DECIMAL(20,8) NULL,
  `QtyManhours` DECIMAL(20,8) NULL,
  `QtyManhoursPlug` DECIMAL(20,8) NULL,
  `RouteDurationMinutes` DECIMAL(20,8) NULL,
  `RouteMiles` DECIMAL(20,8) NULL,
  `UniFormat` VARCHAR(100) NULL,
  `SoftCostLab` DECIMAL(20,8) NULL,
  `SoftCostEqp` DECIMAL(20,8) NULL,
  `SoftCostMat` DECIMAL(20,8) NULL,
  `SoftCostSub` DECIMAL(20,8) NULL,
  `SoftCostOth` DECIMAL(20,8) NULL,
  PRIMARY KEY (`CmoPayId`)
);

CREATE TABLE IF NOT EXISTS `cmocosma` (
  `CmoCosMaId` INT NOT NULL AUTO_INCREMENT,
  `AlvariaCrBy` INT NULL,
  `AlvariaMoBy` INT NULL,
  `CmoCosAccId` INT NULL,
  `CmoCosDay` DECIMAL(20,8) NULL,
  `CmoCosLabCount` DECIMAL(20,8) NULL,
  `CmoCosLibId` INT NULL,
  `CmoCosMaCal` INT NULL,
  `CmoCosMaDe` TEXT NULL,
  `CmoCosMaHr` DECIMAL(20,8) NULL,
  `CmoCosMaNo` VARCHAR(100) NULL,
  `CmoCosMaQ1` DECIMAL(20,8) NULL,
  `CmoCosMaQ1Um` VARCHAR(50) NULL,
  `CmoCosMaSeq` INT NULL,
  `CmoCosQtyDay` DECIMAL(20,8) NULL,
  `CmoCosQtyHr` DECIMAL(20,8) NULL,
  `CmoCosQuote` DECIMAL(20,8) NULL,
  `CmoCosQuoteUp` DECIMAL(20,8) NULL,
  `CmoCosSource` INT NULL,
  `CmoCostPlugEqpUp` DECIMAL(20,8) NULL,
  `CmoCostPlugLabUp` DECIMAL(20,8) NULL,
  `CmoCostPlugMatUp` DECIMAL(20,8) NULL,
  `CmoCostPlugOthUp` DECIMAL(20,8) NULL,
  `CmoCostPlugSubUp` DECIMAL(20,8) NULL,
  `CmoPayId` INT NULL,
  `CmoPaySt` INT NULL,
  `CorMaId` INT NULL,
  `ParentQtyRatio` DECIMAL(20,8) NULL,
  `PrjMaId` INT NULL,
  `PrjPhaId` INT NULL,
  `PrjPhId` INT NULL,
  `PrjQuantity` INT NULL,
  `RfqCnId` INT NULL,
  `RfqMaId` INT NULL,
  `ShiftHours` DECIMAL(20,8) NULL,
  `SoftCostAmount` DECIMAL(20,8) NULL,
  `SoftCostEqp` DECIMAL(20,8) NULL,
  `SoftCostLab` DECIMAL(20,8) NULL,
  `SoftCostMat` DECIMAL(20,8) NULL,
  `SoftCostOth` DECIMAL(20,8) NULL,
  `SoftCostSub` DECIMAL(20,8) NULL,
  `TdeId` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `CmoCosDiameter` DECIMAL(20,8) NULL,
  `CmoCosEqpCount` DECIMAL(20,8) NULL,
  `CmoCosMaQ2` DECIMAL(20,8) NULL,
  `CmoCosMaQ2Um` VARCHAR(50) NULL,
  `CmoCosMaQ3` DECIMAL(20,8) NULL,
  `CmoCosMaQ3Um` VARCHAR(50) NULL,
  `CmoCosMHQty` DECIMAL(20,8) NULL,
  `CmoCosPlug` DECIMAL(20,8) NULL,
  `CmoCosPlugUp` DECIMAL(20,8) NULL,
  `CmoCosQtyMH` DECIMAL(20,8) NULL,
  `CmoCosResEqp` DECIMAL(20,8) NULL,
  `CmoCosResLab` DECIMAL(20,8) NULL,
  `CmoCosResLabHr` DECIMAL(20,8) NULL,
  `CmoCosResMat` DECIMAL(20,8) NULL,
  `CmoCosResOth` DECIMAL(20,8) NULL,
  `CmoCosResSub` DECIMAL(20,8) NULL,
  `CmoCosResTot` DECIMAL(20,8) NULL,
  `CmoCosResUp` DECIMAL(20,8) NULL,
  `CmoCosThickness` DECIMAL(20,8) NULL,
  `CmoCosTot` DECIMAL(20,8) NULL,
  `CmoCostPlugEqpTot` DECIMAL(20,8) NULL,
  `CmoCostPlugLabTot` DECIMAL(20,8) NULL,
  `CmoCostPlugMatTot` DECIMAL(20,8) NULL,
  `CmoCostPlugOthTot` DECIMAL(20,8) NULL,
  `CmoCostPlugSubTot` DECIMAL(20,8) NULL,
  `CmoCostQuoteMatTot` DECIMAL(20,8) NULL,
  `CmoCostQuoteMatUp` DECIMAL(20,8) NULL,
  `CmoCostQuoteSubTot` DECIMAL(20,8) NULL,
  `CmoCostQuoteSubUp` DECIMAL(20,8) NULL,
  `CmoCosUp` DECIMAL(20,8) NULL,
  `CmoCosWidth` DECIMAL(20,8) NULL,
  `Tag01` VARCHAR(255) NULL,
  `Tag02` VARCHAR(255) NULL,
  `Tag03` VARCHAR(255) NULL,
  `Tag04` VARCHAR(255) NULL,
  `Tag05` VARCHAR(255) NULL,
  `Tag06` VARCHAR(255) NULL,
  `Tag07` VARCHAR(255) NULL,
  `Tag08` VARCHAR(255) NULL,
  `Tag09` VARCHAR(255) NULL,
  `Tag10` VARCHAR(255) NULL,
  `DirectCostUnit` DECIMAL(20,8) NULL,
  `CmoCosResEqpHr` DECIMAL(20,8) NULL,
  `CmoPayCostLab` DECIMAL(20,8) NULL,
  `CmoPayCostEqp` DECIMAL(20,8) NULL,
  `CmoPayCostMat` DECIMAL(20,8) NULL,
  `CmoPayCostSub` DECIMAL(20,8) NULL,
  `CmoPayCostOth` DECIMAL(20,8) NULL,
  `DirectCostTotal` DECIMAL(20,8) NULL,
  `CmoCosMaQ1Hr` DECIMAL(20,8) NULL,
  `ProductionSource` VARCHAR(100) NULL,
  `WorkMinutesPerQty` DECIMAL(20,8) NULL,
  PRIMARY KEY (`CmoCosMaId`)
);

CREATE TABLE IF NOT EXISTS `cmoresma` (
  `CmoResMaId` INT NOT NULL AUTO_INCREMENT,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `CmoCosAccId` INT NULL,
  `CmoCosMaId` INT NULL,
  `CmoPayFactor` DECIMAL(20,8) NULL,
  `CmoPayId` INT NULL,
  `CmoPaySt` INT NULL,
  `CmoResLiEqpFuelCons` DECIMAL(20,8) NULL,
  `CmoResLiEqpFuelConsTotal` DECIMAL(20,8) NULL,
  `CmoResLiEqpFuelCost` DECIMAL(20,8) NULL,
  `CmoResLiEqpFuelType` INT NULL,
  `CmoResLiEqpMaintCost` DECIMAL(20,8) NULL,
  `CmoResLiEqpOwnCost` DECIMAL(20,8) NULL,
  `CmoResLiEqpRepCost` DECIMAL(20,8) NULL,
  `CmoResLiEqpWearCost` DECIMAL(20,8) NULL,
  `CmoResLiId` INT NULL,
  `CmoResMaDefDesc` TEXT NULL,
  `CmoResManHr` DECIMAL(20,8) NULL,
  `CmoResMaNotes` TEXT NULL,
  `CmoResMaTy` INT NULL,
  `CmoResQty` DECIMAL(20,8) NULL,
  `CmoResQtyBilled` DECIMAL(20,8) NULL,
  `CmoResRate` DECIMAL(20,8) NULL,
  `CmoResTotal` DECIMAL(20,8) NULL,
  `CmoResUm` VARCHAR(50) NULL,
  `CorMaId` INT NULL,
  `ParentQtyRatio` DECIMAL(20,8) NULL,
  `PrjMaId` INT NULL,
  `PrjPhId` INT NULL,
  `ProductionBased` INT NULL,
  `QteAward` INT NULL,
  `RfqMaCnId` INT NULL,
  `VendorId` INT NULL,
  `CmoResMaCl` VARCHAR(255) NULL,
  `CmoResMaCosLib` VARCHAR(255) NULL,
  `CmoResSequence` INT NULL,
  `RfqMaId` INT NULL,
  `Notes` TEXT NULL,
  PRIMARY KEY (`CmoResMaId`)
);

CREATE TABLE IF NOT EXISTS `cmoresli` (
  `CmoResLiUi` INT NOT NULL AUTO_INCREMENT,
  `AlvariaCrBy` INT NULL,
  `AlvariaMoBy` INT NULL,
  `CmoCostLibAddCoId` INT NULL,
  `CmoResJetBidId` VARCHAR(100) NULL,
  `CmoResLibCode` VARCHAR(100) NULL,
  `CmoResLiBr` DECIMAL(20,8) NULL,
  `CmoResLiDe` TEXT NULL,
  `CmoResLiEqpFuelCons` DECIMAL(20,8) NULL,
  `CmoResLiEqpFuelCost` DECIMAL(20,8) NULL,
  `CmoResLiEqpFuelType` INT NULL,
  `CmoResLiEqpMaintCost` DECIMAL(20,8) NULL,
  `CmoResLiEqpOwnCost` DECIMAL(20,8) NULL,
  `CmoResLiEqpOwned` INT NULL,
  `CmoResLiEqpOwnHours` DECIMAL(20,8) NULL,
  `CmoResLiEqpOwnTax` DECIMAL(20,8) NULL,
  `CmoResLiEqpOwnTotal` DECIMAL(20,8) NULL,
  `CmoResLiEqpRepCost` DECIMAL(20,8) NULL,
  `CmoResLiEqpWearCost` DECIMAL(20,8) NULL,
  `CmoResLiHypLink` VARCHAR(500) NULL,
  `CmoResLiId` VARCHAR(100) NULL,
  `CmoResLiNotes` TEXT NULL,
  `CmoResLiSequence` INT NULL,
  `CmoResLiSupplier` INT NULL,
  `CmoResLiTde` INT NULL,
  `CmoResLiTy` INT NULL,
  `CmoResLiUm` VARCHAR(50) NULL,
  `FuelRate` DECIMAL(20,8) NULL,
  `InActive` INT NULL,
  `ProductionBased` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `Contact` INT NULL,
  `ResourceBasis` INT NULL,
  `Actual` INT NULL,
  PRIMARY KEY (`CmoResLiUi`)
);

CREATE TABLE IF NOT EXISTS `command_button_assignments` (
  `command_button_id` INT NOT NULL,
  `form_id` INT NOT NULL,
  PRIMARY KEY (`command_button_id`, `form_id`)
);

CREATE TABLE IF NOT EXISTS `command_buttons` (
  `id` INT NOT NULL AUTO_INCREMENT,
  `button_display_text` VARCHAR(255) NULL,
  `is_enabled` INT NULL,
  `ribbon_page` VARCHAR(255) NULL,
  `ribbon_page_group` VARCHAR(255) NULL,
  PRIMARY KEY (`id`)
);

CREATE TABLE IF NOT EXISTS `forms` (
  `id` INT NOT NULL AUTO_INCREMENT,
  `name` VARCHAR(255) NULL,
  PRIMARY KEY (`id`)
);

CREATE TABLE IF NOT EXISTS `issma` (
  `IssMaId` INT NOT NULL AUTO_INCREMENT,
  `CmoPayMaId` INT NULL,
  `CorMaId` INT NULL,
  `IssMaDaDue` DATETIME NULL,
  `IssMaDe` TEXT NULL,
  `IssMaImage` LONGBLOB NULL,
  `IssMaRes` INT NULL,
  `IssMaStId` INT NULL,
  `IssMaTyId` INT NULL,
  `PrjMaId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `asset_ma_id` INT NULL,
  `CmoCosMaId` INT NULL,
  `CmoResMaId` INT NULL,
  `IssMaCa` VARCHAR(255) NULL,
  `IssMaDaCom` DATETIME NULL,
  `IssMaDwgId` INT NULL,
  `IssMaNo` VARCHAR(100) NULL,
  `IssMaPriority` INT NULL,
  `IssMaRef` VARCHAR(255) NULL,
  `mtg_agenda_Id` INT NULL,
  `mtg_ma_Id` INT NULL,
  `PrjPhId` INT NULL,
  `TdeMaId` INT NULL,
  PRIMARY KEY (`IssMaId`)
);

CREATE TABLE IF NOT EXISTS `resourceactual` (
  `ResourceActualUid` INT NOT NULL AUTO_INCREMENT,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `CostAccount` INT NULL,
  `Project` INT NULL,
  `Resource` INT NULL,
  `ResourceActualStatus` INT NULL,
  `ResourceDate` DATETIME NULL,
  `ResourceDescription` TEXT NULL,
  `ResourceEndTime` TIME NULL,
  `ResourceQty` DECIMAL(20,8) NULL,
  `ResourceStartTime` TIME NULL,
  `ResourceTimeType` INT NULL,
  `ResourceType` INT NULL,
  `ResourceUm` VARCHAR(50) NULL,
  `TimeEndDeviceIp` VARCHAR(255) NULL,
  `TimeEndEntryType` INT NULL,
  `TimeSheetId` INT NULL,
  `TimeStartEntryType` INT NULL,
  `TimeStartLat` DECIMAL(20,8) NULL,
  `TimeStartLon` DECIMAL(20,8) NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `ChangeOrder` INT NULL,
  `ResourceNote` TEXT NULL,
  `ResourceRate` DECIMAL(20,8) NULL,
  `ResourceTotal` DECIMAL(20,8) NULL,
  `Vendor` INT NULL,
  `ResourceLibraryId` INT NULL,
  `TimePeriodId` INT NULL,
  PRIMARY KEY (`ResourceActualUid`)
);

CREATE TABLE IF NOT EXISTS `prjcn` (
  `PrjCnId` INT NOT NULL AUTO_INCREMENT,
  `AddCoCnId` INT NULL,
  `PrjMaId` INT NULL,
  PRIMARY KEY (`PrjCnId`)
);

CREATE TABLE IF NOT EXISTS `ariitems` (
  `AriItemId` INT NOT NULL AUTO_INCREMENT,
  `AriItemDate` DATETIME NULL,
  `AriItemQty` DECIMAL(20,8) NULL,
  `AriItemRetTot` DECIMAL(20,8) NULL,
  `AriItemRetTotStoredMat` DECIMAL(20,8) NULL,
  `AriItemTot` DECIMAL(20,8) NULL,
  `AriItemTotComp` DECIMAL(20,8) NULL,
  `AriItemTotStoredMat` DECIMAL(20,8) NULL,
  `AriItemType` INT NULL,
  `AriMaId` INT NULL,
  `CmoPayId` INT NULL,
  `PrjMaId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `AriItemNotes` TEXT NULL,
  PRIMARY KEY (`AriItemId`)
);

CREATE TABLE IF NOT EXISTS `arima` (
  `AriMaId` INT NOT NULL AUTO_INCREMENT,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `AriMaAmountPaid` DECIMAL(20,8) NULL,
  `AriMaDate` DATETIME NULL,
  `AriMaDateBegin` DATETIME NULL,
  `AriMaDateThru` DATETIME NULL,
  `AriMaDesc` TEXT NULL,
  `AriMaPrevBilled` DECIMAL(20,8) NULL,
  `AriMaPrevInv` DECIMAL(20,8) NULL,
  `AriMaPrevRetTot` DECIMAL(20,8) NULL,
  `AriMaPrjChgPrice` DECIMAL(20,8) NULL,
  `AriMaPrjChgPricePeriod` DECIMAL(20,8) NULL,
  `AriMaPrjChgPricePrev` DECIMAL(20,8) NULL,
  `AriMaPrjContract` DECIMAL(20,8) NULL,
  `AriMaPrjRem` DECIMAL(20,8) NULL,
  `AriMaRetPer` DECIMAL(20,8) NULL,
  `AriMaStatus` INT NULL,
  `AriMaSubBy` INT NULL,
  `AriMaTot` DECIMAL(20,8) NULL,
  `PrjMaId` INT NULL,
  `AriMaDatePaid` DATETIME NULL,
  `AriMaInvTot` DECIMAL(20,8) NULL,
  `AriMaNotes` TEXT NULL,
  `AriMaNu` VARCHAR(100) NULL,
  `AriMaPayPeriod` VARCHAR(255) NULL,
  `AriMaPrjTot` DECIMAL(20,8) NULL,
  `AriMaRetTot` DECIMAL(20,8) NULL,
  `AriMaRetTotStoredMat` DECIMAL(20,8) NULL,
  `AriMaSubTo` INT NULL,
  `AriMaTotStoredMat` DECIMAL(20,8) NULL,
  PRIMARY KEY (`AriMaId`)
);

CREATE TABLE IF NOT EXISTS `arimastatus` (
  `AriMaStatusId` INT NOT NULL,
  `AriMaStatusDe` TEXT NULL,
  PRIMARY KEY (`AriMaStatusId`)
);

CREATE TABLE IF NOT EXISTS `asset_ma` (
  `AssetMaId` INT NOT NULL,
  `AssetMaDesc` TEXT NULL,
  `AssetMaLevel` INT NULL,
  `AssetMaOrg` VARCHAR(255) NULL,
  `AssetMaRate` DECIMAL(20,8) NULL,
  `AssetMaTypeId` INT NULL,
  `AssetMaValue` DECIMAL(20,8) NULL,
  `ResourceRate` DECIMAL(20,8) NULL,
  `AssetMaParent` INT NULL,
  `ResourceId` INT NULL,
  `AssetMaCode` VARCHAR(100) NULL,
  `AssetMaManf` VARCHAR(255) NULL,
  `AssetMaModel` VARCHAR(255) NULL,
  `AssetMaSerNo` VARCHAR(255) NULL,
  `AssetMaNotes` TEXT NULL,
  `AssetMaPurPrice` DECIMAL(20,8) NULL,
  `PrjMaId` INT NULL,
  PRIMARY KEY (`AssetMaId`)
);

CREATE TABLE IF NOT EXISTS `bluma` (
  `BluMaId` INT NOT NULL,
  `BluMaDateEff` DATETIME NULL,
  `BluMaDateExp` DATETIME NULL,
  `BluMaDe` TEXT NULL,
  `BluMaLoc` VARCHAR(255) NULL,
  `BluMaStatus` INT NULL,
  `BluMaTic` VARCHAR(100) NULL,
  `PrjMaId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `BluMaDateReq` DATETIME NULL,
  `BluMaDateSub` DATETIME NULL,
  `BluMaDateUpd` DATETIME NULL,
  `BluMaDoc` VARCHAR(1000) NULL,
  `BluMaReqBy` INT NULL,
  `BluMaSubBy` INT NULL,
  PRIMARY KEY (`BluMaId`)
);

CREATE TABLE IF NOT EXISTS `cmocosacc` (
  `CmoCosAccId` INT NOT NULL AUTO_INCREMENT,
  `AlvariaCrBy` INT NULL,
  `AlvariaMoBy` INT NULL,
  `CmoCosAccCode` VARCHAR(100) NULL,
  `CmoCosAccDesc` TEXT NULL,
  `CmoCosAccQty` DECIMAL(20,8) NULL,
  `CmoCosAccQtySource` INT NULL,
  `CmoCosAccUm` VARCHAR(50) NULL,
  `PrjMaId` INT NULL,
  `CmoCosAccNotes` TEXT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `CmoCosAccLibId` INT NULL,
  `TdeId` INT NULL,
  `CmoCosAccTotEstCost` DECIMAL(20,8) NULL,
  `CmoCosAccTotEstUnitCost` DECIMAL(20,8) NULL,
  `CmoCosAccLabEstCost` DECIMAL(20,8) NULL,
  `CmoCosAccEqpEstCost` DECIMAL(20,8) NULL,
  `CmoCosAccMatEstCost` DECIMAL(20,8) NULL,
  `CmoCosAccSubEstCost` DECIMAL(20,8) NULL,
  `CmoCosAccOthEstCost` DECIMAL(20,8) NULL,
  `CmoCosAccLabHrEst` DECIMAL(20,8) NULL,
  `CmoCosAccLabEstMhQty` DECIMAL(20,8) NULL,
  `CmoCosAccLabEstQtyMh` DECIMAL(20,8) NULL,
  `CmoCosAccLabEstUnitCost` DECIMAL(20,8) NULL,
  `CmoCosAccTotActCost` DECIMAL(20,8) NULL,
  `CmoCosAccLabActCost` DECIMAL(20,8) NULL,
  `CmoCosAccEqpActCost` DECIMAL(20,8) NULL,
  `CmoCosAccMatActCost` DECIMAL(20,8) NULL,
  `CmoCosAccSubActCost` DECIMAL(20,8) NULL,
  `CmoCosAccOthActCost` DECIMAL(20,8) NULL,
  `CmoCosAccLabHrAct` DECIMAL(20,8) NULL,
  `CmoCosAccLabActMhQty` DECIMAL(20,8) NULL,
  `CmoCosAccLabActQtyMh` DECIMAL(20,8) NULL,
  PRIMARY KEY (`CmoCosAccId`)
);

CREATE TABLE IF NOT EXISTS `cmocosacclib` (
  `CmoCosAccLibId` INT NOT NULL AUTO_INCREMENT,
  `CmoCosAccLibDesc` TEXT NULL,
  `CmoCosAccLibUm` VARCHAR(50) NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `CmoCosAccLibCode` VARCHAR(100) NULL,
  `CmoCosAccLibNotes` TEXT NULL,
  `CmoCosAccQtySource` INT NULL,
  `TdeId` INT NULL,
  PRIMARY KEY (`CmoCosAccLibId`)
);

CREATE TABLE IF NOT EXISTS `cmocoslib` (
  `CmoCosLibId` INT NOT NULL AUTO_INCREMENT,
  `Active` INT NULL,
  `CmoCosLibCc` VARCHAR(100) NULL,
  `CmoCosLibDe` TEXT NULL,
  `CmoCosLibNo` VARCHAR(100) NULL,
  `CmoCosLibQ1Hr` DECIMAL(20,8) NULL,
  `CmoCosLibTde` INT NULL,
  `CmoCosLibUm` VARCHAR(50) NULL,
  `CmoCosSource` INT NULL,
  `CmoCostEqp` DECIMAL(20,8) NULL,
  `CmoCostLibAddCoId` INT NULL,
  `CmoCostLibCrew` DECIMAL(20,8) NULL,
  `CmoCostPlugEqpUp` DECIMAL(20,8) NULL,
  `CmoCostPlugLabUp` DECIMAL(20,8) NULL,
  `CmoCostPlugMatUp` DECIMAL(20,8) NULL,
  `CmoCostPlugOthUp` DECIMAL(20,8) NULL,
  `CmoCostPlugSubUp` DECIMAL(20,8) NULL,
  `ProductionSource` VARCHAR(100) NULL,
  `TakeoffItem` INT NULL,
  `CmoCosCalcId` INT NULL,
  `CostItemUnitAvg` DECIMAL(20,8) NULL,
  `CostItemUnitMax` DECIMAL(20,8) NULL,
  `CostItemUnitMin` DECIMAL(20,8) NULL,
  `Sequence` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `TradeCode` VARCHAR(100) NULL,
  PRIMARY KEY (`CmoCosLibId`)
);

CREATE TABLE IF NOT EXISTS `cmopaycl` (
  `CmoPayClId` INT NOT NULL AUTO_INCREMENT,
  `CmoPayClCode` VARCHAR(100) NULL,
  `CmoPayClDesc` TEXT NULL,
  `CmoPayClNotes` TEXT NULL,
  `CmoPayClTdeId` INT NULL,
  `CmoPayClUc` DECIMAL(20,8) NULL,
  `CmoPayClUcEqp` DECIMAL(20,8) NULL,
  `CmoPayClUcLab` DECIMAL(20,8) NULL,
  `CmoPayClUcMat` DECIMAL(20,8) NULL,
  `CmoPayClUcOth` DECIMAL(20,8) NULL,
  `CmoPayClUcSub` DECIMAL(20,8) NULL,
  `CmoPayClUm` VARCHAR(255) NULL,
  `CmoPayClUp` DECIMAL(20,8) NULL,
  PRIMARY KEY (`CmoPayClId`)
);

CREATE TABLE IF NOT EXISTS `cmopaylib` (
  `CmoPayLibId` INT NOT NULL AUTO_INCREMENT,
  PRIMARY KEY (`CmoPayLibId`)
);

CREATE TABLE IF NOT EXISTS `cmopayrvw` (
  `CmoPayRvwId` INT NOT NULL,
  `CmoPayRvwDesc` TEXT NULL,
  PRIMARY KEY (`CmoPayRvwId`)
);

CREATE TABLE IF NOT EXISTS `cmopayst` (
  `CmoPayStId` INT NOT NULL,
  `CmoPayStDesc` TEXT NULL,
  PRIMARY KEY (`CmoPayStId`)
);

CREATE TABLE IF NOT EXISTS `cmopayty` (
  `CmoPayTyId` INT NOT NULL,
  `CmoPayTyDe` TEXT NULL,
  `CmoPayType` INT NULL,
  PRIMARY KEY (`CmoPayTyId`)
);

CREATE TABLE IF NOT EXISTS `cmoreslifuel` (
  `CmoResLiFuelId` INT NOT NULL AUTO_INCREMENT,
  `CmoResLiFuelDesc` TEXT NULL,
  `CmoResLiFuelRate` DECIMAL(20,8) NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `CmoiResLiFuelUm` VARCHAR(50) NULL,
  `CmoResLiFuelUm` VARCHAR(50) NULL,
  PRIMARY KEY (`CmoResLiFuelId`)
);

CREATE TABLE IF NOT EXISTS `cmoresma_lib` (
  `CmoResMaLibId` INT NOT NULL AUTO_INCREMENT,
  `CmoResLiId` INT NULL,
  `CmoCosLibId` INT NULL,
  `CmoResQty` DECIMAL(20,8) NULL,
  `CmoResMaDefDesc` TEXT NULL,
  PRIMARY KEY (`CmoResMaLibId`)
);

CREATE TABLE IF NOT EXISTS `cmoresmafuel` (
  `CmoResMaFuelId` INT NOT NULL AUTO_INCREMENT,
  `CmoResLiFuelId` INT NULL,
  `CmoResMaFuelConsTotal` DECIMAL(20,8) NULL,
  `CmoResMaFuelRate` DECIMAL(20,8) NULL,
  `CmoResMaFuelTotal` DECIMAL(20,8) NULL,
  `PrjMaId` INT NULL,
  `CorMaId` INT NULL,
  PRIMARY KEY (`CmoResMaFuelId`)
);

CREATE TABLE IF NOT EXISTS `cmoresty` (
  `CmoResTyId` INT NOT NULL,
  `CmoResTyDe` TEXT NULL,
  PRIMARY KEY (`CmoResTyId`)
);

CREATE TABLE IF NOT EXISTS `cmotakit` (
  `TakItId` INT NOT NULL AUTO_INCREMENT,
  `CmoCosMaId` INT NULL,
  `CorMaId` INT NULL,
  `PrjMaId` INT NULL,
  `TakItQ1` DECIMAL(20,8) NULL,
  `TakItQ2` DECIMAL(20,8) NULL,
  `TakItQ3` DECIMAL(20,8) NULL,
  `TakItQ4` DECIMAL(20,8) NULL,
  `TakItQ5` DECIMAL(20,8) NULL,
  `TakItQ6` DECIMAL(20,8) NULL,
  `TakItTotal` DECIMAL(20,8) NULL,
  `colTakItExpression` TEXT NULL,
  `TakItDesc` TEXT NULL,
  `TakItDetail` TEXT NULL,
  `TakItNo` VARCHAR(100) NULL,
  `TakItPlan` VARCHAR(255) NULL,
  `TakItSheet` VARCHAR(255) NULL,
  `TakItUm` VARCHAR(50) NULL,
  PRIMARY KEY (`TakItId`)
);

CREATE TABLE IF NOT EXISTS `command_assignments` (
  `command_id` INT NOT NULL,
  `command_button_id` INT NOT NULL,
  `sort_order` INT NULL,
  PRIMARY KEY (`command_id`, `command_button_id`)
);

CREATE TABLE IF NOT EXISTS `commands` (
  `id` INT NOT NULL AUTO_INCREMENT,
  `command_text` TEXT NULL,
  `command_type_id` INT NULL,
  `connection_id` INT NULL,
  `display_text` VARCHAR(255) NULL,
  `insert_table` VARCHAR(255) NULL,
  `is_enabled` INT NULL,
  `name` VARCHAR(255) NULL,
  `show_grid` INT NULL,
  PRIMARY KEY (`id`)
);

CREATE TABLE IF NOT EXISTS `corma` (
  `CorMaId` INT NOT NULL AUTO_INCREMENT,
  `CorMaActEndDate` DATETIME NULL,
  `CorMaBy` VARCHAR(255) NULL,
  `CorMaDaApp` DATETIME NULL,
  `CorMaDaIni` DATETIME NULL,
  `CorMaDaRev` DATETIME NULL,
  `CorMaDe` TEXT NULL,
  `CorMaDur` DECIMAL(20,8) NULL,
  `CorMaNu` INT NULL,
  `CorMaOwnNu` VARCHAR(100) NULL,
  `CorMaReqCompDate` DATETIME NULL,
  `CorMaReqStartDate` DATETIME NULL,
  `CorMaSchEndDate` DATETIME NULL,
  `CorMaSchStartDate` DATETIME NULL,
  `CorMaStId` INT NULL,
  `CorMaTotal` DECIMAL(20,8) NULL,
  `CorMaTyId` INT NULL,
  `CorMaWorkPerfSummary` TEXT NULL,
  `Directory` VARCHAR(500) NULL,
  `PrjMaContPrice` DECIMAL(20,8) NULL,
  `PrjMaId` INT NULL,
  `PrjMaTarget` DECIMAL(20,8) NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `asset_ma_Id` INT NULL,
  `CorMaActStartDate` DATETIME NULL,
  `CorMaLoc` VARCHAR(255) NULL,
  `CorMaLocCity` VARCHAR(255) NULL,
  `CorMaLocGoogle` VARCHAR(255) NULL,
  `CorMaLocParcel` VARCHAR(255) NULL,
  `CorMaLocState` VARCHAR(255) NULL,
  `CorMaLocZip` VARCHAR(255) NULL,
  `CorMaNo` VARCHAR(100) NULL,
  `CorMaOwn` INT NULL,
  `CorMaReqBy` VARCHAR(255) NULL,
  `CorMaSco` TEXT NULL,
  `CorMaTo` VARCHAR(255) NULL,
  `PrjMaActCost` DECIMAL(20,8) NULL,
  `PrjMaActCostEqp` DECIMAL(20,8) NULL,
  `PrjMaActCostLab` DECIMAL(20,8) NULL,
  `PrjMaActCostLabHr` DECIMAL(20,8) NULL,
  `PrjMaActCostMat` DECIMAL(20,8) NULL,
  `PrjMaActCostOth` DECIMAL(20,8) NULL,
  `PrjMaActCostSub` DECIMAL(20,8) NULL,
  `PrjMaActMargin` DECIMAL(20,8) NULL,
  `PrjMaContBilled` DECIMAL(20,8) NULL,
  `PrjMaContRem` DECIMAL(20,8) NULL,
  `PrjMaDirCost` DECIMAL(20,8) NULL,
  `PrjMaDirCostEqp` DECIMAL(20,8) NULL,
  `PrjMaDirCostLab` DECIMAL(20,8) NULL,
  `PrjMaDirCostLabHr` DECIMAL(20,8) NULL,
  `PrjMaDirCostMat` DECIMAL(20,8) NULL,
  `PrjMaDirCostOth` DECIMAL(20,8) NULL,
  `PrjMaDirCostSub` DECIMAL(20,8) NULL,
  `PrjMaDurTy` INT NULL,
  `PrjMaEstCostEqp` DECIMAL(20,8) NULL,
  `PrjMaEstCostLab` DECIMAL(20,8) NULL,
  `PrjMaEstCostLabHr` DECIMAL(20,8) NULL,
  `PrjMaEstCostMat` DECIMAL(20,8) NULL,
  `PrjMaEstCostOth` DECIMAL(20,8) NULL,
  `PrjMaEstCostSub` DECIMAL(20,8) NULL,
  `PrjMaEstFee` DECIMAL(20,8) NULL,
  `PrjMaEstMargin` DECIMAL(20,8) NULL,
  `PrjMaEstVal` DECIMAL(20,8) NULL,
  `PrjMaOhCost` DECIMAL(20,8) NULL,
  `PrjMaOhCostEqp` DECIMAL(20,8) NULL,
  `PrjMaOhCostLab` DECIMAL(20,8) NULL,
  `PrjMaOhCostLabHr` DECIMAL(20,8) NULL,
  `PrjMaOhCostMat` DECIMAL(20,8) NULL,
  `PrjMaOhCostOth` DECIMAL(20,8) NULL,
  `PrjMaOhCostSub` DECIMAL(20,8) NULL,
  `PrjMaPrjManId` INT NULL,
  `PrjMaTargetFee` DECIMAL(20,8) NULL,
  `PrjMaTargetPrice` DECIMAL(20,8) NULL,
  `PrjMaTotCost` DECIMAL(20,8) NULL,
  `PrjMaContPriceOriginal` DECIMAL(20,8) NULL,
  `PrjSoftCost` DECIMAL(20,8) NULL,
  PRIMARY KEY (`CorMaId`)
);

CREATE TABLE IF NOT EXISTS `corst` (
  `CorStId` INT NOT NULL,
  `CorStDe` TEXT NULL,
  `CorStSeq` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `CmoPaySt` INT NULL,
  `CorStCode` VARCHAR(100) NULL,
  PRIMARY KEY (`CorStId`)
);

CREATE TABLE IF NOT EXISTS `custom_data_extractions` (
  `id` INT NOT NULL AUTO_INCREMENT,
  `data_connection_id` INT NULL,
  `description` TEXT NULL,
  `is_active` INT NULL,
  `name` VARCHAR(255) NULL,
  `parameters` TEXT NULL,
  `select_sql` TEXT NULL,
  PRIMARY KEY (`id`)
);

CREATE TABLE IF NOT EXISTS `drplist` (
  `DrpListId` INT NOT NULL,
  `DrpListParent` VARCHAR(255) NULL,
  `DrpListDesc` TEXT NULL,
  PRIMARY KEY (`DrpListId`)
);

CREATE TABLE IF NOT EXISTS `expenseitem` (
  `ExpenseItemId` INT NOT NULL AUTO_INCREMENT,
  `ExpenseItemStatus` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `CmoCosAccId` INT NULL,
  `ExpenseInvoiceId` INT NULL,
  `ExpenseItemDate` DATETIME NULL,
  `ExpenseItemDescription` TEXT NULL,
  `ExpenseItemNotes` TEXT NULL,
  `ExpenseItemQuantity` DECIMAL(20,8) NULL,
  `ExpenseItemTotal` DECIMAL(20,8) NULL,
  `ExpenseItemUm` VARCHAR(50) NULL,
  `ExpenseItemUnitPrice` DECIMAL(20,8) NULL,
  `PrjMaId` INT NULL,
  `VendorId` INT NULL,
  PRIMARY KEY (`ExpenseItemId`)
);

CREATE TABLE IF NOT EXISTS `gen_led` (
  `gen_led_Id` INT NOT NULL,
  `Account` VARCHAR(100) NULL,
  `AccountDesc` TEXT NULL,
  PRIMARY KEY (`gen_led_Id`)
);

CREATE TABLE IF NOT EXISTS `gen_led_ent` (
  `gen_led_ent_Id` INT NOT NULL AUTO_INCREMENT,
  `Account` VARCHAR(100) NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `Amount` DECIMAL(20,8) NULL,
  `Source` VARCHAR(100) NULL,
  `SourceId` INT NULL,
  `TransDate` DATETIME NULL,
  `Type` VARCHAR(50) NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  PRIMARY KEY (`gen_led_ent_Id`)
);

CREATE TABLE IF NOT EXISTS `grid_layout_column_widths` (
  `layout_id` INT NOT NULL,
  `column_field_name` VARCHAR(100) NOT NULL,
  `logical_width` INT NULL,
  `updated_at` DATETIME NULL,
  PRIMARY KEY (`layout_id`, `column_field_name`)
);

CREATE TABLE IF NOT EXISTS `hrpaylog` (
  `HrPayLogId` INT NOT NULL AUTO_INCREMENT,
  `AddCoCnId` INT NULL,
  `HrPayLogStatus` INT NULL,
  `HrPayLogType` INT NULL,
  `HrPayLogNotes` TEXT NULL,
  `HrPayLogRate` DECIMAL(20,8) NULL,
  `HrPayLogStart` DATETIME NULL,
  `HrPayLogStop` DATETIME NULL,
  `HrPayLogSupv` INT NULL,
  `ResourceId` INT NULL,
  `ResourceRate` INT NULL,
  PRIMARY KEY (`HrPayLogId`)
);

CREATE TABLE IF NOT EXISTS `importmap` (
  `ImportMapId` INT NOT NULL,
  `ImportMapDesc` TEXT NULL,
  `ImportConnectionString` TEXT NULL,
  `ImportMapFromSql` VARCHAR(255) NULL,
  `ImportMapToTable` VARCHAR(255) NULL,
  PRIMARY KEY (`ImportMapId`)
);

CREATE TABLE IF NOT EXISTS `importmapfields` (
  `ImportMapFieldId` INT NOT NULL,
  `ImportMapId` INT NULL,
  `ImportFieldFrom` VARCHAR(255) NULL,
  `ImportFieldTo` VARCHAR(255) NULL,
  PRIMARY KEY (`ImportMapFieldId`)
);

CREATE TABLE IF NOT EXISTS `issitem` (
  `IssItemId` INT NOT NULL AUTO_INCREMENT,
  `CorMaId` INT NULL,
  `IssItemAct` VARCHAR(255) NULL,
  `IssItemDa` DATETIME NULL,
  `IssItemRes` INT NULL,
  `IssItemSt` INT NULL,
  `IssMaId` INT NULL,
  `PrjMaId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `IssItemDe` TEXT NULL,
  `mtg_ma_Id` INT NULL,
  PRIMARY KEY (`IssItemId`)
);

CREATE TABLE IF NOT EXISTS `itacc` (
  `ItAccUID` INT NOT NULL AUTO_INCREMENT,
  `ItAccDesc` TEXT NULL,
  `ItAccLogin` VARCHAR(255) NULL,
  `ItAccNotes` TEXT NULL,
  `ItAccPw` VARCHAR(255) NULL,
  `ItAccUser` VARCHAR(255) NULL,
  `PrjMaId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `ItAccCompany` VARCHAR(255) NULL,
  `ItAccContact` VARCHAR(255) NULL,
  `ItAccLink` VARCHAR(500) NULL,
  `ItAccVendorId` INT NULL,
  PRIMARY KEY (`ItAccUID`)
);

CREATE TABLE IF NOT EXISTS `itdataconn` (
  `ConnectionId` INT NOT NULL AUTO_INCREMENT,
  `ConnectionDescription` TEXT NULL,
  `ConnectionString` TEXT NULL,
  `ConnectionType` VARCHAR(50) NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `AuthenticationMode` VARCHAR(100) NULL,
  `Created` DATETIME NULL,
  `CreatedBy` INT NULL,
  `DefaultDatabase` VARCHAR(255) NULL,
  `Encrypt` INT NULL,
  `Modified` DATETIME NULL,
  `ModifiedBy` INT NULL,
  `Password` VARCHAR(255) NULL,
  `Port` INT NULL,
  `Provider` VARCHAR(255) NULL,
  `Server` VARCHAR(255) NULL,
  `Timeout` INT NULL,
  `User` VARCHAR(255) NULL,
  PRIMARY KEY (`ConnectionId`)
);

CREATE TABLE IF NOT EXISTS `itsofkey` (
  `ItSofKeyId` INT NOT NULL AUTO_INCREMENT,
  `ItSofMaId` INT NULL,
  `PrjMaId` INT NULL,
  `ItSofKeyCode` VARCHAR(255) NULL,
  PRIMARY KEY (`ItSofKeyId`)
);

CREATE TABLE IF NOT EXISTS `itsofma` (
  `ItSofMaId` INT NOT NULL AUTO_INCREMENT,
  `PrjMaId` INT NULL,
  `ItSofMaDesc` TEXT NULL,
  `ItSofNotes` TEXT NULL,
  PRIMARY KEY (`ItSofMaId`)
);

CREATE TABLE IF NOT EXISTS `ordcond` (
  `OrdCondId` INT NOT NULL AUTO_INCREMENT,
  `OrdCondDesc` TEXT NULL,
  `OrdCondNumber` VARCHAR(255) NULL,
  `OrdMaId` INT NULL,
  `OrdMaSt` INT NULL,
  PRIMARY KEY (`OrdCondId`)
);

CREATE TABLE IF NOT EXISTS `orditem` (
  `OrdItemId` INT NOT NULL AUTO_INCREMENT,
  `CmoResMaId` INT NULL,
  `gen_led_Id` INT NULL,
  `OrdItemDesc` TEXT NULL,
  `OrdItemNotes` TEXT NULL,
  `OrdItemOrdBy` INT NULL,
  `OrdItemQty` DECIMAL(20,8) NULL,
  `OrdItemQtyRecd` DECIMAL(20,8) NULL,
  `OrdItemRentDur` DECIMAL(20,8) NULL,
  `OrdItemSchDate` DATETIME NULL,
  `OrdItemStatus` INT NULL,
  `OrdItemTax` DECIMAL(20,8) NULL,
  `OrdItemTot` DECIMAL(20,8) NULL,
  `OrdItemType` INT NULL,
  `OrdItemUm` VARCHAR(50) NULL,
  `OrdItemUp` DECIMAL(20,8) NULL,
  `OrdItemVendor` INT NULL,
  `OrdItemVenNum` VARCHAR(100) NULL,
  `OrdMaId` INT NULL,
  `OrdMaSt` INT NULL,
  `PrjMaId` INT NULL,
  PRIMARY KEY (`OrdItemId`)
);

CREATE TABLE IF NOT EXISTS `ordma` (
  `OrdMaId` INT NOT NULL AUTO_INCREMENT,
  `OrdMaOrdBy` INT NULL,
  `OrdMaSt` INT NULL,
  `OrdMaTotal` DECIMAL(20,8) NULL,
  `OrdMaVen` INT NULL,
  `OrdMaApp` VARCHAR(255) NULL,
  `OrdMaAppBy` INT NULL,
  `OrdMaItem` VARCHAR(255) NULL,
  `OrdMaNote` TEXT NULL,
  `OrdMaOrdDate` DATETIME NULL,
  `OrdMaReqBy` INT NULL,
  `OrdMaVenContact` VARCHAR(255) NULL,
  `OrdMaVenNum` VARCHAR(100) NULL,
  `PrjMaId` INT NULL,
  `WhsStoreId` INT NULL,
  PRIMARY KEY (`OrdMaId`)
);

CREATE TABLE IF NOT EXISTS `ordmastatus` (
  `OrdMaStatusId` INT NOT NULL,
  `OrdMaStatusDe` TEXT NULL,
  PRIMARY KEY (`OrdMaStatusId`)
);

CREATE TABLE IF NOT EXISTS `ordst` (
  `OrdStId` INT NOT NULL,
  `OrdStDe` TEXT NULL,
  PRIMARY KEY (`OrdStId`)
);

CREATE TABLE IF NOT EXISTS `planswifttemplate` (
  `PlanswiftTemplateId` INT NOT NULL,
  `Template` VARCHAR(255) NULL,
  `Area` DECIMAL(20,8) NULL,
  `Color` VARCHAR(50) NULL,
  `CostCode` VARCHAR(100) NULL,
  `CreatedBy` VARCHAR(100) NULL,
  `Description` TEXT NULL,
  `Division` VARCHAR(255) NULL,
  `FillType` VARCHAR(50) NULL,
  `Folder` VARCHAR(255) NULL,
  `FolderPath` VARCHAR(255) NULL,
  `GUID` VARCHAR(100) NULL,
  `Hatch` VARCHAR(50) NULL,
  `HatchPatternColor` VARCHAR(50) NULL,
  `HatchPatternScale` DECIMAL(20,8) NULL,
  `IsCount` INT NULL,
  `LinearTotal` DECIMAL(20,8) NULL,
  `Load` DECIMAL(20,8) NULL,
  `Location` VARCHAR(255) NULL,
  `Name` VARCHAR(255) NULL,
  `Phase` VARCHAR(255) NULL,
  `PointCount` DECIMAL(20,8) NULL,
  `QtyFormula` TEXT NULL,
  `QtyUm` VARCHAR(50) NULL,
  `SegmentCount` DECIMAL(20,8) NULL,
  `SubDivision` VARCHAR(255) NULL,
  `TakeoffFormual` TEXT NULL,
  `Transparency` DECIMAL(20,8) NULL,
  `Type` VARCHAR(100) NULL,
  `Zone` VARCHAR(255) NULL,
  PRIMARY KEY (`PlanswiftTemplateId`)
);

CREATE TABLE IF NOT EXISTS `prcins` (
  `PrcInsId` INT NOT NULL AUTO_INCREMENT,
  `PrcInsImage` LONGBLOB NULL,
  `PrcMaId` INT NULL,
  `PrcStepId` INT NULL,
  `PrjMaId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  PRIMARY KEY (`PrcInsId`)
);

CREATE TABLE IF NOT EXISTS `prcma` (
  `PrcMaId` INT NOT NULL,
  `PrjMaId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `PrcMaCode` VARCHAR(255) NULL,
  `PrcMaDept` VARCHAR(255) NULL,
  `PrcMaDesc` TEXT NULL,
  `PrcMaFlow` VARCHAR(255) NULL,
  `PrcMaNotes` TEXT NULL,
  `PrcMaOwn` INT NULL,
  PRIMARY KEY (`PrcMaId`)
);

CREATE TABLE IF NOT EXISTS `prcrespassign` (
  `PrcRespAssignId` INT NOT NULL AUTO_INCREMENT,
  `PrcStepId` INT NULL,
  `PrjMaId` INT NULL,
  `AddCoCnId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  PRIMARY KEY (`PrcRespAssignId`)
);

CREATE TABLE IF NOT EXISTS `prcsteps` (
  `PrcStepId` INT NOT NULL AUTO_INCREMENT,
  `PrjMaId` INT NULL,
  `PrcMaId` INT NULL,
  `PrcStepDesc` TEXT NULL,
  `PrcStepSeq` INT NULL,
  `PrcStepCode` VARCHAR(100) NULL,
  `PrcStepNotes` TEXT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  PRIMARY KEY (`PrcStepId`)
);

CREATE TABLE IF NOT EXISTS `prjbidres` (
  `PrjBidResId` INT NOT NULL AUTO_INCREMENT,
  `PrjBidResAddCo` INT NULL,
  `PrjBidResBid` DECIMAL(20,8) NULL,
  `PrjBidResBid_Ext_Total` DECIMAL(20,8) NULL,
  `PrjBidResPerBack` DECIMAL(20,8) NULL,
  `PrjMaId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `PrjBidResNo` VARCHAR(100) NULL,
  `PrjBidResPl` VARCHAR(255) NULL,
  `PrjBidResTotal` DECIMAL(20,8) NULL,
  PRIMARY KEY (`PrjBidResId`)
);

CREATE TABLE IF NOT EXISTS `prjbidres_items` (
  `PrjBidRes_Items_Id` INT NOT NULL AUTO_INCREMENT,
  `BidResultItemPerAvg` DECIMAL(20,8) NULL,
  `CmoPayDe` TEXT NULL,
  `CmoPayId` INT NULL,
  `CmoPayQt` DECIMAL(20,8) NULL,
  `PrjBidRes_Items_AddCoCn` INT NULL,
  `PrjBidRes_Items_Bid` DECIMAL(20,8) NULL,
  `PrjBidRes_Items_Extension` DECIMAL(20,8) NULL,
  `PrjMaId` INT NULL,
  `BidResultItemPerMin` DECIMAL(20,8) NULL,
  `BidResultItemPerMax` DECIMAL(20,8) NULL,
  `BidResultItemPer` DECIMAL(20,8) NULL,
  PRIMARY KEY (`PrjBidRes_Items_Id`)
);

CREATE TABLE IF NOT EXISTS `prjph` (
  `PrjPhId` INT NOT NULL AUTO_INCREMENT,
  `AlvariaCrBy` INT NULL,
  `AlvariaMoBy` INT NULL,
  `PrjMaId` INT NULL,
  `PrjPhCostEqp` DECIMAL(20,8) NULL,
  `PrjPhCostLab` DECIMAL(20,8) NULL,
  `PrjPhCostLabHr` DECIMAL(20,8) NULL,
  `PrjPhCostMat` DECIMAL(20,8) NULL,
  `PrjPhCostOth` DECIMAL(20,8) NULL,
  `PrjPhCostSub` DECIMAL(20,8) NULL,
  `PrjPhCostTotal` DECIMAL(20,8) NULL,
  `PrjPhDe` TEXT NULL,
  `PrjPhIncTot` DECIMAL(20,8) NULL,
  `PrjPhPriceTotal` DECIMAL(20,8) NULL,
  `PrjPhQty` DECIMAL(20,8) NULL,
  `PrjPhQtyUm` VARCHAR(50) NULL,
  `PrjPhSort` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `CostUnit` DECIMAL(20,8) NULL,
  `PriceUnit` DECIMAL(20,8) NULL,
  `PrjPhBillingDetail` INT NULL,
  `PrjPhDefId` INT NULL,
  `PrjPhGoogleLoc` VARCHAR(500) NULL,
  `PrjPhNo` VARCHAR(100) NULL,
  `PrjPhSubId` INT NULL,
  PRIMARY KEY (`PrjPhId`)
);

CREATE TABLE IF NOT EXISTS `prjphdef` (
  `PrjPhDefId` INT NOT NULL AUTO_INCREMENT,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `PrjPhDefCode` VARCHAR(255) NULL,
  `PrjPhDefDesc` TEXT NULL,
  `PrjPhDefSort` INT NULL,
  PRIMARY KEY (`PrjPhDefId`)
);

CREATE TABLE IF NOT EXISTS `prjprocn` (
  `PrjProCnId` INT NOT NULL AUTO_INCREMENT,
  `AddCoCnId` INT NULL,
  `AllPayItems` INT NULL,
  `CorMaId` INT NULL,
  `PrjMaId` INT NULL,
  `PrjProCostPrices` INT NULL,
  `prjProDa` DATETIME NULL,
  `prjProDe` TEXT NULL,
  `PrjProHideTotals` INT NULL,
  `prjProId` VARCHAR(100) NULL,
  `PrjProStId` INT NULL,
  `prjProSubBy` INT NULL,
  `PrjProUnitPrices` INT NULL,
  `ProposalExpiration` DATETIME NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `Margin` DECIMAL(20,8) NULL,
  `PrjProCnNo` VARCHAR(100) NULL,
  `PrjProRevNotes` TEXT NULL,
  `TotalCost` DECIMAL(20,8) NULL,
  `TotalPrice` DECIMAL(20,8) NULL,
  `CompanyId` INT NULL,
  `PrjProTotal` DECIMAL(20,8) NULL,
  PRIMARY KEY (`PrjProCnId`)
);

CREATE TABLE IF NOT EXISTS `prjproscopes` (
  `PrjProScopeId` INT NOT NULL AUTO_INCREMENT,
  `CorMaId` INT NULL,
  `PrjMaId` INT NULL,
  `PrjProScopeDe` TEXT NULL,
  `PrjProScopeNu` INT NULL,
  `PrjProScopeStdId` INT NULL,
  `PrjProScopeType` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `DocMaBlob` LONGBLOB NULL,
  `PrjProScopeExcluded` INT NULL,
  `PrjProScopeInstalled` INT NULL,
  `PrjProScopeSupplied` INT NULL,
  PRIMARY KEY (`PrjProScopeId`)
);

CREATE TABLE IF NOT EXISTS `prjproscopesstd` (
  `PrjProScopeStdId` INT NOT NULL,
  `PrjProScopeStdDe` TEXT NULL,
  `PrjProScopeStdDefault` INT NULL,
  `PrjProScopeStdNu` INT NULL,
  `PrjProScopeStdType` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `AlvariaModDe` TEXT NULL,
  `AlvariaModDefault` INT NULL,
  `AlvariaModId` INT NULL,
  `AlvariaModNo` VARCHAR(255) NULL,
  `AlvariaModType` INT NULL,
  PRIMARY KEY (`PrjProScopeStdId`)
);

CREATE TABLE IF NOT EXISTS `prjprosta` (
  `PrjProStatusId` INT NOT NULL,
  `PrjProStatusDesc` TEXT NULL,
  PRIMARY KEY (`PrjProStatusId`)
);

CREATE TABLE IF NOT EXISTS `prjquantity` (
  `Id` INT NOT NULL AUTO_INCREMENT,
  `CreatedBy` INT NULL,
  `CreatedDate` DATETIME NULL,
  `Description` VARCHAR(255) NULL,
  `ModifiedBy` INT NULL,
  `ModifiedDate` DATETIME NULL,
  `Notes` TEXT NULL,
  `ProjectId` INT NULL,
  `Quantity` DECIMAL(20,8) NULL,
  `UM` VARCHAR(50) NULL,
  `ParentFactor` DECIMAL(20,8) NULL,
  `ParentId` INT NULL,
  `TotalCostUnit` DECIMAL(20,8) NULL,
  `TotalPriceUnit` DECIMAL(20,8) NULL,
  PRIMARY KEY (`Id`)
);

CREATE TABLE IF NOT EXISTS `project_team` (
  `ProjectTeamId` INT NOT NULL AUTO_INCREMENT,
  `CompanyId` INT NULL,
  `ContactId` INT NULL,
  `ProjectId` INT NULL,
  `CategoryId` INT NULL,
  `Created` DATETIME NULL,
  `CreatedBy` INT NULL,
  `Modified` DATETIME NULL,
  `ModifiedBy` INT NULL,
  `ProjectTeamNote` TEXT NULL,
  `RoleId` INT NULL,
  `TradeId` INT NULL,
  PRIMARY KEY (`ProjectTeamId`)
);

CREATE TABLE IF NOT EXISTS `projectsoftcost` (
  `ProjectSoftCostId` INT NOT NULL AUTO_INCREMENT,
  `ProjectId` INT NULL,
  `ProjectSoftCostAmount` DECIMAL(20,8) NULL,
  `ProjectSoftCostCalcBasisEquip` INT NULL,
  `ProjectSoftCostCalcBasisLabor` INT NULL,
  `ProjectSoftCostCalcBasisMaterial` INT NULL,
  `ProjectSoftCostCalcBasisOther` INT NULL,
  `ProjectSoftCostCalcBasisSubcontract` INT NULL,
  `ProjectSoftCostCalcItem` INT NULL,
  `ProjectSoftCostCalcType` INT NULL,
  `ProjectSoftCostSequence` INT NULL,
  `ProjectSoftCostType` INT NULL,
  `ProjectSoftCostValue` DECIMAL(20,8) NULL,
  `ProjectSoftCostAmountAllocated` DECIMAL(20,8) NULL,
  `ProjectSoftCostBasisAmount` DECIMAL(20,8) NULL,
  `ProjectSoftCostDesc` TEXT NULL,
  `ProjectSoftCostLibId` INT NULL,
  `ProjectSoftCostNotes` TEXT NULL,
  `SoftCostEqp` DECIMAL(20,8) NULL,
  `SoftCostLab` DECIMAL(20,8) NULL,
  `SoftCostMat` DECIMAL(20,8) NULL,
  `SoftCostOth` DECIMAL(20,8) NULL,
  `SoftCostSub` DECIMAL(20,8) NULL,
  PRIMARY KEY (`ProjectSoftCostId`)
);

CREATE TABLE IF NOT EXISTS `projectsoftcostitems` (
  `ProjectSoftCostId` INT NOT NULL,
  `ProjectId` INT NOT NULL,
  `PayItemId` INT NOT NULL,
  `ProjectSoftCostItemType` INT NOT NULL,
  `ProjectSoftCostCalcType` INT NULL,
  `ProjectSoftCostItemAmount` DECIMAL(20,8) NULL,
  `SoftCostEqp` DECIMAL(20,8) NULL,
  `SoftCostLab` DECIMAL(20,8) NULL,
  `SoftCostMat` DECIMAL(20,8) NULL,
  `SoftCostOth` DECIMAL(20,8) NULL,
  `SoftCostSub` DECIMAL(20,8) NULL,
  PRIMARY KEY (`ProjectSoftCostId`, `ProjectId`, `PayItemId`, `ProjectSoftCostItemType`)
);

CREATE TABLE IF NOT EXISTS `projectsoftcostlibrary` (
  `ProjectSoftCostLibId` INT NOT NULL AUTO_INCREMENT,
  `ProjectSoftCostCalcBasisEquip` INT NULL,
  `ProjectSoftCostCalcBasisLabor` INT NULL,
  `ProjectSoftCostCalcBasisMaterial` INT NULL,
  `ProjectSoftCostCalcBasisOther` INT NULL,
  `ProjectSoftCostCalcBasisSubcontract` INT NULL,
  `ProjectSoftCostCalcItem` INT NULL,
  `ProjectSoftCostCalcType` INT NULL,
  `ProjectSoftCostDefault` INT NULL,
  `ProjectSoftCostType` INT NULL,
  `ProjectSoftCostValue` DECIMAL(20,8) NULL,
  `ProjectSoftCostDesc` TEXT NULL,
  `ProjectSoftCostNotes` TEXT NULL,
  `ProjectSoftCostSequence` INT NULL,
  PRIMARY KEY (`ProjectSoftCostLibId`)
);

CREATE TABLE IF NOT EXISTS `proposal_items` (
  `ItemId` INT NOT NULL AUTO_INCREMENT,
  `EstimateId` INT NULL,
  `ItemPrice` DECIMAL(20,8) NULL,
  `ItemQty` DECIMAL(20,8) NULL,
  `ItemTotal` DECIMAL(20,8) NULL,
  `ItemCostUnit` DECIMAL(20,8) NULL,
  `MarkupUnit` DECIMAL(20,8) NULL,
  `ItemMargin` DECIMAL(20,8) NULL,
  `CustomerPO` VARCHAR(100) NULL,
  `PayItemId` INT NULL,
  `ProjectId` INT NULL,
  `ProposalId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  PRIMARY KEY (`ItemId`)
);

CREATE TABLE IF NOT EXISTS `qtema_pay` (
  `QteMaId` INT NOT NULL AUTO_INCREMENT,
  `AddCoCnId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `CmoEntity` INT NULL,
  `CmoPayCl` VARCHAR(255) NULL,
  `CmoPayLibId` INT NULL,
  `CmoPayNo` VARCHAR(100) NULL,
  `CmoResLiCode` VARCHAR(100) NULL,
  `CmoResLiDe` TEXT NULL,
  `CmoResLiId` INT NULL,
  `CmoResLiUm` VARCHAR(255) NULL,
  `CorMaId` INT NULL,
  `PrjMaId` INT NULL,
  `QteAward` INT NULL,
  `QteItemType` INT NULL,
  `QteMaFreeItem` INT NULL,
  `QteMaIncWith` VARCHAR(255) NULL,
  `QteMaPlugItem` INT NULL,
  `QteMaQty` DECIMAL(20,8) NULL,
  `QteMaTot` DECIMAL(20,8) NULL,
  `QteMaUp` DECIMAL(20,8) NULL,
  `QteTdeId` INT NULL,
  `RfqCnId` INT NULL,
  `RfqMaId` INT NULL,
  `RfqTdeSelId` INT NULL,
  `PrjPhId` INT NULL,
  `QteNo` VARCHAR(100) NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  PRIMARY KEY (`QteMaId`)
);

CREATE TABLE IF NOT EXISTS `qtema_res` (
  `QteMaId` INT NOT NULL AUTO_INCREMENT,
  `AddCoCnId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaMoBy` INT NULL,
  `CmoResLiDe` TEXT NULL,
  `CmoResLiId` INT NULL,
  `CmoResLiUm` VARCHAR(255) NULL,
  `CorMaId` INT NULL,
  `PrjMaId` INT NULL,
  `PrjPhId` INT NULL,
  `QteAward` INT NULL,
  `QteItemType` INT NULL,
  `QteMaFreeItem` INT NULL,
  `QteMaIncWith` VARCHAR(255) NULL,
  `QteMaPlugItem` INT NULL,
  `QteMaQty` DECIMAL(20,8) NULL,
  `QteMaTot` DECIMAL(20,8) NULL,
  `QteMaUp` DECIMAL(20,8) NULL,
  `QteTdeId` INT NULL,
  `RfqCnId` INT NULL,
  `RfqMaId` INT NULL,
  `RfqTdeSelId` INT NULL,
  `CmoPayCl` VARCHAR(100) NULL,
  `CmoPayNo` VARCHAR(100) NULL,
  `CmoResLICode` VARCHAR(255) NULL,
  `QteNo` VARCHAR(100) NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoByDa` DATETIME NULL,
  PRIMARY KEY (`QteMaId`)
);

CREATE TABLE IF NOT EXISTS `quote_item` (
  `ItemId` INT NOT NULL AUTO_INCREMENT,
  `CostTypeId` INT NULL,
  `ItemTypeId` INT NULL,
  `QuoteId` INT NULL,
  `QuoteRequestId` INT NULL,
  `TradeId` INT NULL,
  PRIMARY KEY (`ItemId`)
);

CREATE TABLE IF NOT EXISTS `quote_request` (
  `QuoteRequestId` INT NOT NULL AUTO_INCREMENT,
  `ChangeOrderId` INT NULL,
  `ProjectId` INT NULL,
  `Created` DATETIME NULL,
  `CreatedBy` INT NULL,
  `Description` TEXT NULL,
  `DueDate` DATETIME NULL,
  `Modified` DATETIME NULL,
  `ModifiedBy` INT NULL,
  `Note` TEXT NULL,
  `RequestDate` DATETIME NULL,
  `RequestTypeId` INT NULL,
  `WorkOrderId` INT NULL,
  PRIMARY KEY (`QuoteRequestId`)
);

CREATE TABLE IF NOT EXISTS `quote_trade` (
  `QuoteTradeId` INT NOT NULL AUTO_INCREMENT,
  `QuoteRequestId` INT NULL,
  PRIMARY KEY (`QuoteTradeId`)
);

CREATE TABLE IF NOT EXISTS `quote_vendor` (
  `QuoteId` INT NOT NULL AUTO_INCREMENT,
  `QuoteRequestId` INT NULL,
  PRIMARY KEY (`QuoteId`)
);

CREATE TABLE IF NOT EXISTS `resourceschedule` (
  `ResourceScheduleUid` INT NOT NULL AUTO_INCREMENT,
  `CostAccount` INT NULL,
  `Project` INT NULL,
  `Resource` INT NULL,
  `ResourceDate` DATETIME NULL,
  `ResourceQty` DECIMAL(20,8) NULL,
  `ResourceType` INT NULL,
  `ResourceEndTime` TIME NULL,
  `ResourceNote` TEXT NULL,
  `ResourceStartTime` TIME NULL,
  `ResourceUm` VARCHAR(50) NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  PRIMARY KEY (`ResourceScheduleUid`)
);

CREATE TABLE IF NOT EXISTS `rfimaster` (
  `RfimaId` INT NOT NULL AUTO_INCREMENT,
  `RfimaNu` VARCHAR(100) NULL,
  `RfimaSentDa` DATETIME NULL,
  `RfimaStId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `PrjMaId` INT NULL,
  `RfimaCorId` INT NULL,
  `RfimaDe` TEXT NULL,
  `RfimaFile` VARCHAR(1000) NULL,
  `RfimaNotes` TEXT NULL,
  `RfimaRef` VARCHAR(255) NULL,
  `RfimaResponse` TEXT NULL,
  `RfimaResponseBy` TEXT NULL,
  `RfimaResponseDa` TEXT NULL,
  `RfimaSentBy` INT NULL,
  `RfimaSentTo` VARCHAR(255) NULL,
  `RfimaSj` VARCHAR(255) NULL,
  PRIMARY KEY (`RfimaId`)
);

CREATE TABLE IF NOT EXISTS `rfqma` (
  `RfqMaId` INT NOT NULL AUTO_INCREMENT,
  `AlvariaCrBy` INT NULL,
  `AlvariaMoBy` INT NULL,
  `CorMaId` INT NULL,
  `PrjMaId` INT NULL,
  `RfqEntityId` INT NULL,
  `RfqMaDate` DATETIME NULL,
  `RfqMaDateDue` DATETIME NULL,
  `RfqMaDe` TEXT NULL,
  `RfqMaStatus` INT NULL,
  `RfqMaSubBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `RfqMaCa` VARCHAR(255) NULL,
  `RfqMaFtp` VARCHAR(500) NULL,
  `RfqMaNo` VARCHAR(100) NULL,
  `RfqMaQte` VARCHAR(255) NULL,
  `RfqMaRfq` VARCHAR(255) NULL,
  `RfqMaRo` VARCHAR(255) NULL,
  PRIMARY KEY (`RfqMaId`)
);

CREATE TABLE IF NOT EXISTS `rfqmaatt` (
  `RfqMaAttId` INT NOT NULL AUTO_INCREMENT,
  `CorMaId` INT NULL,
  `PrjMaId` INT NULL,
  `RfqMaAttDesc` TEXT NULL,
  `RfqMaAttFile` VARCHAR(1000) NULL,
  `RfqMaId` INT NULL,
  `RfqMaAttNotes` TEXT NULL,
  PRIMARY KEY (`RfqMaAttId`)
);

CREATE TABLE IF NOT EXISTS `rfqmacn` (
  `RfqMaCnId` INT NOT NULL AUTO_INCREMENT,
  `AddCoCnId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaMoBy` INT NULL,
  `CorMaId` INT NULL,
  `PrjMaId` INT NULL,
  `RfqMaCnBid` DECIMAL(20,8) NULL,
  `RfqMaCnQte` VARCHAR(255) NULL,
  `RfqMaCnRfqSent` INT NULL,
  `RfqMaCnStatus` INT NULL,
  `RfqMaId` INT NULL,
  `RfqQteAward` INT NULL,
  `RfqQteTot` DECIMAL(20,8) NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `RfqMaCnNo` VARCHAR(100) NULL,
  `RfqMaCnQteExp` VARCHAR(255) NULL,
  `RfqMaCnDocQuote` INT NULL,
  PRIMARY KEY (`RfqMaCnId`)
);

CREATE TABLE IF NOT EXISTS `rfqtdesel` (
  `rfqtdeselid` INT NOT NULL AUTO_INCREMENT,
  `CorMaId` INT NULL,
  `PrjMaId` INT NULL,
  `RfqMaId` INT NULL,
  `tdeid` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  PRIMARY KEY (`rfqtdeselid`)
);

CREATE TABLE IF NOT EXISTS `rptdist` (
  `RptDistId` INT NOT NULL,
  `RptDistReport` VARCHAR(255) NULL,
  `RptDistEmail` VARCHAR(255) NULL,
  PRIMARY KEY (`RptDistId`)
);

CREATE TABLE IF NOT EXISTS `seimod` (
  `AlvariaModId` INT NOT NULL,
  `AlvariaModNo` VARCHAR(255) NULL,
  `AlvariaModDe` TEXT NULL,
  `AlvariaModType` INT NULL,
  `AlvariaModDefault` INT NULL,
  PRIMARY KEY (`AlvariaModId`)
);

CREATE TABLE IF NOT EXISTS `settings_project` (
  `SettingId` VARCHAR(100) NOT NULL,
  `ID` INT NULL,
  `SettingDataType` VARCHAR(50) NULL,
  `SettingName` VARCHAR(255) NULL,
  `SettingNote` TEXT NULL,
  `SettingModule` VARCHAR(100) NULL,
  `SettingValue` TEXT NULL,
  PRIMARY KEY (`SettingId`)
);

CREATE TABLE IF NOT EXISTS `settings_project_values` (
  `ProjectId` INT NOT NULL,
  `SettingId` VARCHAR(100) NOT NULL,
  `SettingModule` VARCHAR(100) NULL,
  `SettingNote` TEXT NULL,
  `SettingType` INT NULL,
  `SettingValue` TEXT NULL,
  PRIMARY KEY (`ProjectId`, `SettingId`)
);

CREATE TABLE IF NOT EXISTS `subma` (
  `SubMaId` INT NOT NULL AUTO_INCREMENT,
  `PrjMaId` INT NULL,
  `SubMaBy` INT NULL,
  `SubMaDaSch` DATETIME NULL,
  `SubMaDe` TEXT NULL,
  `SubMaNu` DECIMAL(10,2) NULL,
  `SubStId` INT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `IssMaNu` INT NULL,
  `SubMaAppBy` INT NULL,
  `SubMaDaRet` DATETIME NULL,
  `SubMaDaSen` DATETIME NULL,
  `SubMaFile` LONGBLOB NULL,
  `SubMaNar` TEXT NULL,
  `SubMaNo` VARCHAR(255) NULL,
  `SubMaReqBy` INT NULL,
  `SubMaRs` VARCHAR(255) NULL,
  `SubMaSpec` VARCHAR(255) NULL,
  `SubMaTo` INT NULL,
  `SubMaVe` INT NULL,
  PRIMARY KEY (`SubMaId`)
);

CREATE TABLE IF NOT EXISTS `tdema` (
  `TdeId` INT NOT NULL AUTO_INCREMENT,
  `TdeCode` VARCHAR(100) NULL,
  `TdeDesc` TEXT NULL,
  PRIMARY KEY (`TdeId`)
);

CREATE TABLE IF NOT EXISTS `timepay_type` (
  `TimePayTypeId` INT NOT NULL,
  `TimePayTypeActive` INT NULL,
  `TimePayTypeDesc` TEXT NULL,
  PRIMARY KEY (`TimePayTypeId`)
);

CREATE TABLE IF NOT EXISTS `timeperiod` (
  `TimePeriodId` INT NOT NULL AUTO_INCREMENT,
  `TimePeriodEnd` DATETIME NULL,
  `TimePeriodLength` INT NULL,
  `TimePeriodStart` DATETIME NULL,
  `TimePeriodStatus` INT NULL,
  `TimePeriodWeek` INT NULL,
  PRIMARY KEY (`TimePeriodId`)
);

CREATE TABLE IF NOT EXISTS `timesheet` (
  `TimeSheetId` INT NOT NULL AUTO_INCREMENT,
  `TimeSheetDate` DATETIME NULL,
  `TimeSheetResp` INT NULL,
  `TimeSheetStatus` INT NULL,
  `TimeSheetAppBy` INT NULL,
  `TimeSheetAppDate` DATETIME NULL,
  `TimeSheetLabor` DECIMAL(20,8) NULL,
  `TimeSheetLaborHours` DECIMAL(20,8) NULL,
  `TimeSheetAmount` DECIMAL(20,8) NULL,
  `TimeSheetNotes` TEXT NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  PRIMARY KEY (`TimeSheetId`)
);

CREATE TABLE IF NOT EXISTS `trade` (
  `TdeId` INT NOT NULL AUTO_INCREMENT,
  `TdeCode` VARCHAR(100) NULL,
  `TdeDesc` TEXT NULL,
  `TdeDivision` INT NULL,
  `TdePhase` INT NULL,
  `TdePriroLioId` INT NULL,
  `TdeSection` INT NULL,
  `TradeLevel` INT NULL,
  `TradeParent` INT NULL,
  `TradeUm` VARCHAR(50) NULL,
  `Trade` VARCHAR(255) NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  `OverridePayItem` VARCHAR(255) NULL,
  `TradeAccountCode` VARCHAR(100) NULL,
  PRIMARY KEY (`TdeId`)
);

CREATE TABLE IF NOT EXISTS `tradedivision` (
  `TradeDivisionId` INT NOT NULL,
  `TradeDivisionCode` VARCHAR(255) NULL,
  `TradeDivisionDesc` TEXT NULL,
  PRIMARY KEY (`TradeDivisionId`)
);

CREATE TABLE IF NOT EXISTS `tradephase` (
  `TradePhaseId` INT NOT NULL,
  `TradePhaseCode` VARCHAR(255) NULL,
  `TradePhaseDesc` TEXT NULL,
  PRIMARY KEY (`TradePhaseId`)
);

CREATE TABLE IF NOT EXISTS `tradesection` (
  `TradeSectionId` INT NOT NULL,
  `TradeSectionCode` VARCHAR(255) NULL,
  `TradeSectionDesc` TEXT NULL,
  PRIMARY KEY (`TradeSectionId`)
);

CREATE TABLE IF NOT EXISTS `whsstore` (
  `WhsStoreId` INT NOT NULL,
  `WhsStoreInvValue` DECIMAL(20,8) NULL,
  `WhsStoreDesc` TEXT NULL,
  `WhsStoreTypeId` INT NULL,
  PRIMARY KEY (`WhsStoreId`)
);

CREATE TABLE IF NOT EXISTS `whsstoreitem` (
  `WhsStoreItemId` INT NOT NULL,
  `CmoResLiId_Part` INT NULL,
  `WhsStoreId` INT NULL,
  `CmoResLiId_Part_Desc` VARCHAR(255) NULL,
  `WhsStoreItemQty` DECIMAL(20,8) NULL,
  `WhsStoreItemQtyMin` DECIMAL(20,8) NULL,
  `WhsStoreItemQtyMax` DECIMAL(20,8) NULL,
  `WhsStoreStockType` INT NULL,
  PRIMARY KEY (`WhsStoreItemId`)
);

CREATE TABLE IF NOT EXISTS `whsstoretype` (
  `WhsStoreTypeId` INT NOT NULL,
  `WhsStoreTypeDesc` TEXT NULL,
  PRIMARY KEY (`WhsStoreTypeId`)
);

CREATE TABLE IF NOT EXISTS `whsticket` (
  `WhsTicketId` INT NOT NULL AUTO_INCREMENT,
  PRIMARY KEY (`WhsTicketId`)
);

CREATE TABLE IF NOT EXISTS `whstransitem` (
  `WhsTransItemId` INT NOT NULL AUTO_INCREMENT,
  `WhsStoreId` INT NULL,
  `WhsTicketId` INT NULL,
  `WhsTransItemPart` INT NULL,
  `WhsTransItemQty` DECIMAL(20,8) NULL,
  `WhsTransItemTotal` DECIMAL(20,8) NULL,
  `WhsTransItemUm` VARCHAR(50) NULL,
  PRIMARY KEY (`WhsTransItemId`)
);

CREATE TABLE IF NOT EXISTS `worktask_group` (
  `Id` INT NOT NULL AUTO_INCREMENT,
  `Active` INT NULL,
  `CostSource` INT NULL,
  `GroupDescription` VARCHAR(255) NULL,
  `Location` VARCHAR(255) NULL,
  `TradeId` INT NULL,
  `Um` VARCHAR(50) NULL,
  `GroupNotes` TEXT NULL,
  `Created` DATETIME NULL,
  `CreatedBy` INT NULL,
  PRIMARY KEY (`Id`)
);

CREATE TABLE IF NOT EXISTS `worktask_group_tasks` (
  `Id` INT NOT NULL AUTO_INCREMENT,
  `Notes` TEXT NULL,
  `ParentQtyRatio` DECIMAL(20,8) NULL,
  `Sequence` INT NULL,
  `WorkTaskGroupId` INT NULL,
  `WorkTaskId` INT NULL,
  PRIMARY KEY (`Id`)
);

CREATE TABLE IF NOT EXISTS `worktask_resources` (
  `Id` INT NOT NULL AUTO_INCREMENT,
  `Notes` TEXT NULL,
  `ParentQtyRatio` DECIMAL(20,8) NULL,
  `ResourceId` INT NULL,
  `ResourceQty` DECIMAL(20,8) NULL,
  `WorkTaskId` INT NULL,
  PRIMARY KEY (`Id`)
);

CREATE TABLE IF NOT EXISTS `bludam` (
  `BluDamId` INT NOT NULL AUTO_INCREMENT,
  `BluMaId` INT NULL,
  `PrjMaId` INT NULL,
  `BluDamDa` DATETIME NULL,
  `BluDamDe` TEXT NULL,
  `BluDamLia` VARCHAR(255) NULL,
  `BluDamLoc` VARCHAR(255) NULL,
  `BluDamNo` VARCHAR(100) NULL,
  `BluDamRptBy` VARCHAR(255) NULL,
  `AlvariaCrBy` INT NULL,
  `AlvariaCrByDa` DATETIME NULL,
  `AlvariaMoBy` INT NULL,
  `AlvariaMoByDa` DATETIME NULL,
  PRIMARY KEY (`BluDamId`)
);


-- Views (what the callers filter on and read).
CREATE OR REPLACE VIEW vwdocumentassignment AS
  SELECT a.DocAssignId, a.DocAssignTable, a.DocMaId, d.DocMaDe, d.DocMaDa, d.DocMaHy, d.DocMaLoc, d.DocMaTyId,
         d.DocumentFileExtension, d.PrjMaId, d.AlvariaCrBy, d.AlvariaCrByDa
  FROM docassignment a LEFT JOIN docmaster d ON d.DocMaId = a.DocMaId;

CREATE OR REPLACE VIEW vwaddcocninfo AS
  SELECT c.AddCoCnId, c.AddCoNu, c.AddCnFn, c.AddCnLn, CONCAT_WS(' ', c.AddCnFn, c.AddCnLn) AS AddCnFnLn,
         CONCAT_WS(' - ', m.AddCoNm, CONCAT_WS(' ', c.AddCnFn, c.AddCnLn)) AS AddCoFnLn,
         CONCAT_WS(' - ', CONCAT_WS(' ', c.AddCnFn, c.AddCnLn), m.AddCoNm) AS AddFnLnCo,
         c.AddCnEm, c.AddCnPhMob, c.AddCnPhDirect AS AddCnPhNu, c.AddCnPhFax, c.AddCnTi, c.AddCnInAct, c.ResourceTracking,
         c.ResourceId, c.AddEmpId, m.AddCoNm, m.AddCoAbb, m.AddCoPh, m.AddCoFa, m.AddCoAdd,
         CONCAT_WS(', ', m.AddCoCi, CONCAT_WS(' ', m.AddCoSt, m.AddCoZi)) AS AddCoCiStZi, m.AddCoCi, m.AddCoSt, m.AddCoZi
  FROM addcocn c LEFT JOIN addcoma m ON m.AddCoNu = c.AddCoNu;

CREATE OR REPLACE VIEW vwgrids AS SELECT * FROM alvaria_grid;

CREATE OR REPLACE VIEW v_corma AS
  SELECT c.*, e.EntityItemDesc AS WorkOrderTypeDesc
  FROM corma c LEFT JOIN entityitems e ON e.EntityItemId = c.CorMaTyId AND e.EntityId = 3;

CREATE OR REPLACE VIEW v_cosacc_lookup AS
  SELECT CmoCosAccId, PrjMaId, CmoCosAccCode, CmoCosAccDesc, CONCAT_WS(' - ', CmoCosAccCode, CmoCosAccDesc) AS CostAccount
  FROM cmocosacc;

CREATE OR REPLACE VIEW v_EmpPayRate AS
  SELECT h.HrPayLogId, h.AddCoCnId, h.ResourceId, h.HrPayLogRate, h.ResourceRate, h.HrPayLogStart, h.HrPayLogStop, h.HrPayLogType,
         CONCAT_WS(' ', c.AddCnFn, c.AddCnLn) AS AddCnFnLn
  FROM hrpaylog h JOIN addcocn c ON c.AddCoCnId = h.AddCoCnId
  WHERE IFNULL(h.HrPayLogStatus, 1) = 1;

CREATE OR REPLACE VIEW v_invoices AS
  SELECT a.*, i.AriItemId, i.CmoPayId, i.AriItemQty, i.AriItemTot, i.AriItemTotStoredMat, i.AriItemRetTot, p.CmoPayNo, p.CmoPayDe,
         p.CmoPayUm, p.CmoPayQt, p.CmoPayUp, p.CmoPayTot, p.CorMaId, j.PrjMaDe, j.PrjMaOwn
  FROM arima a LEFT JOIN ariitems i ON i.AriMaId = a.AriMaId
       LEFT JOIN cmopayma p ON p.CmoPayId = i.CmoPayId LEFT JOIN prjma j ON j.PrjMaId = a.PrjMaId;

-- modWorkOrders reads the first row's ApprovedWOTotal as the project's approved change-order total.
CREATE OR REPLACE VIEW v_prjwoapproved AS
  SELECT PrjMaId, SUM(IFNULL(CmoPayTot, 0)) AS ApprovedWOTotal, COUNT(DISTINCT CorMaId) AS ApprovedWOCount
  FROM cmopayma WHERE IFNULL(CorMaId, 0) <> 0 AND CmoPaySt = 1 GROUP BY PrjMaId;

CREATE OR REPLACE VIEW v_resourceutilization AS
  SELECT r.PrjMaId, r.CorMaId, r.CmoResLiId, l.CmoResLiId AS CmoResLiCode, l.CmoResLiDe, l.CmoResLiTy, l.CmoResLiUm, l.CmoResLiTde,
         SUM(r.CmoResQty) AS TotalQty, SUM(r.CmoResManHr) AS TotalManHours, SUM(r.CmoResTotal) AS TotalCost
  FROM cmoresma r JOIN cmoresli l ON l.CmoResLiUi = r.CmoResLiId
  WHERE IFNULL(r.CmoPaySt, 1) <> 3
  GROUP BY r.PrjMaId, r.CorMaId, r.CmoResLiId, l.CmoResLiId, l.CmoResLiDe, l.CmoResLiTy, l.CmoResLiUm, l.CmoResLiTde;

CREATE OR REPLACE VIEW v_resqtetot AS
  SELECT r.PrjMaId, r.CorMaId, r.CorMaId AS ChangeOrder, r.CmoResLiId, l.CmoResLiTde, IFNULL(r.PrjPhId, 0) AS Phase,
         r.CmoResMaTy, SUM(IF(r.CmoResMaTy IN (100, 200, 210), r.CmoResQty * IFNULL(c.CmoCosMaHr, 0), 0)) AS TotalHours,
         SUM(r.CmoResQty) AS TotalQty
  FROM cmoresma r JOIN cmoresli l ON l.CmoResLiUi = r.CmoResLiId LEFT JOIN cmocosma c ON c.CmoCosMaId = r.CmoCosMaId
  WHERE IFNULL(r.CmoPaySt, 1) <> 3
  GROUP BY r.PrjMaId, r.CorMaId, r.CmoResLiId, l.CmoResLiTde, IFNULL(r.PrjPhId, 0), r.CmoResMaTy;

CREATE OR REPLACE VIEW v_rptpayitems AS
  SELECT p.*, ph.PrjPhDe, ph.PrjPhSort, t.TdeCode, t.TdeDesc
  FROM cmopayma p LEFT JOIN prjph ph ON ph.PrjPhId = p.CmoPaySuId LEFT JOIN trade t ON t.TdeId = p.TdeId;

CREATE OR REPLACE VIEW v_submarpt AS
  SELECT s.*, p.PrjMaDe, p.PrjMaLoc, p.PrjMaLocCity, p.PrjMaLocState, t.AddCoNm AS SubMaTo_AddCoNm, t.AddCnFnLn AS SubMaTo_AddCnFnLn,
         t.AddCnEm AS SubMaTo_AddCnEm, v.AddCoNm AS SubMaVe_AddCoNm, b.AddCnFnLn AS SubMaBy_AddCnFnLn, b.AddCoNm AS SubMaBy_AddCoNm
  FROM subma s LEFT JOIN prjma p ON p.PrjMaId = s.PrjMaId LEFT JOIN vwaddcocninfo t ON t.AddCoCnId = s.SubMaTo
       LEFT JOIN vwaddcocninfo v ON v.AddCoCnId = s.SubMaVe LEFT JOIN vwaddcocninfo b ON b.AddCoCnId = s.SubMaBy;

-- The submittal log (rptSubLog): each submittal with its vendor, addressee and status code.
CREATE OR REPLACE VIEW rptsublog AS
  SELECT s.*, v.AddFnLnCo AS vendor_AddFnLnCo, t.AddFnLnCo AS sentto_AddFnLnCo, IFNULL(e.EntityItemCode, e.EntityItemDesc) AS SubStAc
  FROM subma s LEFT JOIN vwaddcocninfo v ON v.AddCoCnId = s.SubMaVe LEFT JOIN vwaddcocninfo t ON t.AddCoCnId = s.SubMaTo
       LEFT JOIN entityitems e ON e.EntityItemId = s.SubStId AND e.EntityId = 6;

CREATE OR REPLACE VIEW vw_project_team AS
  SELECT t.*, i.AddCnFnLn, i.AddCnFn, i.AddCnLn, i.AddCnEm, i.AddCnPhMob, i.AddCnTi, i.AddCoNm, i.AddCoPh, i.AddCoFa, i.AddCoAdd, i.AddCoCiStZi
  FROM project_team t LEFT JOIN vwaddcocninfo i ON i.AddCoCnId = t.ContactId;

CREATE OR REPLACE VIEW vwassetrates AS
  SELECT AssetMaId, AssetMaDesc, AssetMaTypeId, AssetMaRate, ResourceRate FROM asset_ma;

CREATE OR REPLACE VIEW vwcostitemhistory AS
  SELECT c.*, CONCAT_WS(' ', p.PrjMaId, p.PrjMaDe) AS ProjectNoDesc, p.PrjMaBidDate AS ProjectBidDate, p.PrjMaLocCity AS ProjectCity,
         p.PrjMaLocState AS ProjectState, p.PrjStPhId AS ProjectStatus, l.CmoCosLibDe AS LibraryDesc
  FROM cmocosma c JOIN prjma p ON p.PrjMaId = c.PrjMaId LEFT JOIN cmocoslib l ON l.CmoCosLibId = c.CmoCosLibId;

CREATE OR REPLACE VIEW vwdocpayitems AS
  SELECT a.DocAssignId, a.DocAssignId AS PayItemId, a.DocMaId, d.DocMaDe, d.DocMaHy, d.DocumentFileExtension, p.PrjMaId
  FROM docassignment a JOIN cmopayma p ON p.CmoPayId = a.DocAssignId LEFT JOIN docmaster d ON d.DocMaId = a.DocMaId
  WHERE a.DocAssignTable = 'cmopayma';

CREATE OR REPLACE VIEW vwitaccounts AS
  SELECT a.*, c.AddCoNm, u.AddCnFn, u.AddCnLn FROM itacc a LEFT JOIN addcoma c ON c.AddCoNu = a.ItAccVendorId
  LEFT JOIN addcocn u ON u.AddCoCnId = a.ItAccUser;

CREATE OR REPLACE VIEW vwprjestvsact AS
  SELECT a.PrjMaId, a.CmoCosAccId, a.CmoCosAccCode, a.CmoCosAccDesc, a.CmoCosAccUm, a.CmoCosAccQty,
         (SELECT IFNULL(SUM(r.CmoResTotal), 0) FROM cmoresma r WHERE r.CmoCosAccId = a.CmoCosAccId AND IFNULL(r.CmoPaySt, 1) <> 3) AS EstimatedCost,
         (SELECT IFNULL(SUM(r.CmoResManHr), 0) FROM cmoresma r WHERE r.CmoCosAccId = a.CmoCosAccId AND IFNULL(r.CmoPaySt, 1) <> 3) AS EstimatedHours,
         (SELECT IFNULL(SUM(x.ResourceTotal), 0) FROM resourceactual x WHERE x.CostAccount = a.CmoCosAccId) AS ActualCost,
         (SELECT IFNULL(SUM(x.ResourceQty), 0) FROM resourceactual x WHERE x.CostAccount = a.CmoCosAccId) AS ActualQty
  FROM cmocosacc a;

CREATE OR REPLACE VIEW vwprjinfo AS
  SELECT p.*, o.AddCoNm AS OwnerName, s.PrjStPhDe, t.PrjTyDe
  FROM prjma p LEFT JOIN addcoma o ON o.AddCoNu = p.PrjMaOwn LEFT JOIN prjstph s ON s.PrjStPhId = p.PrjStPhId
       LEFT JOIN prjty t ON t.PrjTyId = p.PrjTyId;

CREATE OR REPLACE VIEW vwprjrescostaccountassignment AS
  SELECT r.CmoResMaId, r.PrjMaId, r.CorMaId, r.CmoPayId, r.CmoCosMaId, r.CmoResLiId, l.CmoResLiDe, l.CmoResLiTy, r.CmoCosAccId,
         a.CmoCosAccCode, a.CmoCosAccDesc, r.CmoResQty, r.CmoResManHr, r.CmoResTotal
  FROM cmoresma r LEFT JOIN cmoresli l ON l.CmoResLiUi = r.CmoResLiId LEFT JOIN cmocosacc a ON a.CmoCosAccId = r.CmoCosAccId;

CREATE OR REPLACE VIEW vwprjresschcosacc AS
  SELECT DISTINCT s.Project AS PrjMaId, s.Resource AS EmpMaId, a.CmoCosAccId,
         CONCAT_WS(' - ', a.CmoCosAccCode, a.CmoCosAccDesc) AS CmoCosAccIdDe
  FROM resourceschedule s JOIN cmocosacc a ON a.PrjMaId = s.Project;

CREATE OR REPLACE VIEW vwquotehistory_resource AS
  SELECT q.QteMaId, q.QteNo, q.PrjMaId, q.CorMaId, q.PrjPhId, q.QteAward, q.QteMaQty, q.QteMaUp, q.QteMaTot, q.CmoResLiId AS CmoResLiUi,
         IFNULL(q.CmoResLiDe, l.CmoResLiDe) AS CmoResLiDe, l.CmoResLiTde, IFNULL(q.CmoResLiUm, l.CmoResLiUm) AS CmoResLiUm,
         c.AddCoNu, r.RfqMaDate, CONCAT_WS(' ', p.PrjMaId, p.PrjMaDe) AS ProjectNoDesc, p.PrjMaBidDate AS ProjectBidDate,
         p.PrjMaLocCity AS ProjectCity, p.PrjMaLocState AS ProjectState, p.PrjStPhId AS ProjectStatus
  FROM qtema_res q LEFT JOIN cmoresli l ON l.CmoResLiUi = q.CmoResLiId LEFT JOIN prjma p ON p.PrjMaId = q.PrjMaId
       LEFT JOIN rfqma r ON r.RfqMaId = q.RfqMaId LEFT JOIN addcocn c ON c.AddCoCnId = q.AddCoCnId;

CREATE OR REPLACE VIEW vwquoteresitemhistory AS SELECT * FROM vwquotehistory_resource;

CREATE OR REPLACE VIEW vwresourceaudit AS
  SELECT r.CmoResMaId, r.PrjMaId, r.CorMaId, r.CmoPayId, r.CmoCosMaId, r.CmoResLiId, r.CmoResMaTy, l.CmoResLiDe, l.CmoResLiUm,
         r.CmoResRate, l.CmoResLiBr AS LibraryRate, r.CmoResRate - IFNULL(l.CmoResLiBr, 0) AS RateDifference, r.CmoResQty, r.CmoResTotal
  FROM cmoresma r LEFT JOIN cmoresli l ON l.CmoResLiUi = r.CmoResLiId;

CREATE OR REPLACE VIEW vwrfqquoteanalysis AS
  SELECT q.*, n.RfqMaCnId, n.RfqMaCnStatus, n.RfqQteTot, n.RfqQteAward, i.AddCoNm, i.AddCnFnLn,
         q.CmoResLiCode AS QteItemCode, q.CmoResLiDe AS QteItemDesc, q.CmoResLiUm AS QteItemUm, l.CmoResLiBr AS LibraryRate, t.TdeDesc
  FROM qtema_res q LEFT JOIN rfqmacn n ON n.RfqMaCnId = q.RfqCnId LEFT JOIN vwaddcocninfo i ON i.AddCoCnId = n.AddCoCnId
  LEFT JOIN cmoresli l ON l.CmoResLiUi = q.CmoResLiId LEFT JOIN trade t ON t.TdeId = q.QteTdeId;

CREATE OR REPLACE VIEW vwrfqquoteanalysispaycost AS
  SELECT q.*, n.RfqMaCnId, n.RfqMaCnStatus, n.RfqQteTot, n.RfqQteAward, i.AddCoNm, i.AddCnFnLn,
         q.CmoResLiCode AS QteItemCode, q.CmoResLiDe AS QteItemDesc, q.CmoResLiUm AS QteItemUm, t.TdeDesc
  FROM qtema_pay q LEFT JOIN rfqmacn n ON n.RfqMaCnId = q.RfqCnId LEFT JOIN vwaddcocninfo i ON i.AddCoCnId = n.AddCoCnId
  LEFT JOIN trade t ON t.TdeId = q.QteTdeId;

CREATE OR REPLACE VIEW vwrptbluestakelog AS
  SELECT b.*, p.PrjMaDe FROM bluma b LEFT JOIN prjma p ON p.PrjMaId = b.PrjMaId;

CREATE OR REPLACE VIEW vwtasksummary AS
  SELECT i.IssMaId, i.IssMaDe, i.IssMaStId, i.CorMaId, i.PrjMaId, i.IssMaRes, i.IssMaDaDue, e.EntityItemDesc AS IssueStatus
  FROM issma i LEFT JOIN entityitems e ON e.EntityItemId = i.IssMaStId AND e.EntityId = 7;

CREATE OR REPLACE VIEW vwtradeutilizedpaycos AS
  SELECT DISTINCT x.PrjMaId, x.CorMaId, x.TdeId, t.TdeCode, t.TdeDesc
  FROM (SELECT PrjMaId, CorMaId, TdeId FROM cmopayma UNION SELECT PrjMaId, CorMaId, TdeId FROM cmocosma) x
       JOIN trade t ON t.TdeId = x.TdeId;

CREATE OR REPLACE VIEW vwtradeutilizedres AS
  SELECT DISTINCT r.PrjMaId, r.CorMaId, l.CmoResLiTde AS TdeId, t.TdeCode, t.TdeDesc
  FROM cmoresma r JOIN cmoresli l ON l.CmoResLiUi = r.CmoResLiId JOIN trade t ON t.TdeId = l.CmoResLiTde;

-- Stored functions used inside SELECTs.
DELIMITER $$
CREATE OR REPLACE FUNCTION GetChangeOrderNoDesc(pId INT) RETURNS VARCHAR(500) READS SQL DATA
BEGIN
  RETURN (SELECT CONCAT_WS(' ', IFNULL(CorMaNu, CorMaId), CorMaDe) FROM corma WHERE CorMaId = pId AND pId <> 0 LIMIT 1);
END$$
CREATE OR REPLACE FUNCTION GetCmoPayCl(pId INT) RETURNS VARCHAR(255) READS SQL DATA
  RETURN (SELECT CmoPayCl FROM cmopayma WHERE CmoPayId = pId)$$
CREATE OR REPLACE FUNCTION GetCmoPayDe(pId INT) RETURNS TEXT READS SQL DATA
  RETURN (SELECT CmoPayDe FROM cmopayma WHERE CmoPayId = pId)$$
CREATE OR REPLACE FUNCTION GetCmoPayPhase(pId INT) RETURNS TEXT READS SQL DATA
  RETURN (SELECT ph.PrjPhDe FROM cmopayma p JOIN prjph ph ON ph.PrjPhId = p.CmoPaySuId WHERE p.CmoPayId = pId)$$
CREATE OR REPLACE FUNCTION GetCmoPayUm(pId INT) RETURNS VARCHAR(50) READS SQL DATA
  RETURN (SELECT CmoPayUm FROM cmopayma WHERE CmoPayId = pId)$$
CREATE OR REPLACE FUNCTION GetCostAccount(pId INT) RETURNS VARCHAR(500) READS SQL DATA
  RETURN (SELECT CONCAT_WS(' - ', CmoCosAccCode, CmoCosAccDesc) FROM cmocosacc WHERE CmoCosAccId = pId)$$
CREATE OR REPLACE FUNCTION GetProjectNoDesc(pId INT) RETURNS VARCHAR(500) READS SQL DATA
  RETURN (SELECT CONCAT_WS(' ', PrjMaId, PrjMaDe) FROM prjma WHERE PrjMaId = pId)$$
CREATE OR REPLACE FUNCTION GetResourceDesc(pId INT) RETURNS TEXT READS SQL DATA
  RETURN (SELECT CmoResLiDe FROM cmoresli WHERE CmoResLiUi = pId)$$
DELIMITER ;

-- A company's project team row (AddPrjCompany) has no contact: 0, not NULL, so that the "NOT IN (SELECT ContactId ...)"
-- list of Add Contact (modAddressBook.vb) keeps working.
CREATE OR REPLACE TRIGGER project_team_ins BEFORE INSERT ON project_team FOR EACH ROW SET NEW.ContactId = IFNULL(NEW.ContactId, 0);
CREATE OR REPLACE TRIGGER project_team_upd BEFORE UPDATE ON project_team FOR EACH ROW SET NEW.ContactId = IFNULL(NEW.ContactId, 0);

-- An invoice deleted from the invoice list (xucInvoices Delete) takes its items with it.
CREATE OR REPLACE TRIGGER arima_ad AFTER DELETE ON arima FOR EACH ROW DELETE FROM ariitems WHERE AriMaId = OLD.AriMaId;
