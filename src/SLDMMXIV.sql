-- The program's database SLDMMXIV.sdf (clsGlobals.SdfFileName), made by the build (src/EvsaTia.vbproj,
-- target MakeDatabase) beside the program. With the SQL Server Compact stand-in in stubs/ the .sdf is a
-- SQLite file. Plain schema of every table the code reads or writes, and the rows its jobs need. The
-- services, account codes, notifications and percents are a sample set, not an official list.

-- The password check value that the stand-in keeps for the password of clsST3Data's connection string,
-- as SqlCeEngine.CreateDatabase writes it: the file opens with that password only.
PRAGMA user_version = 1599107831;

-- Licence store (frmStartUp.clsProductKey): ships empty, no key rows.
CREATE TABLE Table_Service (ID bigint PRIMARY KEY, pKey nvarchar (4000), pKeyAccepted bit, PDate datetime,
  Description nvarchar (4000), MachineCode nvarchar (255), MachineInfo nvarchar (255), Tag nvarchar (255), Comments nvarchar (255));

-- Client register (clsRegister, frmClients). ID is not an identity: clsRegister gives MAX(ID) + 1.
CREATE TABLE Tbl_Register (ID bigint PRIMARY KEY, Code nvarchar (255) DEFAULT (''), AssesseeName nvarchar (255) DEFAULT (''),
  STCNo nvarchar (255) DEFAULT (''), PremisesCode nvarchar (255) DEFAULT (''), Constitution nvarchar (255) DEFAULT (''),
  Status bit, Comments nvarchar (255) DEFAULT (''), Description nvarchar (4000) DEFAULT (''), Created datetime, Modified datetime,
  OpeningBalance bigint, ClosingBalance bigint);

-- ID is an identity; deleting or renumbering a register row takes its addresses with it.
CREATE TABLE Tbl_Address (ID INTEGER PRIMARY KEY AUTOINCREMENT, RegisterID bigint, AddressLine1 nvarchar (255) DEFAULT (''),
  AddressLine2 nvarchar (255) DEFAULT (''), PIN nvarchar (255) DEFAULT (''), Phone nvarchar (255) DEFAULT (''),
  Commissionerate nvarchar (255) DEFAULT (''), Division nvarchar (255) DEFAULT (''), Range nvarchar (255) DEFAULT (''),
  Status bit, Comment nvarchar (255) DEFAULT (''), Description nvarchar (4000) DEFAULT (''), Created datetime, Modified datetime,
  CONSTRAINT Address_Register FOREIGN KEY (RegisterID) REFERENCES Tbl_Register (ID) ON DELETE CASCADE ON UPDATE CASCADE);

CREATE TABLE Tbl_Service (ID bigint PRIMARY KEY, Service nvarchar (255), Code nvarchar (255), SubClause nvarchar (255),
  Status bit, Comment nvarchar (255), Description nvarchar (4000), Created datetime, Modified datetime);

-- Account codes of each service (clsST3Data.ServiceTable joins them to Tbl_Service).
CREATE TABLE Tbl_AcCode (Service_ID bigint PRIMARY KEY, Tax nvarchar (255), EduCess nvarchar (255), SHECess nvarchar (255),
  Interest nvarchar (255), Penalty nvarchar (255), Deduction nvarchar (255), Status bit, Comment nvarchar (255),
  Description nvarchar (4000), Created datetime, Modified datetime);

CREATE TABLE Tbl_Abt_Notification (ID bigint PRIMARY KEY, Service_ID bigint, Notification nvarchar (255), Status bit,
  Comment nvarchar (255), Description nvarchar (4000), Created datetime, Modified datetime);
CREATE TABLE Tbl_Abt_Notification_SlNo (ID bigint PRIMARY KEY, Abt_NotificationID bigint, SerialNo nvarchar (255),
  AbatePercent decimal (18, 2), Status bit, Comment nvarchar (255), Description nvarchar (4000), Created datetime,
  Modified datetime, EffectiveDate nvarchar (255));
