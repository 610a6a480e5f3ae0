-- Stands in for the SCCM site database: the inventory views the MDT database's RetrievePackages reads (installed programs
-- and network adapters of each resource), here as plain tables. It is also the site's store that the SCCM SDK and WMI
-- stand-ins (stubs/SccmSdk, stubs/Wmi) share: site class SMS_X is table v_X with one column per property (v_R_System,
-- v_Collection with the built-in SMS00001 All Systems, v_FullCollectionMembership, v_StateMigration); v_Advertisement and
-- v_TaskSequencePackage (TS_Type 2: a task sequence) are what PreStagedComputers reads through SQL.
USE SCCM
GO
CREATE TABLE dbo.v_GS_ADD_REMOVE_PROGRAMS (
    ResourceID int NOT NULL,
    ProdID0 nvarchar(255) NULL
)
GO
CREATE TABLE dbo.v_GS_NETWORK_ADAPTER (
    ResourceID int NOT NULL,
    MACAddress0 nvarchar(255) NULL
)
GO
CREATE TABLE dbo.v_R_System (
    ResourceID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Name nvarchar(255) NULL,
    NetbiosName nvarchar(255) NULL,
    SMBIOSGUID nvarchar(255) NULL,
    MACAddresses nvarchar(255) NULL
)
GO
CREATE TABLE dbo.v_Collection (
    CollectionID nvarchar(8) NOT NULL PRIMARY KEY,
    Name nvarchar(255) NULL,
    Comment nvarchar(255) NULL
)
GO
INSERT INTO dbo.v_Collection (CollectionID, Name, Comment) VALUES ('SMS00001', 'All Systems', 'All Systems')
GO
CREATE TABLE dbo.v_FullCollectionMembership (
    CollectionID nvarchar(8) NOT NULL,
    ResourceID int NOT NULL
)
GO
CREATE TABLE dbo.v_StateMigration (
    SourceClientResourceID int NOT NULL,
    RestoreClientResourceID int NOT NULL
)
GO
CREATE TABLE dbo.v_TaskSequencePackage (
    PackageID nvarchar(8) NOT NULL PRIMARY KEY,
    Name nvarchar(255) NULL,
    Description nvarchar(255) NULL,
    Category nvarchar(255) NULL,
    TS_Type int NOT NULL
)
GO
CREATE TABLE dbo.v_Advertisement (
    AdvertisementID nvarchar(8) NOT NULL PRIMARY KEY,
    AdvertisementName nvarchar(255) NULL,
    PackageID nvarchar(8) NOT NULL,
    CollectionID nvarchar(8) NOT NULL
)
GO
