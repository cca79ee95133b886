-- Seed for a run (instance database prirolio_demo): the login's company, contact and profile, the settings and
-- lookup rows the start reads (entity 3, 14, 15, 26, 27, 33, 36, ...), and the cost database template project.
INSERT INTO addcoma (AddCoNu, AddCoNm, AddCoAbb, AddCoPh, AddCoAdd, AddCoCi, AddCoSt, AddCoZi, ParentId, Inactive, AlvariaCrBy, AlvariaCrByDa)
VALUES (1, 'Prirolio Demo Company', 'PDC', '555-0100', '1 Main Street', 'Springfield', 'ST', '00000', NULL, 0, 1, NOW());
INSERT INTO addcocn (AddCoCnId, AddCoNu, AddCnFn, AddCnLn, AddCnEm, AddCnPhMob, AddCnTi, AddCnInAct, ResourceTracking, AlvariaUser, AlvariaCrBy, AlvariaCrByDa)
VALUES (1, 1, 'Demo', 'Administrator', 'admin@example.com', '555-0101', 'Administrator', 0, 0, 1, 1, NOW());
INSERT INTO usersettings (UserId, ContactId, AlvariaUserName, UserDirectory, CostModelTemplate, EmailApplication, ProposalUnitPrice,
  ProposalHideTotals, ProposalSendHtml, PayItemIncrement, CostItemCostSource, PayItemCostSource, CostModelUnit, LoadProjectStatus, NewProjectStatus,
  CostModelViewMode, UserDefInstance, Admin)
VALUES ('prirolio', 1, 'prirolio', '/tmp/prirolio/', 1000, 1, 0, 0, 0, 10, 1, 1, 'EA', '%', 1, 0, 'prirolio_demo', 1);

INSERT INTO settings_instance (SettingId, SettingValue, SettingModule, SettingDataType, SettingNote) VALUES
 ('Company Abbreviation', 'PDC', 'Company', 'Text', NULL),
 ('Logging Days', '30', 'Company', 'Integer', NULL),
 ('Default Markup', '10', 'Cost Model', 'Decimal', 'Percent added to cost for a new pay item'),
 ('Defaualt Cost DB', '1000', 'Cost Model', 'Integer', 'Template project used as the cost database'),
 ('Time Tracking', '0', 'Module', 'Boolean', NULL),
 ('Project Mask', '', 'Projects', 'Text', NULL),
 ('Project Folders', '0', 'Projects', 'Boolean', NULL),
 ('Proposal Expiration Days', '30', 'Proposals', 'Integer', NULL),
 ('Proposal Folder', 'Proposals', 'Folders', 'Text', NULL),
 ('Dig Notification Folder', 'Dig Notices', 'Folders', 'Text', NULL),
 ('Cost Model Folder', 'Estimate', 'Folders', 'Text', NULL),
 ('RFI Folder', 'RFI', 'Folders', 'Text', NULL),
 ('RFQ Folder', 'RFQ', 'Folders', 'Text', NULL),
 ('Project Setup Folder', 'Setup', 'Folders', 'Text', NULL),
 ('Submittal Folder', 'Submittals', 'Folders', 'Text', NULL),
 ('Task Folder', 'Tasks', 'Folders', 'Text', NULL),
 ('Change Order Folder', 'Change Orders', 'Folders', 'Text', NULL),
 ('Billing Folder', 'Billing', 'Folders', 'Text', NULL),
 ('Budget Folder', 'Budget', 'Folders', 'Text', NULL),
 ('SMTP Host', 'localhost', 'Email', 'Text', 'Outgoing mail server (the SMTP stand-in of stubs/Smtp for runs)'),
 ('SMTP Port', '2525', 'Email', 'Integer', NULL),
 ('SMTP Username', 'prirolio', 'Email', 'Text', NULL),
 ('SMTP Secret', 'smtp-demo', 'Email', 'Text', NULL);
INSERT INTO settings_user (UserId, SettingId, SettingValue, SettingType, SettingModule) VALUES
 ('prirolio', 'Admin', '1', 0, 'User'),
 ('prirolio', 'Prirolio Home', '1', 1, 'User'),
 ('prirolio', 'Projects', '1', 1, 'User'),
 ('prirolio', 'Time Tracking', '0', 1, 'User');

