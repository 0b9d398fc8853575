-- DAAdmin: every company and where its database is (DAAdmin.vb).
CREATE TABLE IF NOT EXISTS DACompany (
    BSCompany_ID INT NOT NULL,
    CoName       VARCHAR(255) NULL,
    CoMainSQL    VARCHAR(255) NULL,
    CoDatabase   VARCHAR(64) NULL,
    CoActive     TINYINT(1) NULL,
    PRIMARY KEY (BSCompany_ID)
) DEFAULT CHARSET = utf8mb4;
