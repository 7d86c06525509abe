-- The page's database: schema and seed rows. Run by the SQL Server stand-in (SQLite underneath);
-- types are declared as in SQL Server.

CREATE TABLE [SystemSettings] (CalculationWeightings NVARCHAR(50), PreferredPasswordLength INT, MinimumLowerCaseCharacters INT,
  MinimumNumericCharacters INT, MinimumSymbolCharacters INT, MinimumUpperCaseCharacters INT, RequiresUpperAndLowerCase BIT,
  CultureInfo NVARCHAR(20), PwnedCheck BIT, UseRegExMatchingBadPasswords BIT, PreventPersonalGenerator BIT,
  FontFamily NVARCHAR(100), FontSize NVARCHAR(20), BackgroundColour NVARCHAR(20));
INSERT INTO [SystemSettings] VALUES ('50;15;15;20', 12, 1, 1, 1, 1, 1, 'en-US', 0, 0, 0, 'Segoe UI, Arial, sans-serif', '13px', '#ffffff');

CREATE TABLE [Users] (UserID INTEGER PRIMARY KEY, UserName NVARCHAR(100), UserCultureInfo NVARCHAR(20), PasswordVisibility BIT,
  PG_IncludeAlphaSpecial BIT, PG_IncludeWordPhrases BIT, PG_MinLength INT, PG_MaxLength INT, PG_LowerCaseChars BIT, PG_UpperCaseChars BIT,
  PG_NumericChars BIT, PG_HigherAlphaRatio BIT, PG_AmbiguousChars BIT, PG_SpecialChars BIT, PG_SpecialCharsText NVARCHAR(100),
  PG_BracketChars BIT, PG_BracketCharsText NVARCHAR(50), PG_GeneratePattern BIT, PG_Pattern NVARCHAR(100), PG_NumberOfWords INT,
  PG_MaximumWordLength INT, PG_PrefixAppendWords NVARCHAR(20), PG_SeparateWordsWith NVARCHAR(10), PG_ExcludeChars NVARCHAR(100));
INSERT INTO [Users] VALUES (1, 'alice', '', 0, 1, 0, 10, 14, 1, 1, 1, 0, 0, 0, '', 0, '', 0, '', 0, 0, '', '', '');

CREATE TABLE [PasswordLists] (PasswordListID INTEGER PRIMARY KEY, PasswordList NVARCHAR(100), TreePath NVARCHAR(400), SiteID INT,
  PasswordListEnabledForReset BIT, PasswordGeneratorID INT, DefaultPasswordGenerator INT, PreventGeneratorChange BIT, ForcePasswordGenerator BIT,
  AutoGeneratePasswords BIT, PasswordStrengthCompliance INT, ComplianceMandatory BIT, PreventBadPasswordUse BIT, BadPasswordStrengthIndicator INT,
  SetExpiryDate INT, OneTimePasswords BIT, AllowExport BIT, CheckManagedSettings BIT, EnablePasswordResetSchedule BIT,
  PasswordResetSchedule NVARCHAR(5), AddDaysToExpiryDate INT);
INSERT INTO [PasswordLists] VALUES (1, 'Web Accounts', '\Shared\Web', 0, 0, 1, 0, 0, 0, 1, 1, 0, 1, 0, 0, 0, 1, 0, 0, '02:00', 0);
INSERT INTO [PasswordLists] VALUES (2, 'Servers', '\Shared\Infrastructure', 0, 1, 0, 0, 0, 0, 0, 2, 1, 1, 0, 90, 1, 1, 0, 1, '03:30', 30);
INSERT INTO [PasswordLists] VALUES (3, 'Domain Accounts', '\Shared\Directory', 0, 1, 2, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 1, 1, 0, '01:00', 0);

-- Each setting is "visible;required;label;type;;generator ID;choices" (type 1 text, 2 free text,
-- 3 password, 4 drop-down, 5 radio, 6 date, 7 text).
CREATE TABLE [PasswordListColumnSettings] (PasswordListID INT, UserName_Settings NVARCHAR(400), Description_Settings NVARCHAR(400),
  AccountType_Settings NVARCHAR(400), URL_Settings NVARCHAR(400), Password_Settings NVARCHAR(400), PasswordStrength_Settings NVARCHAR(400),
  ExpiryDate_Settings NVARCHAR(400), Notes_Settings NVARCHAR(400), GenericField1_Settings NVARCHAR(400), GenericField2_Settings NVARCHAR(400),
  GenericField3_Settings NVARCHAR(400), GenericField4_Settings NVARCHAR(400), GenericField5_Settings NVARCHAR(400), GenericField6_Settings NVARCHAR(400),
  GenericField7_Settings NVARCHAR(400), GenericField8_Settings NVARCHAR(400), GenericField9_Settings NVARCHAR(400), GenericField10_Settings NVARCHAR(400));