INSERT INTO entity (EntityId, EntityCode, EntityDescription, EntitySystem, EntityTable) VALUES
 (1, 'rfqtype', 'RFQ Type', 1, 'entityitems'), (2, 'qteitemtype', 'Quote Item Type', 1, 'entityitems'),
 (3, 'wotype', 'Work Order Type', 1, 'entityitems'), (4, 'scopegroup', 'Scope Group', 1, 'entityitems'),
 (5, 'entity5', 'List 5', 1, 'entityitems'), (6, 'submst', 'Submittal Status', 1, 'entityitems'),
 (7, 'taskstatus', 'Task Status', 1, 'entityitems'), (8, 'tasktype', 'Task Type', 1, 'entityitems'),
 (9, 'taskcategory', 'Task Category', 1, 'entityitems'), (10, 'taskpriority', 'Task Priority', 1, 'entityitems'),
 (11, 'prjcontactcategory', 'Project Contact Category', 1, 'entityitems'), (12, 'rfqcnstatus', 'RFQ Contact Status', 1, 'entityitems'),
 (14, 'prjstate', 'Project State', 1, 'entityitems'), (15, 'prjrole', 'Project Role', 1, 'entityitems'),
 (17, 'blustatus', 'Dig Notice Status', 1, 'entityitems'), (18, 'payhiststatus', 'Pay History Status', 1, 'entityitems'),
 (19, 'prcrespassigntype', 'Process Responsibility', 1, 'entityitems'), (23, 'cosaccqtysource', 'Cost Account Qty Source', 1, 'entityitems'),
 (24, 'payitemtype', 'Pay Item Type', 1, 'entityitems'), (25, 'fiscalcycle', 'Fiscal Cycle', 1, 'entityitems'),
 (26, 'prjpriority', 'Project Priority', 1, 'entityitems'), (27, 'rpttype', 'Report Type', 1, 'entityitems'),
 (29, 'expensestatus', 'Expense Status', 1, 'entityitems'), (30, 'entity30', 'List 30', 1, 'entityitems'),
 (31, 'entity31', 'List 31', 1, 'entityitems'), (32, 'entity32', 'List 32', 1, 'entityitems'),
 (33, 'umtype', 'Unit Type', 1, 'entityitems'), (36, 'rptmodule', 'Report Module', 1, 'entityitems'),
 (37, 'emailapplication', 'E-mail Application', 1, 'entityitems');
INSERT INTO entityitems (EntityItemId, EntityId, EntityItemDesc, EntityItemSequence, EntityItemSystem, EntityInActive) VALUES
 (301, 3, 'Change Order', 1, 1, 0), (302, 3, 'Work Order', 2, 1, 0),
 (701, 7, 'Open', 1, 1, 0), (1, 7, 'Closed', 2, 1, 0),
 (1401, 14, 'Active', 1, 1, 0), (1402, 14, 'On Hold', 2, 1, 0),
 (1501, 15, 'Project Manager', 1, 1, 0), (1502, 15, 'Estimator', 2, 1, 0),
 (2601, 26, 'High', 1, 1, 0), (2602, 26, 'Normal', 2, 1, 0), (2603, 26, 'Low', 3, 1, 0),
 (2701, 27, 'Report', 1, 1, 0), (3301, 33, 'Count', 1, 1, 0), (3302, 33, 'Length', 2, 1, 0), (3303, 33, 'Area', 3, 1, 0),
 (3304, 33, 'Volume', 4, 1, 0), (3305, 33, 'Time', 5, 1, 0), (3601, 36, 'Home', 1, 1, 0), (3602, 36, 'Projects', 2, 1, 0),
 (3701, 37, 'Outlook', 1, 1, 0), (3702, 37, 'SMTP', 2, 1, 0);

