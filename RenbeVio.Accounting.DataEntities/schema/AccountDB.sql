-- AccountDB: the billing database (AccountDB.vb).
-- AccountId is not unique: ReportManager gives no company name when several accounts match.
CREATE TABLE IF NOT EXISTS Accounts (
    AccountId   INT NOT NULL,
    CompanyName VARCHAR(255) NULL,
    INDEX (AccountId)
) DEFAULT CHARSET = utf8mb4;

CREATE TABLE IF NOT EXISTS Services (
    ServiceId   INT NOT NULL,
    SKU         VARCHAR(100) NULL,
    DisplayText VARCHAR(255) NULL,
    PRIMARY KEY (ServiceId)
) DEFAULT CHARSET = utf8mb4;

CREATE TABLE IF NOT EXISTS AccountServiceStatus (
    AccountStatusId INT NOT NULL,
    PRIMARY KEY (AccountStatusId)
) DEFAULT CHARSET = utf8mb4;

CREATE TABLE IF NOT EXISTS AccountServices (
    AccountServiceId INT NOT NULL,
    BSCId            INT NOT NULL,
    CompanyId        INT NOT NULL,
    ServiceId        INT NOT NULL,
    AccountStatusId  INT NOT NULL,
    PRIMARY KEY (AccountServiceId),
    FOREIGN KEY (ServiceId) REFERENCES Services (ServiceId),
    FOREIGN KEY (AccountStatusId) REFERENCES AccountServiceStatus (AccountStatusId)
) DEFAULT CHARSET = utf8mb4;
