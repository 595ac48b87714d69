-- The site's database (the embedded database's file, SQLite under the stand-in in stubs/VistaDB), plainest form:
-- the membership tables that part 025 reads and writes, and the club's tables that the site and 028 use.
-- start-site.sh creates App_Data/TortaTra.vdb4 from this file when it is missing.
-- An identity column is numbered by a trigger named <table>_<column>_identity; an index keeps the name the code uses.

CREATE TABLE aspnet_Applications (
  ApplicationRowId INTEGER PRIMARY KEY AUTOINCREMENT,
  ApplicationId UNIQUEIDENTIFIER NOT NULL,
  ApplicationName NVARCHAR(256) NOT NULL,
  LoweredApplicationName NVARCHAR(256) NOT NULL,
  Description NVARCHAR(256));
CREATE UNIQUE INDEX PK_aspnet_Applications ON aspnet_Applications (ApplicationRowId);
CREATE UNIQUE INDEX UK_aspnet_Applications_ApplicationId ON aspnet_Applications (ApplicationId);
CREATE UNIQUE INDEX UK_aspnet_Applications_ApplicationName ON aspnet_Applications (ApplicationName);
CREATE INDEX IX_aspnet_Applications_LoweredApplicationName ON aspnet_Applications (LoweredApplicationName);

CREATE TABLE aspnet_Users (
  UserRowId INTEGER PRIMARY KEY AUTOINCREMENT,
  UserId UNIQUEIDENTIFIER NOT NULL,
  ApplicationRowId BIGINT NOT NULL,
  ApplicationId UNIQUEIDENTIFIER NOT NULL,
  UserName NVARCHAR(256) NOT NULL,
  LoweredUserName NVARCHAR(256) NOT NULL,
  IsAnonymous BIT NOT NULL DEFAULT 0,
  MobileAlias NVARCHAR(16),
  LastActivityDate DATETIME NOT NULL,
  CONSTRAINT FK_User_Application FOREIGN KEY (ApplicationRowId) REFERENCES aspnet_Applications (ApplicationRowId) ON DELETE CASCADE);
CREATE UNIQUE INDEX PK_aspnet_Users ON aspnet_Users (UserRowId);
CREATE UNIQUE INDEX UK_aspnet_Users_UserId ON aspnet_Users (UserId);
CREATE UNIQUE INDEX UK_aspnet_Users_UserName ON aspnet_Users (ApplicationRowId, UserName);
CREATE INDEX IX_aspnet_Users_LoweredUserName ON aspnet_Users (ApplicationRowId, LoweredUserName);
CREATE INDEX IX_aspnet_Users_LastActivityDate ON aspnet_Users (ApplicationRowId, LastActivityDate);
CREATE INDEX FK_User_Application ON aspnet_Users (ApplicationRowId);

CREATE TABLE aspnet_Membership (
  UserRowId BIGINT NOT NULL,
  UserId UNIQUEIDENTIFIER NOT NULL,
  ApplicationRowId BIGINT NOT NULL,
  ApplicationId UNIQUEIDENTIFIER NOT NULL,
  Password NVARCHAR(128) NOT NULL,
  PasswordFormat INT NOT NULL DEFAULT 0,
  PasswordSalt NVARCHAR(128) NOT NULL,
  MobilePIN NVARCHAR(16),
  Email NVARCHAR(256),
  LoweredEmail NVARCHAR(256),
  PasswordQuestion NVARCHAR(256),
  PasswordAnswer NVARCHAR(128),
  IsApproved BIT NOT NULL,
  IsLockedOut BIT NOT NULL,
  CreateDate DATETIME NOT NULL,
  LastLoginDate DATETIME,
  LastPasswordChangedDate DATETIME,
  LastLockoutDate DATETIME,
  FailedPasswordAttemptCount INT NOT NULL DEFAULT 0,
  FailedPasswordAttemptWindowStart DATETIME,
  FailedPasswordAnswerAttemptCount INT NOT NULL DEFAULT 0,
  FailedPasswordAnswerAttemptWindowStart DATETIME,
  Comment NTEXT,
  CONSTRAINT FK_Membership_Application FOREIGN KEY (ApplicationRowId) REFERENCES aspnet_Applications (ApplicationRowId) ON DELETE CASCADE,
  CONSTRAINT FK_Membership_User FOREIGN KEY (UserRowId) REFERENCES aspnet_Users (UserRowId) ON DELETE CASCADE);
