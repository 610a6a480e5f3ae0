Option Strict On
Option Explicit On

Imports System.Data.Objects.DataClasses


<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="MakeModelSetting"),  _
 Global.System.Serializable(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class MakeModelSetting
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    
    Private _Make As String
    
    Private _Model As String
    
    Private _Type As String
    
    Private _ID As Integer
    
    Private _UserID As String
    
    Private _UserDomain As String
    
    Private _UserPassword As String
    
    Private _UDShare As String
    
    Private _UDDir As String
    
    Private _UDProfiles As String
    
    Private _SLShare As String
    
    Private _SLShareDynamicLogging As String
    
    Private _EventShare As String
    
    Private _OSInstall As String
    
    Private _ComputerName As String
    
    Private _OSDComputerName As String
    
    Private _Home_Page As String
    
    Private _JoinDomain As String
    
    Private _JoinWorkGroup As String
    
    Private _DomainAdmin As String
    
    Private _DomainAdminDomain As String
    
    Private _DomainAdminPassword As String
    
    Private _MachineObjectOU As String
    
    Private _OSDINSTALLSILENT As String
    
    Private _OSDINSTALLPACKAGE As String
    
    Private _OSDINSTALLPROGRAM As String
    
    Private _OSDNEWMACHINENAME As String
    
    Private _ScanStateArgs As String
    
    Private _LoadStateArgs As String
    
    Private _ComputerBackupLocation As String
    
    Private _BackupShare As String
    
    Private _BackupDir As String
    
    Private _UserDataLocation As String
    
    Private _DoCapture As String
    
    Private _ProductKey As String
    
    Private _OverrideProductKey As String
    
    Private _WDSServer As String
    
    Private _CaptureGroups As String
    
    Private _AdminPassword As String
    
    Private _OrgName As String
    
    Private _FullName As String
    
    Private _TimeZone As String
    
    Private _TimeZoneName As String
    
    Private _TaskSequenceID As String
    
    Private _BuildID As String
    
    Private _KeyboardLocale As String
    
    Private _InputLocale As String
    
    Private _UserLocale As String
    
    Private _SystemLocale As String
    
    Private _UILanguage As String
    
    Private _Xresolution As String
    
    Private _Yresolution As String
    
    Private _BitsPerPel As String
    
    Private _Vrefresh As String
    
    Private _AreaCode As String
    
    Private _CountryCode As String
    
    Private _LongDistanceAccess As String
    
    Private _Dialing As String
    
    Private _OSDBitlockerMode As String
    
    Private _BdeInstallSuppress As String
    
    Private _BdeInstall As String
    
    Private _OSDBitLockerStartupKeyDrive As String
    
    Private _OSDBitLockerCreateRecoveryPassword As String
    
    Private _OSDBitLockerWaitForEncryption As String
    
    Private _BDEWaitForEncryption As String
    
    Private _BdeDriveLetter As String
    
    Private _BdeDriveSize As String
    
    Private _BdePin As String
    
    Private _BdeRecoveryKey As String
    
    Private _BdeKeyLocation As String
    
    Private _TpmOwnerPassword As String
    
    Private _OSDBitLockerRecoveryPassword As String
    
    Private _OSDBitLockerStartupKey As String
    
    Private _OSDMP As String
    
    Private _OSDSITECODE As String
    
    Private _DriverGroup As String
    
    Private _ServerA As String
    
    Private _ServerB As String
    
    Private _ServerC As String
    
    Private _ResourceRoot As String
    
    Private _FinishAction As String
    
    Private _SMSTSRunCommandLineUserName As String
    
    Private _SMSTSRunCommandLineUserPassword As String
    
    Private _USMTConfigFile As String
    
    Private _WipeDisk As String
    
    Private _C_SMSTSORGNAME As String
    
    Private _WsusServer As String
    
    Private _USMT3 As String
    
    Private _DriverSelectionProfile As String
    
    Private _PackageSelectionProfile As String
    
    Private _WizardSelectionProfile As String
    
    Private _AutoMode As String
    
    Private _AutoUsers As String
    
    Private _ApplicationSuccessCodes As String
    
    Private _BackupFile As String
    
    Private _SkipWizard As String
    
    Private _SkipCapture As String
    
    Private _SkipAdminPassword As String
    
    Private _SkipApplications As String
    
    Private _SkipAppsOnUpgrade As String
    
    Private _SkipComputerBackup As String
    
    Private _SkipDomainMembership As String
    
    Private _SkipComputerName As String
    
    Private _SkipDeploymentType As String
    
    Private _SkipUserData As String
    
    Private _SkipPackageDisplay As String
    
    Private _SkipLocaleSelection As String
    
    Private _SkipProductKey As String
    
    Private _SkipSummary As String
    
    Private _SkipFinalSummary As String
    
    Private _SkipBDDWelcome As String
    
    Private _SkipTimeZone As String
    
    Private _SkipBuild As String
    
    Private _SkipTaskSequence As String
    
    Private _SkipBitLocker As String
    
    Private _SkipBitLockerDetails As String
    
    Private _SkipDestinationDisk As String
    
    Private _DestinationDisk As String
    
    Private _DestinationPartition As String
    
    Private _OSDAdapterCount As String
    
    Private _OSDAdapter0Name As String
    
    Private _OSDAdapter0MacAddress As String
    
    Private _OSDAdapter0EnableDHCP As String
    
    Private _OSDAdapter0IPAddressList As String
    
    Private _OSDAdapter0SubnetMask As String
    
    Private _OSDAdapter0Gateways As String
    
    Private _OSDAdapter0GatewayCostMetric As String
    
    Private _OSDAdapter0DNSServerList As String
    
    Private _OSDAdapter0DNSSuffix As String
    
    Private _OSDAdapter0EnableDNSRegistration As String
    
    Private _OSDAdapter0EnableFullDNSRegistration As String
    
    Private _OSDAdapter0EnableLMHOSTS As String
    
    Private _OSDAdapter0EnableWINS As String
    
    Private _OSDAdapter0TcpipNetbiosOptions As String
    
    Private _OSDAdapter0WINSServerList As String
    
    Private _OSDAdapter0EnableTCPIPFiltering As String
    
    Private _OSDAdapter0TCPFilterPortList As String
    
    Private _OSDAdapter0UDPFilterPortList As String
    
    Private _OSDAdapter0IPProtocolFilterList As String
    
    Private _OSDDiskIndex As String
    
    Private _OSDPartitions As String
    
    Private _OSDPartitions0TYPE As String
    
    Private _OSDPartitions0FILESYSTEM As String
    
    Private _OSDPartitions0BOOTABLE As String
    
    Private _OSDPartitions0QUICKFORMAT As String
    
    Private _OSDPartitions0VOLUMENAME As String
    
    Private _OSDPartitions0SIZE As String
    
    Private _OSDPartitions0SIZEUNITS As String
    
    Private _OSDPartitions0VOLUMELETTERVARIABLE As String
    
    Private _OSDPartitions1TYPE As String
    
    Private _OSDPartitions1FILESYSTEM As String
    
    Private _OSDPartitions1BOOTABLE As String
    
    Private _OSDPartitions1QUICKFORMAT As String
    
    Private _OSDPartitions1VOLUMENAME As String
    
    Private _OSDPartitions1SIZE As String
    
    Private _OSDPartitions1SIZEUNITS As String
    
    Private _OSDPartitions1VOLUMELETTERVARIABLE As String
    
    Private _DoNotCreateExtraPartition As String
    
    Private _OSRoles As String
    
    Private _OSRoleServices As String
    
    Private _OSFeatures As String
    
    Private _ReplicaOrNewDomain As String
    
    Private _NewDomain As String
    
    Private _NewDomainDNSName As String
    
    Private _ParentDomainDNSName As String
    
    Private _ReplicaDomainDNSName As String
    
    Private _ChildName As String
    
    Private _DomainNetBiosName As String
    
    Private _ForestLevel As String
    
    Private _DomainLevel As String
    
    Private _AutoConfigDNS As String
    
    Private _ConfirmGC As String
    
    Private _CriticalReplicationOnly As String
    
    Private _ADDSUserName As String
    
    Private _ADDSUserDomain As String
    
    Private _ADDSPassword As String
    
    Private _ReplicationSourceDC As String
    
    Private _DatabasePath As String
    
    Private _ADDSLogPath As String
    
    Private _SysVolPath As String
    
    Private _SafeModeAdminPassword As String
    
    Private _SiteName As String
    
    Private _DHCPServerOptionRouter As String
    
    Private _DHCPServerOptionDNSServer As String
    
    Private _DHCPServerOptionWINSServer As String
    
    Private _DHCPServerOptionDNSDomain As String
    
    Private _DHCPServerOptionNBTNodeType As String
    
    Private _DHCPServerOptionPXEClient As String
    
    Private _DHCPScopes As String
    
    Private _DHCPScopes0SubnetMask As String
    
    Private _DHCPScopes0IP As String
    
    Private _DHCPScopes0Name As String
    
    Private _DHCPScopes0Description As String
    
    Private _DHCPScopes0StartIP As String
    
    Private _DHCPScopes0EndIP As String
    
    Private _DHCPScopes0ExcludeStartIP As String
    
    Private _DHCPScopes0ExcludeEndIP As String
    
    Private _DHCPScopes0OptionRouter As String
    
    Private _DHCPScopes0OptionDNSServer As String
    
    Private _DHCPScopes0OptionWINSServer As String
    
    Private _DHCPScopes0OptionDNSDomainName As String
    
    Private _DHCPScopes0OptionNBTNodeType As String
    
    Private _DHCPScopes0OptionLease As String
    
    Private _DHCPScopes0OptionPXEClient As String
    
    Private _DNSZones As String
    
    Private _DNSZones0Name As String
    
    Private _DNSZones0Type As String
    
    Private _DNSZones0MasterIP As String
    
    Private _DNSZones0DirectoryPartition As String
    
    Private _DNSZones0FileName As String
    
    Private _DNSZones0Scavenge As String
    
    Private _DNSZones0Update As String
    
    Private _DNSServerOptionDisableRecursion As String
    
    Private _DNSServerOptionBINDSecondaries As String
    
    Private _DNSServerOptionFailOnLoad As String
    
    Private _DNSServerOptionEnableRoundRobin As String
    
    Private _DNSServerOptionEnableNetmaskOrdering As String
    
    Private _DNSServerOptionEnableSecureCache As String
    
    Private _DNSServerOptionNameCheckFlag As String
    
    '''<summary>
    '''Create a new MakeModelSetting object.
    '''</summary>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="oSInstall">Initial value of the OSInstall property.</param>
    Public Shared Function CreateMakeModelSetting(ByVal type As String, ByVal id As Integer, ByVal oSInstall As String) As MakeModelSetting
        Dim makeModelSetting As MakeModelSetting = New MakeModelSetting()
        makeModelSetting.Type = type
        makeModelSetting.ID = id
        makeModelSetting.OSInstall = oSInstall
        Return makeModelSetting
    End Function
    
    '''<summary>
    '''There are no comments for Make in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property Make() As String
        Get
            Return Me._Make
        End Get
        Set
            Me.ReportPropertyChanging("Make")
            Me._Make = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Make")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Model in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property Model() As String
        Get
            Return Me._Model
        End Get
        Set
            Me.ReportPropertyChanging("Model")
            Me._Model = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Model")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Type in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set
            If (Me._Type <> value) Then
                Me.ReportPropertyChanging("Type")
                Me._Type = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("Type")
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ID in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for UserID in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property UserID() As String
        Get
            Return Me._UserID
        End Get
        Set
            Me.ReportPropertyChanging("UserID")
            Me._UserID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UserID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for UserDomain in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property UserDomain() As String
        Get
            Return Me._UserDomain
        End Get
        Set
            Me.ReportPropertyChanging("UserDomain")
            Me._UserDomain = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UserDomain")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for UserPassword in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property UserPassword() As String
        Get
            Return Me._UserPassword
        End Get
        Set
            Me.ReportPropertyChanging("UserPassword")
            Me._UserPassword = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UserPassword")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for UDShare in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property UDShare() As String
        Get
            Return Me._UDShare
        End Get
        Set
            Me.ReportPropertyChanging("UDShare")
            Me._UDShare = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UDShare")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for UDDir in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property UDDir() As String
        Get
            Return Me._UDDir
        End Get
        Set
            Me.ReportPropertyChanging("UDDir")
            Me._UDDir = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UDDir")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for UDProfiles in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property UDProfiles() As String
        Get
            Return Me._UDProfiles
        End Get
        Set
            Me.ReportPropertyChanging("UDProfiles")
            Me._UDProfiles = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UDProfiles")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SLShare in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SLShare() As String
        Get
            Return Me._SLShare
        End Get
        Set
            Me.ReportPropertyChanging("SLShare")
            Me._SLShare = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SLShare")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SLShareDynamicLogging in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SLShareDynamicLogging() As String
        Get
            Return Me._SLShareDynamicLogging
        End Get
        Set
            Me.ReportPropertyChanging("SLShareDynamicLogging")
            Me._SLShareDynamicLogging = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SLShareDynamicLogging")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for EventShare in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property EventShare() As String
        Get
            Return Me._EventShare
        End Get
        Set
            Me.ReportPropertyChanging("EventShare")
            Me._EventShare = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("EventShare")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSInstall in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property OSInstall() As String
        Get
            Return Me._OSInstall
        End Get
        Set
            If (Me._OSInstall <> value) Then
                Me.ReportPropertyChanging("OSInstall")
                Me._OSInstall = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("OSInstall")
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ComputerName in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ComputerName() As String
        Get
            Return Me._ComputerName
        End Get
        Set
            Me.ReportPropertyChanging("ComputerName")
            Me._ComputerName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ComputerName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDComputerName in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDComputerName() As String
        Get
            Return Me._OSDComputerName
        End Get
        Set
            Me.ReportPropertyChanging("OSDComputerName")
            Me._OSDComputerName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDComputerName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Home_Page in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property Home_Page() As String
        Get
            Return Me._Home_Page
        End Get
        Set
            Me.ReportPropertyChanging("Home_Page")
            Me._Home_Page = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Home_Page")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for JoinDomain in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property JoinDomain() As String
        Get
            Return Me._JoinDomain
        End Get
        Set
            Me.ReportPropertyChanging("JoinDomain")
            Me._JoinDomain = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("JoinDomain")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for JoinWorkGroup in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property JoinWorkGroup() As String
        Get
            Return Me._JoinWorkGroup
        End Get
        Set
            Me.ReportPropertyChanging("JoinWorkGroup")
            Me._JoinWorkGroup = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("JoinWorkGroup")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DomainAdmin in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DomainAdmin() As String
        Get
            Return Me._DomainAdmin
        End Get
        Set
            Me.ReportPropertyChanging("DomainAdmin")
            Me._DomainAdmin = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DomainAdmin")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DomainAdminDomain in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DomainAdminDomain() As String
        Get
            Return Me._DomainAdminDomain
        End Get
        Set
            Me.ReportPropertyChanging("DomainAdminDomain")
            Me._DomainAdminDomain = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DomainAdminDomain")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DomainAdminPassword in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DomainAdminPassword() As String
        Get
            Return Me._DomainAdminPassword
        End Get
        Set
            Me.ReportPropertyChanging("DomainAdminPassword")
            Me._DomainAdminPassword = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DomainAdminPassword")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for MachineObjectOU in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property MachineObjectOU() As String
        Get
            Return Me._MachineObjectOU
        End Get
        Set
            Me.ReportPropertyChanging("MachineObjectOU")
            Me._MachineObjectOU = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MachineObjectOU")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDINSTALLSILENT in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDINSTALLSILENT() As String
        Get
            Return Me._OSDINSTALLSILENT
        End Get
        Set
            Me.ReportPropertyChanging("OSDINSTALLSILENT")
            Me._OSDINSTALLSILENT = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDINSTALLSILENT")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDINSTALLPACKAGE in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDINSTALLPACKAGE() As String
        Get
            Return Me._OSDINSTALLPACKAGE
        End Get
        Set
            Me.ReportPropertyChanging("OSDINSTALLPACKAGE")
            Me._OSDINSTALLPACKAGE = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDINSTALLPACKAGE")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDINSTALLPROGRAM in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDINSTALLPROGRAM() As String
        Get
            Return Me._OSDINSTALLPROGRAM
        End Get
        Set
            Me.ReportPropertyChanging("OSDINSTALLPROGRAM")
            Me._OSDINSTALLPROGRAM = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDINSTALLPROGRAM")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDNEWMACHINENAME in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDNEWMACHINENAME() As String
        Get
            Return Me._OSDNEWMACHINENAME
        End Get
        Set
            Me.ReportPropertyChanging("OSDNEWMACHINENAME")
            Me._OSDNEWMACHINENAME = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDNEWMACHINENAME")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ScanStateArgs in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ScanStateArgs() As String
        Get
            Return Me._ScanStateArgs
        End Get
        Set
            Me.ReportPropertyChanging("ScanStateArgs")
            Me._ScanStateArgs = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ScanStateArgs")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for LoadStateArgs in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property LoadStateArgs() As String
        Get
            Return Me._LoadStateArgs
        End Get
        Set
            Me.ReportPropertyChanging("LoadStateArgs")
            Me._LoadStateArgs = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LoadStateArgs")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ComputerBackupLocation in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ComputerBackupLocation() As String
        Get
            Return Me._ComputerBackupLocation
        End Get
        Set
            Me.ReportPropertyChanging("ComputerBackupLocation")
            Me._ComputerBackupLocation = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ComputerBackupLocation")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BackupShare in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property BackupShare() As String
        Get
            Return Me._BackupShare
        End Get
        Set
            Me.ReportPropertyChanging("BackupShare")
            Me._BackupShare = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BackupShare")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BackupDir in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property BackupDir() As String
        Get
            Return Me._BackupDir
        End Get
        Set
            Me.ReportPropertyChanging("BackupDir")
            Me._BackupDir = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BackupDir")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for UserDataLocation in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property UserDataLocation() As String
        Get
            Return Me._UserDataLocation
        End Get
        Set
            Me.ReportPropertyChanging("UserDataLocation")
            Me._UserDataLocation = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UserDataLocation")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DoCapture in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DoCapture() As String
        Get
            Return Me._DoCapture
        End Get
        Set
            Me.ReportPropertyChanging("DoCapture")
            Me._DoCapture = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DoCapture")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ProductKey in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ProductKey() As String
        Get
            Return Me._ProductKey
        End Get
        Set
            Me.ReportPropertyChanging("ProductKey")
            Me._ProductKey = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProductKey")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OverrideProductKey in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OverrideProductKey() As String
        Get
            Return Me._OverrideProductKey
        End Get
        Set
            Me.ReportPropertyChanging("OverrideProductKey")
            Me._OverrideProductKey = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OverrideProductKey")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for WDSServer in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property WDSServer() As String
        Get
            Return Me._WDSServer
        End Get
        Set
            Me.ReportPropertyChanging("WDSServer")
            Me._WDSServer = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("WDSServer")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for CaptureGroups in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CaptureGroups() As String
        Get
            Return Me._CaptureGroups
        End Get
        Set
            Me.ReportPropertyChanging("CaptureGroups")
            Me._CaptureGroups = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CaptureGroups")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for AdminPassword in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property AdminPassword() As String
        Get
            Return Me._AdminPassword
        End Get
        Set
            Me.ReportPropertyChanging("AdminPassword")
            Me._AdminPassword = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AdminPassword")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OrgName in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OrgName() As String
        Get
            Return Me._OrgName
        End Get
        Set
            Me.ReportPropertyChanging("OrgName")
            Me._OrgName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrgName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for FullName in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property FullName() As String
        Get
            Return Me._FullName
        End Get
        Set
            Me.ReportPropertyChanging("FullName")
            Me._FullName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FullName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for TimeZone in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property TimeZone() As String
        Get
            Return Me._TimeZone
        End Get
        Set
            Me.ReportPropertyChanging("TimeZone")
            Me._TimeZone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("TimeZone")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for TimeZoneName in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property TimeZoneName() As String
        Get
            Return Me._TimeZoneName
        End Get
        Set
            Me.ReportPropertyChanging("TimeZoneName")
            Me._TimeZoneName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("TimeZoneName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for TaskSequenceID in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property TaskSequenceID() As String
        Get
            Return Me._TaskSequenceID
        End Get
        Set
            Me.ReportPropertyChanging("TaskSequenceID")
            Me._TaskSequenceID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("TaskSequenceID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BuildID in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property BuildID() As String
        Get
            Return Me._BuildID
        End Get
        Set
            Me.ReportPropertyChanging("BuildID")
            Me._BuildID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BuildID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for KeyboardLocale in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property KeyboardLocale() As String
        Get
            Return Me._KeyboardLocale
        End Get
        Set
            Me.ReportPropertyChanging("KeyboardLocale")
            Me._KeyboardLocale = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("KeyboardLocale")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for InputLocale in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property InputLocale() As String
        Get
            Return Me._InputLocale
        End Get
        Set
            Me.ReportPropertyChanging("InputLocale")
            Me._InputLocale = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("InputLocale")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for UserLocale in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property UserLocale() As String
        Get
            Return Me._UserLocale
        End Get
        Set
            Me.ReportPropertyChanging("UserLocale")
            Me._UserLocale = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UserLocale")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SystemLocale in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SystemLocale() As String
        Get
            Return Me._SystemLocale
        End Get
        Set
            Me.ReportPropertyChanging("SystemLocale")
            Me._SystemLocale = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SystemLocale")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for UILanguage in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property UILanguage() As String
        Get
            Return Me._UILanguage
        End Get
        Set
            Me.ReportPropertyChanging("UILanguage")
            Me._UILanguage = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UILanguage")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Xresolution in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property Xresolution() As String
        Get
            Return Me._Xresolution
        End Get
        Set
            Me.ReportPropertyChanging("Xresolution")
            Me._Xresolution = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Xresolution")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Yresolution in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property Yresolution() As String
        Get
            Return Me._Yresolution
        End Get
        Set
            Me.ReportPropertyChanging("Yresolution")
            Me._Yresolution = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Yresolution")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BitsPerPel in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property BitsPerPel() As String
        Get
            Return Me._BitsPerPel
        End Get
        Set
            Me.ReportPropertyChanging("BitsPerPel")
            Me._BitsPerPel = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BitsPerPel")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Vrefresh in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property Vrefresh() As String
        Get
            Return Me._Vrefresh
        End Get
        Set
            Me.ReportPropertyChanging("Vrefresh")
            Me._Vrefresh = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Vrefresh")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for AreaCode in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property AreaCode() As String
        Get
            Return Me._AreaCode
        End Get
        Set
            Me.ReportPropertyChanging("AreaCode")
            Me._AreaCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AreaCode")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for CountryCode in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CountryCode() As String
        Get
            Return Me._CountryCode
        End Get
        Set
            Me.ReportPropertyChanging("CountryCode")
            Me._CountryCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CountryCode")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for LongDistanceAccess in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property LongDistanceAccess() As String
        Get
            Return Me._LongDistanceAccess
        End Get
        Set
            Me.ReportPropertyChanging("LongDistanceAccess")
            Me._LongDistanceAccess = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LongDistanceAccess")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Dialing in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property Dialing() As String
        Get
            Return Me._Dialing
        End Get
        Set
            Me.ReportPropertyChanging("Dialing")
            Me._Dialing = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Dialing")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDBitlockerMode in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDBitlockerMode() As String
        Get
            Return Me._OSDBitlockerMode
        End Get
        Set
            Me.ReportPropertyChanging("OSDBitlockerMode")
            Me._OSDBitlockerMode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDBitlockerMode")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BdeInstallSuppress in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property BdeInstallSuppress() As String
        Get
            Return Me._BdeInstallSuppress
        End Get
        Set
            Me.ReportPropertyChanging("BdeInstallSuppress")
            Me._BdeInstallSuppress = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BdeInstallSuppress")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BdeInstall in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property BdeInstall() As String
        Get
            Return Me._BdeInstall
        End Get
        Set
            Me.ReportPropertyChanging("BdeInstall")
            Me._BdeInstall = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BdeInstall")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDBitLockerStartupKeyDrive in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDBitLockerStartupKeyDrive() As String
        Get
            Return Me._OSDBitLockerStartupKeyDrive
        End Get
        Set
            Me.ReportPropertyChanging("OSDBitLockerStartupKeyDrive")
            Me._OSDBitLockerStartupKeyDrive = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDBitLockerStartupKeyDrive")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDBitLockerCreateRecoveryPassword in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDBitLockerCreateRecoveryPassword() As String
        Get
            Return Me._OSDBitLockerCreateRecoveryPassword
        End Get
        Set
            Me.ReportPropertyChanging("OSDBitLockerCreateRecoveryPassword")
            Me._OSDBitLockerCreateRecoveryPassword = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDBitLockerCreateRecoveryPassword")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDBitLockerWaitForEncryption in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDBitLockerWaitForEncryption() As String
        Get
            Return Me._OSDBitLockerWaitForEncryption
        End Get
        Set
            Me.ReportPropertyChanging("OSDBitLockerWaitForEncryption")
            Me._OSDBitLockerWaitForEncryption = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDBitLockerWaitForEncryption")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BDEWaitForEncryption in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property BDEWaitForEncryption() As String
        Get
            Return Me._BDEWaitForEncryption
        End Get
        Set
            Me.ReportPropertyChanging("BDEWaitForEncryption")
            Me._BDEWaitForEncryption = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BDEWaitForEncryption")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BdeDriveLetter in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property BdeDriveLetter() As String
        Get
            Return Me._BdeDriveLetter
        End Get
        Set
            Me.ReportPropertyChanging("BdeDriveLetter")
            Me._BdeDriveLetter = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BdeDriveLetter")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BdeDriveSize in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property BdeDriveSize() As String
        Get
            Return Me._BdeDriveSize
        End Get
        Set
            Me.ReportPropertyChanging("BdeDriveSize")
            Me._BdeDriveSize = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BdeDriveSize")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BdePin in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property BdePin() As String
        Get
            Return Me._BdePin
        End Get
        Set
            Me.ReportPropertyChanging("BdePin")
            Me._BdePin = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BdePin")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BdeRecoveryKey in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property BdeRecoveryKey() As String
        Get
            Return Me._BdeRecoveryKey
        End Get
        Set
            Me.ReportPropertyChanging("BdeRecoveryKey")
            Me._BdeRecoveryKey = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BdeRecoveryKey")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BdeKeyLocation in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property BdeKeyLocation() As String
        Get
            Return Me._BdeKeyLocation
        End Get
        Set
            Me.ReportPropertyChanging("BdeKeyLocation")
            Me._BdeKeyLocation = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BdeKeyLocation")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for TpmOwnerPassword in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property TpmOwnerPassword() As String
        Get
            Return Me._TpmOwnerPassword
        End Get
        Set
            Me.ReportPropertyChanging("TpmOwnerPassword")
            Me._TpmOwnerPassword = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("TpmOwnerPassword")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDBitLockerRecoveryPassword in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDBitLockerRecoveryPassword() As String
        Get
            Return Me._OSDBitLockerRecoveryPassword
        End Get
        Set
            Me.ReportPropertyChanging("OSDBitLockerRecoveryPassword")
            Me._OSDBitLockerRecoveryPassword = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDBitLockerRecoveryPassword")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDBitLockerStartupKey in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDBitLockerStartupKey() As String
        Get
            Return Me._OSDBitLockerStartupKey
        End Get
        Set
            Me.ReportPropertyChanging("OSDBitLockerStartupKey")
            Me._OSDBitLockerStartupKey = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDBitLockerStartupKey")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDMP in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDMP() As String
        Get
            Return Me._OSDMP
        End Get
        Set
            Me.ReportPropertyChanging("OSDMP")
            Me._OSDMP = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDMP")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDSITECODE in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDSITECODE() As String
        Get
            Return Me._OSDSITECODE
        End Get
        Set
            Me.ReportPropertyChanging("OSDSITECODE")
            Me._OSDSITECODE = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDSITECODE")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DriverGroup in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DriverGroup() As String
        Get
            Return Me._DriverGroup
        End Get
        Set
            Me.ReportPropertyChanging("DriverGroup")
            Me._DriverGroup = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DriverGroup")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ServerA in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ServerA() As String
        Get
            Return Me._ServerA
        End Get
        Set
            Me.ReportPropertyChanging("ServerA")
            Me._ServerA = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ServerA")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ServerB in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ServerB() As String
        Get
            Return Me._ServerB
        End Get
        Set
            Me.ReportPropertyChanging("ServerB")
            Me._ServerB = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ServerB")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ServerC in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ServerC() As String
        Get
            Return Me._ServerC
        End Get
        Set
            Me.ReportPropertyChanging("ServerC")
            Me._ServerC = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ServerC")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ResourceRoot in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ResourceRoot() As String
        Get
            Return Me._ResourceRoot
        End Get
        Set
            Me.ReportPropertyChanging("ResourceRoot")
            Me._ResourceRoot = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ResourceRoot")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for FinishAction in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property FinishAction() As String
        Get
            Return Me._FinishAction
        End Get
        Set
            Me.ReportPropertyChanging("FinishAction")
            Me._FinishAction = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FinishAction")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SMSTSRunCommandLineUserName in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SMSTSRunCommandLineUserName() As String
        Get
            Return Me._SMSTSRunCommandLineUserName
        End Get
        Set
            Me.ReportPropertyChanging("SMSTSRunCommandLineUserName")
            Me._SMSTSRunCommandLineUserName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SMSTSRunCommandLineUserName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SMSTSRunCommandLineUserPassword in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SMSTSRunCommandLineUserPassword() As String
        Get
            Return Me._SMSTSRunCommandLineUserPassword
        End Get
        Set
            Me.ReportPropertyChanging("SMSTSRunCommandLineUserPassword")
            Me._SMSTSRunCommandLineUserPassword = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SMSTSRunCommandLineUserPassword")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for USMTConfigFile in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property USMTConfigFile() As String
        Get
            Return Me._USMTConfigFile
        End Get
        Set
            Me.ReportPropertyChanging("USMTConfigFile")
            Me._USMTConfigFile = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("USMTConfigFile")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for WipeDisk in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property WipeDisk() As String
        Get
            Return Me._WipeDisk
        End Get
        Set
            Me.ReportPropertyChanging("WipeDisk")
            Me._WipeDisk = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("WipeDisk")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for C_SMSTSORGNAME in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property C_SMSTSORGNAME() As String
        Get
            Return Me._C_SMSTSORGNAME
        End Get
        Set
            Me.ReportPropertyChanging("C_SMSTSORGNAME")
            Me._C_SMSTSORGNAME = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("C_SMSTSORGNAME")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for WsusServer in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property WsusServer() As String
        Get
            Return Me._WsusServer
        End Get
        Set
            Me.ReportPropertyChanging("WsusServer")
            Me._WsusServer = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("WsusServer")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for USMT3 in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property USMT3() As String
        Get
            Return Me._USMT3
        End Get
        Set
            Me.ReportPropertyChanging("USMT3")
            Me._USMT3 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("USMT3")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DriverSelectionProfile in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DriverSelectionProfile() As String
        Get
            Return Me._DriverSelectionProfile
        End Get
        Set
            Me.ReportPropertyChanging("DriverSelectionProfile")
            Me._DriverSelectionProfile = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DriverSelectionProfile")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for PackageSelectionProfile in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property PackageSelectionProfile() As String
        Get
            Return Me._PackageSelectionProfile
        End Get
        Set
            Me.ReportPropertyChanging("PackageSelectionProfile")
            Me._PackageSelectionProfile = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PackageSelectionProfile")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for WizardSelectionProfile in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property WizardSelectionProfile() As String
        Get
            Return Me._WizardSelectionProfile
        End Get
        Set
            Me.ReportPropertyChanging("WizardSelectionProfile")
            Me._WizardSelectionProfile = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("WizardSelectionProfile")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for AutoMode in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property AutoMode() As String
        Get
            Return Me._AutoMode
        End Get
        Set
            Me.ReportPropertyChanging("AutoMode")
            Me._AutoMode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AutoMode")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for AutoUsers in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property AutoUsers() As String
        Get
            Return Me._AutoUsers
        End Get
        Set
            Me.ReportPropertyChanging("AutoUsers")
            Me._AutoUsers = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AutoUsers")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ApplicationSuccessCodes in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ApplicationSuccessCodes() As String
        Get
            Return Me._ApplicationSuccessCodes
        End Get
        Set
            Me.ReportPropertyChanging("ApplicationSuccessCodes")
            Me._ApplicationSuccessCodes = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ApplicationSuccessCodes")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BackupFile in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property BackupFile() As String
        Get
            Return Me._BackupFile
        End Get
        Set
            Me.ReportPropertyChanging("BackupFile")
            Me._BackupFile = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BackupFile")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipWizard in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipWizard() As String
        Get
            Return Me._SkipWizard
        End Get
        Set
            Me.ReportPropertyChanging("SkipWizard")
            Me._SkipWizard = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipWizard")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipCapture in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipCapture() As String
        Get
            Return Me._SkipCapture
        End Get
        Set
            Me.ReportPropertyChanging("SkipCapture")
            Me._SkipCapture = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipCapture")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipAdminPassword in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipAdminPassword() As String
        Get
            Return Me._SkipAdminPassword
        End Get
        Set
            Me.ReportPropertyChanging("SkipAdminPassword")
            Me._SkipAdminPassword = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipAdminPassword")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipApplications in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipApplications() As String
        Get
            Return Me._SkipApplications
        End Get
        Set
            Me.ReportPropertyChanging("SkipApplications")
            Me._SkipApplications = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipApplications")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipAppsOnUpgrade in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipAppsOnUpgrade() As String
        Get
            Return Me._SkipAppsOnUpgrade
        End Get
        Set
            Me.ReportPropertyChanging("SkipAppsOnUpgrade")
            Me._SkipAppsOnUpgrade = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipAppsOnUpgrade")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipComputerBackup in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipComputerBackup() As String
        Get
            Return Me._SkipComputerBackup
        End Get
        Set
            Me.ReportPropertyChanging("SkipComputerBackup")
            Me._SkipComputerBackup = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipComputerBackup")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipDomainMembership in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipDomainMembership() As String
        Get
            Return Me._SkipDomainMembership
        End Get
        Set
            Me.ReportPropertyChanging("SkipDomainMembership")
            Me._SkipDomainMembership = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipDomainMembership")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipComputerName in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipComputerName() As String
        Get
            Return Me._SkipComputerName
        End Get
        Set
            Me.ReportPropertyChanging("SkipComputerName")
            Me._SkipComputerName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipComputerName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipDeploymentType in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipDeploymentType() As String
        Get
            Return Me._SkipDeploymentType
        End Get
        Set
            Me.ReportPropertyChanging("SkipDeploymentType")
            Me._SkipDeploymentType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipDeploymentType")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipUserData in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipUserData() As String
        Get
            Return Me._SkipUserData
        End Get
        Set
            Me.ReportPropertyChanging("SkipUserData")
            Me._SkipUserData = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipUserData")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipPackageDisplay in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipPackageDisplay() As String
        Get
            Return Me._SkipPackageDisplay
        End Get
        Set
            Me.ReportPropertyChanging("SkipPackageDisplay")
            Me._SkipPackageDisplay = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipPackageDisplay")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipLocaleSelection in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipLocaleSelection() As String
        Get
            Return Me._SkipLocaleSelection
        End Get
        Set
            Me.ReportPropertyChanging("SkipLocaleSelection")
            Me._SkipLocaleSelection = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipLocaleSelection")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipProductKey in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipProductKey() As String
        Get
            Return Me._SkipProductKey
        End Get
        Set
            Me.ReportPropertyChanging("SkipProductKey")
            Me._SkipProductKey = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipProductKey")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipSummary in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipSummary() As String
        Get
            Return Me._SkipSummary
        End Get
        Set
            Me.ReportPropertyChanging("SkipSummary")
            Me._SkipSummary = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipSummary")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipFinalSummary in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipFinalSummary() As String
        Get
            Return Me._SkipFinalSummary
        End Get
        Set
            Me.ReportPropertyChanging("SkipFinalSummary")
            Me._SkipFinalSummary = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipFinalSummary")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipBDDWelcome in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipBDDWelcome() As String
        Get
            Return Me._SkipBDDWelcome
        End Get
        Set
            Me.ReportPropertyChanging("SkipBDDWelcome")
            Me._SkipBDDWelcome = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipBDDWelcome")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipTimeZone in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipTimeZone() As String
        Get
            Return Me._SkipTimeZone
        End Get
        Set
            Me.ReportPropertyChanging("SkipTimeZone")
            Me._SkipTimeZone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipTimeZone")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipBuild in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipBuild() As String
        Get
            Return Me._SkipBuild
        End Get
        Set
            Me.ReportPropertyChanging("SkipBuild")
            Me._SkipBuild = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipBuild")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipTaskSequence in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipTaskSequence() As String
        Get
            Return Me._SkipTaskSequence
        End Get
        Set
            Me.ReportPropertyChanging("SkipTaskSequence")
            Me._SkipTaskSequence = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipTaskSequence")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipBitLocker in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipBitLocker() As String
        Get
            Return Me._SkipBitLocker
        End Get
        Set
            Me.ReportPropertyChanging("SkipBitLocker")
            Me._SkipBitLocker = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipBitLocker")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipBitLockerDetails in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipBitLockerDetails() As String
        Get
            Return Me._SkipBitLockerDetails
        End Get
        Set
            Me.ReportPropertyChanging("SkipBitLockerDetails")
            Me._SkipBitLockerDetails = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipBitLockerDetails")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SkipDestinationDisk in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SkipDestinationDisk() As String
        Get
            Return Me._SkipDestinationDisk
        End Get
        Set
            Me.ReportPropertyChanging("SkipDestinationDisk")
            Me._SkipDestinationDisk = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SkipDestinationDisk")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DestinationDisk in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DestinationDisk() As String
        Get
            Return Me._DestinationDisk
        End Get
        Set
            Me.ReportPropertyChanging("DestinationDisk")
            Me._DestinationDisk = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DestinationDisk")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DestinationPartition in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DestinationPartition() As String
        Get
            Return Me._DestinationPartition
        End Get
        Set
            Me.ReportPropertyChanging("DestinationPartition")
            Me._DestinationPartition = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DestinationPartition")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapterCount in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapterCount() As String
        Get
            Return Me._OSDAdapterCount
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapterCount")
            Me._OSDAdapterCount = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapterCount")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0Name in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0Name() As String
        Get
            Return Me._OSDAdapter0Name
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0Name")
            Me._OSDAdapter0Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0Name")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0MacAddress in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0MacAddress() As String
        Get
            Return Me._OSDAdapter0MacAddress
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0MacAddress")
            Me._OSDAdapter0MacAddress = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0MacAddress")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0EnableDHCP in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0EnableDHCP() As String
        Get
            Return Me._OSDAdapter0EnableDHCP
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0EnableDHCP")
            Me._OSDAdapter0EnableDHCP = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0EnableDHCP")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0IPAddressList in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0IPAddressList() As String
        Get
            Return Me._OSDAdapter0IPAddressList
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0IPAddressList")
            Me._OSDAdapter0IPAddressList = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0IPAddressList")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0SubnetMask in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0SubnetMask() As String
        Get
            Return Me._OSDAdapter0SubnetMask
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0SubnetMask")
            Me._OSDAdapter0SubnetMask = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0SubnetMask")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0Gateways in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0Gateways() As String
        Get
            Return Me._OSDAdapter0Gateways
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0Gateways")
            Me._OSDAdapter0Gateways = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0Gateways")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0GatewayCostMetric in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0GatewayCostMetric() As String
        Get
            Return Me._OSDAdapter0GatewayCostMetric
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0GatewayCostMetric")
            Me._OSDAdapter0GatewayCostMetric = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0GatewayCostMetric")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0DNSServerList in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0DNSServerList() As String
        Get
            Return Me._OSDAdapter0DNSServerList
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0DNSServerList")
            Me._OSDAdapter0DNSServerList = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0DNSServerList")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0DNSSuffix in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0DNSSuffix() As String
        Get
            Return Me._OSDAdapter0DNSSuffix
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0DNSSuffix")
            Me._OSDAdapter0DNSSuffix = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0DNSSuffix")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0EnableDNSRegistration in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0EnableDNSRegistration() As String
        Get
            Return Me._OSDAdapter0EnableDNSRegistration
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0EnableDNSRegistration")
            Me._OSDAdapter0EnableDNSRegistration = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0EnableDNSRegistration")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0EnableFullDNSRegistration in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0EnableFullDNSRegistration() As String
        Get
            Return Me._OSDAdapter0EnableFullDNSRegistration
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0EnableFullDNSRegistration")
            Me._OSDAdapter0EnableFullDNSRegistration = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0EnableFullDNSRegistration")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0EnableLMHOSTS in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0EnableLMHOSTS() As String
        Get
            Return Me._OSDAdapter0EnableLMHOSTS
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0EnableLMHOSTS")
            Me._OSDAdapter0EnableLMHOSTS = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0EnableLMHOSTS")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0EnableWINS in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0EnableWINS() As String
        Get
            Return Me._OSDAdapter0EnableWINS
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0EnableWINS")
            Me._OSDAdapter0EnableWINS = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0EnableWINS")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0TcpipNetbiosOptions in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0TcpipNetbiosOptions() As String
        Get
            Return Me._OSDAdapter0TcpipNetbiosOptions
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0TcpipNetbiosOptions")
            Me._OSDAdapter0TcpipNetbiosOptions = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0TcpipNetbiosOptions")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0WINSServerList in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0WINSServerList() As String
        Get
            Return Me._OSDAdapter0WINSServerList
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0WINSServerList")
            Me._OSDAdapter0WINSServerList = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0WINSServerList")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0EnableTCPIPFiltering in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0EnableTCPIPFiltering() As String
        Get
            Return Me._OSDAdapter0EnableTCPIPFiltering
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0EnableTCPIPFiltering")
            Me._OSDAdapter0EnableTCPIPFiltering = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0EnableTCPIPFiltering")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0TCPFilterPortList in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0TCPFilterPortList() As String
        Get
            Return Me._OSDAdapter0TCPFilterPortList
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0TCPFilterPortList")
            Me._OSDAdapter0TCPFilterPortList = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0TCPFilterPortList")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0UDPFilterPortList in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0UDPFilterPortList() As String
        Get
            Return Me._OSDAdapter0UDPFilterPortList
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0UDPFilterPortList")
            Me._OSDAdapter0UDPFilterPortList = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0UDPFilterPortList")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDAdapter0IPProtocolFilterList in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDAdapter0IPProtocolFilterList() As String
        Get
            Return Me._OSDAdapter0IPProtocolFilterList
        End Get
        Set
            Me.ReportPropertyChanging("OSDAdapter0IPProtocolFilterList")
            Me._OSDAdapter0IPProtocolFilterList = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDAdapter0IPProtocolFilterList")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDDiskIndex in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDDiskIndex() As String
        Get
            Return Me._OSDDiskIndex
        End Get
        Set
            Me.ReportPropertyChanging("OSDDiskIndex")
            Me._OSDDiskIndex = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDDiskIndex")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions() As String
        Get
            Return Me._OSDPartitions
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions")
            Me._OSDPartitions = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions0TYPE in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions0TYPE() As String
        Get
            Return Me._OSDPartitions0TYPE
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions0TYPE")
            Me._OSDPartitions0TYPE = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions0TYPE")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions0FILESYSTEM in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions0FILESYSTEM() As String
        Get
            Return Me._OSDPartitions0FILESYSTEM
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions0FILESYSTEM")
            Me._OSDPartitions0FILESYSTEM = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions0FILESYSTEM")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions0BOOTABLE in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions0BOOTABLE() As String
        Get
            Return Me._OSDPartitions0BOOTABLE
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions0BOOTABLE")
            Me._OSDPartitions0BOOTABLE = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions0BOOTABLE")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions0QUICKFORMAT in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions0QUICKFORMAT() As String
        Get
            Return Me._OSDPartitions0QUICKFORMAT
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions0QUICKFORMAT")
            Me._OSDPartitions0QUICKFORMAT = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions0QUICKFORMAT")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions0VOLUMENAME in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions0VOLUMENAME() As String
        Get
            Return Me._OSDPartitions0VOLUMENAME
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions0VOLUMENAME")
            Me._OSDPartitions0VOLUMENAME = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions0VOLUMENAME")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions0SIZE in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions0SIZE() As String
        Get
            Return Me._OSDPartitions0SIZE
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions0SIZE")
            Me._OSDPartitions0SIZE = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions0SIZE")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions0SIZEUNITS in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions0SIZEUNITS() As String
        Get
            Return Me._OSDPartitions0SIZEUNITS
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions0SIZEUNITS")
            Me._OSDPartitions0SIZEUNITS = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions0SIZEUNITS")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions0VOLUMELETTERVARIABLE in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions0VOLUMELETTERVARIABLE() As String
        Get
            Return Me._OSDPartitions0VOLUMELETTERVARIABLE
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions0VOLUMELETTERVARIABLE")
            Me._OSDPartitions0VOLUMELETTERVARIABLE = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions0VOLUMELETTERVARIABLE")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions1TYPE in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions1TYPE() As String
        Get
            Return Me._OSDPartitions1TYPE
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions1TYPE")
            Me._OSDPartitions1TYPE = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions1TYPE")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions1FILESYSTEM in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions1FILESYSTEM() As String
        Get
            Return Me._OSDPartitions1FILESYSTEM
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions1FILESYSTEM")
            Me._OSDPartitions1FILESYSTEM = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions1FILESYSTEM")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions1BOOTABLE in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions1BOOTABLE() As String
        Get
            Return Me._OSDPartitions1BOOTABLE
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions1BOOTABLE")
            Me._OSDPartitions1BOOTABLE = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions1BOOTABLE")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions1QUICKFORMAT in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions1QUICKFORMAT() As String
        Get
            Return Me._OSDPartitions1QUICKFORMAT
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions1QUICKFORMAT")
            Me._OSDPartitions1QUICKFORMAT = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions1QUICKFORMAT")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions1VOLUMENAME in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions1VOLUMENAME() As String
        Get
            Return Me._OSDPartitions1VOLUMENAME
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions1VOLUMENAME")
            Me._OSDPartitions1VOLUMENAME = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions1VOLUMENAME")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions1SIZE in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions1SIZE() As String
        Get
            Return Me._OSDPartitions1SIZE
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions1SIZE")
            Me._OSDPartitions1SIZE = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions1SIZE")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions1SIZEUNITS in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions1SIZEUNITS() As String
        Get
            Return Me._OSDPartitions1SIZEUNITS
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions1SIZEUNITS")
            Me._OSDPartitions1SIZEUNITS = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions1SIZEUNITS")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSDPartitions1VOLUMELETTERVARIABLE in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSDPartitions1VOLUMELETTERVARIABLE() As String
        Get
            Return Me._OSDPartitions1VOLUMELETTERVARIABLE
        End Get
        Set
            Me.ReportPropertyChanging("OSDPartitions1VOLUMELETTERVARIABLE")
            Me._OSDPartitions1VOLUMELETTERVARIABLE = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSDPartitions1VOLUMELETTERVARIABLE")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DoNotCreateExtraPartition in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DoNotCreateExtraPartition() As String
        Get
            Return Me._DoNotCreateExtraPartition
        End Get
        Set
            Me.ReportPropertyChanging("DoNotCreateExtraPartition")
            Me._DoNotCreateExtraPartition = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DoNotCreateExtraPartition")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSRoles in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSRoles() As String
        Get
            Return Me._OSRoles
        End Get
        Set
            Me.ReportPropertyChanging("OSRoles")
            Me._OSRoles = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSRoles")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSRoleServices in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSRoleServices() As String
        Get
            Return Me._OSRoleServices
        End Get
        Set
            Me.ReportPropertyChanging("OSRoleServices")
            Me._OSRoleServices = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSRoleServices")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OSFeatures in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property OSFeatures() As String
        Get
            Return Me._OSFeatures
        End Get
        Set
            Me.ReportPropertyChanging("OSFeatures")
            Me._OSFeatures = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OSFeatures")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ReplicaOrNewDomain in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ReplicaOrNewDomain() As String
        Get
            Return Me._ReplicaOrNewDomain
        End Get
        Set
            Me.ReportPropertyChanging("ReplicaOrNewDomain")
            Me._ReplicaOrNewDomain = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ReplicaOrNewDomain")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for NewDomain in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property NewDomain() As String
        Get
            Return Me._NewDomain
        End Get
        Set
            Me.ReportPropertyChanging("NewDomain")
            Me._NewDomain = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("NewDomain")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for NewDomainDNSName in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property NewDomainDNSName() As String
        Get
            Return Me._NewDomainDNSName
        End Get
        Set
            Me.ReportPropertyChanging("NewDomainDNSName")
            Me._NewDomainDNSName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("NewDomainDNSName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ParentDomainDNSName in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ParentDomainDNSName() As String
        Get
            Return Me._ParentDomainDNSName
        End Get
        Set
            Me.ReportPropertyChanging("ParentDomainDNSName")
            Me._ParentDomainDNSName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ParentDomainDNSName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ReplicaDomainDNSName in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ReplicaDomainDNSName() As String
        Get
            Return Me._ReplicaDomainDNSName
        End Get
        Set
            Me.ReportPropertyChanging("ReplicaDomainDNSName")
            Me._ReplicaDomainDNSName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ReplicaDomainDNSName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ChildName in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ChildName() As String
        Get
            Return Me._ChildName
        End Get
        Set
            Me.ReportPropertyChanging("ChildName")
            Me._ChildName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ChildName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DomainNetBiosName in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DomainNetBiosName() As String
        Get
            Return Me._DomainNetBiosName
        End Get
        Set
            Me.ReportPropertyChanging("DomainNetBiosName")
            Me._DomainNetBiosName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DomainNetBiosName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ForestLevel in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ForestLevel() As String
        Get
            Return Me._ForestLevel
        End Get
        Set
            Me.ReportPropertyChanging("ForestLevel")
            Me._ForestLevel = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ForestLevel")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DomainLevel in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DomainLevel() As String
        Get
            Return Me._DomainLevel
        End Get
        Set
            Me.ReportPropertyChanging("DomainLevel")
            Me._DomainLevel = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DomainLevel")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for AutoConfigDNS in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property AutoConfigDNS() As String
        Get
            Return Me._AutoConfigDNS
        End Get
        Set
            Me.ReportPropertyChanging("AutoConfigDNS")
            Me._AutoConfigDNS = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AutoConfigDNS")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ConfirmGC in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ConfirmGC() As String
        Get
            Return Me._ConfirmGC
        End Get
        Set
            Me.ReportPropertyChanging("ConfirmGC")
            Me._ConfirmGC = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ConfirmGC")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for CriticalReplicationOnly in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property CriticalReplicationOnly() As String
        Get
            Return Me._CriticalReplicationOnly
        End Get
        Set
            Me.ReportPropertyChanging("CriticalReplicationOnly")
            Me._CriticalReplicationOnly = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CriticalReplicationOnly")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ADDSUserName in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ADDSUserName() As String
        Get
            Return Me._ADDSUserName
        End Get
        Set
            Me.ReportPropertyChanging("ADDSUserName")
            Me._ADDSUserName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ADDSUserName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ADDSUserDomain in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ADDSUserDomain() As String
        Get
            Return Me._ADDSUserDomain
        End Get
        Set
            Me.ReportPropertyChanging("ADDSUserDomain")
            Me._ADDSUserDomain = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ADDSUserDomain")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ADDSPassword in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ADDSPassword() As String
        Get
            Return Me._ADDSPassword
        End Get
        Set
            Me.ReportPropertyChanging("ADDSPassword")
            Me._ADDSPassword = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ADDSPassword")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ReplicationSourceDC in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ReplicationSourceDC() As String
        Get
            Return Me._ReplicationSourceDC
        End Get
        Set
            Me.ReportPropertyChanging("ReplicationSourceDC")
            Me._ReplicationSourceDC = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ReplicationSourceDC")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DatabasePath in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DatabasePath() As String
        Get
            Return Me._DatabasePath
        End Get
        Set
            Me.ReportPropertyChanging("DatabasePath")
            Me._DatabasePath = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DatabasePath")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ADDSLogPath in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property ADDSLogPath() As String
        Get
            Return Me._ADDSLogPath
        End Get
        Set
            Me.ReportPropertyChanging("ADDSLogPath")
            Me._ADDSLogPath = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ADDSLogPath")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SysVolPath in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SysVolPath() As String
        Get
            Return Me._SysVolPath
        End Get
        Set
            Me.ReportPropertyChanging("SysVolPath")
            Me._SysVolPath = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SysVolPath")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SafeModeAdminPassword in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SafeModeAdminPassword() As String
        Get
            Return Me._SafeModeAdminPassword
        End Get
        Set
            Me.ReportPropertyChanging("SafeModeAdminPassword")
            Me._SafeModeAdminPassword = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SafeModeAdminPassword")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SiteName in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SiteName() As String
        Get
            Return Me._SiteName
        End Get
        Set
            Me.ReportPropertyChanging("SiteName")
            Me._SiteName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SiteName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPServerOptionRouter in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPServerOptionRouter() As String
        Get
            Return Me._DHCPServerOptionRouter
        End Get
        Set
            Me.ReportPropertyChanging("DHCPServerOptionRouter")
            Me._DHCPServerOptionRouter = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPServerOptionRouter")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPServerOptionDNSServer in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPServerOptionDNSServer() As String
        Get
            Return Me._DHCPServerOptionDNSServer
        End Get
        Set
            Me.ReportPropertyChanging("DHCPServerOptionDNSServer")
            Me._DHCPServerOptionDNSServer = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPServerOptionDNSServer")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPServerOptionWINSServer in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPServerOptionWINSServer() As String
        Get
            Return Me._DHCPServerOptionWINSServer
        End Get
        Set
            Me.ReportPropertyChanging("DHCPServerOptionWINSServer")
            Me._DHCPServerOptionWINSServer = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPServerOptionWINSServer")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPServerOptionDNSDomain in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPServerOptionDNSDomain() As String
        Get
            Return Me._DHCPServerOptionDNSDomain
        End Get
        Set
            Me.ReportPropertyChanging("DHCPServerOptionDNSDomain")
            Me._DHCPServerOptionDNSDomain = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPServerOptionDNSDomain")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPServerOptionNBTNodeType in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPServerOptionNBTNodeType() As String
        Get
            Return Me._DHCPServerOptionNBTNodeType
        End Get
        Set
            Me.ReportPropertyChanging("DHCPServerOptionNBTNodeType")
            Me._DHCPServerOptionNBTNodeType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPServerOptionNBTNodeType")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPServerOptionPXEClient in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPServerOptionPXEClient() As String
        Get
            Return Me._DHCPServerOptionPXEClient
        End Get
        Set
            Me.ReportPropertyChanging("DHCPServerOptionPXEClient")
            Me._DHCPServerOptionPXEClient = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPServerOptionPXEClient")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPScopes in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPScopes() As String
        Get
            Return Me._DHCPScopes
        End Get
        Set
            Me.ReportPropertyChanging("DHCPScopes")
            Me._DHCPScopes = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPScopes")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPScopes0SubnetMask in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPScopes0SubnetMask() As String
        Get
            Return Me._DHCPScopes0SubnetMask
        End Get
        Set
            Me.ReportPropertyChanging("DHCPScopes0SubnetMask")
            Me._DHCPScopes0SubnetMask = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPScopes0SubnetMask")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPScopes0IP in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPScopes0IP() As String
        Get
            Return Me._DHCPScopes0IP
        End Get
        Set
            Me.ReportPropertyChanging("DHCPScopes0IP")
            Me._DHCPScopes0IP = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPScopes0IP")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPScopes0Name in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPScopes0Name() As String
        Get
            Return Me._DHCPScopes0Name
        End Get
        Set
            Me.ReportPropertyChanging("DHCPScopes0Name")
            Me._DHCPScopes0Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPScopes0Name")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPScopes0Description in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPScopes0Description() As String
        Get
            Return Me._DHCPScopes0Description
        End Get
        Set
            Me.ReportPropertyChanging("DHCPScopes0Description")
            Me._DHCPScopes0Description = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPScopes0Description")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPScopes0StartIP in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPScopes0StartIP() As String
        Get
            Return Me._DHCPScopes0StartIP
        End Get
        Set
            Me.ReportPropertyChanging("DHCPScopes0StartIP")
            Me._DHCPScopes0StartIP = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPScopes0StartIP")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPScopes0EndIP in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPScopes0EndIP() As String
        Get
            Return Me._DHCPScopes0EndIP
        End Get
        Set
            Me.ReportPropertyChanging("DHCPScopes0EndIP")
            Me._DHCPScopes0EndIP = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPScopes0EndIP")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPScopes0ExcludeStartIP in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPScopes0ExcludeStartIP() As String
        Get
            Return Me._DHCPScopes0ExcludeStartIP
        End Get
        Set
            Me.ReportPropertyChanging("DHCPScopes0ExcludeStartIP")
            Me._DHCPScopes0ExcludeStartIP = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPScopes0ExcludeStartIP")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPScopes0ExcludeEndIP in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPScopes0ExcludeEndIP() As String
        Get
            Return Me._DHCPScopes0ExcludeEndIP
        End Get
        Set
            Me.ReportPropertyChanging("DHCPScopes0ExcludeEndIP")
            Me._DHCPScopes0ExcludeEndIP = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPScopes0ExcludeEndIP")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPScopes0OptionRouter in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPScopes0OptionRouter() As String
        Get
            Return Me._DHCPScopes0OptionRouter
        End Get
        Set
            Me.ReportPropertyChanging("DHCPScopes0OptionRouter")
            Me._DHCPScopes0OptionRouter = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPScopes0OptionRouter")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPScopes0OptionDNSServer in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPScopes0OptionDNSServer() As String
        Get
            Return Me._DHCPScopes0OptionDNSServer
        End Get
        Set
            Me.ReportPropertyChanging("DHCPScopes0OptionDNSServer")
            Me._DHCPScopes0OptionDNSServer = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPScopes0OptionDNSServer")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPScopes0OptionWINSServer in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPScopes0OptionWINSServer() As String
        Get
            Return Me._DHCPScopes0OptionWINSServer
        End Get
        Set
            Me.ReportPropertyChanging("DHCPScopes0OptionWINSServer")
            Me._DHCPScopes0OptionWINSServer = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPScopes0OptionWINSServer")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPScopes0OptionDNSDomainName in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPScopes0OptionDNSDomainName() As String
        Get
            Return Me._DHCPScopes0OptionDNSDomainName
        End Get
        Set
            Me.ReportPropertyChanging("DHCPScopes0OptionDNSDomainName")
            Me._DHCPScopes0OptionDNSDomainName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPScopes0OptionDNSDomainName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPScopes0OptionNBTNodeType in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPScopes0OptionNBTNodeType() As String
        Get
            Return Me._DHCPScopes0OptionNBTNodeType
        End Get
        Set
            Me.ReportPropertyChanging("DHCPScopes0OptionNBTNodeType")
            Me._DHCPScopes0OptionNBTNodeType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPScopes0OptionNBTNodeType")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPScopes0OptionLease in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPScopes0OptionLease() As String
        Get
            Return Me._DHCPScopes0OptionLease
        End Get
        Set
            Me.ReportPropertyChanging("DHCPScopes0OptionLease")
            Me._DHCPScopes0OptionLease = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPScopes0OptionLease")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DHCPScopes0OptionPXEClient in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DHCPScopes0OptionPXEClient() As String
        Get
            Return Me._DHCPScopes0OptionPXEClient
        End Get
        Set
            Me.ReportPropertyChanging("DHCPScopes0OptionPXEClient")
            Me._DHCPScopes0OptionPXEClient = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DHCPScopes0OptionPXEClient")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DNSZones in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DNSZones() As String
        Get
            Return Me._DNSZones
        End Get
        Set
            Me.ReportPropertyChanging("DNSZones")
            Me._DNSZones = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DNSZones")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DNSZones0Name in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DNSZones0Name() As String
        Get
            Return Me._DNSZones0Name
        End Get
        Set
            Me.ReportPropertyChanging("DNSZones0Name")
            Me._DNSZones0Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DNSZones0Name")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DNSZones0Type in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DNSZones0Type() As String
        Get
            Return Me._DNSZones0Type
        End Get
        Set
            Me.ReportPropertyChanging("DNSZones0Type")
            Me._DNSZones0Type = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DNSZones0Type")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DNSZones0MasterIP in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DNSZones0MasterIP() As String
        Get
            Return Me._DNSZones0MasterIP
        End Get
        Set
            Me.ReportPropertyChanging("DNSZones0MasterIP")
            Me._DNSZones0MasterIP = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DNSZones0MasterIP")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DNSZones0DirectoryPartition in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DNSZones0DirectoryPartition() As String
        Get
            Return Me._DNSZones0DirectoryPartition
        End Get
        Set
            Me.ReportPropertyChanging("DNSZones0DirectoryPartition")
            Me._DNSZones0DirectoryPartition = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DNSZones0DirectoryPartition")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DNSZones0FileName in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DNSZones0FileName() As String
        Get
            Return Me._DNSZones0FileName
        End Get
        Set
            Me.ReportPropertyChanging("DNSZones0FileName")
            Me._DNSZones0FileName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DNSZones0FileName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DNSZones0Scavenge in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DNSZones0Scavenge() As String
        Get
            Return Me._DNSZones0Scavenge
        End Get
        Set
            Me.ReportPropertyChanging("DNSZones0Scavenge")
            Me._DNSZones0Scavenge = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DNSZones0Scavenge")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DNSZones0Update in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DNSZones0Update() As String
        Get
            Return Me._DNSZones0Update
        End Get
        Set
            Me.ReportPropertyChanging("DNSZones0Update")
            Me._DNSZones0Update = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DNSZones0Update")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DNSServerOptionDisableRecursion in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DNSServerOptionDisableRecursion() As String
        Get
            Return Me._DNSServerOptionDisableRecursion
        End Get
        Set
            Me.ReportPropertyChanging("DNSServerOptionDisableRecursion")
            Me._DNSServerOptionDisableRecursion = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DNSServerOptionDisableRecursion")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DNSServerOptionBINDSecondaries in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DNSServerOptionBINDSecondaries() As String
        Get
            Return Me._DNSServerOptionBINDSecondaries
        End Get
        Set
            Me.ReportPropertyChanging("DNSServerOptionBINDSecondaries")
            Me._DNSServerOptionBINDSecondaries = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DNSServerOptionBINDSecondaries")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DNSServerOptionFailOnLoad in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DNSServerOptionFailOnLoad() As String
        Get
            Return Me._DNSServerOptionFailOnLoad
        End Get
        Set
            Me.ReportPropertyChanging("DNSServerOptionFailOnLoad")
            Me._DNSServerOptionFailOnLoad = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DNSServerOptionFailOnLoad")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DNSServerOptionEnableRoundRobin in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DNSServerOptionEnableRoundRobin() As String
        Get
            Return Me._DNSServerOptionEnableRoundRobin
        End Get
        Set
            Me.ReportPropertyChanging("DNSServerOptionEnableRoundRobin")
            Me._DNSServerOptionEnableRoundRobin = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DNSServerOptionEnableRoundRobin")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DNSServerOptionEnableNetmaskOrdering in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DNSServerOptionEnableNetmaskOrdering() As String
        Get
            Return Me._DNSServerOptionEnableNetmaskOrdering
        End Get
        Set
            Me.ReportPropertyChanging("DNSServerOptionEnableNetmaskOrdering")
            Me._DNSServerOptionEnableNetmaskOrdering = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DNSServerOptionEnableNetmaskOrdering")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DNSServerOptionEnableSecureCache in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DNSServerOptionEnableSecureCache() As String
        Get
            Return Me._DNSServerOptionEnableSecureCache
        End Get
        Set
            Me.ReportPropertyChanging("DNSServerOptionEnableSecureCache")
            Me._DNSServerOptionEnableSecureCache = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DNSServerOptionEnableSecureCache")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for DNSServerOptionNameCheckFlag in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property DNSServerOptionNameCheckFlag() As String
        Get
            Return Me._DNSServerOptionNameCheckFlag
        End Get
        Set
            Me.ReportPropertyChanging("DNSServerOptionNameCheckFlag")
            Me._DNSServerOptionNameCheckFlag = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DNSServerOptionNameCheckFlag")
        End Set
    End Property
    
End Class
