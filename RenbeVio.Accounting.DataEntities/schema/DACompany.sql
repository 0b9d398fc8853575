-- One company's own database (DACompany.vb); load it into each company database.
CREATE TABLE IF NOT EXISTS CompanyInfo (
    Company_ID    INT NOT NULL,
    CompanyName   VARCHAR(255) NULL,
    DALevel       INT NULL,
    CompanyStatus TINYINT(1) NULL,
    PRIMARY KEY (Company_ID)
) DEFAULT CHARSET = utf8mb4;