CREATE UNIQUE INDEX PK_aspnet_Membership ON aspnet_Membership (UserRowId, ApplicationRowId);
CREATE UNIQUE INDEX UK_aspnet_Membership_UserId_ApplicationId ON aspnet_Membership (UserId, ApplicationId);
CREATE INDEX IX_aspnet_Membership_LoweredEmail ON aspnet_Membership (ApplicationRowId, LoweredEmail);
CREATE INDEX FK_Membership_Application ON aspnet_Membership (ApplicationRowId);
CREATE INDEX FK_Membership_User ON aspnet_Membership (UserRowId);

CREATE TABLE aspnet_Roles (
  RoleRowId INTEGER PRIMARY KEY AUTOINCREMENT,
  RoleId UNIQUEIDENTIFIER NOT NULL,
  ApplicationRowId BIGINT NOT NULL,
  ApplicationId UNIQUEIDENTIFIER NOT NULL,
  RoleName NVARCHAR(256) NOT NULL,
  LoweredRoleName NVARCHAR(256) NOT NULL,
  Description NVARCHAR(256),
  CONSTRAINT FK_Role_Application FOREIGN KEY (ApplicationRowId) REFERENCES aspnet_Applications (ApplicationRowId) ON DELETE CASCADE);
CREATE UNIQUE INDEX PK_aspnet_Roles ON aspnet_Roles (RoleRowId, ApplicationRowId);
CREATE UNIQUE INDEX UK_aspnet_Roles_RoleId ON aspnet_Roles (RoleId, ApplicationRowId);
CREATE UNIQUE INDEX UK_aspnet_Roles_RoleName ON aspnet_Roles (RoleName, ApplicationRowId);
CREATE INDEX IX_aspnet_Roles_LoweredRoleName ON aspnet_Roles (LoweredRoleName, ApplicationRowId);
CREATE INDEX FK_Role_Application ON aspnet_Roles (ApplicationRowId);

CREATE TABLE aspnet_UsersInRoles (
  RoleRowId BIGINT NOT NULL,
  RoleId UNIQUEIDENTIFIER NOT NULL,
  UserRowId BIGINT NOT NULL,
  UserId UNIQUEIDENTIFIER NOT NULL,
  CONSTRAINT FK_UsersRole_Role FOREIGN KEY (RoleRowId) REFERENCES aspnet_Roles (RoleRowId) ON DELETE CASCADE ON UPDATE CASCADE,
  CONSTRAINT FK_UsersRole_User FOREIGN KEY (UserRowId) REFERENCES aspnet_Users (UserRowId) ON DELETE CASCADE ON UPDATE CASCADE);
CREATE UNIQUE INDEX PK_aspnet_UsersInRoles ON aspnet_UsersInRoles (RoleRowId, UserRowId);
CREATE UNIQUE INDEX UK_aspnet_UsersInRoles_RoleId_UserId ON aspnet_UsersInRoles (RoleId, UserId);
CREATE INDEX FK_UsersRole_Role ON aspnet_UsersInRoles (RoleRowId, UserId);
CREATE INDEX FK_UsersRole_User ON aspnet_UsersInRoles (UserRowId, RoleId);

CREATE TABLE aspnet_Profile (
  UserRowId BIGINT NOT NULL,
  UserId UNIQUEIDENTIFIER NOT NULL,
  PropertyName NVARCHAR(256) NOT NULL,
  PropertyValueString NTEXT,
  PropertyValueBinary IMAGE,
  LastUpdatedDate DATETIME NOT NULL,
  CONSTRAINT FK_Profile_User FOREIGN KEY (UserRowId) REFERENCES aspnet_Users (UserRowId) ON DELETE CASCADE);
