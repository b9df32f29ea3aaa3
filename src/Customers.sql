-- The StrataFrameSample database's Customers table: BOTEST's 20 columns, lengths as its FieldLengths give.
CREATE TABLE IF NOT EXISTS [Customers] (
    [cust_pk] INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    [cust_Company] NVARCHAR(150),
    [cust_Prefix] NVARCHAR(20),
    [cust_FirstName] NVARCHAR(60),
    [cust_MiddleName] NVARCHAR(60),
    [cust_LastName] NVARCHAR(60),
    [cust_Suffix] NVARCHAR(20),
    [cust_Address1] NVARCHAR(150),
    [cust_Address2] NVARCHAR(150),
    [cust_City] NVARCHAR(60),
    [cust_State] NVARCHAR(128),
    [cust_Postal] VARCHAR(20),
    [cust_Country] NVARCHAR(120),
    [cust_Email] VARCHAR(100),
    [cust_PhoneDay] VARCHAR(20),
    [cust_PhoneDayType] INT,
    [cust_PhoneNight] VARCHAR(20),
    [cust_PhoneNightType] INT,
    [cust_Created] DATETIME,
    [cust_Version] INT
);
