-- Sample content of the stand-in database, for trying the template editor (./run.sh start).
INSERT INTO PasswordStrengthPolicies VALUES (2, 'Strong Policy', 'At least 16 characters, with a symbol.');
INSERT INTO PasswordGenerators VALUES (2, 'Passphrase Generator', 'Four random words joined by hyphens.');

INSERT INTO PasswordListTemplates (PasswordListTemplateID, PasswordList, Description, ImageFileName, Guide, PasswordStrengthPolicyID,
    PasswordGeneratorID, AuthenticationType, NoApprovers, PasswordResetEnabled, EnablePasswordResetSchedule, PasswordResetSchedule,
    UserName_Settings, AccountType_Settings, GenericField1_Settings, GenericField2_Settings, GenericField3_Settings)
VALUES (1, 'Network Devices', 'Switches, routers and firewalls', 'blue.png', '<p>Rotate these passwords every <b>90 days</b>.</p>', 2,
    2, '1', '2', 1, 1, '02:30',
    'True;True;;;;;;;False', 'True;False;;;;;;;True', 'True;False;Site;4;;;North,South;False;False',
    'True;True;Secondary Password;3;2;2;;True;False', 'True;False;Rack;5;;;A,B,C;False;True');
INSERT INTO PasswordListTemplates (PasswordListTemplateID, PasswordList, Description) VALUES (2, 'Web Sites', 'Logins for web sites');

INSERT INTO PasswordListTemplatesACL VALUES (1, 'alice');
INSERT INTO PasswordListTemplatesACL VALUES (2, 'alice');

INSERT INTO PasswordLists (PasswordListID, PasswordList, Description) VALUES (10, 'Head Office Switches', '');
INSERT INTO PasswordLists (PasswordListID, PasswordList, Description) VALUES (11, 'Branch Routers', '');
INSERT INTO LinkedPasswordLists VALUES (10, 1);
INSERT INTO LinkedPasswordLists VALUES (11, 1);

INSERT INTO Passwords (PasswordID, PasswordListID, Title, PasswordResetEnabled, HeartbeatEnabled, GenericField1, GenericField3)
VALUES (100, 10, 'core-switch-1', 1, 1, 'North', 'A');
INSERT INTO Passwords (PasswordID, PasswordListID, Title, PasswordResetEnabled, HeartbeatEnabled, GenericField1, GenericField3)
VALUES (101, 11, 'branch-router-1', 1, 1, 'South', 'B');