CREATE UNIQUE INDEX PK_aspnet_Profile ON aspnet_Profile (UserRowId, PropertyName);
CREATE UNIQUE INDEX UK_aspnet_Profile_UserId_PropertyName ON aspnet_Profile (UserId, PropertyName);
CREATE INDEX IX_aspnet_Profile_UserRowId ON aspnet_Profile (UserRowId);
CREATE INDEX IX_aspnet_Profile_UserRowId_LastUpdatedDate ON aspnet_Profile (UserRowId, LastUpdatedDate);
CREATE INDEX FK_Profile_User ON aspnet_Profile (UserRowId);

-- The club's tables.
CREATE TABLE Members (MemberID INT, MembNumber NVARCHAR(20), UserName NVARCHAR(256), FirstName NVARCHAR(50),
  LastName NVARCHAR(50), ContactNumber NVARCHAR(30), EmailAddress NVARCHAR(256));
CREATE UNIQUE INDEX PK_Members ON Members (MemberID);
CREATE INDEX IDX_Members_MembNumber ON Members (MembNumber);

CREATE TABLE Courts (ID INT, CourtID INT, CourtName NVARCHAR(50), Active BIT, GroupID INT, OnlineBooking BIT, DisplayOrder INT);
CREATE UNIQUE INDEX PK_Courts ON Courts (ID);

CREATE TABLE WebBookingsOnline (ID INT, BookingPeriod INT, STime DATETIME, Court1 NVARCHAR(100), Court2 NVARCHAR(100),
  Court3 NVARCHAR(100), Court4 NVARCHAR(100), Court5 NVARCHAR(100), Court6 NVARCHAR(100), Court7 NVARCHAR(100), Court8 NVARCHAR(100));
CREATE UNIQUE INDEX PK_WebBookingsOnline ON WebBookingsOnline (ID);

CREATE TABLE Bookings (ID INT, BookingNumber INT, MembNumber NVARCHAR(20), CourtID INT, CourtName NVARCHAR(50),
  PlayDay DATETIME, PlayTime DATETIME, PlayDateTime DATETIME, BookingLength INT, DateMade DATETIME,
  P2Number NVARCHAR(20), P3Number NVARCHAR(20), P4Number NVARCHAR(20),
  Player2Name NVARCHAR(100), Player3Name NVARCHAR(100), Player4Name NVARCHAR(100),
  IsPaid BIT NOT NULL DEFAULT 0, Confirmed BIT NOT NULL DEFAULT 0, eCode NVARCHAR(50));
CREATE UNIQUE INDEX PK_Bookings ON Bookings (ID);

-- The card details a member saves on Default.aspx for the next payment.
CREATE TABLE CardDetails (MembNumber NVARCHAR(20), CardName NVARCHAR(100), CardNumber NVARCHAR(20), ExpMonth NVARCHAR(2), ExpYear NVARCHAR(4),
  StreetAddress NVARCHAR(100), City NVARCHAR(50), State NVARCHAR(50), PostCode NVARCHAR(20), Country NVARCHAR(50), EmailAddress NVARCHAR(256),
  ContactNumber NVARCHAR(30));
CREATE UNIQUE INDEX PK_CardDetails ON CardDetails (MembNumber);

CREATE TABLE BTable (ID INT, Court INT, BookingDate DATETIME);
CREATE UNIQUE INDEX PK_BTable ON BTable (ID);

CREATE TABLE acctAccounts (ID INT, ACNumber NVARCHAR(20), MembNumber NVARCHAR(20), Balance MONEY);
CREATE UNIQUE INDEX PK_acctAccounts ON acctAccounts (ID);
CREATE UNIQUE INDEX UN_acctAccounts ON acctAccounts (ACNumber);

