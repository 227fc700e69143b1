-- The site's database (SQLite). Columns declared BIT read back as Boolean, DATETIME as DateTime.

CREATE TABLE Users (
    UserID TEXT PRIMARY KEY,
    FirstName TEXT NOT NULL DEFAULT '',
    Surname TEXT NOT NULL DEFAULT '',
    EmailAddress TEXT NOT NULL DEFAULT ''
);

CREATE TABLE SecurityGroups (
    SecurityGroupID INTEGER PRIMARY KEY,
    SecurityGroupName TEXT NOT NULL,
    ADSecurityGroup BIT NOT NULL DEFAULT 0
);

CREATE TABLE SecurityGroupMembership (
    SecurityGroupID INTEGER NOT NULL REFERENCES SecurityGroups (SecurityGroupID),
    UserID TEXT NOT NULL REFERENCES Users (UserID),
    PRIMARY KEY (SecurityGroupID, UserID)
);

CREATE TABLE PasswordLists (
    PasswordListID INTEGER PRIMARY KEY,
    PasswordList TEXT NOT NULL,
    TreePath TEXT NOT NULL DEFAULT '',
    PrivatePasswordList BIT NOT NULL DEFAULT 0,
    PasswordStrengthPolicyID INTEGER NOT NULL DEFAULT 1,
    PasswordGeneratorID INTEGER NOT NULL DEFAULT 1,
    CodePage TEXT NOT NULL DEFAULT '',
    PreventPasswordReuse INTEGER NOT NULL DEFAULT 0,
    PreventExpiryDateModification BIT NOT NULL DEFAULT 0,
    ResetExpiryDate INTEGER NOT NULL DEFAULT 0,
    PreventBadPasswordUse BIT NOT NULL DEFAULT 0,
    ProvideAccessReason BIT NOT NULL DEFAULT 0,
    HidePasswords BIT NOT NULL DEFAULT 0
);

-- Permissions: A (administrator), M (modify), V (view), G (guest). A grant names a user or a group.
CREATE TABLE PasswordListACL (
    ACLID INTEGER PRIMARY KEY,
    PasswordListID INTEGER NOT NULL REFERENCES PasswordLists (PasswordListID),
    UserID TEXT NULL REFERENCES Users (UserID),
    SecurityGroupID INTEGER NULL REFERENCES SecurityGroups (SecurityGroupID),
    Permissions TEXT NOT NULL CHECK (Permissions IN ('A', 'M', 'V', 'G'))
);

-- Each field's settings: "visible;;label;fieldtype" (visible True or False, fieldtype 6 = date).
CREATE TABLE PasswordListColumnSettings (
    PasswordListID INTEGER PRIMARY KEY REFERENCES PasswordLists (PasswordListID),
    UserName_Settings TEXT NOT NULL DEFAULT 'True;;;1',
    Description_Settings TEXT NOT NULL DEFAULT 'True;;;1',
    AccountType_Settings TEXT NOT NULL DEFAULT 'False;;;1',
    URL_Settings TEXT NOT NULL DEFAULT 'True;;;1',
    Password_Settings TEXT NOT NULL DEFAULT 'True;;;1',
    PasswordStrength_Settings TEXT NOT NULL DEFAULT 'True;;;1',
    ExpiryDate_Settings TEXT NOT NULL DEFAULT 'True;;;1',
    Notes_Settings TEXT NOT NULL DEFAULT 'True;;;1',
    GenericField1_Settings TEXT NOT NULL DEFAULT 'False;;;1',
    GenericField2_Settings TEXT NOT NULL DEFAULT 'False;;;1',
    GenericField3_Settings TEXT NOT NULL DEFAULT 'False;;;1',
    GenericField4_Settings TEXT NOT NULL DEFAULT 'False;;;1',
    GenericField5_Settings TEXT NOT NULL DEFAULT 'False;;;1',
    GenericField6_Settings TEXT NOT NULL DEFAULT 'False;;;1',
    GenericField7_Settings TEXT NOT NULL DEFAULT 'False;;;1',
    GenericField8_Settings TEXT NOT NULL DEFAULT 'False;;;1',
    GenericField9_Settings TEXT NOT NULL DEFAULT 'False;;;1',
    GenericField10_Settings TEXT NOT NULL DEFAULT 'False;;;1'
);

CREATE TABLE AccountTypes (
    AccountTypeID INTEGER PRIMARY KEY,
    AccountType TEXT NOT NULL,
    ImageFileName TEXT NOT NULL DEFAULT ''
);

CREATE TABLE Passwords (
    PasswordID INTEGER PRIMARY KEY,
    PasswordListID INTEGER NOT NULL REFERENCES PasswordLists (PasswordListID),
    Title TEXT NOT NULL,
    UserName TEXT NOT NULL DEFAULT '',
    Description TEXT NOT NULL DEFAULT '',
    RequiresCheckout BIT NOT NULL DEFAULT 0,
    CheckOutUserID TEXT NULL REFERENCES Users (UserID)
);

-- One row for each saved version of a password; UserID is who saved it.
CREATE TABLE PasswordsHistory (
    PasswordHistoryID INTEGER PRIMARY KEY,
    PasswordID INTEGER NOT NULL REFERENCES Passwords (PasswordID),
    DateChanged DATETIME NOT NULL,
    UserID TEXT NOT NULL REFERENCES Users (UserID),
    Title TEXT NOT NULL,
    UserName TEXT NULL,
    Description TEXT NULL,
    AccountTypeID INTEGER NULL REFERENCES AccountTypes (AccountTypeID),
    URL TEXT NULL,
    Password TEXT NULL,
    ExpiryDate DATETIME NULL,
    Notes TEXT NULL,
    GenericField1 TEXT NULL,
    GenericField2 TEXT NULL,
    GenericField3 TEXT NULL,
    GenericField4 TEXT NULL,
    GenericField5 TEXT NULL,
    GenericField6 TEXT NULL,
    GenericField7 TEXT NULL,
    GenericField8 TEXT NULL,
    GenericField9 TEXT NULL,
    GenericField10 TEXT NULL
);

CREATE TABLE EmailSubscriptions (
    UserID TEXT NOT NULL REFERENCES Users (UserID),
    PasswordListID INTEGER NOT NULL REFERENCES PasswordLists (PasswordListID),
    EventName TEXT NOT NULL,
    PRIMARY KEY (UserID, PasswordListID, EventName)
);

CREATE TABLE Auditing (
    AuditID INTEGER PRIMARY KEY,
    DateTime DATETIME NOT NULL,
    UserID TEXT NOT NULL,
    Activity TEXT NOT NULL,
    Description TEXT NOT NULL,
    PasswordListID INTEGER NULL,
    PasswordID INTEGER NULL
);

CREATE TABLE DebugInfo (
    DebugInfoID INTEGER PRIMARY KEY,
    DateTime DATETIME NOT NULL,
    DebugType TEXT NOT NULL,
    Message TEXT NOT NULL,
    Level TEXT NOT NULL
);