CREATE TABLE Tbl_Exc_Notification (ID bigint PRIMARY KEY, Service_ID bigint, Notification nvarchar (255), Status bit,
  Comment nvarchar (255), Description nvarchar (4000), Created datetime, Modified datetime);
CREATE TABLE Tbl_Exc_Notification_SlNo (ID bigint PRIMARY KEY, Exc_NotificationID bigint, SerialNo nvarchar (255),
  ExcemptPercent decimal (18, 2), Status bit, Comment nvarchar (255), Description nvarchar (4000), Created datetime,
  Modified datetime, EffectiveDate nvarchar (255));

-- Share of the tax paid by the provider and by the receiver under reverse charge, per service.
CREATE TABLE Tbl_Reverse_Provider (ID bigint PRIMARY KEY, ServiceID bigint, ReverseCharge decimal (18, 2), Status bit,
  Comment nvarchar (255), Description nvarchar (4000));
CREATE TABLE Tbl_Reverse_Receiver (ID bigint PRIMARY KEY, ServiceID bigint, ReverseCharge decimal (18, 2), Status bit,
  Comment nvarchar (255), Description nvarchar (4000));

-- The sample assessee (frmStartUp.RestoreFromRecentBackup looks for exactly this row).
INSERT INTO Tbl_Register VALUES (21, 'SA6857TK', 'SAMPLE ASSESSEE', 'AAAAA0000AST001', 'PC0001', 'Proprietorship/Individual', 1,
  '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00', 0, 0);
