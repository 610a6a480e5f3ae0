-- The MDT database: the identity tables of computers, locations, make/models and roles; their settings in one Settings
-- table (and the Settings_* list tables) keyed by Type (C computer, L location, M make/model, R role) and the owner's ID; the
-- *Settings, *Administrators, *Applications, *Packages, *Roles and Locations views joining them; PackageMapping and
-- RetrievePackages, which reads the SCCM database's inventory views.
USE MDT
GO
CREATE TABLE dbo.ComputerIdentity (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Description nvarchar(255) NULL,
    AssetTag nvarchar(255) NULL,
    UUID nvarchar(255) NULL,
    SerialNumber nvarchar(255) NULL,
    MacAddress nvarchar(255) NULL
)
GO
CREATE TABLE dbo.LocationIdentity (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Location nvarchar(255) NULL
)
GO
CREATE TABLE dbo.LocationIdentity_DefaultGateway (
    ID int NOT NULL,
    DefaultGateway nvarchar(255) NOT NULL,
    PRIMARY KEY (ID, DefaultGateway),
    CONSTRAINT FK_LocationIdentity FOREIGN KEY (ID) REFERENCES dbo.LocationIdentity (ID)
)
GO
CREATE TABLE dbo.MakeModelIdentity (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Make nvarchar(255) NULL,
    Model nvarchar(255) NULL
)
GO
CREATE TABLE dbo.RoleIdentity (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Role nvarchar(255) NULL
)
GO
CREATE TABLE dbo.Settings (
    Type nvarchar(255) NOT NULL,
    ID int NOT NULL,
    UserID nvarchar(255) NULL,
    UserDomain nvarchar(255) NULL,
    UserPassword nvarchar(255) NULL,
    UDShare nvarchar(255) NULL,
    UDDir nvarchar(255) NULL,
    UDProfiles nvarchar(255) NULL,
    SLShare nvarchar(255) NULL,
    SLShareDynamicLogging nvarchar(255) NULL,
    EventShare nvarchar(255) NULL,
    OSInstall nvarchar(255) NOT NULL DEFAULT '',
    ComputerName nvarchar(255) NULL,
    OSDComputerName nvarchar(255) NULL,
    Home_Page nvarchar(255) NULL,
    JoinDomain nvarchar(255) NULL,
    JoinWorkGroup nvarchar(255) NULL,
    DomainAdmin nvarchar(255) NULL,
    DomainAdminDomain nvarchar(255) NULL,
    DomainAdminPassword nvarchar(255) NULL,
    MachineObjectOU nvarchar(255) NULL,
    OSDINSTALLSILENT nvarchar(255) NULL,
    OSDINSTALLPACKAGE nvarchar(255) NULL,
    OSDINSTALLPROGRAM nvarchar(255) NULL,
    OSDNEWMACHINENAME nvarchar(255) NULL,
    ScanStateArgs nvarchar(255) NULL,
    LoadStateArgs nvarchar(255) NULL,
    ComputerBackupLocation nvarchar(255) NULL,
    BackupShare nvarchar(255) NULL,
    BackupDir nvarchar(255) NULL,
    UserDataLocation nvarchar(255) NULL,
    DoCapture nvarchar(255) NULL,
    ProductKey nvarchar(255) NULL,
    OverrideProductKey nvarchar(255) NULL,
    WDSServer nvarchar(255) NULL,
    CaptureGroups nvarchar(255) NULL,
    AdminPassword nvarchar(255) NULL,
    OrgName nvarchar(255) NULL,
    FullName nvarchar(255) NULL,
    TimeZone nvarchar(255) NULL,
    TimeZoneName nvarchar(255) NULL,
    TaskSequenceID nvarchar(255) NULL,
    BuildID nvarchar(255) NULL,
    KeyboardLocale nvarchar(255) NULL,
    InputLocale nvarchar(255) NULL,
    UserLocale nvarchar(255) NULL,
    SystemLocale nvarchar(255) NULL,
    UILanguage nvarchar(255) NULL,
    Xresolution nvarchar(255) NULL,
    Yresolution nvarchar(255) NULL,
    BitsPerPel nvarchar(255) NULL,
    Vrefresh nvarchar(255) NULL,
    AreaCode nvarchar(255) NULL,
    CountryCode nvarchar(255) NULL,
    LongDistanceAccess nvarchar(255) NULL,
    Dialing nvarchar(255) NULL,
    OSDBitlockerMode nvarchar(255) NULL,
    BdeInstallSuppress nvarchar(255) NULL,
    BdeInstall nvarchar(255) NULL,
    OSDBitLockerStartupKeyDrive nvarchar(255) NULL,
    OSDBitLockerCreateRecoveryPassword nvarchar(255) NULL,
    OSDBitLockerWaitForEncryption nvarchar(255) NULL,
    BDEWaitForEncryption nvarchar(255) NULL,
    BdeDriveLetter nvarchar(255) NULL,
    BdeDriveSize nvarchar(255) NULL,
    BdePin nvarchar(255) NULL,
    BdeRecoveryKey nvarchar(255) NULL,
    BdeKeyLocation nvarchar(255) NULL,
    TpmOwnerPassword nvarchar(255) NULL,
    OSDBitLockerRecoveryPassword nvarchar(255) NULL,
    OSDBitLockerStartupKey nvarchar(255) NULL,
    OSDMP nvarchar(255) NULL,
    OSDSITECODE nvarchar(255) NULL,
    DriverGroup nvarchar(255) NULL,
    ServerA nvarchar(255) NULL,
    ServerB nvarchar(255) NULL,
    ServerC nvarchar(255) NULL,
    ResourceRoot nvarchar(255) NULL,
    FinishAction nvarchar(255) NULL,
    SMSTSRunCommandLineUserName nvarchar(255) NULL,
    SMSTSRunCommandLineUserPassword nvarchar(255) NULL,
    USMTConfigFile nvarchar(255) NULL,
    WipeDisk nvarchar(255) NULL,
    C_SMSTSORGNAME nvarchar(255) NULL,
    WsusServer nvarchar(255) NULL,
    USMT3 nvarchar(255) NULL,
    DriverSelectionProfile nvarchar(255) NULL,
    PackageSelectionProfile nvarchar(255) NULL,
    WizardSelectionProfile nvarchar(255) NULL,
    AutoMode nvarchar(255) NULL,
    AutoUsers nvarchar(255) NULL,
    ApplicationSuccessCodes nvarchar(255) NULL,
    BackupFile nvarchar(255) NULL,
    SkipWizard nvarchar(255) NULL,
    SkipCapture nvarchar(255) NULL,
    SkipAdminPassword nvarchar(255) NULL,
    SkipApplications nvarchar(255) NULL,
    SkipAppsOnUpgrade nvarchar(255) NULL,
    SkipComputerBackup nvarchar(255) NULL,
    SkipDomainMembership nvarchar(255) NULL,
    SkipComputerName nvarchar(255) NULL,
    SkipDeploymentType nvarchar(255) NULL,
    SkipUserData nvarchar(255) NULL,
    SkipPackageDisplay nvarchar(255) NULL,
    SkipLocaleSelection nvarchar(255) NULL,
    SkipProductKey nvarchar(255) NULL,
    SkipSummary nvarchar(255) NULL,
    SkipFinalSummary nvarchar(255) NULL,
    SkipBDDWelcome nvarchar(255) NULL,
    SkipTimeZone nvarchar(255) NULL,
    SkipBuild nvarchar(255) NULL,
    SkipTaskSequence nvarchar(255) NULL,
    SkipBitLocker nvarchar(255) NULL,
    SkipBitLockerDetails nvarchar(255) NULL,
    SkipDestinationDisk nvarchar(255) NULL,
    DestinationDisk nvarchar(255) NULL,
    DestinationPartition nvarchar(255) NULL,
    OSDAdapterCount nvarchar(255) NULL,
    OSDAdapter0Name nvarchar(255) NULL,
    OSDAdapter0MacAddress nvarchar(255) NULL,
    OSDAdapter0EnableDHCP nvarchar(255) NULL,
    OSDAdapter0IPAddressList nvarchar(255) NULL,
    OSDAdapter0SubnetMask nvarchar(255) NULL,
    OSDAdapter0Gateways nvarchar(255) NULL,
    OSDAdapter0GatewayCostMetric nvarchar(255) NULL,
    OSDAdapter0DNSServerList nvarchar(255) NULL,
    OSDAdapter0DNSSuffix nvarchar(255) NULL,
    OSDAdapter0EnableDNSRegistration nvarchar(255) NULL,
    OSDAdapter0EnableFullDNSRegistration nvarchar(255) NULL,
    OSDAdapter0EnableLMHOSTS nvarchar(255) NULL,
    OSDAdapter0EnableWINS nvarchar(255) NULL,
    OSDAdapter0TcpipNetbiosOptions nvarchar(255) NULL,
    OSDAdapter0WINSServerList nvarchar(255) NULL,
    OSDAdapter0EnableTCPIPFiltering nvarchar(255) NULL,
    OSDAdapter0TCPFilterPortList nvarchar(255) NULL,
    OSDAdapter0UDPFilterPortList nvarchar(255) NULL,
    OSDAdapter0IPProtocolFilterList nvarchar(255) NULL,
    OSDDiskIndex nvarchar(255) NULL,
    OSDPartitions nvarchar(255) NULL,
    OSDPartitions0TYPE nvarchar(255) NULL,
    OSDPartitions0FILESYSTEM nvarchar(255) NULL,
    OSDPartitions0BOOTABLE nvarchar(255) NULL,
    OSDPartitions0QUICKFORMAT nvarchar(255) NULL,
    OSDPartitions0VOLUMENAME nvarchar(255) NULL,
    OSDPartitions0SIZE nvarchar(255) NULL,
    OSDPartitions0SIZEUNITS nvarchar(255) NULL,
    OSDPartitions0VOLUMELETTERVARIABLE nvarchar(255) NULL,
    OSDPartitions1TYPE nvarchar(255) NULL,
    OSDPartitions1FILESYSTEM nvarchar(255) NULL,
    OSDPartitions1BOOTABLE nvarchar(255) NULL,
    OSDPartitions1QUICKFORMAT nvarchar(255) NULL,
    OSDPartitions1VOLUMENAME nvarchar(255) NULL,
    OSDPartitions1SIZE nvarchar(255) NULL,
    OSDPartitions1SIZEUNITS nvarchar(255) NULL,
    OSDPartitions1VOLUMELETTERVARIABLE nvarchar(255) NULL,
    DoNotCreateExtraPartition nvarchar(255) NULL,
    OSRoles nvarchar(255) NULL,
    OSRoleServices nvarchar(255) NULL,
    OSFeatures nvarchar(255) NULL,
    ReplicaOrNewDomain nvarchar(255) NULL,
    NewDomain nvarchar(255) NULL,
    NewDomainDNSName nvarchar(255) NULL,
    ParentDomainDNSName nvarchar(255) NULL,
    ReplicaDomainDNSName nvarchar(255) NULL,
    ChildName nvarchar(255) NULL,
    DomainNetBiosName nvarchar(255) NULL,
    ForestLevel nvarchar(255) NULL,
    DomainLevel nvarchar(255) NULL,
    AutoConfigDNS nvarchar(255) NULL,
    ConfirmGC nvarchar(255) NULL,
    CriticalReplicationOnly nvarchar(255) NULL,
    ADDSUserName nvarchar(255) NULL,
    ADDSUserDomain nvarchar(255) NULL,
    ADDSPassword nvarchar(255) NULL,
    ReplicationSourceDC nvarchar(255) NULL,
    DatabasePath nvarchar(255) NULL,
    ADDSLogPath nvarchar(255) NULL,
    SysVolPath nvarchar(255) NULL,
    SafeModeAdminPassword nvarchar(255) NULL,
    SiteName nvarchar(255) NULL,
    DHCPServerOptionRouter nvarchar(255) NULL,
    DHCPServerOptionDNSServer nvarchar(255) NULL,
    DHCPServerOptionWINSServer nvarchar(255) NULL,
    DHCPServerOptionDNSDomain nvarchar(255) NULL,
    DHCPServerOptionNBTNodeType nvarchar(255) NULL,
    DHCPServerOptionPXEClient nvarchar(255) NULL,
    DHCPScopes nvarchar(255) NULL,
    DHCPScopes0SubnetMask nvarchar(255) NULL,
    DHCPScopes0IP nvarchar(255) NULL,
    DHCPScopes0Name nvarchar(255) NULL,
    DHCPScopes0Description nvarchar(255) NULL,
    DHCPScopes0StartIP nvarchar(255) NULL,
    DHCPScopes0EndIP nvarchar(255) NULL,
    DHCPScopes0ExcludeStartIP nvarchar(255) NULL,
    DHCPScopes0ExcludeEndIP nvarchar(255) NULL,
    DHCPScopes0OptionRouter nvarchar(255) NULL,
    DHCPScopes0OptionDNSServer nvarchar(255) NULL,
    DHCPScopes0OptionWINSServer nvarchar(255) NULL,
    DHCPScopes0OptionDNSDomainName nvarchar(255) NULL,
    DHCPScopes0OptionNBTNodeType nvarchar(255) NULL,
    DHCPScopes0OptionLease nvarchar(255) NULL,
    DHCPScopes0OptionPXEClient nvarchar(255) NULL,
    DNSZones nvarchar(255) NULL,
    DNSZones0Name nvarchar(255) NULL,
    DNSZones0Type nvarchar(255) NULL,
    DNSZones0MasterIP nvarchar(255) NULL,
    DNSZones0DirectoryPartition nvarchar(255) NULL,
    DNSZones0FileName nvarchar(255) NULL,
    DNSZones0Scavenge nvarchar(255) NULL,
    DNSZones0Update nvarchar(255) NULL,
    DNSServerOptionDisableRecursion nvarchar(255) NULL,
    DNSServerOptionBINDSecondaries nvarchar(255) NULL,
    DNSServerOptionFailOnLoad nvarchar(255) NULL,
    DNSServerOptionEnableRoundRobin nvarchar(255) NULL,
    DNSServerOptionEnableNetmaskOrdering nvarchar(255) NULL,
    DNSServerOptionEnableSecureCache nvarchar(255) NULL,
    DNSServerOptionNameCheckFlag nvarchar(255) NULL,
    PRIMARY KEY (Type, ID)
)
GO
CREATE TABLE dbo.Settings_Administrators (
    Type nvarchar(255) NOT NULL,
    ID int NOT NULL,
    Sequence int NOT NULL,
    Administrators nvarchar(255) NULL,
    PRIMARY KEY (Type, ID, Sequence)
)
GO
CREATE TABLE dbo.Settings_Applications (
    Type nvarchar(255) NOT NULL,
    ID int NOT NULL,
    Sequence int NOT NULL,
    Applications nvarchar(255) NULL,
    PRIMARY KEY (Type, ID, Sequence)
)
GO
CREATE TABLE dbo.Settings_Packages (
    Type nvarchar(255) NOT NULL,
    ID int NOT NULL,
    Sequence int NOT NULL,
    Packages nvarchar(255) NULL,
    PRIMARY KEY (Type, ID, Sequence)
)
GO
CREATE TABLE dbo.Settings_Roles (
    Type nvarchar(255) NOT NULL,
    ID int NOT NULL,
    Sequence int NOT NULL,
    Role nvarchar(255) NULL,
    PRIMARY KEY (Type, ID, Sequence)
)
GO
CREATE TABLE dbo.PackageMapping (
    ARPName nvarchar(255) NOT NULL,
    Packages nvarchar(255) NOT NULL,
    PRIMARY KEY (ARPName, Packages)
)
GO
CREATE VIEW dbo.Locations AS
SELECT li.Location, dg.DefaultGateway FROM dbo.LocationIdentity li JOIN dbo.LocationIdentity_DefaultGateway dg ON dg.ID = li.ID
GO
CREATE VIEW dbo.ComputerSettings AS
SELECT ci.AssetTag, ci.UUID, ci.SerialNumber, ci.MacAddress, s.* FROM dbo.ComputerIdentity ci JOIN dbo.Settings s ON s.Type = 'C' AND s.ID = ci.ID
GO
CREATE VIEW dbo.ComputerAdministrators AS
SELECT ci.AssetTag, ci.UUID, ci.SerialNumber, ci.MacAddress, s.* FROM dbo.ComputerIdentity ci JOIN dbo.Settings_Administrators s ON s.Type = 'C' AND s.ID = ci.ID
GO
CREATE VIEW dbo.ComputerApplications AS
SELECT ci.AssetTag, ci.UUID, ci.SerialNumber, ci.MacAddress, s.* FROM dbo.ComputerIdentity ci JOIN dbo.Settings_Applications s ON s.Type = 'C' AND s.ID = ci.ID
GO
CREATE VIEW dbo.ComputerPackages AS
SELECT ci.AssetTag, ci.UUID, ci.SerialNumber, ci.MacAddress, s.* FROM dbo.ComputerIdentity ci JOIN dbo.Settings_Packages s ON s.Type = 'C' AND s.ID = ci.ID
GO
CREATE VIEW dbo.ComputerRoles AS
SELECT ci.AssetTag, ci.UUID, ci.SerialNumber, ci.MacAddress, s.* FROM dbo.ComputerIdentity ci JOIN dbo.Settings_Roles s ON s.Type = 'C' AND s.ID = ci.ID
GO
CREATE VIEW dbo.LocationSettings AS
SELECT li.Location, dg.DefaultGateway, s.* FROM dbo.LocationIdentity li JOIN dbo.LocationIdentity_DefaultGateway dg ON dg.ID = li.ID JOIN dbo.Settings s ON s.Type = 'L' AND s.ID = li.ID
GO
CREATE VIEW dbo.LocationAdministrators AS
SELECT li.Location, dg.DefaultGateway, s.* FROM dbo.LocationIdentity li JOIN dbo.LocationIdentity_DefaultGateway dg ON dg.ID = li.ID JOIN dbo.Settings_Administrators s ON s.Type = 'L' AND s.ID = li.ID
GO
CREATE VIEW dbo.LocationApplications AS
SELECT li.Location, dg.DefaultGateway, s.* FROM dbo.LocationIdentity li JOIN dbo.LocationIdentity_DefaultGateway dg ON dg.ID = li.ID JOIN dbo.Settings_Applications s ON s.Type = 'L' AND s.ID = li.ID
GO
CREATE VIEW dbo.LocationPackages AS
SELECT li.Location, dg.DefaultGateway, s.* FROM dbo.LocationIdentity li JOIN dbo.LocationIdentity_DefaultGateway dg ON dg.ID = li.ID JOIN dbo.Settings_Packages s ON s.Type = 'L' AND s.ID = li.ID
GO
CREATE VIEW dbo.LocationRoles AS
SELECT li.Location, dg.DefaultGateway, s.* FROM dbo.LocationIdentity li JOIN dbo.LocationIdentity_DefaultGateway dg ON dg.ID = li.ID JOIN dbo.Settings_Roles s ON s.Type = 'L' AND s.ID = li.ID
GO
CREATE VIEW dbo.MakeModelSettings AS
SELECT mm.Make, mm.Model, s.* FROM dbo.MakeModelIdentity mm JOIN dbo.Settings s ON s.Type = 'M' AND s.ID = mm.ID
GO
CREATE VIEW dbo.MakeModelAdministrators AS
SELECT mm.Make, mm.Model, s.* FROM dbo.MakeModelIdentity mm JOIN dbo.Settings_Administrators s ON s.Type = 'M' AND s.ID = mm.ID
GO
CREATE VIEW dbo.MakeModelApplications AS
SELECT mm.Make, mm.Model, s.* FROM dbo.MakeModelIdentity mm JOIN dbo.Settings_Applications s ON s.Type = 'M' AND s.ID = mm.ID
GO
CREATE VIEW dbo.MakeModelPackages AS
SELECT mm.Make, mm.Model, s.* FROM dbo.MakeModelIdentity mm JOIN dbo.Settings_Packages s ON s.Type = 'M' AND s.ID = mm.ID
GO
CREATE VIEW dbo.MakeModelRoles AS
SELECT mm.Make, mm.Model, s.* FROM dbo.MakeModelIdentity mm JOIN dbo.Settings_Roles s ON s.Type = 'M' AND s.ID = mm.ID
GO
CREATE VIEW dbo.RoleSettings AS
SELECT r.Role, s.* FROM dbo.RoleIdentity r JOIN dbo.Settings s ON s.Type = 'R' AND s.ID = r.ID
GO
CREATE VIEW dbo.RoleAdministrators AS
SELECT r.Role, s.* FROM dbo.RoleIdentity r JOIN dbo.Settings_Administrators s ON s.Type = 'R' AND s.ID = r.ID
GO
CREATE VIEW dbo.RoleApplications AS
SELECT r.Role, s.* FROM dbo.RoleIdentity r JOIN dbo.Settings_Applications s ON s.Type = 'R' AND s.ID = r.ID
GO
CREATE VIEW dbo.RolePackages AS
SELECT r.Role, s.* FROM dbo.RoleIdentity r JOIN dbo.Settings_Packages s ON s.Type = 'R' AND s.ID = r.ID
GO
CREATE PROCEDURE dbo.RetrievePackages @MacAddress nvarchar(50)
AS
SELECT DISTINCT pm.ARPName, pm.Packages
FROM dbo.PackageMapping pm
JOIN SCCM.dbo.v_GS_ADD_REMOVE_PROGRAMS arp ON arp.ProdID0 = pm.ARPName
JOIN SCCM.dbo.v_GS_NETWORK_ADAPTER na ON na.ResourceID = arp.ResourceID
WHERE na.MACAddress0 = @MacAddress
GO
