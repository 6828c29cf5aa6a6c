-- The tables of Pelmerel (Microsoft SQL Server).
CREATE TABLE Customer (
    ID int IDENTITY(1,1) PRIMARY KEY,
    IDNo bigint,
    [Date] date,
    Parent nvarchar(50),
    Name nvarchar(200),
    Phone nvarchar(50),
    Fathername nvarchar(200),
    Dob date,
    Gender nvarchar(20),
    Bloodgroup nvarchar(10),
    DoorNo nvarchar(50),
    Street nvarchar(200),
    WardNo nvarchar(50),
    Place nvarchar(200),
    City nvarchar(200),
    District nvarchar(200),
    AadharNo nvarchar(50),
    Maritalstatus nvarchar(20),
    WorkStatus nvarchar(50),
    Physicalstatus nvarchar(20),
    JobStatus nvarchar(200),
    AnnualIncome nvarchar(50),
    Remarks nvarchar(max),
    FamilyDetails nvarchar(max),
    Photo varbinary(max)
);
CREATE TABLE Relationship (
    Customer int,
    RelationID int,
    Relationship nvarchar(50)
);
CREATE TABLE Login (
    ID int PRIMARY KEY,
    Company nvarchar(200),
    Address1 nvarchar(200),
    Address2 nvarchar(200)
);
CREATE TABLE Master_company (
    id int PRIMARY KEY,
    Name nvarchar(200),
    City nvarchar(200),
    Mobile1 nvarchar(50)
);
INSERT INTO Login (ID, Company, Address1, Address2) VALUES (1, N'', N'', N'');
INSERT INTO Master_company (id, Name, City, Mobile1) VALUES (1, N'', N'', N'');
