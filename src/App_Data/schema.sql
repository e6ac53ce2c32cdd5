-- The tables and columns that the template editor and its business classes read and write.
CREATE TABLE PasswordStrengthPolicies (
    PasswordStrengthPolicyID INT PRIMARY KEY,
    PolicyName NVARCHAR(100) NOT NULL,
    PolicyDescription NVARCHAR(1000) NOT NULL DEFAULT ''
);

CREATE TABLE PasswordGenerators (
    PasswordGeneratorID INT PRIMARY KEY,
    GeneratorName NVARCHAR(100) NOT NULL,
    GeneratorDescription NVARCHAR(1000) NOT NULL DEFAULT ''
);

CREATE TABLE PasswordListTemplates (
    PasswordListTemplateID INT PRIMARY KEY,
    PasswordList NVARCHAR(255) NOT NULL,
    Description NVARCHAR(1000) NOT NULL DEFAULT '',
    Inbuilt BIT NOT NULL DEFAULT 0,
    ImageFileName NVARCHAR(255) NOT NULL DEFAULT '',
    Guide NVARCHAR(8000) NOT NULL DEFAULT '',
    AllowExport BIT NOT NULL DEFAULT 1,
    TimeBasedAccessRequired BIT NOT NULL DEFAULT 0,
    PasswordStrengthPolicyID INT NOT NULL DEFAULT 1,
    PasswordGeneratorID INT NOT NULL DEFAULT 1,
    CodePage NVARCHAR(50) NOT NULL DEFAULT 'Using Browser Auto-Detect',
    PreventPasswordReuse INT NOT NULL DEFAULT 0,
    AuthenticationType NVARCHAR(10) NOT NULL DEFAULT '0',
    AuthenticationPerSession BIT NOT NULL DEFAULT 0,
    AuthenticationPassword NVARCHAR(255) NOT NULL DEFAULT '',
    PreventExpiryDateModification BIT NOT NULL DEFAULT 0,
    SetExpiryDate INT NOT NULL DEFAULT 0,
    ResetExpiryDate INT NOT NULL DEFAULT 0,
    PreventDragDrop BIT NOT NULL DEFAULT 0,
    PreventBadPasswordUse BIT NOT NULL DEFAULT 0,
    ProvideAccessReason BIT NOT NULL DEFAULT 0,
    ShowActiveDirectoryActions BIT NOT NULL DEFAULT 0,
    EnablePasswordResetSchedule BIT NOT NULL DEFAULT 0,
    PasswordResetSchedule NVARCHAR(5) NOT NULL DEFAULT '00:00',
    AddDaysToExpiryDate INT NOT NULL DEFAULT 90,
    PasswordResetEnabled BIT NOT NULL DEFAULT 0,
    ForcePasswordGenerator BIT NOT NULL DEFAULT 0,
    HidePasswords BIT NOT NULL DEFAULT 0,
    ShowGuide BIT NOT NULL DEFAULT 0,
    OneTimePasswords BIT NOT NULL DEFAULT 0,
    NoApprovers NVARCHAR(10) NOT NULL DEFAULT '1',
    DisableNotifications BIT NOT NULL DEFAULT 0,
    UserName_Settings NVARCHAR(255) NOT NULL DEFAULT 'True;False;;;;;;;False',
    Description_Settings NVARCHAR(255) NOT NULL DEFAULT 'True;False;;;;;;;False',
    AccountType_Settings NVARCHAR(255) NOT NULL DEFAULT 'False;False;;;;;;;False',
    URL_Settings NVARCHAR(255) NOT NULL DEFAULT 'False;False;;;;;;;False',
    Password_Settings NVARCHAR(255) NOT NULL DEFAULT 'True;True;;;;;;;False',
    PasswordStrength_Settings NVARCHAR(255) NOT NULL DEFAULT 'True;False;;;;;;;False',
    ExpiryDate_Settings NVARCHAR(255) NOT NULL DEFAULT 'False;False;;;;;;;False',
    Notes_Settings NVARCHAR(255) NOT NULL DEFAULT 'True;False;;;;;;;False',
    GenericField1_Settings NVARCHAR(4000) NOT NULL DEFAULT 'False;False;;1;;;;False;False',
    GenericField2_Settings NVARCHAR(4000) NOT NULL DEFAULT 'False;False;;1;;;;False;False',
    GenericField3_Settings NVARCHAR(4000) NOT NULL DEFAULT 'False;False;;1;;;;False;False',
    GenericField4_Settings NVARCHAR(4000) NOT NULL DEFAULT 'False;False;;1;;;;False;False',
    GenericField5_Settings NVARCHAR(4000) NOT NULL DEFAULT 'False;False;;1;;;;False;False',
    GenericField6_Settings NVARCHAR(4000) NOT NULL DEFAULT 'False;False;;1;;;;False;False',
    GenericField7_Settings NVARCHAR(4000) NOT NULL DEFAULT 'False;False;;1;;;;False;False',
    GenericField8_Settings NVARCHAR(4000) NOT NULL DEFAULT 'False;False;;1;;;;False;False',
    GenericField9_Settings NVARCHAR(4000) NOT NULL DEFAULT 'False;False;;1;;;;False;False',
    GenericField10_Settings NVARCHAR(4000) NOT NULL DEFAULT 'False;False;;1;;;;False;False'
);

