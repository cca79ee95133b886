-- Seed for a run (system database): one login, two instances, the login's access to them.
-- Login: admin@example.com / demo, the e-mail address of the user's contact (the program mails to and signs in with the
-- login). Passwords are compared as stored (plain text) by frmMaster.4.vb.
-- MinimumVersion is the build's own version (1.0.0), the licence runs to 2099: both checks stay in force and pass.
INSERT INTO `User` (UserId, UserPw, UserStatus, UserDefInstance) VALUES ('admin@example.com', 'demo', 100, 'prirolio_demo');
INSERT INTO Instance (InstanceId, InstanceDesc, InstanceServer, InstancePort, InstanceDbUser, InstanceDbPw, MinimumVersion, LicenseExpiration, DatabaseLastUpdateId)
VALUES ('prirolio_demo', 'Prirolio Demo Company', '127.0.0.1', 3306, 'prirolio', 'prirolio-db', '1.0.0', '2099-12-31', 0);
INSERT INTO userinstance (UserId, InstanceId, CompanyId) VALUES ('admin@example.com', 'prirolio_demo', 1);
-- The vendor's own instance (company 1092: the Address Book shows its "Prirolio Admin" page there), which the seeded
-- admin may also open: the log-in then offers the choice. start-db.sh makes its database like every instance's.
INSERT INTO Instance (InstanceId, InstanceDesc, InstanceServer, InstancePort, InstanceDbUser, InstanceDbPw, MinimumVersion, LicenseExpiration, DatabaseLastUpdateId)
VALUES ('prirolio_1092', 'Prirolio (vendor)', '127.0.0.1', 3306, 'prirolio', 'prirolio-db', '1.0.0', '2099-12-31', 0);
INSERT INTO userinstance (UserId, InstanceId, CompanyId) VALUES ('admin@example.com', 'prirolio_1092', 1092);
INSERT INTO seiexceptionsstatus (AlvariaExceptionsStatusId, AlvariaExceptionsStatusDesc) VALUES (1, 'New'), (2, 'Reviewed'), (3, 'Closed');
-- A few Master Format entries for Import Master Format (Trades): divisions at the root, their sections under them.
INSERT INTO masterformat (MasterFormatId, Code, MasterFormatCode, ParentId, MasterFormatDesc) VALUES
 (1, '01', '01 00 00', NULL, 'General Requirements'), (2, '03', '03 00 00', NULL, 'Concrete'),
 (3, '03', '03 30 00', 2, 'Cast-in-Place Concrete'), (4, '31', '31 00 00', NULL, 'Earthwork'),
 (5, '31', '31 23 00', 4, 'Excavation and Fill'), (6, '32', '32 00 00', NULL, 'Exterior Improvements'),
 (7, '32', '32 12 00', 6, 'Flexible Paving'), (8, '33', '33 00 00', NULL, 'Utilities'), (9, '33', '33 10 00', 8, 'Water Utilities');
