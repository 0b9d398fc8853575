-- DAAssistant: users, their motor-club links and the call log (DAAssistant.vb).
CREATE TABLE IF NOT EXISTS DAAUser (
    User_id     INT NOT NULL,
    Company     VARCHAR(255) NULL,
    BeaconProds INT NULL,
    PRIMARY KEY (User_id)
) DEFAULT CHARSET = utf8mb4;

CREATE TABLE IF NOT EXISTS DAAUserMC (
    UserMC_ID        INT NOT NULL,
    User_ID          INT NOT NULL,
    BSMC_ID          INT NOT NULL,
    Contractor_ID    VARCHAR(100) NULL,
    AccountServiceId INT NULL,
    MCConnected      TINYINT(1) NOT NULL,
    MCLastConnected  DATETIME NULL,
    PRIMARY KEY (UserMC_ID)
) DEFAULT CHARSET = utf8mb4;

CREATE TABLE IF NOT EXISTS DDCallLog (
    DDCall_ID     INT NOT NULL,
    Contractor_ID VARCHAR(100) NULL,
    BSMC_ID       INT NULL,
    SourceType    INT NOT NULL,
    PRIMARY KEY (DDCall_ID)
) DEFAULT CHARSET = utf8mb4;
