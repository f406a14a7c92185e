-- Stand-in for the Fendaren server's database (the real one can't be had): the tables, view and
-- functions that the stand-in server (stubs/FendarenServer) and the SQL the add-in sends use.
-- start-db.sh loads it as role fendaren; loading it again starts afresh.
-- Names are unquoted: PostgreSQL folds them to lower case, so the add-in's SQL
-- (SELECT qFundCode, FundName FROM aaAAAFundSdf) finds them as it writes them.

DROP SCHEMA IF EXISTS public CASCADE;
CREATE SCHEMA public;

-- Month() and Year(), which GetMonthMaxDate's SQL calls (Group By Month(col),Year(col))
CREATE FUNCTION Month(d timestamp) RETURNS integer LANGUAGE sql IMMUTABLE
    AS 'SELECT CAST(EXTRACT(MONTH FROM d) AS integer)';
CREATE FUNCTION Year(d timestamp) RETURNS integer LANGUAGE sql IMMUTABLE
    AS 'SELECT CAST(EXTRACT(YEAR FROM d) AS integer)';

-- Users. Password holds the server's EncryptString(password, U_ID):
-- Base64 of SHA-256 over the UTF-8 bytes of U_ID followed by the password.
CREATE TABLE _User (
    U_ID               varchar(50) PRIMARY KEY,
    UserName           varchar(100) NOT NULL DEFAULT '',
    Password           varchar(100) NOT NULL,
    Email              varchar(200) NOT NULL DEFAULT '',
    Status             varchar(10) NOT NULL DEFAULT 'Active' CHECK (Status IN ('Active', 'Locked', 'Inactive')),
    Reset              boolean NOT NULL DEFAULT false,
    LastPasswordChange timestamp NOT NULL DEFAULT localtimestamp
);

CREATE TABLE _UserPasswordHst (
    U_ID      varchar(50) NOT NULL REFERENCES _User,
    Password  varchar(100) NOT NULL,
    KeyInDate timestamp NOT NULL DEFAULT localtimestamp
);

CREATE TABLE _UserRestrictedPassword (
    qRestrictedPassword varchar(100) PRIMARY KEY
);

-- Company settings read by name: the password rules, Domain, RoleSource
CREATE TABLE _CompanySetting (
    SettingName  varchar(50) PRIMARY KEY,
    SettingValue varchar(200) NOT NULL
);

-- Roles, who holds them, and what each role may see in a module (AutoWizard, ReportWizard)
CREATE TABLE _UserRole (
    RoleID   serial PRIMARY KEY,
    RoleName varchar(100) NOT NULL UNIQUE
);

CREATE TABLE _User_UserRole (
    U_ID   varchar(50) NOT NULL REFERENCES _User,
    RoleID integer NOT NULL REFERENCES _UserRole,
    PRIMARY KEY (U_ID, RoleID)
);

CREATE TABLE _User_RolePermission (
    RoleID        integer NOT NULL REFERENCES _UserRole,
    ModuleName    varchar(50) NOT NULL,
    qItemID       varchar(100) NOT NULL,
    PropertyName  varchar(50) NOT NULL,
    PropertyValue varchar(50) NOT NULL,
    PRIMARY KEY (RoleID, ModuleName, qItemID, PropertyName)
);

-- GetUserFormPermission(U_ID, module) reads this
CREATE VIEW v_UserRolePermission AS
    SELECT ur.U_ID, p.ModuleName, p.qItemID, p.PropertyName, p.PropertyValue
    FROM _User_UserRole ur JOIN _User_RolePermission p ON p.RoleID = ur.RoleID;

-- Funds
CREATE TABLE aaAAAFundSdf (
    qFundCode varchar(20) PRIMARY KEY,
    FundName  varchar(100) NOT NULL,
    FundGrp   varchar(20) NOT NULL,
    BaseCcy   char(3) NOT NULL
);

-- Daily net asset values: a dated table for GetMaxDate and GetMonthMaxDate
CREATE TABLE BoAAANavHst (
    qFundCode  varchar(20) NOT NULL REFERENCES aaAAAFundSdf,
    NavDate    date NOT NULL,
    NavPerUnit numeric(18, 4) NOT NULL,
    PRIMARY KEY (qFundCode, NavDate)
);

-- Portfolio transactions, and the details that RadarReportService.PortfolioTrnDetails answers
CREATE TABLE BoAAAPortfolioTrn (
    TrnNo        varchar(20) PRIMARY KEY,
    qFundCode    varchar(20) NOT NULL REFERENCES aaAAAFundSdf,
    ProductType  varchar(20) NOT NULL,
    TrnDate      date NOT NULL,
    TrnType      varchar(10) NOT NULL,
    SecurityCode varchar(30) NOT NULL,
    Quantity     numeric(18, 4) NOT NULL,
    Price        numeric(18, 6) NOT NULL,
    Amount       numeric(18, 2) NOT NULL
);

CREATE FUNCTION sp_RPTMSTTRNDetails(ValDate date, FundGrp varchar, ProductType varchar)
    RETURNS TABLE ("TrnNo" varchar, "qFundCode" varchar, "FundName" varchar, "ProductType" varchar,
                   "TrnDate" date, "TrnType" varchar, "SecurityCode" varchar,
                   "Quantity" numeric, "Price" numeric, "Amount" numeric)
    LANGUAGE sql STABLE AS $$
    SELECT t.TrnNo, t.qFundCode, f.FundName, t.ProductType, t.TrnDate, t.TrnType, t.SecurityCode,
           t.Quantity, t.Price, t.Amount
    FROM BoAAAPortfolioTrn t JOIN aaAAAFundSdf f ON f.qFundCode = t.qFundCode
    WHERE f.FundGrp = sp_RPTMSTTRNDetails.FundGrp AND t.ProductType = sp_RPTMSTTRNDetails.ProductType
      AND t.TrnDate <= sp_RPTMSTTRNDetails.ValDate
    ORDER BY t.TrnDate, t.TrnNo
$$;

-- Mails the e-mail service is asked to send, kept for a run to read
CREATE TABLE SentMail (
    MailID  serial PRIMARY KEY,
    MailTo  varchar(500) NOT NULL,
    Subject varchar(500) NOT NULL,
    Body    text NOT NULL,
    SentAt  timestamp NOT NULL DEFAULT localtimestamp
);