INSERT INTO Tbl_Address (RegisterID, AddressLine1, AddressLine2, PIN, Phone, Commissionerate, Division, Range, Status, Comment,
  Description, Created, Modified) VALUES (21, '1 SAMPLE STREET', 'SAMPLE TOWN', '600001', '0440000000', '001', '01', '01', 1,
  'SAMPLE COMMISSIONERATE', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00');

INSERT INTO Tbl_Service (ID, Service, Code, SubClause, Status, Comment, Description, Created, Modified) VALUES
 (1, 'Advertising Agency Service', '001', '65(105)(e)', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (2, 'Banking and Other Financial Services', '029', '65(105)(zm)', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (3, 'Business Auxiliary Services', '043', '65(105)(zzb)', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (4, 'Commercial Training or Coaching Services', '044', '65(105)(zzc)', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (5, 'Construction of Residential Complex Services', '080', '65(105)(zzzh)', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (6, 'Goods Transport Agency Services', '058', '65(105)(zzp)', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (7, 'Legal Consultancy Services', '114', '65(105)(zzzzm)', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (8, 'Management or Business Consultant Services', '017', '65(105)(r)', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (9, 'Manpower Recruitment or Supply Agency Services', '009', '65(105)(k)', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (10, 'Renting of Immovable Property Services', '100', '65(105)(zzzz)', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (11, 'Rent-a-Cab Scheme Operator Services', '012', '65(105)(o)', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (12, 'Security Agency Services', '022', '65(105)(w)', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (13, 'Short-term Accommodation Services', '067', '65(105)(zzzzw)', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (14, 'Tour Operator Services', '011', '65(105)(n)', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (15, 'Works Contract Services', '090', '65(105)(zzzza)', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (16, 'Other Taxable Services', '120', '65(105)(zzzzz)', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00');

-- Tax, education cess, secondary and higher education cess, interest (other receipts), penalty, deduct refunds.
INSERT INTO Tbl_AcCode (Service_ID, Tax, EduCess, SHECess, Interest, Penalty, Deduction, Status, Comment, Description, Created, Modified) VALUES
 (1, '00440013', '00440298', '00440426', '00440016', '00440017', '00440018', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (2, '00440045', '00440298', '00440426', '00440046', '00440047', '00440048', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (3, '00440225', '00440298', '00440426', '00440226', '00440227', '00440228', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (4, '00440229', '00440298', '00440426', '00440230', '00440231', '00440232', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (5, '00440331', '00440298', '00440426', '00440332', '00440333', '00440334', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (6, '00440262', '00440298', '00440426', '00440263', '00440264', '00440265', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (7, '00441033', '00440298', '00440426', '00441034', '00441035', '00441036', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (8, '00440041', '00440298', '00440426', '00440042', '00440043', '00440044', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (9, '00440029', '00440298', '00440426', '00440030', '00440031', '00440032', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (10, '00440353', '00440298', '00440426', '00440354', '00440355', '00440356', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (11, '00440033', '00440298', '00440426', '00440034', '00440035', '00440036', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (12, '00440057', '00440298', '00440426', '00440058', '00440059', '00440060', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (13, '00441089', '00440298', '00440426', '00441090', '00441093', '00441092', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (14, '00440025', '00440298', '00440426', '00440026', '00440027', '00440028', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (15, '00440366', '00440298', '00440426', '00440367', '00440368', '00440369', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (16, '00441089', '00440298', '00440426', '00441090', '00441093', '00441092', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00');

-- Abatements: AbatePercent is the part of the value abated.
INSERT INTO Tbl_Abt_Notification (ID, Service_ID, Notification, Status, Comment, Description, Created, Modified) VALUES
 (1, 5, '26/2012-ST', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (2, 6, '26/2012-ST', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (3, 11, '26/2012-ST', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (4, 13, '26/2012-ST', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (5, 14, '26/2012-ST', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00');
INSERT INTO Tbl_Abt_Notification_SlNo (ID, Abt_NotificationID, SerialNo, AbatePercent, Status, Comment, Description, Created, Modified, EffectiveDate) VALUES
 (1, 1, '12', 75, 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00', '2012-07-01'),
 (2, 2, '7', 75, 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00', '2012-07-01'),
 (3, 3, '9', 60, 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00', '2012-07-01'),
 (4, 4, '6', 40, 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00', '2012-07-01'),
 (5, 5, '10', 75, 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00', '2012-07-01'),
 (6, 5, '11', 90, 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00', '2012-07-01');

-- Exemptions: ExcemptPercent is the part of the value exempted.
INSERT INTO Tbl_Exc_Notification (ID, Service_ID, Notification, Status, Comment, Description, Created, Modified) VALUES
 (1, 4, '25/2012-ST', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (2, 6, '25/2012-ST', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (3, 7, '25/2012-ST', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00'),
 (4, 15, '25/2012-ST', 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00');
INSERT INTO Tbl_Exc_Notification_SlNo (ID, Exc_NotificationID, SerialNo, ExcemptPercent, Status, Comment, Description, Created, Modified, EffectiveDate) VALUES
 (1, 1, '9', 100, 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00', '2012-07-01'),
 (2, 2, '21', 100, 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00', '2012-07-01'),
 (3, 2, '22', 100, 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00', '2012-07-01'),
 (4, 3, '6', 100, 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00', '2012-07-01'),
 (5, 4, '12', 100, 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00', '2012-07-01'),
 (6, 4, '14', 100, 1, '', '', '2014-04-01 00:00:00', '2014-04-01 00:00:00', '2012-07-01');

INSERT INTO Tbl_Reverse_Provider (ID, ServiceID, ReverseCharge, Status, Comment, Description) VALUES
 (1, 6, 0, 1, '', ''), (2, 7, 0, 1, '', ''), (3, 9, 25, 1, '', ''), (4, 11, 60, 1, '', ''), (5, 12, 25, 1, '', ''), (6, 15, 50, 1, '', '');
INSERT INTO Tbl_Reverse_Receiver (ID, ServiceID, ReverseCharge, Status, Comment, Description) VALUES
 (1, 6, 100, 1, '', ''), (2, 7, 100, 1, '', ''), (3, 9, 75, 1, '', ''), (4, 11, 40, 1, '', ''), (5, 12, 75, 1, '', ''), (6, 15, 50, 1, '', '');