INSERT INTO prjst (PrjStId, PrjStDe) VALUES (1, 'Estimating'), (2, 'Awarded'), (3, 'Closed');
INSERT INTO prjstph (PrjStPhId, PrjStId, PrjStPhDe, PrjStPhSequence) VALUES (1, 1, 'Bidding', 1), (2, 2, 'In Progress', 2), (3, 3, 'Complete', 3);
INSERT INTO prjty (PrjTyId, PrjTyDe, PrjTyCode) VALUES (0, 'Template', 'TPL'), (1, 'Estimate', 'EST'), (2, 'Contract', 'CON');
INSERT INTO umid (UmId, UmDesc, UmTypeId, UmPsType, UmPsConversion) VALUES
 ('EA', 'Each', '3301', 'Count', 1), ('LF', 'Linear Foot', '3302', 'Length', 1), ('SF', 'Square Foot', '3303', 'Area', 1),
 ('SY', 'Square Yard', '3303', 'Area', 9), ('CY', 'Cubic Yard', '3304', 'Volume', 1), ('HR', 'Hour', '3305', 'Time', 1),
 ('DAY', 'Day', '3305', 'Time', 8), ('LS', 'Lump Sum', '3301', 'Count', 1), ('TON', 'Ton', '3301', 'Count', 1);
INSERT INTO cmocostsource (CmoCostSourceId, CmoCostSourceDesc) VALUES (1, 'Detail'), (2, 'Plug'), (3, 'Quote');
INSERT INTO cmoresty (CmoResTyId, CmoResTyDe) VALUES (100, 'Labor'), (200, 'Equipment'), (210, 'Rental Equipment'), (300, 'Material'), (400, 'Subcontract'), (500, 'Other');
INSERT INTO cmopayty (CmoPayTyId, CmoPayTyDe, CmoPayType) VALUES (1, 'Contract', 1), (2, 'Change Order', 2), (3, 'Overhead', 3), (4, 'Alternate', 4);
INSERT INTO cmopayst (CmoPayStId, CmoPayStDesc) VALUES (1, 'Active'), (2, 'Alternate'), (3, 'Excluded');
INSERT INTO cmopayrvw (CmoPayRvwId, CmoPayRvwDesc) VALUES (1, 'Not Reviewed'), (2, 'Reviewed');
INSERT INTO arimastatus (AriMaStatusId, AriMaStatusDe) VALUES (1, 'Draft'), (2, 'Submitted'), (3, 'Paid');
INSERT INTO corst (CorStId, CorStDe, CorStSeq, CmoPaySt) VALUES (10, 'Pending', 1, 2), (15, 'Reviewing', 2, 3), (20, 'Estimating', 3, 2), (30, 'Approved', 4, 1), (31, 'Denied', 5, 3), (40, 'Archived', 6, 1);
INSERT INTO cmoreslifuel (CmoResLiFuelId, CmoResLiFuelDesc, CmoResLiFuelRate, CmoResLiFuelUm) VALUES
 (1, 'Off-road Diesel', 3.50, 'GAL'), (2, 'Gasoline', 3.75, 'GAL'), (3, 'Highway Diesel', 4.10, 'GAL');
INSERT INTO timepay_type (TimePayTypeId, TimePayTypeDesc, TimePayTypeActive) VALUES (1, 'Regular', 1), (2, 'Overtime', 1);
INSERT INTO trade (TdeId, TdeCode, TdeDesc, TradeLevel, TradeUm) VALUES (1, '01', 'General Requirements', 1, 'LS'), (2, '31', 'Earthwork', 1, 'CY');
INSERT INTO forms (id, name) VALUES (1, 'frmMaster');

-- Cost database: the template project (PrjTyId 0) named by 'Defaualt Cost DB' and usersettings.CostModelTemplate.
INSERT INTO prjma (PrjMaId, PrjMaDe, PrjTyId, PrjStPhId, PrjMaOwn, PrjMaEstId, PrjMaPreBidMan, PrjMaContPrice, PrjMaTotCost, PrjMaDirCost, PrjMaOhCost,
  AlvariaCrBy, AlvariaCrByDa, AlvariaMoBy, AlvariaMoByDa)
VALUES (1000, 'Cost Database', 0, 1, 1, 1, 0, 0, 0, 0, 0, 1, NOW(), 1, NOW());