CREATE TABLE acctTransactions (ID INT, TranID INT, TranDate DATETIME, ACNumber NVARCHAR(20), Amount MONEY,
  Category NVARCHAR(50), Description NVARCHAR(256));
CREATE UNIQUE INDEX PK_acctTransactions ON acctTransactions (ID);

CREATE TABLE ClubEvents (ID INT, EventID INT, Title NVARCHAR(100), ShortTitle NVARCHAR(30), Active BIT, PublishEvent BIT,
  MembersOnly BIT, Organiser NVARCHAR(100), ContactNumber NVARCHAR(30), Colour1 NVARCHAR(20), Colour2 NVARCHAR(20), Fee MONEY);
CREATE UNIQUE INDEX PK_ClubEvents ON ClubEvents (ID);
CREATE UNIQUE INDEX IDX_EventID ON ClubEvents (EventID);

CREATE TABLE EventsParticipants (ID INT, EventID INT, Events INT, MembNumber NVARCHAR(20), Name NVARCHAR(100),
  FirstName NVARCHAR(50), LastName NVARCHAR(50), ContactNumber NVARCHAR(30), CreatedDate DATETIME);
CREATE UNIQUE INDEX PK_EventsParticipants ON EventsParticipants (ID);

CREATE TABLE Player (ID INT, MembNumber NVARCHAR(20), FirstName NVARCHAR(50), LastName NVARCHAR(50), MobilePhone NVARCHAR(30));
CREATE UNIQUE INDEX PK_Player ON Player (ID);

CREATE TABLE GuestInfo (ID INT, MembNumber NVARCHAR(20), FirstName NVARCHAR(50), LastName NVARCHAR(50),
  ContactNumber NVARCHAR(30), EmailAddress NVARCHAR(256));
CREATE UNIQUE INDEX PK_GuestInfo ON GuestInfo (ID);

CREATE TABLE Documents (ID INT, Type NVARCHAR(50), DocName NVARCHAR(256), DocType NVARCHAR(50), Guest NVARCHAR(20));
CREATE UNIQUE INDEX PK_Documents ON Documents (ID);

CREATE TABLE Comments (ID INT, CommentID BIGINT);
CREATE UNIQUE INDEX PK_Comments ON Comments (ID);

CREATE TABLE SalesSummary (ID INT, SaleNumber INT, SaleTotal MONEY, TotalReceived MONEY, Discounts MONEY, Surcharges MONEY,
  OSBalance MONEY);
CREATE UNIQUE INDEX PK_SalesSummary ON SalesSummary (ID);

CREATE TABLE SaleDetails (ID INT, SaleNumber INT);
CREATE UNIQUE INDEX PK_SaleDetails ON SaleDetails (ID);

CREATE TABLE Inventory (ItemNumber INT);
CREATE UNIQUE INDEX PK_Inventory ON Inventory (ItemNumber);

