-- Seed for a run (instance database prirolio_demo): the login's company, contact and profile, the settings and
-- lookup rows the start reads (entity 3, 14, 15, 26, 27, 33, 36, ...), and the cost database template project.
INSERT INTO addcoma (AddCoNu, AddCoNm, AddCoAbb, AddCoPh, AddCoAdd, AddCoCi, AddCoSt, AddCoZi, ParentId, Inactive, AlvariaCrBy, AlvariaCrByDa)
VALUES (1, 'Prirolio Demo Company', 'PDC', '555-0100', '1 Main Street', 'Springfield', 'ST', '00000', NULL, 0, 1, NOW());
INSERT INTO addcocn (AddCoCnId, AddCoNu, AddCnFn, AddCnLn, AddCnEm, AddCnPhMob, AddCnTi, AddCnInAct, ResourceTracking, AlvariaUser, AlvariaCrBy, AlvariaCrByDa)
VALUES (1, 1, 'Demo', 'Administrator', 'admin@example.com', '555-0101', 'Administrator', 0, 0, 1, 1, NOW());
INSERT INTO usersettings (UserId, ContactId, AlvariaUserName, UserDirectory, CostModelTemplate, EmailApplication, ProposalUnitPrice,
  ProposalHideTotals, ProposalSendHtml, PayItemIncrement, CostItemCostSource, PayItemCostSource, CostModelUnit, LoadProjectStatus, NewProjectStatus,
  CostModelViewMode, UserDefInstance, Admin, ResourceId)
