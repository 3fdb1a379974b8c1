-- Tables the data layer reads and writes, and the rows the site cannot start without.
CREATE TABLE SystemSettings (
    FormsBasedAuthentication TEXT NOT NULL DEFAULT 'False',
    ADAnonymousEnabled TEXT NOT NULL DEFAULT 'False',
    MailServer TEXT NOT NULL DEFAULT '',
    PassiveNode TEXT NOT NULL DEFAULT 'False',
    CultureInfo TEXT NOT NULL DEFAULT 'en-US',
    ScramblePadMinPinLength INTEGER NOT NULL DEFAULT 4,
    MobileAccessPinCodeLength INTEGER NOT NULL DEFAULT 4,
    MobileAuthenticationOption TEXT NOT NULL DEFAULT '0',
    MobileAccessEnabled TEXT NOT NULL DEFAULT 'True',
    SiteURL TEXT NOT NULL DEFAULT '',
    BaseColor TEXT NOT NULL DEFAULT '#5b9bd5',
    BackgroundColor TEXT NOT NULL DEFAULT '#ffffff'
);

CREATE TABLE Users (
    UserID TEXT NOT NULL PRIMARY KEY COLLATE NOCASE,
    FirstName TEXT NOT NULL DEFAULT '',
    Surname TEXT NOT NULL DEFAULT '',
    SiteID INTEGER NOT NULL DEFAULT 0,
    EmailAddress TEXT NOT NULL DEFAULT '',
    Department TEXT NOT NULL DEFAULT '',
    Office TEXT NOT NULL DEFAULT '',
    Enabled TEXT NOT NULL DEFAULT 'True',
    Password TEXT NOT NULL DEFAULT '',
    ResetPasswordFirstLogon TEXT NOT NULL DEFAULT 'False',
    PasswordVisibility TEXT NOT NULL DEFAULT 'False',
    AutoGeneratePasswords TEXT NOT NULL DEFAULT 'True',
    EnableSearchStickiness TEXT NOT NULL DEFAULT 'False',
    SortPasswordListGrids TEXT NOT NULL DEFAULT '',
    SortHomeFolderGrids TEXT NOT NULL DEFAULT '',
    ShowActionsToolbar TEXT NOT NULL DEFAULT '1',
    DefaultPasswordListTemplate TEXT NOT NULL DEFAULT '0',
    DefaultPasswordListTemplatePermissions TEXT NOT NULL DEFAULT '0',
    DateCreated DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
    CultureInfo TEXT NOT NULL DEFAULT '',
    BaseColor TEXT NOT NULL DEFAULT '',
    BackgroundColor TEXT NOT NULL DEFAULT '',
    AuthenticationOption TEXT NOT NULL DEFAULT '-1',
    SecurIDUserID TEXT NOT NULL DEFAULT '',
    AuthAnvilUsername TEXT NOT NULL DEFAULT '',
    TempPinCodeEmailAddress TEXT NOT NULL DEFAULT '',
    DuoUserName TEXT NOT NULL DEFAULT '',
    SafeNetUserName TEXT NOT NULL DEFAULT '',
    SeparatePassword TEXT NOT NULL DEFAULT '',
    ScramblePadPin TEXT NOT NULL DEFAULT '',
    GoogleTFSecretKey BLOB,
    OTPSecretKey TEXT NOT NULL DEFAULT '',
    OTPType TEXT NOT NULL DEFAULT '0',
    TOTPTimeStep TEXT NOT NULL DEFAULT '30',
    TOTPClockDrift TEXT NOT NULL DEFAULT '0',
    HOTPUserCounter TEXT NOT NULL DEFAULT '0',
    HOTPOTPDigits TEXT NOT NULL DEFAULT '6',
    RADIUSUserName TEXT NOT NULL DEFAULT '',
    MobileHomePage TEXT NOT NULL DEFAULT 'L',
    MobileMaxRecords TEXT NOT NULL DEFAULT '20',
    MobileAccessPin TEXT NOT NULL DEFAULT ''
);

-- A row a role that an account holds; an account with any row is a security administrator.
CREATE TABLE SecurityAdministrators (
    UserID TEXT NOT NULL COLLATE NOCASE,
    Role TEXT NOT NULL
);

CREATE TABLE SiteLocations (
    SiteID INTEGER PRIMARY KEY,
    SiteLocation TEXT NOT NULL
);

CREATE TABLE PasswordListTemplates (
    PasswordListTemplateID INTEGER PRIMARY KEY,
    PasswordList TEXT NOT NULL,
    Description TEXT NOT NULL DEFAULT '',
    ImageFileName TEXT NOT NULL DEFAULT ''
);

-- The policy for the account named by UserID; an empty setting is not set by the policy.
CREATE TABLE UserAccountPolicies (
    UserID TEXT NOT NULL COLLATE NOCASE,
    PasswordVisibility TEXT NOT NULL DEFAULT '',
    AutoGeneratePasswords TEXT NOT NULL DEFAULT '',
    EnableSearchStickiness TEXT NOT NULL DEFAULT '',
    ShowActionsToolbar TEXT NOT NULL DEFAULT '',
    CultureInfo TEXT NOT NULL DEFAULT '',
    AuthenticationOption TEXT NOT NULL DEFAULT '',
    BaseColor TEXT NOT NULL DEFAULT '',
    BackgroundColor TEXT NOT NULL DEFAULT '',
    SortPasswordListGrids TEXT NOT NULL DEFAULT '',
    SortHomeFolderGrids TEXT NOT NULL DEFAULT '',
    MobileHomePage TEXT NOT NULL DEFAULT '',
    MobileMaxRecords TEXT NOT NULL DEFAULT '',
    DefaultPasswordListTemplate TEXT NOT NULL DEFAULT '',
    DefaultPasswordListTemplatePermissions TEXT NOT NULL DEFAULT ''
);

CREATE TABLE EmailTemplates (
    TemplateName TEXT NOT NULL PRIMARY KEY,
    Subject TEXT NOT NULL,
    Enabled TEXT NOT NULL DEFAULT 'True'
);

CREATE TABLE EmailQueue (
    EmailID INTEGER PRIMARY KEY AUTOINCREMENT,
    UserID TEXT NOT NULL,
    EmailAddress TEXT NOT NULL,
    Subject TEXT NOT NULL,
    Body TEXT NOT NULL,
    DateQueued DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);

INSERT INTO SystemSettings (MailServer, SiteURL) VALUES ('localhost', 'http://localhost');
INSERT INTO EmailTemplates (TemplateName, Subject) VALUES ('Authentication Credentials', 'Your authentication credentials');
INSERT INTO Users (UserID, FirstName, Surname, EmailAddress) VALUES ('LOCAL\administrator', 'Site', 'Administrator', 'administrator@localhost');
INSERT INTO SecurityAdministrators (UserID, Role) VALUES ('LOCAL\administrator', 'PS User Accounts');