-- The users who have been given access to a template.
CREATE TABLE PasswordListTemplatesACL (
    PasswordListTemplateID INT NOT NULL,
    UserID NVARCHAR(255) NOT NULL
);

-- A feature that the security administrators deny to a user.
CREATE TABLE FeatureAccessDenied (
    FeatureName NVARCHAR(255) NOT NULL,
    UserID NVARCHAR(255) NOT NULL
);

-- A password list keeps its own copy of the settings of the template it is linked to.
CREATE TABLE PasswordLists AS SELECT * FROM PasswordListTemplates WHERE 0;
ALTER TABLE PasswordLists RENAME COLUMN PasswordListTemplateID TO PasswordListID;

CREATE TABLE LinkedPasswordLists (
    PasswordListID INT NOT NULL,
    PasswordListTemplateID INT NOT NULL
);

CREATE TABLE Passwords (
    PasswordID INT PRIMARY KEY,
    PasswordListID INT NOT NULL,
    Title NVARCHAR(255) NOT NULL DEFAULT '',
    PasswordResetEnabled BIT NOT NULL DEFAULT 0,
    HeartbeatEnabled BIT NOT NULL DEFAULT 0,
    EnablePasswordResetSchedule BIT NOT NULL DEFAULT 0,
    PasswordResetSchedule NVARCHAR(5) NOT NULL DEFAULT '',
    AddDaysToExpiryDate INT NOT NULL DEFAULT 0,
    GenericField1 NVARCHAR(4000) NOT NULL DEFAULT '',
    GenericField2 NVARCHAR(4000) NOT NULL DEFAULT '',
    GenericField3 NVARCHAR(4000) NOT NULL DEFAULT '',
    GenericField4 NVARCHAR(4000) NOT NULL DEFAULT '',
    GenericField5 NVARCHAR(4000) NOT NULL DEFAULT '',
    GenericField6 NVARCHAR(4000) NOT NULL DEFAULT '',
    GenericField7 NVARCHAR(4000) NOT NULL DEFAULT '',
    GenericField8 NVARCHAR(4000) NOT NULL DEFAULT '',
    GenericField9 NVARCHAR(4000) NOT NULL DEFAULT '',
    GenericField10 NVARCHAR(4000) NOT NULL DEFAULT ''
);

-- The records every install starts with.
INSERT INTO PasswordStrengthPolicies VALUES (1, 'Default Policy', 'At least 8 characters, with upper and lower case letters and a number.');
INSERT INTO PasswordGenerators VALUES (1, 'Default Generator', 'Twelve random letters, numbers and symbols.');