INSERT INTO [PasswordListColumnSettings] VALUES (2, 'True;True', 'True;False', 'True;False', 'True;False', 'True;True', 'True', 'True;False', 'True;False',
  'True;False;Server Role;4;;0;Web,Database,Mail', 'True;False;Environment;5;;0;Prod,Test,Dev', 'True;False;Service Password;3;;2;',
  'True;False;Purchase Date;6;;0;', 'True;False;Licence Notes;2;;0;', 'True;True;Asset Tag;1;;0;', 'False;False;;1;;0;', 'False;False;;1;;0;',
  'False;False;;1;;0;', 'False;False;;1;;0;');
INSERT INTO [PasswordListColumnSettings] VALUES (3, 'True;True', 'True;False', 'True;True', 'False;False', 'True;True', 'True', 'False;False', 'True;False',
  'False;False;;1;;0;', 'False;False;;1;;0;', 'False;False;;1;;0;', 'False;False;;1;;0;', 'False;False;;1;;0;', 'False;False;;1;;0;',
  'False;False;;1;;0;', 'False;False;;1;;0;', 'False;False;;1;;0;', 'False;False;;1;;0;');

CREATE TABLE [PasswordGenerators] (PasswordGeneratorID INTEGER PRIMARY KEY, GeneratorName NVARCHAR(100), GeneratorDescription NVARCHAR(400),
  PG_IncludeAlphaSpecial BIT, PG_IncludeWordPhrases BIT, PG_MinLength INT, PG_MaxLength INT, PG_LowerCaseChars BIT, PG_UpperCaseChars BIT,
  PG_NumericChars BIT, PG_HigherAlphaRatio BIT, PG_AmbiguousChars BIT, PG_SpecialChars BIT, PG_SpecialCharsText NVARCHAR(100),
  PG_BracketChars BIT, PG_BracketCharsText NVARCHAR(50), PG_GeneratePattern BIT, PG_Pattern NVARCHAR(100), PG_NumberOfWords INT,
  PG_MaximumWordLength INT, PG_PrefixAppendWords NVARCHAR(20), PG_SeparateWordsWith NVARCHAR(10), PG_ExcludeChars NVARCHAR(100));
INSERT INTO [PasswordGenerators] VALUES (1, 'Strong Random', 'Mixed case, numerals and symbols, no vowels', 1, 0, 16, 20, 1, 1, 1, 1, 0, 1, '!@#$%^&*', 0, '[]{}()', 0, '', 0, 0, '', '', 'aeiouAEIOU');
INSERT INTO [PasswordGenerators] VALUES (2, 'Digits Only', 'Eight numerals', 1, 0, 8, 8, 0, 0, 1, 0, 1, 0, '', 0, '', 0, '', 0, 0, '', '', '');
INSERT INTO [PasswordGenerators] VALUES (3, 'Word Phrase', 'Three words and a few characters', 1, 1, 4, 4, 1, 0, 1, 0, 0, 0, '', 0, '', 0, '', 3, 6, 'Prefix', '-', '');
INSERT INTO [PasswordGenerators] VALUES (4, 'Pattern', 'Upper, lower, numerals and a literal dash', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '#', 0, '', 1, 'ullnn\-s', 0, 0, '', '', '');

CREATE TABLE [WordList] (Word NVARCHAR(50));
INSERT INTO [WordList] VALUES ('apple'), ('river'), ('stone'), ('cloud'), ('maple'), ('tiger'), ('lantern'), ('orbit'), ('meadow'), ('copper');

CREATE TABLE [BadPasswords] (BadPassword NVARCHAR(100));
INSERT INTO [BadPasswords] VALUES ('password'), ('letmein'), ('qwerty'), ('123456'), ('summer');

CREATE TABLE [AccountTypes] (AccountTypeID INTEGER PRIMARY KEY, AccountType NVARCHAR(100), ImageFileName NVARCHAR(100), SupportsResets BIT);
INSERT INTO [AccountTypes] VALUES (1, 'Active Directory', 'activedirectory.png', 1), (2, 'Windows', 'windows.png', 1), (3, 'Linux', 'linux.png', 1),
  (4, 'Office 365', 'office365.png', 1), (5, 'Web Site', 'web.png', 0);

