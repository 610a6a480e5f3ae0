#pragma warning disable 1591

using System.Data.Objects.DataClasses;

namespace PeldaTor
{
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [global::System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="LocationSetting")]
    [global::System.Serializable()]
    [global::System.Runtime.Serialization.DataContractAttribute(IsReference=true)]
    public class LocationSetting : global::System.Data.Objects.DataClasses.EntityObject
    {
        #region Source Variables
    	private string _Location;
    	private string _DefaultGateway;
    	private string _Type;
    	private int _ID;
    	private string _UserID;
    	private string _UserDomain;
    	private string _UserPassword;
        private string _UDShare;
    	private string _UDDir;
    	private string _UDProfiles;
    	private string _SLShare;
    	private string _SLShareDynamicLogging;
        private string _EventShare;
        private string _OSInstall;
    	private string _ComputerName;
    	private string _OSDComputerName;
    	private string _Home_Page;
    	private string _JoinDomain;
        private string _JoinWorkGroup;
    	private string _DomainAdmin;
    	private string _DomainAdminDomain;
    	private string _DomainAdminPassword;
    	private string _MachineObjectOU;
        private string _OSDINSTALLSILENT;
    	private string _OSDINSTALLPACKAGE;
		private string _OSDINSTALLPROGRAM;
    	private string _OSDNEWMACHINENAME;
        private string _ScanStateArgs;
    	private string _LoadStateArgs;
    	private string _ComputerBackupLocation;
    	private string _BackupShare;
    	private string _BackupDir;
    	private string _UserDataLocation;
    	private string _DoCapture;
        private string _ProductKey;
    	private string _OverrideProductKey;
    	private string _WDSServer;
    	private string _CaptureGroups;
    	private string _AdminPassword;
        private string _OrgName;
    	private string _FullName;
    	private string _TimeZone;
    	private string _TimeZoneName;
    	private string _TaskSequenceID;
    	private string _BuildID;
        private string _KeyboardLocale;
    	private string _InputLocale;
    	private string _UserLocale;
    	private string _SystemLocale;
    	private string _UILanguage;
        private string _Xresolution;
    	private string _Yresolution;
    	private string _BitsPerPel;
    	private string _Vrefresh;
    	private string _AreaCode;
    	private string _CountryCode;
    	private string _LongDistanceAccess;
    	private string _Dialing;
        private string _OSDBitlockerMode;
    	private string _BdeInstallSuppress;
    	private string _BdeInstall;
    	private string _OSDBitLockerStartupKeyDrive;
    	private string _OSDBitLockerCreateRecoveryPassword;
    	private string _OSDBitLockerWaitForEncryption ;
        private string _BDEWaitForEncryption;
    	private string _BdeDriveLetter;
    	private string _BdeDriveSize;
    	private string _BdePin;
    	private string _BdeRecoveryKey;
    	private string _BdeKeyLocation;
    	private string _TpmOwnerPassword;
    	private string _OSDBitLockerRecoveryPassword;
        private string _OSDBitLockerStartupKey;
    	private string _OSDMP;
    	private string _OSDSITECODE;
    	private string _DriverGroup;
    	private string _ServerA;
    	private string _ServerB;
    	private string _ServerC;
        private string _ResourceRoot;
    	private string _FinishAction;
    	private string _SMSTSRunCommandLineUserName;
    	private string _SMSTSRunCommandLineUserPassword;
    	private string _USMTConfigFile;
    	private string _WipeDisk;
    	private string _C_SMSTSORGNAME;
        private string _WsusServer;
    	private string _USMT3;
    	private string _DriverSelectionProfile;
    	private string _PackageSelectionProfile;
    	private string _WizardSelectionProfile;
    	private string _AutoMode;
    	private string _AutoUsers;
    	private string _ApplicationSuccessCodes;
        private string _BackupFile;
    	private string _SkipWizard;
    	private string _SkipCapture;
    	private string _SkipAdminPassword;
    	private string _SkipApplications;
    	private string _SkipAppsOnUpgrade;
    	private string _SkipComputerBackup;
        private string _SkipDomainMembership;
    	private string _SkipComputerName;
    	private string _SkipDeploymentType;
    	private string _SkipUserData;
    	private string _SkipPackageDisplay;
    	private string _SkipLocaleSelection;
        private string _SkipProductKey;
    	private string _SkipSummary;
    	private string _SkipFinalSummary;
    	private string _SkipBDDWelcome;
    	private string _SkipTimeZone;
    	private string _SkipBuild;
        private string _SkipTaskSequence;
    	private string _SkipBitLocker;
    	private string _SkipBitLockerDetails;
    	private string _SkipDestinationDisk;
    	private string _DestinationDisk;
    	private string _DestinationPartition;
        private string _OSDAdapterCount;
    	private string _OSDAdapter0Name;
    	private string _OSDAdapter0MacAddress;
    	private string _OSDAdapter0EnableDHCP;
    	private string _OSDAdapter0IPAddressList;
        private string _OSDAdapter0SubnetMask;
    	private string _OSDAdapter0Gateways;
    	private string _OSDAdapter0GatewayCostMetric;
    	private string _OSDAdapter0DNSServerList;
    	private string _OSDAdapter0DNSSuffix;
        private string _OSDAdapter0EnableDNSRegistration;
    	private string _OSDAdapter0EnableFullDNSRegistration;
    	private string _OSDAdapter0EnableLMHOSTS;
    	private string _OSDAdapter0EnableWINS;
    	private string _OSDAdapter0TcpipNetbiosOptions;
        private string _OSDAdapter0WINSServerList;
    	private string _OSDAdapter0EnableTCPIPFiltering;
    	private string _OSDAdapter0TCPFilterPortList;
    	private string _OSDAdapter0UDPFilterPortList;
    	private string _OSDAdapter0IPProtocolFilterList;
    	private string _OSDDiskIndex;
        private string _OSDPartitions;
    	private string _OSDPartitions0TYPE;
    	private string _OSDPartitions0FILESYSTEM;
    	private string _OSDPartitions0BOOTABLE;
    	private string _OSDPartitions0QUICKFORMAT;
    	private string _OSDPartitions0VOLUMENAME;
        private string _OSDPartitions0SIZE;
    	private string _OSDPartitions0SIZEUNITS;
    	private string _OSDPartitions0VOLUMELETTERVARIABLE;
    	private string _OSDPartitions1TYPE;
    	private string _OSDPartitions1FILESYSTEM;
    	private string _OSDPartitions1BOOTABLE;
        private string _OSDPartitions1QUICKFORMAT;
    	private string _OSDPartitions1VOLUMENAME;
    	private string _OSDPartitions1SIZE;
    	private string _OSDPartitions1SIZEUNITS;
    	private string _OSDPartitions1VOLUMELETTERVARIABLE;
        private string _DoNotCreateExtraPartition;
        private string _OSRoles;
    	private string _OSRoleServices;
    	private string _OSFeatures;
    	private string _ReplicaOrNewDomain;
    	private string _NewDomain;
        private string _NewDomainDNSName;
    	private string _ParentDomainDNSName;
    	private string _ReplicaDomainDNSName;
    	private string _ChildName;
    	private string _DomainNetBiosName;
        private string _ForestLevel;
    	private string _DomainLevel;
    	private string _AutoConfigDNS;
    	private string _ConfirmGC;
    	private string _CriticalReplicationOnly;
        private string _ADDSUserName;
    	private string _ADDSUserDomain;
    	private string _ADDSPassword;
    	private string _ReplicationSourceDC;
    	private string _DatabasePath;
        private string _ADDSLogPath;
    	private string _SysVolPath;
    	private string _SafeModeAdminPassword;
    	private string _SiteName;
    	private string _DHCPServerOptionRouter;
        private string _DHCPServerOptionDNSServer;
    	private string _DHCPServerOptionWINSServer;
    	private string _DHCPServerOptionDNSDomain;
    	private string _DHCPServerOptionNBTNodeType;
    	private string _DHCPServerOptionPXEClient;
        private string _DHCPScopes;
    	private string _DHCPScopes0SubnetMask;
    	private string _DHCPScopes0IP;
    	private string _DHCPScopes0Name;
    	private string _DHCPScopes0Description;
        private string _DHCPScopes0StartIP;
    	private string _DHCPScopes0EndIP;
    	private string _DHCPScopes0ExcludeStartIP;
    	private string _DHCPScopes0ExcludeEndIP;
    	private string _DHCPScopes0OptionRouter;
        private string _DHCPScopes0OptionDNSServer;
    	private string _DHCPScopes0OptionWINSServer;
    	private string _DHCPScopes0OptionDNSDomainName;
    	private string _DHCPScopes0OptionNBTNodeType;
    	private string _DHCPScopes0OptionLease;
        private string _DHCPScopes0OptionPXEClient;
        private string _DNSZones;
    	private string _DNSZones0Name;
    	private string _DNSZones0Type;
    	private string _DNSZones0MasterIP;
    	private string _DNSZones0DirectoryPartition;
        private string _DNSZones0FileName;
    	private string _DNSZones0Scavenge;
    	private string _DNSZones0Update;
    	private string _DNSServerOptionDisableRecursion;
    	private string _DNSServerOptionBINDSecondaries;
        private string _DNSServerOptionFailOnLoad;
    	private string _DNSServerOptionEnableRoundRobin;
    	private string _DNSServerOptionEnableNetmaskOrdering;
    	private string _DNSServerOptionEnableSecureCache;
    	private string _DNSServerOptionNameCheckFlag;

        #endregion

    	/// <summary>
    	/// Create a new LocationSetting object.
    	/// </summary>
    	/// <param name="defaultGateway">Initial value of the DefaultGateway property.</param>
    	/// <param name="type">Initial value of the Type property.</param>
    	/// <param name="id">Initial value of the ID property.</param>
    	/// <param name="oSInstall">Initial value of the OSInstall property.</param>
    	public static LocationSetting CreateLocationSetting(string defaultGateway, string type, int id, string oSInstall)
    	{
    		LocationSetting locationSetting = new LocationSetting();
    		locationSetting.DefaultGateway = defaultGateway;
    		locationSetting.Type = type;
    		locationSetting.ID = id;
    		locationSetting.OSInstall = oSInstall;
    		return locationSetting;
    	}
    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string Location
    	{
    		get
    		{
    			return _Location;
    		}
    		set
    		{
    			ReportPropertyChanging("Location");
    			_Location = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("Location");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DefaultGateway
    	{
    		get
    		{
    			return _DefaultGateway;
    		}
    		set
    		{
    			if (_DefaultGateway != value)
    			{
    				ReportPropertyChanging("DefaultGateway");
    				_DefaultGateway = StructuralObject.SetValidValue(value, false);
    				ReportPropertyChanged("DefaultGateway");
    			}
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string Type
    	{
    		get
    		{
    			return _Type;
    		}
    		set
    		{
    			if (_Type != value)
    			{
    				ReportPropertyChanging("Type");
    				_Type = StructuralObject.SetValidValue(value, false);
    				ReportPropertyChanged("Type");
    			}
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public int ID
    	{
    		get
    		{
    			return _ID;
    		}
    		set
    		{
    			if (_ID != value)
    			{
    				ReportPropertyChanging("ID");
    				_ID = StructuralObject.SetValidValue(value);
    				ReportPropertyChanged("ID");
    			}
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string UserID
    	{
    		get
    		{
    			return _UserID;
    		}
    		set
    		{
    			ReportPropertyChanging("UserID");
    			_UserID = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("UserID");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string UserDomain
    	{
    		get
    		{
    			return _UserDomain;
    		}
    		set
    		{
    			ReportPropertyChanging("UserDomain");
    			_UserDomain = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("UserDomain");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string UserPassword
    	{
    		get
    		{
    			return _UserPassword;
    		}
    		set
    		{
    			ReportPropertyChanging("UserPassword");
    			_UserPassword = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("UserPassword");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string UDShare
    	{
    		get
    		{
    			return _UDShare;
    		}
    		set
    		{
    			ReportPropertyChanging("UDShare");
    			_UDShare = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("UDShare");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string UDDir
    	{
    		get
    		{
    			return _UDDir;
    		}
    		set
    		{
    			ReportPropertyChanging("UDDir");
    			_UDDir = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("UDDir");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string UDProfiles
    	{
    		get
    		{
    			return _UDProfiles;
    		}
    		set
    		{
    			ReportPropertyChanging("UDProfiles");
    			_UDProfiles = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("UDProfiles");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SLShare
    	{
    		get
    		{
    			return _SLShare;
    		}
    		set
    		{
    			ReportPropertyChanging("SLShare");
    			_SLShare = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SLShare");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SLShareDynamicLogging
    	{
    		get
    		{
    			return _SLShareDynamicLogging;
    		}
    		set
    		{
    			ReportPropertyChanging("SLShareDynamicLogging");
    			_SLShareDynamicLogging = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SLShareDynamicLogging");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string EventShare
    	{
    		get
    		{
    			return _EventShare;
    		}
    		set
    		{
    			ReportPropertyChanging("EventShare");
    			_EventShare = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("EventShare");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSInstall
    	{
    		get
    		{
    			return _OSInstall;
    		}
    		set
    		{
    			if (_OSInstall != value)
    			{
    				ReportPropertyChanging("OSInstall");
    				_OSInstall = StructuralObject.SetValidValue(value, false);
    				ReportPropertyChanged("OSInstall");
    			}
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ComputerName
    	{
    		get
    		{
    			return _ComputerName;
    		}
    		set
    		{
    			ReportPropertyChanging("ComputerName");
    			_ComputerName = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ComputerName");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDComputerName
    	{
    		get
    		{
    			return _OSDComputerName;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDComputerName");
    			_OSDComputerName = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDComputerName");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string Home_Page
    	{
    		get
    		{
    			return _Home_Page;
    		}
    		set
    		{
    			ReportPropertyChanging("Home_Page");
    			_Home_Page = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("Home_Page");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string JoinDomain
    	{
    		get
    		{
    			return _JoinDomain;
    		}
    		set
    		{
    			ReportPropertyChanging("JoinDomain");
    			_JoinDomain = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("JoinDomain");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string JoinWorkGroup
    	{
    		get
    		{
    			return _JoinWorkGroup;
    		}
    		set
    		{
    			ReportPropertyChanging("JoinWorkGroup");
    			_JoinWorkGroup = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("JoinWorkGroup");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DomainAdmin
    	{
    		get
    		{
    			return _DomainAdmin;
    		}
    		set
    		{
    			ReportPropertyChanging("DomainAdmin");
    			_DomainAdmin = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DomainAdmin");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DomainAdminDomain
    	{
    		get
    		{
    			return _DomainAdminDomain;
    		}
    		set
    		{
    			ReportPropertyChanging("DomainAdminDomain");
    			_DomainAdminDomain = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DomainAdminDomain");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DomainAdminPassword
    	{
    		get
    		{
    			return _DomainAdminPassword;
    		}
    		set
    		{
    			ReportPropertyChanging("DomainAdminPassword");
    			_DomainAdminPassword = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DomainAdminPassword");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string MachineObjectOU
    	{
    		get
    		{
    			return _MachineObjectOU;
    		}
    		set
    		{
    			ReportPropertyChanging("MachineObjectOU");
    			_MachineObjectOU = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("MachineObjectOU");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDINSTALLSILENT
    	{
    		get
    		{
    			return _OSDINSTALLSILENT;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDINSTALLSILENT");
    			_OSDINSTALLSILENT = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDINSTALLSILENT");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDINSTALLPACKAGE
    	{
    		get
    		{
    			return _OSDINSTALLPACKAGE;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDINSTALLPACKAGE");
    			_OSDINSTALLPACKAGE = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDINSTALLPACKAGE");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDINSTALLPROGRAM
    	{
    		get
    		{
    			return _OSDINSTALLPROGRAM;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDINSTALLPROGRAM");
    			_OSDINSTALLPROGRAM = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDINSTALLPROGRAM");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDNEWMACHINENAME
    	{
    		get
    		{
    			return _OSDNEWMACHINENAME;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDNEWMACHINENAME");
    			_OSDNEWMACHINENAME = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDNEWMACHINENAME");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ScanStateArgs
    	{
    		get
    		{
    			return _ScanStateArgs;
    		}
    		set
    		{
    			ReportPropertyChanging("ScanStateArgs");
    			_ScanStateArgs = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ScanStateArgs");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string LoadStateArgs
    	{
    		get
    		{
    			return _LoadStateArgs;
    		}
    		set
    		{
    			ReportPropertyChanging("LoadStateArgs");
    			_LoadStateArgs = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("LoadStateArgs");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ComputerBackupLocation
    	{
    		get
    		{
    			return _ComputerBackupLocation;
    		}
    		set
    		{
    			ReportPropertyChanging("ComputerBackupLocation");
    			_ComputerBackupLocation = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ComputerBackupLocation");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string BackupShare
    	{
    		get
    		{
    			return _BackupShare;
    		}
    		set
    		{
    			ReportPropertyChanging("BackupShare");
    			_BackupShare = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("BackupShare");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string BackupDir
    	{
    		get
    		{
    			return _BackupDir;
    		}
    		set
    		{
    			ReportPropertyChanging("BackupDir");
    			_BackupDir = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("BackupDir");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string UserDataLocation
    	{
    		get
    		{
    			return _UserDataLocation;
    		}
    		set
    		{
    			ReportPropertyChanging("UserDataLocation");
    			_UserDataLocation = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("UserDataLocation");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DoCapture
    	{
    		get
    		{
    			return _DoCapture;
    		}
    		set
    		{
    			ReportPropertyChanging("DoCapture");
    			_DoCapture = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DoCapture");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ProductKey
    	{
    		get
    		{
    			return _ProductKey;
    		}
    		set
    		{
    			ReportPropertyChanging("ProductKey");
    			_ProductKey = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ProductKey");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OverrideProductKey
    	{
    		get
    		{
    			return _OverrideProductKey;
    		}
    		set
    		{
    			ReportPropertyChanging("OverrideProductKey");
    			_OverrideProductKey = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OverrideProductKey");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string WDSServer
    	{
    		get
    		{
    			return _WDSServer;
    		}
    		set
    		{
    			ReportPropertyChanging("WDSServer");
    			_WDSServer = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("WDSServer");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string CaptureGroups
    	{
    		get
    		{
    			return _CaptureGroups;
    		}
    		set
    		{
    			ReportPropertyChanging("CaptureGroups");
    			_CaptureGroups = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("CaptureGroups");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string AdminPassword
    	{
    		get
    		{
    			return _AdminPassword;
    		}
    		set
    		{
    			ReportPropertyChanging("AdminPassword");
    			_AdminPassword = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("AdminPassword");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OrgName
    	{
    		get
    		{
    			return _OrgName;
    		}
    		set
    		{
    			ReportPropertyChanging("OrgName");
    			_OrgName = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OrgName");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string FullName
    	{
    		get
    		{
    			return _FullName;
    		}
    		set
    		{
    			ReportPropertyChanging("FullName");
    			_FullName = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("FullName");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string TimeZone
    	{
    		get
    		{
    			return _TimeZone;
    		}
    		set
    		{
    			ReportPropertyChanging("TimeZone");
    			_TimeZone = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("TimeZone");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string TimeZoneName
    	{
    		get
    		{
    			return _TimeZoneName;
    		}
    		set
    		{
    			ReportPropertyChanging("TimeZoneName");
    			_TimeZoneName = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("TimeZoneName");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string TaskSequenceID
    	{
    		get
    		{
    			return _TaskSequenceID;
    		}
    		set
    		{
    			ReportPropertyChanging("TaskSequenceID");
    			_TaskSequenceID = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("TaskSequenceID");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string BuildID
    	{
    		get
    		{
    			return _BuildID;
    		}
    		set
    		{
    			ReportPropertyChanging("BuildID");
    			_BuildID = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("BuildID");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string KeyboardLocale
    	{
    		get
    		{
    			return _KeyboardLocale;
    		}
    		set
    		{
    			ReportPropertyChanging("KeyboardLocale");
    			_KeyboardLocale = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("KeyboardLocale");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string InputLocale
    	{
    		get
    		{
    			return _InputLocale;
    		}
    		set
    		{
    			ReportPropertyChanging("InputLocale");
    			_InputLocale = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("InputLocale");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string UserLocale
    	{
    		get
    		{
    			return _UserLocale;
    		}
    		set
    		{
    			ReportPropertyChanging("UserLocale");
    			_UserLocale = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("UserLocale");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SystemLocale
    	{
    		get
    		{
    			return _SystemLocale;
    		}
    		set
    		{
    			ReportPropertyChanging("SystemLocale");
    			_SystemLocale = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SystemLocale");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string UILanguage
    	{
    		get
    		{
    			return _UILanguage;
    		}
    		set
    		{
    			ReportPropertyChanging("UILanguage");
    			_UILanguage = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("UILanguage");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string Xresolution
    	{
    		get
    		{
    			return _Xresolution;
    		}
    		set
    		{
    			ReportPropertyChanging("Xresolution");
    			_Xresolution = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("Xresolution");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string Yresolution
    	{
    		get
    		{
    			return _Yresolution;
    		}
    		set
    		{
    			ReportPropertyChanging("Yresolution");
    			_Yresolution = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("Yresolution");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string BitsPerPel
    	{
    		get
    		{
    			return _BitsPerPel;
    		}
    		set
    		{
    			ReportPropertyChanging("BitsPerPel");
    			_BitsPerPel = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("BitsPerPel");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string Vrefresh
    	{
    		get
    		{
    			return _Vrefresh;
    		}
    		set
    		{
    			ReportPropertyChanging("Vrefresh");
    			_Vrefresh = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("Vrefresh");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string AreaCode
    	{
    		get
    		{
    			return _AreaCode;
    		}
    		set
    		{
    			ReportPropertyChanging("AreaCode");
    			_AreaCode = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("AreaCode");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string CountryCode
    	{
    		get
    		{
    			return _CountryCode;
    		}
    		set
    		{
    			ReportPropertyChanging("CountryCode");
    			_CountryCode = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("CountryCode");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string LongDistanceAccess
    	{
    		get
    		{
    			return _LongDistanceAccess;
    		}
    		set
    		{
    			ReportPropertyChanging("LongDistanceAccess");
    			_LongDistanceAccess = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("LongDistanceAccess");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string Dialing
    	{
    		get
    		{
    			return _Dialing;
    		}
    		set
    		{
    			ReportPropertyChanging("Dialing");
    			_Dialing = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("Dialing");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDBitlockerMode
    	{
    		get
    		{
    			return _OSDBitlockerMode;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDBitlockerMode");
    			_OSDBitlockerMode = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDBitlockerMode");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string BdeInstallSuppress
    	{
    		get
    		{
    			return _BdeInstallSuppress;
    		}
    		set
    		{
    			ReportPropertyChanging("BdeInstallSuppress");
    			_BdeInstallSuppress = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("BdeInstallSuppress");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string BdeInstall
    	{
    		get
    		{
    			return _BdeInstall;
    		}
    		set
    		{
    			ReportPropertyChanging("BdeInstall");
    			_BdeInstall = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("BdeInstall");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDBitLockerStartupKeyDrive
    	{
    		get
    		{
    			return _OSDBitLockerStartupKeyDrive;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDBitLockerStartupKeyDrive");
    			_OSDBitLockerStartupKeyDrive = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDBitLockerStartupKeyDrive");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDBitLockerCreateRecoveryPassword
    	{
    		get
    		{
    			return _OSDBitLockerCreateRecoveryPassword;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDBitLockerCreateRecoveryPassword");
    			_OSDBitLockerCreateRecoveryPassword = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDBitLockerCreateRecoveryPassword");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDBitLockerWaitForEncryption
    	{
    		get
    		{
    			return _OSDBitLockerWaitForEncryption;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDBitLockerWaitForEncryption");
    			_OSDBitLockerWaitForEncryption = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDBitLockerWaitForEncryption");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string BDEWaitForEncryption
    	{
    		get
    		{
    			return _BDEWaitForEncryption;
    		}
    		set
    		{
    			ReportPropertyChanging("BDEWaitForEncryption");
    			_BDEWaitForEncryption = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("BDEWaitForEncryption");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string BdeDriveLetter
    	{
    		get
    		{
    			return _BdeDriveLetter;
    		}
    		set
    		{
    			ReportPropertyChanging("BdeDriveLetter");
    			_BdeDriveLetter = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("BdeDriveLetter");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string BdeDriveSize
    	{
    		get
    		{
    			return _BdeDriveSize;
    		}
    		set
    		{
    			ReportPropertyChanging("BdeDriveSize");
    			_BdeDriveSize = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("BdeDriveSize");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string BdePin
    	{
    		get
    		{
    			return _BdePin;
    		}
    		set
    		{
    			ReportPropertyChanging("BdePin");
    			_BdePin = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("BdePin");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string BdeRecoveryKey
    	{
    		get
    		{
    			return _BdeRecoveryKey;
    		}
    		set
    		{
    			ReportPropertyChanging("BdeRecoveryKey");
    			_BdeRecoveryKey = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("BdeRecoveryKey");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string BdeKeyLocation
    	{
    		get
    		{
    			return _BdeKeyLocation;
    		}
    		set
    		{
    			ReportPropertyChanging("BdeKeyLocation");
    			_BdeKeyLocation = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("BdeKeyLocation");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string TpmOwnerPassword
    	{
    		get
    		{
    			return _TpmOwnerPassword;
    		}
    		set
    		{
    			ReportPropertyChanging("TpmOwnerPassword");
    			_TpmOwnerPassword = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("TpmOwnerPassword");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDBitLockerRecoveryPassword
    	{
    		get
    		{
    			return _OSDBitLockerRecoveryPassword;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDBitLockerRecoveryPassword");
    			_OSDBitLockerRecoveryPassword = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDBitLockerRecoveryPassword");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDBitLockerStartupKey
    	{
    		get
    		{
    			return _OSDBitLockerStartupKey;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDBitLockerStartupKey");
    			_OSDBitLockerStartupKey = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDBitLockerStartupKey");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDMP
    	{
    		get
    		{
    			return _OSDMP;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDMP");
    			_OSDMP = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDMP");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDSITECODE
    	{
    		get
    		{
    			return _OSDSITECODE;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDSITECODE");
    			_OSDSITECODE = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDSITECODE");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DriverGroup
    	{
    		get
    		{
    			return _DriverGroup;
    		}
    		set
    		{
    			ReportPropertyChanging("DriverGroup");
    			_DriverGroup = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DriverGroup");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ServerA
    	{
    		get
    		{
    			return _ServerA;
    		}
    		set
    		{
    			ReportPropertyChanging("ServerA");
    			_ServerA = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ServerA");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ServerB
    	{
    		get
    		{
    			return _ServerB;
    		}
    		set
    		{
    			ReportPropertyChanging("ServerB");
    			_ServerB = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ServerB");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ServerC
    	{
    		get
    		{
    			return _ServerC;
    		}
    		set
    		{
    			ReportPropertyChanging("ServerC");
    			_ServerC = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ServerC");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ResourceRoot
    	{
    		get
    		{
    			return _ResourceRoot;
    		}
    		set
    		{
    			ReportPropertyChanging("ResourceRoot");
    			_ResourceRoot = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ResourceRoot");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string FinishAction
    	{
    		get
    		{
    			return _FinishAction;
    		}
    		set
    		{
    			ReportPropertyChanging("FinishAction");
    			_FinishAction = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("FinishAction");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SMSTSRunCommandLineUserName
    	{
    		get
    		{
    			return _SMSTSRunCommandLineUserName;
    		}
    		set
    		{
    			ReportPropertyChanging("SMSTSRunCommandLineUserName");
    			_SMSTSRunCommandLineUserName = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SMSTSRunCommandLineUserName");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SMSTSRunCommandLineUserPassword
    	{
    		get
    		{
    			return _SMSTSRunCommandLineUserPassword;
    		}
    		set
    		{
    			ReportPropertyChanging("SMSTSRunCommandLineUserPassword");
    			_SMSTSRunCommandLineUserPassword = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SMSTSRunCommandLineUserPassword");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string USMTConfigFile
    	{
    		get
    		{
    			return _USMTConfigFile;
    		}
    		set
    		{
    			ReportPropertyChanging("USMTConfigFile");
    			_USMTConfigFile = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("USMTConfigFile");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string WipeDisk
    	{
    		get
    		{
    			return _WipeDisk;
    		}
    		set
    		{
    			ReportPropertyChanging("WipeDisk");
    			_WipeDisk = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("WipeDisk");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string C_SMSTSORGNAME
    	{
    		get
    		{
    			return _C_SMSTSORGNAME;
    		}
    		set
    		{
    			ReportPropertyChanging("C_SMSTSORGNAME");
    			_C_SMSTSORGNAME = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("C_SMSTSORGNAME");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string WsusServer
    	{
    		get
    		{
    			return _WsusServer;
    		}
    		set
    		{
    			ReportPropertyChanging("WsusServer");
    			_WsusServer = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("WsusServer");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string USMT3
    	{
    		get
    		{
    			return _USMT3;
    		}
    		set
    		{
    			ReportPropertyChanging("USMT3");
    			_USMT3 = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("USMT3");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DriverSelectionProfile
    	{
    		get
    		{
    			return _DriverSelectionProfile;
    		}
    		set
    		{
    			ReportPropertyChanging("DriverSelectionProfile");
    			_DriverSelectionProfile = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DriverSelectionProfile");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string PackageSelectionProfile
    	{
    		get
    		{
    			return _PackageSelectionProfile;
    		}
    		set
    		{
    			ReportPropertyChanging("PackageSelectionProfile");
    			_PackageSelectionProfile = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("PackageSelectionProfile");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string WizardSelectionProfile
    	{
    		get
    		{
    			return _WizardSelectionProfile;
    		}
    		set
    		{
    			ReportPropertyChanging("WizardSelectionProfile");
    			_WizardSelectionProfile = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("WizardSelectionProfile");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string AutoMode
    	{
    		get
    		{
    			return _AutoMode;
    		}
    		set
    		{
    			ReportPropertyChanging("AutoMode");
    			_AutoMode = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("AutoMode");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string AutoUsers
    	{
    		get
    		{
    			return _AutoUsers;
    		}
    		set
    		{
    			ReportPropertyChanging("AutoUsers");
    			_AutoUsers = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("AutoUsers");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ApplicationSuccessCodes
    	{
    		get
    		{
    			return _ApplicationSuccessCodes;
    		}
    		set
    		{
    			ReportPropertyChanging("ApplicationSuccessCodes");
    			_ApplicationSuccessCodes = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ApplicationSuccessCodes");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string BackupFile
    	{
    		get
    		{
    			return _BackupFile;
    		}
    		set
    		{
    			ReportPropertyChanging("BackupFile");
    			_BackupFile = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("BackupFile");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipWizard
    	{
    		get
    		{
    			return _SkipWizard;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipWizard");
    			_SkipWizard = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipWizard");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipCapture
    	{
    		get
    		{
    			return _SkipCapture;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipCapture");
    			_SkipCapture = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipCapture");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipAdminPassword
    	{
    		get
    		{
    			return _SkipAdminPassword;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipAdminPassword");
    			_SkipAdminPassword = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipAdminPassword");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipApplications
    	{
    		get
    		{
    			return _SkipApplications;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipApplications");
    			_SkipApplications = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipApplications");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipAppsOnUpgrade
    	{
    		get
    		{
    			return _SkipAppsOnUpgrade;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipAppsOnUpgrade");
    			_SkipAppsOnUpgrade = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipAppsOnUpgrade");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipComputerBackup
    	{
    		get
    		{
    			return _SkipComputerBackup;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipComputerBackup");
    			_SkipComputerBackup = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipComputerBackup");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipDomainMembership
    	{
    		get
    		{
    			return _SkipDomainMembership;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipDomainMembership");
    			_SkipDomainMembership = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipDomainMembership");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipComputerName
    	{
    		get
    		{
    			return _SkipComputerName;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipComputerName");
    			_SkipComputerName = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipComputerName");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipDeploymentType
    	{
    		get
    		{
    			return _SkipDeploymentType;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipDeploymentType");
    			_SkipDeploymentType = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipDeploymentType");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipUserData
    	{
    		get
    		{
    			return _SkipUserData;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipUserData");
    			_SkipUserData = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipUserData");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipPackageDisplay
    	{
    		get
    		{
    			return _SkipPackageDisplay;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipPackageDisplay");
    			_SkipPackageDisplay = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipPackageDisplay");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipLocaleSelection
    	{
    		get
    		{
    			return _SkipLocaleSelection;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipLocaleSelection");
    			_SkipLocaleSelection = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipLocaleSelection");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipProductKey
    	{
    		get
    		{
    			return _SkipProductKey;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipProductKey");
    			_SkipProductKey = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipProductKey");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipSummary
    	{
    		get
    		{
    			return _SkipSummary;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipSummary");
    			_SkipSummary = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipSummary");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipFinalSummary
    	{
    		get
    		{
    			return _SkipFinalSummary;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipFinalSummary");
    			_SkipFinalSummary = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipFinalSummary");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipBDDWelcome
    	{
    		get
    		{
    			return _SkipBDDWelcome;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipBDDWelcome");
    			_SkipBDDWelcome = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipBDDWelcome");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipTimeZone
    	{
    		get
    		{
    			return _SkipTimeZone;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipTimeZone");
    			_SkipTimeZone = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipTimeZone");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipBuild
    	{
    		get
    		{
    			return _SkipBuild;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipBuild");
    			_SkipBuild = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipBuild");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipTaskSequence
    	{
    		get
    		{
    			return _SkipTaskSequence;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipTaskSequence");
    			_SkipTaskSequence = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipTaskSequence");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipBitLocker
    	{
    		get
    		{
    			return _SkipBitLocker;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipBitLocker");
    			_SkipBitLocker = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipBitLocker");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipBitLockerDetails
    	{
    		get
    		{
    			return _SkipBitLockerDetails;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipBitLockerDetails");
    			_SkipBitLockerDetails = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipBitLockerDetails");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SkipDestinationDisk
    	{
    		get
    		{
    			return _SkipDestinationDisk;
    		}
    		set
    		{
    			ReportPropertyChanging("SkipDestinationDisk");
    			_SkipDestinationDisk = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SkipDestinationDisk");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DestinationDisk
    	{
    		get
    		{
    			return _DestinationDisk;
    		}
    		set
    		{
    			ReportPropertyChanging("DestinationDisk");
    			_DestinationDisk = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DestinationDisk");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DestinationPartition
    	{
    		get
    		{
    			return _DestinationPartition;
    		}
    		set
    		{
    			ReportPropertyChanging("DestinationPartition");
    			_DestinationPartition = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DestinationPartition");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapterCount
    	{
    		get
    		{
    			return _OSDAdapterCount;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapterCount");
    			_OSDAdapterCount = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapterCount");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0Name
    	{
    		get
    		{
    			return _OSDAdapter0Name;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0Name");
    			_OSDAdapter0Name = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0Name");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0MacAddress
    	{
    		get
    		{
    			return _OSDAdapter0MacAddress;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0MacAddress");
    			_OSDAdapter0MacAddress = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0MacAddress");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0EnableDHCP
    	{
    		get
    		{
    			return _OSDAdapter0EnableDHCP;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0EnableDHCP");
    			_OSDAdapter0EnableDHCP = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0EnableDHCP");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0IPAddressList
    	{
    		get
    		{
    			return _OSDAdapter0IPAddressList;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0IPAddressList");
    			_OSDAdapter0IPAddressList = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0IPAddressList");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0SubnetMask
    	{
    		get
    		{
    			return _OSDAdapter0SubnetMask;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0SubnetMask");
    			_OSDAdapter0SubnetMask = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0SubnetMask");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0Gateways
    	{
    		get
    		{
    			return _OSDAdapter0Gateways;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0Gateways");
    			_OSDAdapter0Gateways = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0Gateways");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0GatewayCostMetric
    	{
    		get
    		{
    			return _OSDAdapter0GatewayCostMetric;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0GatewayCostMetric");
    			_OSDAdapter0GatewayCostMetric = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0GatewayCostMetric");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0DNSServerList
    	{
    		get
    		{
    			return _OSDAdapter0DNSServerList;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0DNSServerList");
    			_OSDAdapter0DNSServerList = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0DNSServerList");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0DNSSuffix
    	{
    		get
    		{
    			return _OSDAdapter0DNSSuffix;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0DNSSuffix");
    			_OSDAdapter0DNSSuffix = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0DNSSuffix");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0EnableDNSRegistration
    	{
    		get
    		{
    			return _OSDAdapter0EnableDNSRegistration;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0EnableDNSRegistration");
    			_OSDAdapter0EnableDNSRegistration = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0EnableDNSRegistration");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0EnableFullDNSRegistration
    	{
    		get
    		{
    			return _OSDAdapter0EnableFullDNSRegistration;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0EnableFullDNSRegistration");
    			_OSDAdapter0EnableFullDNSRegistration = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0EnableFullDNSRegistration");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0EnableLMHOSTS
    	{
    		get
    		{
    			return _OSDAdapter0EnableLMHOSTS;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0EnableLMHOSTS");
    			_OSDAdapter0EnableLMHOSTS = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0EnableLMHOSTS");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0EnableWINS
    	{
    		get
    		{
    			return _OSDAdapter0EnableWINS;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0EnableWINS");
    			_OSDAdapter0EnableWINS = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0EnableWINS");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0TcpipNetbiosOptions
    	{
    		get
    		{
    			return _OSDAdapter0TcpipNetbiosOptions;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0TcpipNetbiosOptions");
    			_OSDAdapter0TcpipNetbiosOptions = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0TcpipNetbiosOptions");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0WINSServerList
    	{
    		get
    		{
    			return _OSDAdapter0WINSServerList;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0WINSServerList");
    			_OSDAdapter0WINSServerList = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0WINSServerList");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0EnableTCPIPFiltering
    	{
    		get
    		{
    			return _OSDAdapter0EnableTCPIPFiltering;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0EnableTCPIPFiltering");
    			_OSDAdapter0EnableTCPIPFiltering = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0EnableTCPIPFiltering");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0TCPFilterPortList
    	{
    		get
    		{
    			return _OSDAdapter0TCPFilterPortList;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0TCPFilterPortList");
    			_OSDAdapter0TCPFilterPortList = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0TCPFilterPortList");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0UDPFilterPortList
    	{
    		get
    		{
    			return _OSDAdapter0UDPFilterPortList;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0UDPFilterPortList");
    			_OSDAdapter0UDPFilterPortList = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0UDPFilterPortList");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDAdapter0IPProtocolFilterList
    	{
    		get
    		{
    			return _OSDAdapter0IPProtocolFilterList;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDAdapter0IPProtocolFilterList");
    			_OSDAdapter0IPProtocolFilterList = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDAdapter0IPProtocolFilterList");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDDiskIndex
    	{
    		get
    		{
    			return _OSDDiskIndex;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDDiskIndex");
    			_OSDDiskIndex = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDDiskIndex");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions
    	{
    		get
    		{
    			return _OSDPartitions;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions");
    			_OSDPartitions = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions0TYPE
    	{
    		get
    		{
    			return _OSDPartitions0TYPE;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions0TYPE");
    			_OSDPartitions0TYPE = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions0TYPE");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions0FILESYSTEM
    	{
    		get
    		{
    			return _OSDPartitions0FILESYSTEM;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions0FILESYSTEM");
    			_OSDPartitions0FILESYSTEM = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions0FILESYSTEM");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions0BOOTABLE
    	{
    		get
    		{
    			return _OSDPartitions0BOOTABLE;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions0BOOTABLE");
    			_OSDPartitions0BOOTABLE = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions0BOOTABLE");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions0QUICKFORMAT
    	{
    		get
    		{
    			return _OSDPartitions0QUICKFORMAT;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions0QUICKFORMAT");
    			_OSDPartitions0QUICKFORMAT = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions0QUICKFORMAT");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions0VOLUMENAME
    	{
    		get
    		{
    			return _OSDPartitions0VOLUMENAME;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions0VOLUMENAME");
    			_OSDPartitions0VOLUMENAME = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions0VOLUMENAME");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions0SIZE
    	{
    		get
    		{
    			return _OSDPartitions0SIZE;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions0SIZE");
    			_OSDPartitions0SIZE = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions0SIZE");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions0SIZEUNITS
    	{
    		get
    		{
    			return _OSDPartitions0SIZEUNITS;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions0SIZEUNITS");
    			_OSDPartitions0SIZEUNITS = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions0SIZEUNITS");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions0VOLUMELETTERVARIABLE
    	{
    		get
    		{
    			return _OSDPartitions0VOLUMELETTERVARIABLE;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions0VOLUMELETTERVARIABLE");
    			_OSDPartitions0VOLUMELETTERVARIABLE = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions0VOLUMELETTERVARIABLE");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions1TYPE
    	{
    		get
    		{
    			return _OSDPartitions1TYPE;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions1TYPE");
    			_OSDPartitions1TYPE = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions1TYPE");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions1FILESYSTEM
    	{
    		get
    		{
    			return _OSDPartitions1FILESYSTEM;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions1FILESYSTEM");
    			_OSDPartitions1FILESYSTEM = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions1FILESYSTEM");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions1BOOTABLE
    	{
    		get
    		{
    			return _OSDPartitions1BOOTABLE;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions1BOOTABLE");
    			_OSDPartitions1BOOTABLE = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions1BOOTABLE");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions1QUICKFORMAT
    	{
    		get
    		{
    			return _OSDPartitions1QUICKFORMAT;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions1QUICKFORMAT");
    			_OSDPartitions1QUICKFORMAT = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions1QUICKFORMAT");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions1VOLUMENAME
    	{
    		get
    		{
    			return _OSDPartitions1VOLUMENAME;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions1VOLUMENAME");
    			_OSDPartitions1VOLUMENAME = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions1VOLUMENAME");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions1SIZE
    	{
    		get
    		{
    			return _OSDPartitions1SIZE;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions1SIZE");
    			_OSDPartitions1SIZE = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions1SIZE");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions1SIZEUNITS
    	{
    		get
    		{
    			return _OSDPartitions1SIZEUNITS;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions1SIZEUNITS");
    			_OSDPartitions1SIZEUNITS = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions1SIZEUNITS");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSDPartitions1VOLUMELETTERVARIABLE
    	{
    		get
    		{
    			return _OSDPartitions1VOLUMELETTERVARIABLE;
    		}
    		set
    		{
    			ReportPropertyChanging("OSDPartitions1VOLUMELETTERVARIABLE");
    			_OSDPartitions1VOLUMELETTERVARIABLE = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSDPartitions1VOLUMELETTERVARIABLE");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DoNotCreateExtraPartition
    	{
    		get
    		{
    			return _DoNotCreateExtraPartition;
    		}
    		set
    		{
    			ReportPropertyChanging("DoNotCreateExtraPartition");
    			_DoNotCreateExtraPartition = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DoNotCreateExtraPartition");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSRoles
    	{
    		get
    		{
    			return _OSRoles;
    		}
    		set
    		{
    			ReportPropertyChanging("OSRoles");
    			_OSRoles = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSRoles");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSRoleServices
    	{
    		get
    		{
    			return _OSRoleServices;
    		}
    		set
    		{
    			ReportPropertyChanging("OSRoleServices");
    			_OSRoleServices = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSRoleServices");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string OSFeatures
    	{
    		get
    		{
    			return _OSFeatures;
    		}
    		set
    		{
    			ReportPropertyChanging("OSFeatures");
    			_OSFeatures = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("OSFeatures");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ReplicaOrNewDomain
    	{
    		get
    		{
    			return _ReplicaOrNewDomain;
    		}
    		set
    		{
    			ReportPropertyChanging("ReplicaOrNewDomain");
    			_ReplicaOrNewDomain = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ReplicaOrNewDomain");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string NewDomain
    	{
    		get
    		{
    			return _NewDomain;
    		}
    		set
    		{
    			ReportPropertyChanging("NewDomain");
    			_NewDomain = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("NewDomain");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string NewDomainDNSName
    	{
    		get
    		{
    			return _NewDomainDNSName;
    		}
    		set
    		{
    			ReportPropertyChanging("NewDomainDNSName");
    			_NewDomainDNSName = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("NewDomainDNSName");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ParentDomainDNSName
    	{
    		get
    		{
    			return _ParentDomainDNSName;
    		}
    		set
    		{
    			ReportPropertyChanging("ParentDomainDNSName");
    			_ParentDomainDNSName = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ParentDomainDNSName");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ReplicaDomainDNSName
    	{
    		get
    		{
    			return _ReplicaDomainDNSName;
    		}
    		set
    		{
    			ReportPropertyChanging("ReplicaDomainDNSName");
    			_ReplicaDomainDNSName = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ReplicaDomainDNSName");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ChildName
    	{
    		get
    		{
    			return _ChildName;
    		}
    		set
    		{
    			ReportPropertyChanging("ChildName");
    			_ChildName = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ChildName");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DomainNetBiosName
    	{
    		get
    		{
    			return _DomainNetBiosName;
    		}
    		set
    		{
    			ReportPropertyChanging("DomainNetBiosName");
    			_DomainNetBiosName = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DomainNetBiosName");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ForestLevel
    	{
    		get
    		{
    			return _ForestLevel;
    		}
    		set
    		{
    			ReportPropertyChanging("ForestLevel");
    			_ForestLevel = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ForestLevel");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DomainLevel
    	{
    		get
    		{
    			return _DomainLevel;
    		}
    		set
    		{
    			ReportPropertyChanging("DomainLevel");
    			_DomainLevel = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DomainLevel");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string AutoConfigDNS
    	{
    		get
    		{
    			return _AutoConfigDNS;
    		}
    		set
    		{
    			ReportPropertyChanging("AutoConfigDNS");
    			_AutoConfigDNS = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("AutoConfigDNS");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ConfirmGC
    	{
    		get
    		{
    			return _ConfirmGC;
    		}
    		set
    		{
    			ReportPropertyChanging("ConfirmGC");
    			_ConfirmGC = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ConfirmGC");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string CriticalReplicationOnly
    	{
    		get
    		{
    			return _CriticalReplicationOnly;
    		}
    		set
    		{
    			ReportPropertyChanging("CriticalReplicationOnly");
    			_CriticalReplicationOnly = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("CriticalReplicationOnly");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ADDSUserName
    	{
    		get
    		{
    			return _ADDSUserName;
    		}
    		set
    		{
    			ReportPropertyChanging("ADDSUserName");
    			_ADDSUserName = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ADDSUserName");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ADDSUserDomain
    	{
    		get
    		{
    			return _ADDSUserDomain;
    		}
    		set
    		{
    			ReportPropertyChanging("ADDSUserDomain");
    			_ADDSUserDomain = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ADDSUserDomain");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ADDSPassword
    	{
    		get
    		{
    			return _ADDSPassword;
    		}
    		set
    		{
    			ReportPropertyChanging("ADDSPassword");
    			_ADDSPassword = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ADDSPassword");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ReplicationSourceDC
    	{
    		get
    		{
    			return _ReplicationSourceDC;
    		}
    		set
    		{
    			ReportPropertyChanging("ReplicationSourceDC");
    			_ReplicationSourceDC = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ReplicationSourceDC");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DatabasePath
    	{
    		get
    		{
    			return _DatabasePath;
    		}
    		set
    		{
    			ReportPropertyChanging("DatabasePath");
    			_DatabasePath = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DatabasePath");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string ADDSLogPath
    	{
    		get
    		{
    			return _ADDSLogPath;
    		}
    		set
    		{
    			ReportPropertyChanging("ADDSLogPath");
    			_ADDSLogPath = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("ADDSLogPath");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SysVolPath
    	{
    		get
    		{
    			return _SysVolPath;
    		}
    		set
    		{
    			ReportPropertyChanging("SysVolPath");
    			_SysVolPath = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SysVolPath");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SafeModeAdminPassword
    	{
    		get
    		{
    			return _SafeModeAdminPassword;
    		}
    		set
    		{
    			ReportPropertyChanging("SafeModeAdminPassword");
    			_SafeModeAdminPassword = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SafeModeAdminPassword");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string SiteName
    	{
    		get
    		{
    			return _SiteName;
    		}
    		set
    		{
    			ReportPropertyChanging("SiteName");
    			_SiteName = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("SiteName");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPServerOptionRouter
    	{
    		get
    		{
    			return _DHCPServerOptionRouter;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPServerOptionRouter");
    			_DHCPServerOptionRouter = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPServerOptionRouter");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPServerOptionDNSServer
    	{
    		get
    		{
    			return _DHCPServerOptionDNSServer;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPServerOptionDNSServer");
    			_DHCPServerOptionDNSServer = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPServerOptionDNSServer");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPServerOptionWINSServer
    	{
    		get
    		{
    			return _DHCPServerOptionWINSServer;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPServerOptionWINSServer");
    			_DHCPServerOptionWINSServer = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPServerOptionWINSServer");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPServerOptionDNSDomain
    	{
    		get
    		{
    			return _DHCPServerOptionDNSDomain;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPServerOptionDNSDomain");
    			_DHCPServerOptionDNSDomain = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPServerOptionDNSDomain");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPServerOptionNBTNodeType
    	{
    		get
    		{
    			return _DHCPServerOptionNBTNodeType;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPServerOptionNBTNodeType");
    			_DHCPServerOptionNBTNodeType = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPServerOptionNBTNodeType");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPServerOptionPXEClient
    	{
    		get
    		{
    			return _DHCPServerOptionPXEClient;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPServerOptionPXEClient");
    			_DHCPServerOptionPXEClient = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPServerOptionPXEClient");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPScopes
    	{
    		get
    		{
    			return _DHCPScopes;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPScopes");
    			_DHCPScopes = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPScopes");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPScopes0SubnetMask
    	{
    		get
    		{
    			return _DHCPScopes0SubnetMask;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPScopes0SubnetMask");
    			_DHCPScopes0SubnetMask = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPScopes0SubnetMask");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPScopes0IP
    	{
    		get
    		{
    			return _DHCPScopes0IP;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPScopes0IP");
    			_DHCPScopes0IP = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPScopes0IP");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPScopes0Name
    	{
    		get
    		{
    			return _DHCPScopes0Name;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPScopes0Name");
    			_DHCPScopes0Name = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPScopes0Name");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPScopes0Description
    	{
    		get
    		{
    			return _DHCPScopes0Description;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPScopes0Description");
    			_DHCPScopes0Description = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPScopes0Description");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPScopes0StartIP
    	{
    		get
    		{
    			return _DHCPScopes0StartIP;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPScopes0StartIP");
    			_DHCPScopes0StartIP = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPScopes0StartIP");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPScopes0EndIP
    	{
    		get
    		{
    			return _DHCPScopes0EndIP;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPScopes0EndIP");
    			_DHCPScopes0EndIP = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPScopes0EndIP");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPScopes0ExcludeStartIP
    	{
    		get
    		{
    			return _DHCPScopes0ExcludeStartIP;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPScopes0ExcludeStartIP");
    			_DHCPScopes0ExcludeStartIP = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPScopes0ExcludeStartIP");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPScopes0ExcludeEndIP
    	{
    		get
    		{
    			return _DHCPScopes0ExcludeEndIP;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPScopes0ExcludeEndIP");
    			_DHCPScopes0ExcludeEndIP = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPScopes0ExcludeEndIP");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPScopes0OptionRouter
    	{
    		get
    		{
    			return _DHCPScopes0OptionRouter;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPScopes0OptionRouter");
    			_DHCPScopes0OptionRouter = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPScopes0OptionRouter");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPScopes0OptionDNSServer
    	{
    		get
    		{
    			return _DHCPScopes0OptionDNSServer;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPScopes0OptionDNSServer");
    			_DHCPScopes0OptionDNSServer = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPScopes0OptionDNSServer");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPScopes0OptionWINSServer
    	{
    		get
    		{
    			return _DHCPScopes0OptionWINSServer;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPScopes0OptionWINSServer");
    			_DHCPScopes0OptionWINSServer = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPScopes0OptionWINSServer");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPScopes0OptionDNSDomainName
    	{
    		get
    		{
    			return _DHCPScopes0OptionDNSDomainName;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPScopes0OptionDNSDomainName");
    			_DHCPScopes0OptionDNSDomainName = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPScopes0OptionDNSDomainName");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPScopes0OptionNBTNodeType
    	{
    		get
    		{
    			return _DHCPScopes0OptionNBTNodeType;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPScopes0OptionNBTNodeType");
    			_DHCPScopes0OptionNBTNodeType = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPScopes0OptionNBTNodeType");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPScopes0OptionLease
    	{
    		get
    		{
    			return _DHCPScopes0OptionLease;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPScopes0OptionLease");
    			_DHCPScopes0OptionLease = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPScopes0OptionLease");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DHCPScopes0OptionPXEClient
    	{
    		get
    		{
    			return _DHCPScopes0OptionPXEClient;
    		}
    		set
    		{
    			ReportPropertyChanging("DHCPScopes0OptionPXEClient");
    			_DHCPScopes0OptionPXEClient = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DHCPScopes0OptionPXEClient");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DNSZones
    	{
    		get
    		{
    			return _DNSZones;
    		}
    		set
    		{
    			ReportPropertyChanging("DNSZones");
    			_DNSZones = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DNSZones");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DNSZones0Name
    	{
    		get
    		{
    			return _DNSZones0Name;
    		}
    		set
    		{
    			ReportPropertyChanging("DNSZones0Name");
    			_DNSZones0Name = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DNSZones0Name");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DNSZones0Type
    	{
    		get
    		{
    			return _DNSZones0Type;
    		}
    		set
    		{
    			ReportPropertyChanging("DNSZones0Type");
    			_DNSZones0Type = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DNSZones0Type");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DNSZones0MasterIP
    	{
    		get
    		{
    			return _DNSZones0MasterIP;
    		}
    		set
    		{
    			ReportPropertyChanging("DNSZones0MasterIP");
    			_DNSZones0MasterIP = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DNSZones0MasterIP");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DNSZones0DirectoryPartition
    	{
    		get
    		{
    			return _DNSZones0DirectoryPartition;
    		}
    		set
    		{
    			ReportPropertyChanging("DNSZones0DirectoryPartition");
    			_DNSZones0DirectoryPartition = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DNSZones0DirectoryPartition");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DNSZones0FileName
    	{
    		get
    		{
    			return _DNSZones0FileName;
    		}
    		set
    		{
    			ReportPropertyChanging("DNSZones0FileName");
    			_DNSZones0FileName = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DNSZones0FileName");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DNSZones0Scavenge
    	{
    		get
    		{
    			return _DNSZones0Scavenge;
    		}
    		set
    		{
    			ReportPropertyChanging("DNSZones0Scavenge");
    			_DNSZones0Scavenge = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DNSZones0Scavenge");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DNSZones0Update
    	{
    		get
    		{
    			return _DNSZones0Update;
    		}
    		set
    		{
    			ReportPropertyChanging("DNSZones0Update");
    			_DNSZones0Update = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DNSZones0Update");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DNSServerOptionDisableRecursion
    	{
    		get
    		{
    			return _DNSServerOptionDisableRecursion;
    		}
    		set
    		{
    			ReportPropertyChanging("DNSServerOptionDisableRecursion");
    			_DNSServerOptionDisableRecursion = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DNSServerOptionDisableRecursion");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DNSServerOptionBINDSecondaries
    	{
    		get
    		{
    			return _DNSServerOptionBINDSecondaries;
    		}
    		set
    		{
    			ReportPropertyChanging("DNSServerOptionBINDSecondaries");
    			_DNSServerOptionBINDSecondaries = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DNSServerOptionBINDSecondaries");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DNSServerOptionFailOnLoad
    	{
    		get
    		{
    			return _DNSServerOptionFailOnLoad;
    		}
    		set
    		{
    			ReportPropertyChanging("DNSServerOptionFailOnLoad");
    			_DNSServerOptionFailOnLoad = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DNSServerOptionFailOnLoad");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DNSServerOptionEnableRoundRobin
    	{
    		get
    		{
    			return _DNSServerOptionEnableRoundRobin;
    		}
    		set
    		{
    			ReportPropertyChanging("DNSServerOptionEnableRoundRobin");
    			_DNSServerOptionEnableRoundRobin = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DNSServerOptionEnableRoundRobin");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DNSServerOptionEnableNetmaskOrdering
    	{
    		get
    		{
    			return _DNSServerOptionEnableNetmaskOrdering;
    		}
    		set
    		{
    			ReportPropertyChanging("DNSServerOptionEnableNetmaskOrdering");
    			_DNSServerOptionEnableNetmaskOrdering = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DNSServerOptionEnableNetmaskOrdering");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DNSServerOptionEnableSecureCache
    	{
    		get
    		{
    			return _DNSServerOptionEnableSecureCache;
    		}
    		set
    		{
    			ReportPropertyChanging("DNSServerOptionEnableSecureCache");
    			_DNSServerOptionEnableSecureCache = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DNSServerOptionEnableSecureCache");
    		}
    	}

    	/// <summary>
    	/// No Metadata Documentation available.
    	/// </summary>
    	[global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    	[global::System.Runtime.Serialization.DataMemberAttribute()]
    	public string DNSServerOptionNameCheckFlag
    	{
    		get
    		{
    			return _DNSServerOptionNameCheckFlag;
    		}
    		set
    		{
    			ReportPropertyChanging("DNSServerOptionNameCheckFlag");
    			_DNSServerOptionNameCheckFlag = StructuralObject.SetValidValue(value, true);
    			ReportPropertyChanged("DNSServerOptionNameCheckFlag");
    		}
    	}

    }
}
#pragma warning restore 1591
