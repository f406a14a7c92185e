-- Stand-in for the Fendaren server's data (the real one can't be had): seed for schema.sql.
-- Users and passwords (Password is the server's EncryptString, computed here the same way):
--   alice / Blue#Fox7  Active     dave / Dark@Sun8  Active
--   bob   / Bolt#9xy   Locked     carol / Calm&Sky6  Inactive

INSERT INTO _User (U_ID, UserName, Password, Email, Status, LastPasswordChange)
SELECT u, n, encode(sha256(convert_to(u || p, 'UTF8')), 'base64'), e, s, timestamp '2024-01-02 09:00'
FROM (VALUES ('alice', 'Alice Tan', 'Blue#Fox7', 'alice@fendaren.test', 'Active'),
             ('dave', 'Dave Lim', 'Dark@Sun8', 'dave@fendaren.test', 'Active'),
             ('bob', 'Bob Ng', 'Bolt#9xy', 'bob@fendaren.test', 'Locked'),
             ('carol', 'Carol Wong', 'Calm&Sky6', 'carol@fendaren.test', 'Inactive')) v (u, n, p, e, s);

-- alice's earlier password Gold#Ring5 and her current one; dave's current one
INSERT INTO _UserPasswordHst (U_ID, Password, KeyInDate)
SELECT u, encode(sha256(convert_to(u || p, 'UTF8')), 'base64'), d
FROM (VALUES ('alice', 'Gold#Ring5', timestamp '2023-10-02 09:00'),
             ('alice', 'Blue#Fox7', timestamp '2024-01-02 09:00'),
             ('dave', 'Dark@Sun8', timestamp '2024-01-02 09:00')) v (u, p, d);

INSERT INTO _UserRestrictedPassword (qRestrictedPassword) VALUES ('Admin#123'), ('Qwerty@12');

INSERT INTO _CompanySetting (SettingName, SettingValue) VALUES
    ('PasswordMinLength', '8'),
    ('PasswordMinNumeric', '1'),
    ('PasswordMinLowercase', '1'),
    ('PasswordMinUppercase', '1'),
    ('PasswordMinSpecial', '1'),
    ('PasswordRepeatCharacter', 'False'),
    ('PasswordBarPrevious', 'True'),
    ('Domain', 'fendaren.test'),
    ('RoleSource', 'Domain Group');

INSERT INTO _UserRole (RoleName) VALUES ('Analyst'), ('Viewer');

INSERT INTO _User_UserRole (U_ID, RoleID)
SELECT u, RoleID FROM (VALUES ('alice', 'Analyst'), ('dave', 'Viewer')) v (u, r) JOIN _UserRole ON RoleName = r;

INSERT INTO _User_RolePermission (RoleID, ModuleName, qItemID, PropertyName, PropertyValue)
SELECT RoleID, m, i, pn, pv
FROM (VALUES ('Analyst', 'AutoWizard', 'AW_NAV', 'Visible', 'True'),
             ('Analyst', 'AutoWizard', 'AW_TRN', 'Visible', 'False'),
             ('Analyst', 'ReportWizard', 'RPT_FUNDLIST', 'Visible', 'True'),
             ('Analyst', 'ReportWizard', 'RPT_TRNDETAIL', 'Visible', 'True'),
             ('Analyst', 'ReportWizard', 'RPT_AUDIT', 'Visible', 'False'),
             ('Viewer', 'AutoWizard', 'AW_NAV', 'Enabled', 'True'),
             ('Viewer', 'ReportWizard', 'RPT_FUNDLIST', 'Visible', 'True')) v (r, m, i, pn, pv)
JOIN _UserRole ON RoleName = r;

INSERT INTO aaAAAFundSdf (qFundCode, FundName, FundGrp, BaseCcy) VALUES
    ('EQ01', 'Asia Equity Fund', 'EQUITY', 'USD'),
    ('EQ02', 'Global Growth Fund', 'EQUITY', 'USD'),
    ('BD01', 'Income Bond Fund', 'FIXED', 'SGD'),
    ('BD02', 'Short Duration Bond Fund', 'FIXED', 'SGD'),
    ('MM01', 'Money Market Fund', 'CASH', 'SGD');

INSERT INTO BoAAANavHst (qFundCode, NavDate, NavPerUnit) VALUES
    ('EQ01', '2024-01-15', 1.0520), ('EQ01', '2024-01-31', 1.0610),
    ('EQ01', '2024-02-15', 1.0585), ('EQ01', '2024-02-29', 1.0702),
    ('EQ01', '2024-03-15', 1.0811), ('EQ01', '2024-03-28', 1.0794),
    ('EQ01', '2024-04-15', 1.0850), ('EQ01', '2024-04-30', 1.0903),
    ('BD01', '2024-01-31', 0.9950), ('BD01', '2024-02-29', 0.9987),
    ('BD01', '2024-03-28', 1.0012), ('BD01', '2024-04-30', 1.0040);

INSERT INTO BoAAAPortfolioTrn (TrnNo, qFundCode, ProductType, TrnDate, TrnType, SecurityCode, Quantity, Price, Amount) VALUES
    ('T0001', 'EQ01', 'EQUITY', '2024-01-10', 'BUY', 'D05.SI', 10000, 33.250000, 332500.00),
    ('T0002', 'EQ02', 'EQUITY', '2024-01-22', 'BUY', 'AAPL.O', 500, 194.500000, 97250.00),
    ('T0003', 'EQ01', 'EQUITY', '2024-02-05', 'SELL', 'D05.SI', 2000, 34.100000, 68200.00),
    ('T0004', 'EQ01', 'EQUITY', '2024-03-12', 'BUY', 'O39.SI', 8000, 12.880000, 103040.00),
    ('T0005', 'BD01', 'BOND', '2024-01-18', 'BUY', 'SGS-2029', 500000, 99.850000, 499250.00),
    ('T0006', 'BD02', 'BOND', '2024-02-20', 'BUY', 'SGS-2026', 300000, 100.120000, 300360.00),
    ('T0007', 'BD01', 'BOND', '2024-04-08', 'SELL', 'SGS-2029', 100000, 100.300000, 100300.00),
    ('T0008', 'MM01', 'DEPOSIT', '2024-03-01', 'PLACE', 'FD-90D', 1, 1000000.000000, 1000000.00);