CREATE TABLE [PrivilegedAccounts] (PrivilegedAccountID INTEGER PRIMARY KEY, SiteID INT, Description NVARCHAR(100), UserName NVARCHAR(100), Password NVARCHAR(200), Enabled BIT);
INSERT INTO [PrivilegedAccounts] VALUES (0, 0, '- None -', '', '', 1), (1, 0, 'Domain Reset Account', 'CORP\svc_reset', 'Reset#2024', 1),
  (2, 0, 'Linux Root', 'root', 'R00t!pass', 1), (3, 5, 'Other Site Account', 'admin', 'x', 1);
CREATE TABLE [PrivilegedAccountPermissions] (PrivilegedAccountID INT, UserID INT);
INSERT INTO [PrivilegedAccountPermissions] VALUES (0, 1), (1, 1), (2, 1);

CREATE TABLE [ResetScripts] (ScriptID INTEGER PRIMARY KEY, ScriptName NVARCHAR(200), ScriptDescription NVARCHAR(400), Enabled BIT, BuiltIn BIT);
INSERT INTO [ResetScripts] VALUES (1, 'Reset Windows Password', 'Resets a local Windows account', 1, 1), (2, 'Reset Linux Password', 'Resets a Linux account over SSH', 1, 1),
  (3, 'Reset Office 365/Azure AD Password', 'Resets a cloud account', 1, 1);
CREATE TABLE [ValidationScripts] (ScriptID INTEGER PRIMARY KEY, ScriptName NVARCHAR(200), ScriptDescription NVARCHAR(400), Enabled BIT, BuiltIn BIT);
INSERT INTO [ValidationScripts] VALUES (1, 'Validate Password for Active Directory Account', 'Binds to the domain', 1, 1),
  (2, 'Validate Password for Windows Account', 'Logs on to the host', 1, 1), (3, 'Validate Password for Linux Account', 'Logs on over SSH', 1, 1),
  (4, 'Validate Password for Office 365/Azure AD Account', 'Signs in to the tenant', 1, 1);

CREATE TABLE [Hosts] (HostID INTEGER PRIMARY KEY, HostName NVARCHAR(200));
INSERT INTO [Hosts] VALUES (1, 'web01.corp.local'), (2, 'db01.corp.local'), (3, 'linux01.corp.local');
CREATE TABLE [ADDomains] (ADDomainID INTEGER PRIMARY KEY, NetBIOSName NVARCHAR(50), FQDN NVARCHAR(200));
INSERT INTO [ADDomains] VALUES (1, 'CORP', 'corp.local'), (2, 'LAB', 'lab.local');

CREATE TABLE [Passwords] (PasswordID INTEGER PRIMARY KEY, Title NVARCHAR(255), UserName NVARCHAR(255), Description NVARCHAR(255),
  GenericField1 NVARCHAR(4000), GenericField2 NVARCHAR(4000), GenericField3 NVARCHAR(4000), GenericField4 NVARCHAR(4000), GenericField5 NVARCHAR(4000),
  GenericField6 NVARCHAR(4000), GenericField7 NVARCHAR(4000), GenericField8 NVARCHAR(4000), GenericField9 NVARCHAR(4000), GenericField10 NVARCHAR(4000),
  AccountTypeID INT, Notes NVARCHAR(8000), URL NVARCHAR(255), Password NVARCHAR(4000), ExpiryDate DATETIME, AllowExport BIT, PasswordListID INT,
  PrivilegedAccountID INT, EnablePasswordResetSchedule BIT, PasswordResetSchedule NVARCHAR(5), AddDaysToExpiryDate INT, PasswordResetEnabled BIT,
  WebUser_ID NVARCHAR(255), WebPassword_ID NVARCHAR(255), ValidationScriptID INT, HeartbeatSchedule NVARCHAR(5), RequiresCheckOut BIT,
  ChangeOnCheckin BIT, CheckInTime NVARCHAR(5), ScriptID INT, HostID INT, ADDomainID INT, HeartbeatEnabled BIT, ValidateWithPrivAccount BIT,
  OTPUri NVARCHAR(1000));
INSERT INTO [Passwords] (Title, UserName, PasswordListID, ADDomainID, Password, PasswordResetEnabled) VALUES ('Backup service', 'svc_backup', 3, 1, 'Backup#Pass1', 1);

CREATE TABLE [DebugInfo] (DebugInfoID INTEGER PRIMARY KEY, DateTime DATETIME, Category NVARCHAR(100), Details NVARCHAR(4000), Level NVARCHAR(20));