-- Identity columns.
CREATE TRIGGER Members_MemberID_identity AFTER INSERT ON Members WHEN NEW.MemberID IS NULL BEGIN UPDATE Members SET MemberID = (SELECT IFNULL(MAX(MemberID) + 1, 1) FROM Members) WHERE rowid = NEW.rowid; END;
CREATE TRIGGER Courts_ID_identity AFTER INSERT ON Courts WHEN NEW.ID IS NULL BEGIN UPDATE Courts SET ID = (SELECT IFNULL(MAX(ID) + 1, 1) FROM Courts) WHERE rowid = NEW.rowid; END;
CREATE TRIGGER WebBookingsOnline_ID_identity AFTER INSERT ON WebBookingsOnline WHEN NEW.ID IS NULL BEGIN UPDATE WebBookingsOnline SET ID = (SELECT IFNULL(MAX(ID) + 1, 1) FROM WebBookingsOnline) WHERE rowid = NEW.rowid; END;
CREATE TRIGGER Bookings_ID_identity AFTER INSERT ON Bookings WHEN NEW.ID IS NULL BEGIN UPDATE Bookings SET ID = (SELECT IFNULL(MAX(ID) + 1, 1) FROM Bookings) WHERE rowid = NEW.rowid; END;
CREATE TRIGGER BTable_ID_identity AFTER INSERT ON BTable WHEN NEW.ID IS NULL BEGIN UPDATE BTable SET ID = (SELECT IFNULL(MAX(ID) + 1, 1) FROM BTable) WHERE rowid = NEW.rowid; END;
CREATE TRIGGER acctAccounts_ID_identity AFTER INSERT ON acctAccounts WHEN NEW.ID IS NULL BEGIN UPDATE acctAccounts SET ID = (SELECT IFNULL(MAX(ID) + 1, 1) FROM acctAccounts) WHERE rowid = NEW.rowid; END;
CREATE TRIGGER acctTransactions_ID_identity AFTER INSERT ON acctTransactions WHEN NEW.ID IS NULL BEGIN UPDATE acctTransactions SET ID = (SELECT IFNULL(MAX(ID) + 1, 1) FROM acctTransactions) WHERE rowid = NEW.rowid; END;
CREATE TRIGGER ClubEvents_ID_identity AFTER INSERT ON ClubEvents WHEN NEW.ID IS NULL BEGIN UPDATE ClubEvents SET ID = (SELECT IFNULL(MAX(ID) + 1, 1) FROM ClubEvents) WHERE rowid = NEW.rowid; END;
CREATE TRIGGER EventsParticipants_ID_identity AFTER INSERT ON EventsParticipants WHEN NEW.ID IS NULL BEGIN UPDATE EventsParticipants SET ID = (SELECT IFNULL(MAX(ID) + 1, 1) FROM EventsParticipants) WHERE rowid = NEW.rowid; END;
CREATE TRIGGER Player_ID_identity AFTER INSERT ON Player WHEN NEW.ID IS NULL BEGIN UPDATE Player SET ID = (SELECT IFNULL(MAX(ID) + 1, 1) FROM Player) WHERE rowid = NEW.rowid; END;
CREATE TRIGGER GuestInfo_ID_identity AFTER INSERT ON GuestInfo WHEN NEW.ID IS NULL BEGIN UPDATE GuestInfo SET ID = (SELECT IFNULL(MAX(ID) + 1, 1) FROM GuestInfo) WHERE rowid = NEW.rowid; END;
CREATE TRIGGER Documents_ID_identity AFTER INSERT ON Documents WHEN NEW.ID IS NULL BEGIN UPDATE Documents SET ID = (SELECT IFNULL(MAX(ID) + 1, 1) FROM Documents) WHERE rowid = NEW.rowid; END;
CREATE TRIGGER Comments_ID_identity AFTER INSERT ON Comments WHEN NEW.ID IS NULL BEGIN UPDATE Comments SET ID = (SELECT IFNULL(MAX(ID) + 1, 1) FROM Comments) WHERE rowid = NEW.rowid; END;
CREATE TRIGGER SalesSummary_ID_identity AFTER INSERT ON SalesSummary WHEN NEW.ID IS NULL BEGIN UPDATE SalesSummary SET ID = (SELECT IFNULL(MAX(ID) + 1, 1) FROM SalesSummary) WHERE rowid = NEW.rowid; END;
CREATE TRIGGER SaleDetails_ID_identity AFTER INSERT ON SaleDetails WHEN NEW.ID IS NULL BEGIN UPDATE SaleDetails SET ID = (SELECT IFNULL(MAX(ID) + 1, 1) FROM SaleDetails) WHERE rowid = NEW.rowid; END;
CREATE TRIGGER Inventory_ItemNumber_identity AFTER INSERT ON Inventory WHEN NEW.ItemNumber IS NULL BEGIN UPDATE Inventory SET ItemNumber = (SELECT IFNULL(MAX(ItemNumber) + 1, 1) FROM Inventory) WHERE rowid = NEW.rowid; END;