VALUES ('admin@example.com', 1, 'admin@example.com', '/tmp/prirolio/', 1000, 1, 0, 0, 0, 10, 1, 1, 'EA', '%', 1, 0, 'prirolio_demo', 1, 1);
-- The user's own labour resource, as Contacts > Create Resource makes it for the contact and My Settings > Resource
-- picks it (Enter Time books the user's hours on it).
INSERT INTO cmoresli (CmoResLiUi, CmoResLiDe, CmoResLiTy, CmoResLiUm, CmoResLiBr, ProductionBased, InActive, Actual, Contact)
VALUES (1, 'Demo Administrator', 100, 'HR', 40, 0, 0, 1, 1);

INSERT INTO settings_instance (SettingId, SettingValue, SettingModule, SettingDataType, SettingNote) VALUES
 ('Company Abbreviation', 'PDC', 'Company', 'Text', NULL),
 ('Logging Days', '30', 'Company', 'Integer', NULL),
 ('Default Markup', '10', 'Cost Model', 'Decimal', 'Percent added to cost for a new pay item'),
 ('Defaualt Cost DB', '1000', 'Cost Model', 'Integer', 'Template project used as the cost database'),
 ('Time Tracking', '0', 'Module', 'Boolean', NULL),
 ('Project Mask', '', 'Projects', 'Text', NULL),
 ('Project Folders', '1', 'Projects', 'Boolean', 'A new project gets its folders under the user''s directory'),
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
 ('Default Cost DB', '1000', 'Cost Model', 'Integer', 'Template project used as the cost database'),
 ('Locations', '0', 'Cost Model', 'Boolean', 'Work task group take-off by location'),
 ('PlanswiftStorage', '', 'Cost Model', 'Text', 'PlanSwift storage of the templates'),
 ('Project Submit Status', '4', 'Projects', 'Integer', 'Project status after Save and Submit of a proposal'),
 ('Proposal Pricing', '0', 'Proposals', 'Boolean', 'Proposal line items and pricing'),
 ('Default Proposal Report', '', 'Proposals', 'Integer', 'Stored report for proposals (empty: the built-in one)'),
 ('Proposal File Name Pattern', '{Proposal}_{Company}_{Project}_{Date:yyyyMMdd_HHmmss}_{PropCompany}', 'Proposals', 'Text', NULL),
 ('Header Report', '', 'Reports', 'Integer', 'Stored report used as the report header (empty: the built-in one)'),
 ('Home', '1', 'Module', 'Boolean', 'Report module'), ('Projects', '1', 'Module', 'Boolean', 'Report module'),
 ('Cost Model', '1', 'Module', 'Boolean', 'Report module'),
 ('SMTP Host', 'localhost', 'Email', 'Text', 'Outgoing mail server (the SMTP stand-in of stubs/Smtp for runs)'),
 ('SMTP Port', '2525', 'Email', 'Integer', NULL), ('SMTP Username', 'prirolio', 'Email', 'Text', NULL),
 ('SMTP Secret', 'smtp-demo', 'Email', 'Text', NULL);
-- The user settings the code reads (GetUserSetting, and the ribbon pages and groups of SetModulePermissions), at the
-- program's own defaults: an admin switches them in Edit User.
INSERT INTO settings_user (UserId, SettingId, SettingValue, SettingType, SettingModule, SettingDataType) VALUES
 ('admin@example.com', 'Admin', '1', 0, 'User', 'Boolean'),
 ('admin@example.com', 'Prirolio Home', '1', 1, 'User', 'Boolean'),
 ('admin@example.com', 'Projects', '1', 1, 'User', 'Boolean'),
 ('admin@example.com', 'Time Tracking', '0', 1, 'User', 'Boolean'),
 ('admin@example.com', 'Employees', '0', 0, 'Module', 'Boolean'), ('admin@example.com', 'Cost DB', '1', 0, 'Module', 'Boolean'),
 ('admin@example.com', 'PriroLio Global Libraries', '0', 0, 'Module', 'Boolean'),
 ('admin@example.com', 'New Outlook', '0', 1, 'User', 'Boolean'), ('admin@example.com', 'VOIP Service', '', 1, 'User', 'Text'),
 ('admin@example.com', 'Default Um', '', 1, 'User', 'Text'), ('admin@example.com', 'Default Project Type', '', 1, 'User', 'Text'),
 ('admin@example.com', 'Default State', '', 1, 'User', 'Text'), ('admin@example.com', 'Project Template Folder', '', 1, 'User', 'Text'),
 ('admin@example.com', 'Load All Pay Items', '0', 1, 'User', 'Boolean'), ('admin@example.com', 'Load All Work Tasks', '0', 1, 'User', 'Boolean'),
 ('admin@example.com', 'Create OH Pay Item', '0', 1, 'User', 'Boolean'), ('admin@example.com', 'Default OH Pay Item', '', 1, 'User', 'Text');

INSERT INTO entity (EntityId, EntityCode, EntityDescription, EntitySystem, EntityTable) VALUES
 (1, 'rfqtype', 'RFQ Type', 1, 'entityitems'), (2, 'qteitemtype', 'Quote Item Type', 1, 'entityitems'),
 (3, 'wotype', 'Work Order Type', 1, 'entityitems'), (4, 'scopegroup', 'Scope Group', 1, 'entityitems'),
 (5, 'rfistatus', 'RFI Status', 1, 'entityitems'), (6, 'submst', 'Submittal Status', 1, 'entityitems'),
 (7, 'taskstatus', 'Task Status', 1, 'entityitems'), (8, 'tasktype', 'Task Type', 1, 'entityitems'),
 (9, 'taskcategory', 'Task Category', 1, 'entityitems'), (10, 'taskpriority', 'Task Priority', 1, 'entityitems'),
 (11, 'prjcontactcategory', 'Project Contact Category', 1, 'entityitems'), (12, 'rfqcnstatus', 'RFQ Contact Status', 1, 'entityitems'),
 (14, 'prjstate', 'Project State', 1, 'entityitems'), (15, 'prjrole', 'Project Role', 1, 'entityitems'),
 (17, 'blustatus', 'Dig Notice Status', 1, 'entityitems'), (18, 'payhiststatus', 'Pay History Status', 1, 'entityitems'),
 (19, 'prcrespassigntype', 'Process Responsibility', 1, 'entityitems'), (23, 'cosaccqtysource', 'Cost Account Qty Source', 1, 'entityitems'),
 (24, 'payitemtype', 'Pay Item Type', 1, 'entityitems'), (25, 'fiscalcycle', 'Fiscal Cycle', 1, 'entityitems'),
 (26, 'prjpriority', 'Project Priority', 1, 'entityitems'), (27, 'rpttype', 'Report Type', 1, 'entityitems'),
 (29, 'expensestatus', 'Expense Status', 1, 'entityitems'), (30, 'softcosttype', 'Soft Cost Type', 1, 'entityitems'),
 (31, 'softcostcalctype', 'Soft Cost Calculation', 1, 'entityitems'), (32, 'softcostcalcitem', 'Soft Cost Applies To', 1, 'entityitems'),
 (33, 'umtype', 'Unit Type', 1, 'entityitems'), (36, 'rptmodule', 'Report Module', 1, 'entityitems'),
 (37, 'costmodelview', 'Cost Model View', 1, 'entityitems');
-- Item ids are the values the code stores and compares (a closed task 1, a new submittal 10, RFQ contact 75-77, ...).
INSERT INTO entityitems (EntityItemId, EntityId, EntityItemDesc, EntityItemSequence, EntityItemSystem, EntityInActive, EntityItemCode) VALUES
 (1, 1, 'Pay-Cost Material', 1, 1, 0, NULL), (2, 1, 'Pay-Cost Subcontract', 2, 1, 0, NULL), (3, 1, 'Resource', 3, 1, 0, NULL),
 (1, 2, 'Pay-Cost Material', 1, 1, 0, NULL), (2, 2, 'Pay-Cost Subcontract', 2, 1, 0, NULL), (3, 2, 'Resource', 3, 1, 0, NULL),
 (1, 3, 'Change Order', 1, 1, 0, NULL), (2, 3, 'Work Order', 2, 1, 0, NULL),
 (401, 4, 'Inclusions', 1, 1, 0, NULL), (402, 4, 'Exclusions', 2, 1, 0, NULL), (403, 4, 'Clarifications', 3, 1, 0, NULL),
 (1, 5, 'Draft', 1, 1, 0, NULL), (2, 5, 'Sent', 2, 1, 0, NULL), (3, 5, 'Answered', 3, 1, 0, NULL), (4, 5, 'Closed', 4, 1, 0, NULL),
 (10, 6, 'Pending', 1, 1, 0, 'P'), (20, 6, 'Submitted', 2, 1, 0, 'S'), (30, 6, 'Approved', 3, 1, 0, 'A'),
 (40, 6, 'Approved as Noted', 4, 1, 0, 'AN'), (50, 6, 'Revise and Resubmit', 5, 1, 0, 'R'), (60, 6, 'Rejected', 6, 1, 0, 'X'),
 (701, 7, 'Open', 1, 1, 0, NULL), (1, 7, 'Closed', 2, 1, 0, NULL),
 (801, 8, 'Task', 1, 1, 0, NULL), (802, 8, 'Issue', 2, 1, 0, NULL), (803, 8, 'Punch List', 3, 1, 0, NULL),
 (901, 9, 'Estimating', 1, 1, 0, NULL), (902, 9, 'Project Management', 2, 1, 0, NULL), (903, 9, 'Field', 3, 1, 0, NULL),
 (1001, 10, 'High', 1, 1, 0, NULL), (1002, 10, 'Normal', 2, 1, 0, NULL), (1003, 10, 'Low', 3, 1, 0, NULL),
 (1101, 11, 'Owner', 1, 1, 0, NULL), (1102, 11, 'General Contractor', 2, 1, 0, NULL), (1103, 11, 'Subcontractor', 3, 1, 0, NULL),
 (1104, 11, 'Supplier', 4, 1, 0, NULL),
 (75, 12, 'Added', 1, 1, 0, NULL), (76, 12, 'Sent', 2, 1, 0, NULL), (77, 12, 'Quoted', 3, 1, 0, NULL),
 (1401, 14, 'Active', 1, 1, 0, NULL), (1402, 14, 'On Hold', 2, 1, 0, NULL),
 (1501, 15, 'Project Manager', 1, 1, 0, NULL), (1502, 15, 'Estimator', 2, 1, 0, NULL),
 (1, 17, 'Active', 1, 1, 0, NULL), (2, 17, 'Closed', 2, 1, 0, NULL),
 (1, 18, 'Active', 1, 1, 0, NULL), (2, 18, 'Inactive', 2, 1, 0, NULL),
 (1901, 19, 'Contact', 1, 1, 0, NULL), (1902, 19, 'Project Role', 2, 1, 0, NULL),
 (1, 23, 'Installed (work tasks)', 1, 1, 0, NULL), (2, 23, 'Entered', 2, 1, 0, NULL),
 (1, 24, 'Pay Item', 1, 1, 0, NULL), (2, 24, 'Overhead', 2, 1, 0, NULL),
 (2501, 25, 'This Year', 1, 1, 0, NULL), (2502, 25, 'Next Year', 2, 1, 0, NULL),
 (2601, 26, 'High', 1, 1, 0, NULL), (2602, 26, 'Normal', 2, 1, 0, NULL), (2603, 26, 'Low', 3, 1, 0, NULL),
 (1, 27, 'Prirolio Database', 1, 1, 0, NULL), (2, 27, 'Stored Connection', 2, 1, 0, NULL),
 (1, 29, 'Open', 1, 1, 0, NULL), (2, 29, 'Submitted', 2, 1, 0, NULL), (3, 29, 'Approved', 3, 1, 0, NULL),
 (1, 30, 'Overhead', 1, 1, 0, NULL), (2, 30, 'Labor Burden', 2, 1, 0, NULL), (3, 30, 'Insurance', 3, 1, 0, NULL), (4, 30, 'Tax', 4, 1, 0, NULL),
 (1, 31, 'Unit Amount', 1, 1, 0, NULL), (2, 31, 'Lump Sum', 2, 1, 0, NULL), (3, 31, 'Note', 3, 1, 0, NULL), (4, 31, 'Percent of Cost', 4, 1, 0, NULL),
 (1, 32, 'Pay Items', 1, 1, 0, NULL), (2, 32, 'Project', 2, 1, 0, NULL),
 (3301, 33, 'Count', 1, 1, 0, NULL), (3302, 33, 'Length', 2, 1, 0, NULL), (3303, 33, 'Area', 3, 1, 0, NULL),
 (3304, 33, 'Volume', 4, 1, 0, NULL), (3305, 33, 'Time', 5, 1, 0, NULL),
 (3601, 36, 'Home', 1, 1, 0, NULL), (3602, 36, 'Projects', 2, 1, 0, NULL), (3603, 36, 'Cost Model', 3, 1, 0, NULL),
 (1, 37, 'Pay Items', 1, 1, 0, NULL), (2, 37, 'Pay Items and Work Tasks', 2, 1, 0, NULL);

INSERT INTO prjst (PrjStId, PrjStDe) VALUES (1, 'Estimating'), (2, 'Awarded'), (3, 'Closed');
INSERT INTO prjstph (PrjStPhId, PrjStId, PrjStPhDe, PrjStPhSequence) VALUES (1, 1, 'Bidding', 1), (2, 2, 'In Progress', 2), (3, 3, 'Complete', 3),
 (4, 1, 'Submitted', 1);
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
INSERT INTO arimastatus (AriMaStatusId, AriMaStatusDe) VALUES (1, 'Draft'), (2, 'Submitted'), (3, 'Approved'), (4, 'Paid'), (6, 'Rejected');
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

-- The project folder template (Create/Update Prj Directory): one folder for each folder setting above, by its name.
INSERT INTO projectfolders (ProjectFolderId, ProjectFolderDesc) VALUES
 (1, 'Estimate'), (2, 'RFI'), (3, 'RFQ'), (4, 'Submittals'), (5, 'Proposals'), (6, 'Setup'), (7, 'Change Orders'), (8, 'Billing'),
 (9, 'Tasks'), (10, 'Dig Notices'), (11, 'Budget');

-- One stored report (Report Manager, a Home report button) in the layout format of the report stand-in
-- (stubs/DevExpress/Reports/ReportLayout.vb), on the instance database (data source type 1).
INSERT INTO rptmaster (rptId, rptDescription, Module, rptDataSourceType, rptNotes, rptFile, AlvariaCrBy, AlvariaCrByDa) VALUES
 (1, 'Project List', 'Home', 1, 'Projects with their contract price', '<XtraReportsLayout><Report Type="XtraReport" Name="rptProjectList" DisplayName="Project List" DataMember="Projects">
<Band Type="ReportHeaderBand" Name="ReportHeader" Bounds="0,0,650,40"><Control Type="XRLabel" Name="lblTitle" Text="Project List" Bounds="0,0,650,30" Font="Arial,14,1" /></Band>
<Band Type="DetailBand" Name="Detail" Bounds="0,0,650,22">
<Control Type="XRLabel" Name="lblPrjMaId" Bounds="0,0,80,20"><Expression Event="BeforePrint" Property="Text" Text="[PrjMaId]" /></Control>
<Control Type="XRLabel" Name="lblPrjMaDe" Bounds="80,0,370,20"><Expression Event="BeforePrint" Property="Text" Text="[PrjMaDe]" /></Control>
<Control Type="XRLabel" Name="lblPrjMaContPrice" TextFormatString="{0:c2}" Bounds="450,0,200,20"><Expression Event="BeforePrint" Property="Text" Text="[PrjMaContPrice]" /></Control>
</Band>
<SqlDataSource Name="sqlDataSource1" ConnectionName=""><Query Name="Projects"><Sql>SELECT PrjMaId, PrjMaDe, PrjMaContPrice FROM prjma WHERE PrjTyId &lt;&gt; 0 ORDER BY PrjMaId</Sql></Query></SqlDataSource>
</Report></XtraReportsLayout>', 1, NOW());

-- A second report, of one project (its "Project" parameter, set by the Projects and Cost Model buttons): the project's pay items.
INSERT INTO rptmaster (rptId, rptDescription, Module, rptDataSourceType, rptNotes, rptFile, AlvariaCrBy, AlvariaCrByDa) VALUES
 (2, 'Project Pay Items', 'Projects', 1, 'The pay items of one project', '<XtraReportsLayout><Report Type="XtraReport" Name="rptProjectPayItems" DisplayName="Project Pay Items" DataMember="PayItems">
<Band Type="ReportHeaderBand" Name="ReportHeader" Bounds="0,0,650,40"><Control Type="XRLabel" Name="lblTitle" Text="Project Pay Items" Bounds="0,0,650,30" Font="Arial,14,1" /></Band>
<Band Type="DetailBand" Name="Detail" Bounds="0,0,650,22">
<Control Type="XRLabel" Name="lblCmoPayNo" Bounds="0,0,80,20"><Expression Event="BeforePrint" Property="Text" Text="[CmoPayNo]" /></Control>
<Control Type="XRLabel" Name="lblCmoPayDe" Bounds="80,0,370,20"><Expression Event="BeforePrint" Property="Text" Text="[CmoPayDe]" /></Control>
<Control Type="XRLabel" Name="lblCmoPayTot" TextFormatString="{0:c2}" Bounds="450,0,200,20"><Expression Event="BeforePrint" Property="Text" Text="[CmoPayTot]" /></Control>
</Band>
<SqlDataSource Name="sqlDataSource1" ConnectionName=""><Query Name="PayItems"><Sql>SELECT CmoPayNo, CmoPayDe, CmoPayTot FROM cmopayma WHERE PrjMaId = @Project AND CorMaId = 0 ORDER BY CmoPayNo</Sql><Parameter Name="Project" Type="System.Int32" Expression="?Project" /></Query></SqlDataSource>
<Parameter Name="Project" Type="System.Int32" Value="0" Description="Project" Visible="False" />
</Report></XtraReportsLayout>', 1, NOW());

-- One dashboard (Dashboards, a Home dashboard button): its XML (dashboard stand-in, stubs/DevExpress/Other/DashboardCommon.vb)
-- is a document; data source type 1 connects it to the instance database.
INSERT INTO docmaster (DocMaId, DocMaDe, DocumentFileExtension, DocMaDa, DocMaBlob) VALUES
 (1, 'Projects dashboard', 'xml', NOW(), '<Dashboard><Title Text="Projects" /><DataSources>
<SqlDataSource Name="Projects" ComponentName="dashboardSqlDataSource1"><Connection Name="prirolio" ProviderKey="MySql"><Parameters>
<Parameter Name="server" Value="127.0.0.1" /><Parameter Name="port" Value="3306" /><Parameter Name="database" Value="prirolio_demo" />
<Parameter Name="userid" Value="prirolio" /><Parameter Name="password" Value="prirolio-db" /></Parameters></Connection>
<Query Type="CustomSqlQuery" Name="Projects"><Sql>SELECT PrjMaId, PrjMaDe, PrjMaContPrice, PrjMaTotCost FROM prjma WHERE PrjTyId &lt;&gt; 0</Sql></Query>
</SqlDataSource></DataSources>
<Items><Grid ComponentName="prjGridProjects" Name="Projects" DataSource="dashboardSqlDataSource1" DataMember="Projects" /></Items></Dashboard>');
INSERT INTO dashboard (DashboardId, DashboardDesc, DashboardDataSource, DocumentId, Module, CreatedBy, CreatedDate) VALUES
 (1, 'Project Summary', '1', 1, 'Home', 1, NOW());
-- A second dashboard, of one project (its "Project" parameter): the project's pay items.
INSERT INTO docmaster (DocMaId, DocMaDe, DocumentFileExtension, DocMaDa, DocMaBlob) VALUES
 (2, 'Project pay items dashboard', 'xml', NOW(), '<Dashboard><Title Text="Project Pay Items" /><Parameters><Parameter Name="Project" Type="System.Int32" Value="0" Visible="false" /></Parameters><DataSources>
<SqlDataSource Name="PayItems" ComponentName="dashboardSqlDataSource1"><Connection Name="prirolio" ProviderKey="MySql"><Parameters>
<Parameter Name="server" Value="127.0.0.1" /><Parameter Name="port" Value="3306" /><Parameter Name="database" Value="prirolio_demo" />
<Parameter Name="userid" Value="prirolio" /><Parameter Name="password" Value="prirolio-db" /></Parameters></Connection>
<Query Type="CustomSqlQuery" Name="PayItems"><Sql>SELECT CmoPayNo, CmoPayDe, CmoPayQt, CmoPayTot FROM cmopayma WHERE PrjMaId = @Project AND CorMaId = 0</Sql>
<Parameter Name="Project" Type="DevExpress.DataAccess.Expression">(System.Int32)(?Project)</Parameter></Query>
</SqlDataSource></DataSources>
<Items><Grid ComponentName="prjGridPayItems" Name="Pay Items" DataSource="dashboardSqlDataSource1" DataMember="PayItems" /></Items></Dashboard>');
INSERT INTO dashboard (DashboardId, DashboardDesc, DashboardDataSource, DocumentId, Module, CreatedBy, CreatedDate) VALUES
 (2, 'Project Pay Items', '1', 2, 'Cost Model', 1, NOW());
