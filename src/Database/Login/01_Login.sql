-- Login database: users, customers (licence check in Cust.DriftStatus), login log, user settings
-- and demo registrations. It ships with no rows.

CREATE TABLE Cust (
    CustID nvarchar(16) NOT NULL PRIMARY KEY,
    CustNavn nvarchar(50) NULL,
    Connection nvarchar(400) NULL,
    DriftStatus int NOT NULL DEFAULT 0
)
GO

CREATE TABLE [User] (
    UserID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    UserNavn nvarchar(20) NOT NULL,
    Password nvarchar(16) NOT NULL,
    CustID nvarchar(16) NULL,
    Navn nvarchar(50) NULL,
    LoginTime smalldatetime NULL,
    LastLoginTime smalldatetime NULL,
    ProgVersion nvarchar(20) NULL
)
GO

-- funcForening.closeLoginTime inserts without a column list: user, login, logout in this order.
CREATE TABLE [Login] (
    UserID int NULL,
    LoginTime smalldatetime NULL,
    LogoutTime smalldatetime NULL
)
GO

CREATE TABLE UserSettings (
    UserID int NOT NULL PRIMARY KEY,
    currAfdeling int NOT NULL DEFAULT 0,
    currRegnskab int NOT NULL DEFAULT 0,
    smtpServer nvarchar(50) NULL,
    smtpPort int NULL,
    mailUsr nvarchar(100) NULL,
    mailPwd nvarchar(16) NULL,
    useCredentials bit NOT NULL DEFAULT 0,
    useSSL bit NOT NULL DEFAULT 0
)
GO

CREATE TABLE DemoInfo (
    DemoInfoID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    demoForening nvarchar(50) NULL,
    demoNavn nvarchar(50) NULL,
    demoMail nvarchar(100) NULL,
    demoDato datetime NULL
)
GO
