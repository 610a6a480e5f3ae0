using System.Data.Objects.DataClasses;

namespace PeldaTor
{
    #region Structures

    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [global::System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="Setting")]
    [global::System.Runtime.Serialization.DataContractAttribute(IsReference=true)]
    [global::System.Serializable()]
    public partial class Setting : global::System.Data.Objects.DataClasses.EntityObject
    {
        #region Factory Method
        
        /// <summary>
        /// Create a new Setting object.
        /// </summary>
        public static Setting CreateSetting(string type, int id, string oSInstall)
        {
            Setting setting = new Setting();
            setting.Type = type;
            setting.ID = id;
            setting.OSInstall = oSInstall;
            return setting;
        }

        #endregion

        #region Primitive Properties
    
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
                    OnTypeChanging(value);
                    ReportPropertyChanging("Type");
                    _Type = StructuralObject.SetValidValue(value, false);
                    ReportPropertyChanged("Type");
                    OnTypeChanged();
                }
            }
        }
        private string _Type;
        partial void OnTypeChanging(string value);
        partial void OnTypeChanged();
    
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
                    OnIDChanging(value);
                    ReportPropertyChanging("ID");
                    _ID = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("ID");
                    OnIDChanged();
                }
            }
        }
        private int _ID;
        partial void OnIDChanging(int value);
        partial void OnIDChanged();
    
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
                OnUserIDChanging(value);
                ReportPropertyChanging("UserID");
                _UserID = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("UserID");
                OnUserIDChanged();
            }
        }
        private string _UserID;
        partial void OnUserIDChanging(string value);
        partial void OnUserIDChanged();
    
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
                OnUserDomainChanging(value);
                ReportPropertyChanging("UserDomain");
                _UserDomain = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("UserDomain");
                OnUserDomainChanged();
            }
        }
        private string _UserDomain;
        partial void OnUserDomainChanging(string value);
        partial void OnUserDomainChanged();
    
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
                OnUserPasswordChanging(value);
                ReportPropertyChanging("UserPassword");
                _UserPassword = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("UserPassword");
                OnUserPasswordChanged();
            }
        }
        private string _UserPassword;
        partial void OnUserPasswordChanging(string value);
        partial void OnUserPasswordChanged();
    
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
                OnUDShareChanging(value);
                ReportPropertyChanging("UDShare");
                _UDShare = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("UDShare");
                OnUDShareChanged();
            }
        }
        private string _UDShare;
        partial void OnUDShareChanging(string value);
        partial void OnUDShareChanged();
    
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
                OnUDDirChanging(value);
                ReportPropertyChanging("UDDir");
                _UDDir = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("UDDir");
                OnUDDirChanged();
            }
        }
        private string _UDDir;
        partial void OnUDDirChanging(string value);
        partial void OnUDDirChanged();
    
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
                OnUDProfilesChanging(value);
                ReportPropertyChanging("UDProfiles");
                _UDProfiles = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("UDProfiles");
                OnUDProfilesChanged();
            }
        }
        private string _UDProfiles;
        partial void OnUDProfilesChanging(string value);
        partial void OnUDProfilesChanged();
    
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
                OnSLShareChanging(value);
                ReportPropertyChanging("SLShare");
                _SLShare = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SLShare");
                OnSLShareChanged();
            }
        }
        private string _SLShare;
        partial void OnSLShareChanging(string value);
        partial void OnSLShareChanged();
    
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
                OnSLShareDynamicLoggingChanging(value);
                ReportPropertyChanging("SLShareDynamicLogging");
                _SLShareDynamicLogging = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SLShareDynamicLogging");
                OnSLShareDynamicLoggingChanged();
            }
        }
        private string _SLShareDynamicLogging;
        partial void OnSLShareDynamicLoggingChanging(string value);
        partial void OnSLShareDynamicLoggingChanged();
    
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
                OnEventShareChanging(value);
                ReportPropertyChanging("EventShare");
                _EventShare = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("EventShare");
                OnEventShareChanged();
            }
        }
        private string _EventShare;
        partial void OnEventShareChanging(string value);
        partial void OnEventShareChanged();
    
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=false)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string OSInstall
        {
            get
            {
                return _OSInstall;
            }
            set
            {
                OnOSInstallChanging(value);
                ReportPropertyChanging("OSInstall");
                _OSInstall = StructuralObject.SetValidValue(value, false);
                ReportPropertyChanged("OSInstall");
                OnOSInstallChanged();
            }
        }
        private string _OSInstall;
        partial void OnOSInstallChanging(string value);
        partial void OnOSInstallChanged();
    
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
                OnComputerNameChanging(value);
                ReportPropertyChanging("ComputerName");
                _ComputerName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ComputerName");
                OnComputerNameChanged();
            }
        }
        private string _ComputerName;
        partial void OnComputerNameChanging(string value);
        partial void OnComputerNameChanged();
    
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
                OnOSDComputerNameChanging(value);
                ReportPropertyChanging("OSDComputerName");
                _OSDComputerName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDComputerName");
                OnOSDComputerNameChanged();
            }
        }
        private string _OSDComputerName;
        partial void OnOSDComputerNameChanging(string value);
        partial void OnOSDComputerNameChanged();
    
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
                OnHome_PageChanging(value);
                ReportPropertyChanging("Home_Page");
                _Home_Page = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Home_Page");
                OnHome_PageChanged();
            }
        }
        private string _Home_Page;
        partial void OnHome_PageChanging(string value);
        partial void OnHome_PageChanged();
    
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
                OnJoinDomainChanging(value);
                ReportPropertyChanging("JoinDomain");
                _JoinDomain = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("JoinDomain");
                OnJoinDomainChanged();
            }
        }
        private string _JoinDomain;
        partial void OnJoinDomainChanging(string value);
        partial void OnJoinDomainChanged();
    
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
                OnJoinWorkGroupChanging(value);
                ReportPropertyChanging("JoinWorkGroup");
                _JoinWorkGroup = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("JoinWorkGroup");
                OnJoinWorkGroupChanged();
            }
        }
        private string _JoinWorkGroup;
        partial void OnJoinWorkGroupChanging(string value);
        partial void OnJoinWorkGroupChanged();
    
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
                OnDomainAdminChanging(value);
                ReportPropertyChanging("DomainAdmin");
                _DomainAdmin = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DomainAdmin");
                OnDomainAdminChanged();
            }
        }
        private string _DomainAdmin;
        partial void OnDomainAdminChanging(string value);
        partial void OnDomainAdminChanged();
    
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
                OnDomainAdminDomainChanging(value);
                ReportPropertyChanging("DomainAdminDomain");
                _DomainAdminDomain = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DomainAdminDomain");
                OnDomainAdminDomainChanged();
            }
        }
        private string _DomainAdminDomain;
        partial void OnDomainAdminDomainChanging(string value);
        partial void OnDomainAdminDomainChanged();
    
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
                OnDomainAdminPasswordChanging(value);
                ReportPropertyChanging("DomainAdminPassword");
                _DomainAdminPassword = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DomainAdminPassword");
                OnDomainAdminPasswordChanged();
            }
        }
        private string _DomainAdminPassword;
        partial void OnDomainAdminPasswordChanging(string value);
        partial void OnDomainAdminPasswordChanged();
    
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
                OnMachineObjectOUChanging(value);
                ReportPropertyChanging("MachineObjectOU");
                _MachineObjectOU = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("MachineObjectOU");
                OnMachineObjectOUChanged();
            }
        }
        private string _MachineObjectOU;
        partial void OnMachineObjectOUChanging(string value);
        partial void OnMachineObjectOUChanged();
    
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
                OnOSDINSTALLSILENTChanging(value);
                ReportPropertyChanging("OSDINSTALLSILENT");
                _OSDINSTALLSILENT = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDINSTALLSILENT");
                OnOSDINSTALLSILENTChanged();
            }
        }
        private string _OSDINSTALLSILENT;
        partial void OnOSDINSTALLSILENTChanging(string value);
        partial void OnOSDINSTALLSILENTChanged();
    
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
                OnOSDINSTALLPACKAGEChanging(value);
                ReportPropertyChanging("OSDINSTALLPACKAGE");
                _OSDINSTALLPACKAGE = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDINSTALLPACKAGE");
                OnOSDINSTALLPACKAGEChanged();
            }
        }
        private string _OSDINSTALLPACKAGE;
        partial void OnOSDINSTALLPACKAGEChanging(string value);
        partial void OnOSDINSTALLPACKAGEChanged();
    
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
                OnOSDINSTALLPROGRAMChanging(value);
                ReportPropertyChanging("OSDINSTALLPROGRAM");
                _OSDINSTALLPROGRAM = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDINSTALLPROGRAM");
                OnOSDINSTALLPROGRAMChanged();
            }
        }
        private string _OSDINSTALLPROGRAM;
        partial void OnOSDINSTALLPROGRAMChanging(string value);
        partial void OnOSDINSTALLPROGRAMChanged();
    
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
                OnOSDNEWMACHINENAMEChanging(value);
                ReportPropertyChanging("OSDNEWMACHINENAME");
                _OSDNEWMACHINENAME = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDNEWMACHINENAME");
                OnOSDNEWMACHINENAMEChanged();
            }
        }
        private string _OSDNEWMACHINENAME;
        partial void OnOSDNEWMACHINENAMEChanging(string value);
        partial void OnOSDNEWMACHINENAMEChanged();
    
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
                OnScanStateArgsChanging(value);
                ReportPropertyChanging("ScanStateArgs");
                _ScanStateArgs = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ScanStateArgs");
                OnScanStateArgsChanged();
            }
        }
        private string _ScanStateArgs;
        partial void OnScanStateArgsChanging(string value);
        partial void OnScanStateArgsChanged();
    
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
                OnLoadStateArgsChanging(value);
                ReportPropertyChanging("LoadStateArgs");
                _LoadStateArgs = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("LoadStateArgs");
                OnLoadStateArgsChanged();
            }
        }
        private string _LoadStateArgs;
        partial void OnLoadStateArgsChanging(string value);
        partial void OnLoadStateArgsChanged();
    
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
                OnComputerBackupLocationChanging(value);
                ReportPropertyChanging("ComputerBackupLocation");
                _ComputerBackupLocation = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ComputerBackupLocation");
                OnComputerBackupLocationChanged();
            }
        }
        private string _ComputerBackupLocation;
        partial void OnComputerBackupLocationChanging(string value);
        partial void OnComputerBackupLocationChanged();
    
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
                OnBackupShareChanging(value);
                ReportPropertyChanging("BackupShare");
                _BackupShare = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BackupShare");
                OnBackupShareChanged();
            }
        }
        private string _BackupShare;
        partial void OnBackupShareChanging(string value);
        partial void OnBackupShareChanged();
    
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
                OnBackupDirChanging(value);
                ReportPropertyChanging("BackupDir");
                _BackupDir = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BackupDir");
                OnBackupDirChanged();
            }
        }
        private string _BackupDir;
        partial void OnBackupDirChanging(string value);
        partial void OnBackupDirChanged();
    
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
                OnUserDataLocationChanging(value);
                ReportPropertyChanging("UserDataLocation");
                _UserDataLocation = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("UserDataLocation");
                OnUserDataLocationChanged();
            }
        }
        private string _UserDataLocation;
        partial void OnUserDataLocationChanging(string value);
        partial void OnUserDataLocationChanged();
    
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
                OnDoCaptureChanging(value);
                ReportPropertyChanging("DoCapture");
                _DoCapture = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DoCapture");
                OnDoCaptureChanged();
            }
        }
        private string _DoCapture;
        partial void OnDoCaptureChanging(string value);
        partial void OnDoCaptureChanged();
    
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
                OnProductKeyChanging(value);
                ReportPropertyChanging("ProductKey");
                _ProductKey = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ProductKey");
                OnProductKeyChanged();
            }
        }
        private string _ProductKey;
        partial void OnProductKeyChanging(string value);
        partial void OnProductKeyChanged();
    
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
                OnOverrideProductKeyChanging(value);
                ReportPropertyChanging("OverrideProductKey");
                _OverrideProductKey = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OverrideProductKey");
                OnOverrideProductKeyChanged();
            }
        }
        private string _OverrideProductKey;
        partial void OnOverrideProductKeyChanging(string value);
        partial void OnOverrideProductKeyChanged();
    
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
                OnWDSServerChanging(value);
                ReportPropertyChanging("WDSServer");
                _WDSServer = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("WDSServer");
                OnWDSServerChanged();
            }
        }
        private string _WDSServer;
        partial void OnWDSServerChanging(string value);
        partial void OnWDSServerChanged();
    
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
                OnCaptureGroupsChanging(value);
                ReportPropertyChanging("CaptureGroups");
                _CaptureGroups = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("CaptureGroups");
                OnCaptureGroupsChanged();
            }
        }
        private string _CaptureGroups;
        partial void OnCaptureGroupsChanging(string value);
        partial void OnCaptureGroupsChanged();
    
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
                OnAdminPasswordChanging(value);
                ReportPropertyChanging("AdminPassword");
                _AdminPassword = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("AdminPassword");
                OnAdminPasswordChanged();
            }
        }
        private string _AdminPassword;
        partial void OnAdminPasswordChanging(string value);
        partial void OnAdminPasswordChanged();
    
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
                OnOrgNameChanging(value);
                ReportPropertyChanging("OrgName");
                _OrgName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OrgName");
                OnOrgNameChanged();
            }
        }
        private string _OrgName;
        partial void OnOrgNameChanging(string value);
        partial void OnOrgNameChanged();
    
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
                OnFullNameChanging(value);
                ReportPropertyChanging("FullName");
                _FullName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("FullName");
                OnFullNameChanged();
            }
        }
        private string _FullName;
        partial void OnFullNameChanging(string value);
        partial void OnFullNameChanged();
    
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
                OnTimeZoneChanging(value);
                ReportPropertyChanging("TimeZone");
                _TimeZone = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("TimeZone");
                OnTimeZoneChanged();
            }
        }
        private string _TimeZone;
        partial void OnTimeZoneChanging(string value);
        partial void OnTimeZoneChanged();
    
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
                OnTimeZoneNameChanging(value);
                ReportPropertyChanging("TimeZoneName");
                _TimeZoneName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("TimeZoneName");
                OnTimeZoneNameChanged();
            }
        }
        private string _TimeZoneName;
        partial void OnTimeZoneNameChanging(string value);
        partial void OnTimeZoneNameChanged();
    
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
                OnTaskSequenceIDChanging(value);
                ReportPropertyChanging("TaskSequenceID");
                _TaskSequenceID = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("TaskSequenceID");
                OnTaskSequenceIDChanged();
            }
        }
        private string _TaskSequenceID;
        partial void OnTaskSequenceIDChanging(string value);
        partial void OnTaskSequenceIDChanged();
    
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
                OnBuildIDChanging(value);
                ReportPropertyChanging("BuildID");
                _BuildID = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BuildID");
                OnBuildIDChanged();
            }
        }
        private string _BuildID;
        partial void OnBuildIDChanging(string value);
        partial void OnBuildIDChanged();
    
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
                OnKeyboardLocaleChanging(value);
                ReportPropertyChanging("KeyboardLocale");
                _KeyboardLocale = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("KeyboardLocale");
                OnKeyboardLocaleChanged();
            }
        }
        private string _KeyboardLocale;
        partial void OnKeyboardLocaleChanging(string value);
        partial void OnKeyboardLocaleChanged();
    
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
                OnInputLocaleChanging(value);
                ReportPropertyChanging("InputLocale");
                _InputLocale = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("InputLocale");
                OnInputLocaleChanged();
            }
        }
        private string _InputLocale;
        partial void OnInputLocaleChanging(string value);
        partial void OnInputLocaleChanged();
    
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
                OnUserLocaleChanging(value);
                ReportPropertyChanging("UserLocale");
                _UserLocale = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("UserLocale");
                OnUserLocaleChanged();
            }
        }
        private string _UserLocale;
        partial void OnUserLocaleChanging(string value);
        partial void OnUserLocaleChanged();
    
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
                OnSystemLocaleChanging(value);
                ReportPropertyChanging("SystemLocale");
                _SystemLocale = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SystemLocale");
                OnSystemLocaleChanged();
            }
        }
        private string _SystemLocale;
        partial void OnSystemLocaleChanging(string value);
        partial void OnSystemLocaleChanged();
    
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
                OnUILanguageChanging(value);
                ReportPropertyChanging("UILanguage");
                _UILanguage = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("UILanguage");
                OnUILanguageChanged();
            }
        }
        private string _UILanguage;
        partial void OnUILanguageChanging(string value);
        partial void OnUILanguageChanged();
    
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
                OnXresolutionChanging(value);
                ReportPropertyChanging("Xresolution");
                _Xresolution = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Xresolution");
                OnXresolutionChanged();
            }
        }
        private string _Xresolution;
        partial void OnXresolutionChanging(string value);
        partial void OnXresolutionChanged();
    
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
                OnYresolutionChanging(value);
                ReportPropertyChanging("Yresolution");
                _Yresolution = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Yresolution");
                OnYresolutionChanged();
            }
        }
        private string _Yresolution;
        partial void OnYresolutionChanging(string value);
        partial void OnYresolutionChanged();
    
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
                OnBitsPerPelChanging(value);
                ReportPropertyChanging("BitsPerPel");
                _BitsPerPel = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BitsPerPel");
                OnBitsPerPelChanged();
            }
        }
        private string _BitsPerPel;
        partial void OnBitsPerPelChanging(string value);
        partial void OnBitsPerPelChanged();
    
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
                OnVrefreshChanging(value);
                ReportPropertyChanging("Vrefresh");
                _Vrefresh = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Vrefresh");
                OnVrefreshChanged();
            }
        }
        private string _Vrefresh;
        partial void OnVrefreshChanging(string value);
        partial void OnVrefreshChanged();
    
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
                OnAreaCodeChanging(value);
                ReportPropertyChanging("AreaCode");
                _AreaCode = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("AreaCode");
                OnAreaCodeChanged();
            }
        }
        private string _AreaCode;
        partial void OnAreaCodeChanging(string value);
        partial void OnAreaCodeChanged();
    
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
                OnCountryCodeChanging(value);
                ReportPropertyChanging("CountryCode");
                _CountryCode = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("CountryCode");
                OnCountryCodeChanged();
            }
        }
        private string _CountryCode;
        partial void OnCountryCodeChanging(string value);
        partial void OnCountryCodeChanged();
    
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
                OnLongDistanceAccessChanging(value);
                ReportPropertyChanging("LongDistanceAccess");
                _LongDistanceAccess = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("LongDistanceAccess");
                OnLongDistanceAccessChanged();
            }
        }
        private string _LongDistanceAccess;
        partial void OnLongDistanceAccessChanging(string value);
        partial void OnLongDistanceAccessChanged();
    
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
                OnDialingChanging(value);
                ReportPropertyChanging("Dialing");
                _Dialing = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Dialing");
                OnDialingChanged();
            }
        }
        private string _Dialing;
        partial void OnDialingChanging(string value);
        partial void OnDialingChanged();
    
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
                OnOSDBitlockerModeChanging(value);
                ReportPropertyChanging("OSDBitlockerMode");
                _OSDBitlockerMode = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDBitlockerMode");
                OnOSDBitlockerModeChanged();
            }
        }
        private string _OSDBitlockerMode;
        partial void OnOSDBitlockerModeChanging(string value);
        partial void OnOSDBitlockerModeChanged();
    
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
                OnBdeInstallSuppressChanging(value);
                ReportPropertyChanging("BdeInstallSuppress");
                _BdeInstallSuppress = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BdeInstallSuppress");
                OnBdeInstallSuppressChanged();
            }
        }
        private string _BdeInstallSuppress;
        partial void OnBdeInstallSuppressChanging(string value);
        partial void OnBdeInstallSuppressChanged();
    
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
                OnBdeInstallChanging(value);
                ReportPropertyChanging("BdeInstall");
                _BdeInstall = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BdeInstall");
                OnBdeInstallChanged();
            }
        }
        private string _BdeInstall;
        partial void OnBdeInstallChanging(string value);
        partial void OnBdeInstallChanged();
    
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
                OnOSDBitLockerStartupKeyDriveChanging(value);
                ReportPropertyChanging("OSDBitLockerStartupKeyDrive");
                _OSDBitLockerStartupKeyDrive = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDBitLockerStartupKeyDrive");
                OnOSDBitLockerStartupKeyDriveChanged();
            }
        }
        private string _OSDBitLockerStartupKeyDrive;
        partial void OnOSDBitLockerStartupKeyDriveChanging(string value);
        partial void OnOSDBitLockerStartupKeyDriveChanged();
    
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
                OnOSDBitLockerCreateRecoveryPasswordChanging(value);
                ReportPropertyChanging("OSDBitLockerCreateRecoveryPassword");
                _OSDBitLockerCreateRecoveryPassword = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDBitLockerCreateRecoveryPassword");
                OnOSDBitLockerCreateRecoveryPasswordChanged();
            }
        }
        private string _OSDBitLockerCreateRecoveryPassword;
        partial void OnOSDBitLockerCreateRecoveryPasswordChanging(string value);
        partial void OnOSDBitLockerCreateRecoveryPasswordChanged();
    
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
                OnOSDBitLockerWaitForEncryptionChanging(value);
                ReportPropertyChanging("OSDBitLockerWaitForEncryption");
                _OSDBitLockerWaitForEncryption = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDBitLockerWaitForEncryption");
                OnOSDBitLockerWaitForEncryptionChanged();
            }
        }
        private string _OSDBitLockerWaitForEncryption;
        partial void OnOSDBitLockerWaitForEncryptionChanging(string value);
        partial void OnOSDBitLockerWaitForEncryptionChanged();
    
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
                OnBDEWaitForEncryptionChanging(value);
                ReportPropertyChanging("BDEWaitForEncryption");
                _BDEWaitForEncryption = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BDEWaitForEncryption");
                OnBDEWaitForEncryptionChanged();
            }
        }
        private string _BDEWaitForEncryption;
        partial void OnBDEWaitForEncryptionChanging(string value);
        partial void OnBDEWaitForEncryptionChanged();
    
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
                OnBdeDriveLetterChanging(value);
                ReportPropertyChanging("BdeDriveLetter");
                _BdeDriveLetter = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BdeDriveLetter");
                OnBdeDriveLetterChanged();
            }
        }
        private string _BdeDriveLetter;
        partial void OnBdeDriveLetterChanging(string value);
        partial void OnBdeDriveLetterChanged();
    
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
                OnBdeDriveSizeChanging(value);
                ReportPropertyChanging("BdeDriveSize");
                _BdeDriveSize = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BdeDriveSize");
                OnBdeDriveSizeChanged();
            }
        }
        private string _BdeDriveSize;
        partial void OnBdeDriveSizeChanging(string value);
        partial void OnBdeDriveSizeChanged();
    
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
                OnBdePinChanging(value);
                ReportPropertyChanging("BdePin");
                _BdePin = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BdePin");
                OnBdePinChanged();
            }
        }
        private string _BdePin;
        partial void OnBdePinChanging(string value);
        partial void OnBdePinChanged();
    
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
                OnBdeRecoveryKeyChanging(value);
                ReportPropertyChanging("BdeRecoveryKey");
                _BdeRecoveryKey = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BdeRecoveryKey");
                OnBdeRecoveryKeyChanged();
            }
        }
        private string _BdeRecoveryKey;
        partial void OnBdeRecoveryKeyChanging(string value);
        partial void OnBdeRecoveryKeyChanged();
    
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
                OnBdeKeyLocationChanging(value);
                ReportPropertyChanging("BdeKeyLocation");
                _BdeKeyLocation = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BdeKeyLocation");
                OnBdeKeyLocationChanged();
            }
        }
        private string _BdeKeyLocation;
        partial void OnBdeKeyLocationChanging(string value);
        partial void OnBdeKeyLocationChanged();
    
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
                OnTpmOwnerPasswordChanging(value);
                ReportPropertyChanging("TpmOwnerPassword");
                _TpmOwnerPassword = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("TpmOwnerPassword");
                OnTpmOwnerPasswordChanged();
            }
        }
        private string _TpmOwnerPassword;
        partial void OnTpmOwnerPasswordChanging(string value);
        partial void OnTpmOwnerPasswordChanged();
    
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
                OnOSDBitLockerRecoveryPasswordChanging(value);
                ReportPropertyChanging("OSDBitLockerRecoveryPassword");
                _OSDBitLockerRecoveryPassword = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDBitLockerRecoveryPassword");
                OnOSDBitLockerRecoveryPasswordChanged();
            }
        }
        private string _OSDBitLockerRecoveryPassword;
        partial void OnOSDBitLockerRecoveryPasswordChanging(string value);
        partial void OnOSDBitLockerRecoveryPasswordChanged();
    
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
                OnOSDBitLockerStartupKeyChanging(value);
                ReportPropertyChanging("OSDBitLockerStartupKey");
                _OSDBitLockerStartupKey = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDBitLockerStartupKey");
                OnOSDBitLockerStartupKeyChanged();
            }
        }
        private string _OSDBitLockerStartupKey;
        partial void OnOSDBitLockerStartupKeyChanging(string value);
        partial void OnOSDBitLockerStartupKeyChanged();
    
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
                OnOSDMPChanging(value);
                ReportPropertyChanging("OSDMP");
                _OSDMP = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDMP");
                OnOSDMPChanged();
            }
        }
        private string _OSDMP;
        partial void OnOSDMPChanging(string value);
        partial void OnOSDMPChanged();
    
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
                OnOSDSITECODEChanging(value);
                ReportPropertyChanging("OSDSITECODE");
                _OSDSITECODE = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDSITECODE");
                OnOSDSITECODEChanged();
            }
        }
        private string _OSDSITECODE;
        partial void OnOSDSITECODEChanging(string value);
        partial void OnOSDSITECODEChanged();
    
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
                OnDriverGroupChanging(value);
                ReportPropertyChanging("DriverGroup");
                _DriverGroup = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DriverGroup");
                OnDriverGroupChanged();
            }
        }
        private string _DriverGroup;
        partial void OnDriverGroupChanging(string value);
        partial void OnDriverGroupChanged();
    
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
                OnServerAChanging(value);
                ReportPropertyChanging("ServerA");
                _ServerA = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ServerA");
                OnServerAChanged();
            }
        }
        private string _ServerA;
        partial void OnServerAChanging(string value);
        partial void OnServerAChanged();
    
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
                OnServerBChanging(value);
                ReportPropertyChanging("ServerB");
                _ServerB = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ServerB");
                OnServerBChanged();
            }
        }
        private string _ServerB;
        partial void OnServerBChanging(string value);
        partial void OnServerBChanged();
    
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
                OnServerCChanging(value);
                ReportPropertyChanging("ServerC");
                _ServerC = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ServerC");
                OnServerCChanged();
            }
        }
        private string _ServerC;
        partial void OnServerCChanging(string value);
        partial void OnServerCChanged();
    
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
                OnResourceRootChanging(value);
                ReportPropertyChanging("ResourceRoot");
                _ResourceRoot = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ResourceRoot");
                OnResourceRootChanged();
            }
        }
        private string _ResourceRoot;
        partial void OnResourceRootChanging(string value);
        partial void OnResourceRootChanged();
    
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
                OnFinishActionChanging(value);
                ReportPropertyChanging("FinishAction");
                _FinishAction = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("FinishAction");
                OnFinishActionChanged();
            }
        }
        private string _FinishAction;
        partial void OnFinishActionChanging(string value);
        partial void OnFinishActionChanged();
    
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
                OnSMSTSRunCommandLineUserNameChanging(value);
                ReportPropertyChanging("SMSTSRunCommandLineUserName");
                _SMSTSRunCommandLineUserName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SMSTSRunCommandLineUserName");
                OnSMSTSRunCommandLineUserNameChanged();
            }
        }
        private string _SMSTSRunCommandLineUserName;
        partial void OnSMSTSRunCommandLineUserNameChanging(string value);
        partial void OnSMSTSRunCommandLineUserNameChanged();
    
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
                OnSMSTSRunCommandLineUserPasswordChanging(value);
                ReportPropertyChanging("SMSTSRunCommandLineUserPassword");
                _SMSTSRunCommandLineUserPassword = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SMSTSRunCommandLineUserPassword");
                OnSMSTSRunCommandLineUserPasswordChanged();
            }
        }
        private string _SMSTSRunCommandLineUserPassword;
        partial void OnSMSTSRunCommandLineUserPasswordChanging(string value);
        partial void OnSMSTSRunCommandLineUserPasswordChanged();
    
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
                OnUSMTConfigFileChanging(value);
                ReportPropertyChanging("USMTConfigFile");
                _USMTConfigFile = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("USMTConfigFile");
                OnUSMTConfigFileChanged();
            }
        }
        private string _USMTConfigFile;
        partial void OnUSMTConfigFileChanging(string value);
        partial void OnUSMTConfigFileChanged();
    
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
                OnWipeDiskChanging(value);
                ReportPropertyChanging("WipeDisk");
                _WipeDisk = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("WipeDisk");
                OnWipeDiskChanged();
            }
        }
        private string _WipeDisk;
        partial void OnWipeDiskChanging(string value);
        partial void OnWipeDiskChanged();
    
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
                OnC_SMSTSORGNAMEChanging(value);
                ReportPropertyChanging("C_SMSTSORGNAME");
                _C_SMSTSORGNAME = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("C_SMSTSORGNAME");
                OnC_SMSTSORGNAMEChanged();
            }
        }
        private string _C_SMSTSORGNAME;
        partial void OnC_SMSTSORGNAMEChanging(string value);
        partial void OnC_SMSTSORGNAMEChanged();
    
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
                OnWsusServerChanging(value);
                ReportPropertyChanging("WsusServer");
                _WsusServer = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("WsusServer");
                OnWsusServerChanged();
            }
        }
        private string _WsusServer;
        partial void OnWsusServerChanging(string value);
        partial void OnWsusServerChanged();
    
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
                OnUSMT3Changing(value);
                ReportPropertyChanging("USMT3");
                _USMT3 = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("USMT3");
                OnUSMT3Changed();
            }
        }
        private string _USMT3;
        partial void OnUSMT3Changing(string value);
        partial void OnUSMT3Changed();
    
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
                OnDriverSelectionProfileChanging(value);
                ReportPropertyChanging("DriverSelectionProfile");
                _DriverSelectionProfile = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DriverSelectionProfile");
                OnDriverSelectionProfileChanged();
            }
        }
        private string _DriverSelectionProfile;
        partial void OnDriverSelectionProfileChanging(string value);
        partial void OnDriverSelectionProfileChanged();
    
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
                OnPackageSelectionProfileChanging(value);
                ReportPropertyChanging("PackageSelectionProfile");
                _PackageSelectionProfile = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("PackageSelectionProfile");
                OnPackageSelectionProfileChanged();
            }
        }
        private string _PackageSelectionProfile;
        partial void OnPackageSelectionProfileChanging(string value);
        partial void OnPackageSelectionProfileChanged();
    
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
                OnWizardSelectionProfileChanging(value);
                ReportPropertyChanging("WizardSelectionProfile");
                _WizardSelectionProfile = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("WizardSelectionProfile");
                OnWizardSelectionProfileChanged();
            }
        }
        private string _WizardSelectionProfile;
        partial void OnWizardSelectionProfileChanging(string value);
        partial void OnWizardSelectionProfileChanged();
    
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
                OnAutoModeChanging(value);
                ReportPropertyChanging("AutoMode");
                _AutoMode = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("AutoMode");
                OnAutoModeChanged();
            }
        }
        private string _AutoMode;
        partial void OnAutoModeChanging(string value);
        partial void OnAutoModeChanged();
    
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
                OnAutoUsersChanging(value);
                ReportPropertyChanging("AutoUsers");
                _AutoUsers = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("AutoUsers");
                OnAutoUsersChanged();
            }
        }
        private string _AutoUsers;
        partial void OnAutoUsersChanging(string value);
        partial void OnAutoUsersChanged();
    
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
                OnApplicationSuccessCodesChanging(value);
                ReportPropertyChanging("ApplicationSuccessCodes");
                _ApplicationSuccessCodes = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ApplicationSuccessCodes");
                OnApplicationSuccessCodesChanged();
            }
        }
        private string _ApplicationSuccessCodes;
        partial void OnApplicationSuccessCodesChanging(string value);
        partial void OnApplicationSuccessCodesChanged();
    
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
                OnBackupFileChanging(value);
                ReportPropertyChanging("BackupFile");
                _BackupFile = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BackupFile");
                OnBackupFileChanged();
            }
        }
        private string _BackupFile;
        partial void OnBackupFileChanging(string value);
        partial void OnBackupFileChanged();
    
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
                OnSkipWizardChanging(value);
                ReportPropertyChanging("SkipWizard");
                _SkipWizard = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipWizard");
                OnSkipWizardChanged();
            }
        }
        private string _SkipWizard;
        partial void OnSkipWizardChanging(string value);
        partial void OnSkipWizardChanged();
    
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
                OnSkipCaptureChanging(value);
                ReportPropertyChanging("SkipCapture");
                _SkipCapture = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipCapture");
                OnSkipCaptureChanged();
            }
        }
        private string _SkipCapture;
        partial void OnSkipCaptureChanging(string value);
        partial void OnSkipCaptureChanged();
    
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
                OnSkipAdminPasswordChanging(value);
                ReportPropertyChanging("SkipAdminPassword");
                _SkipAdminPassword = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipAdminPassword");
                OnSkipAdminPasswordChanged();
            }
        }
        private string _SkipAdminPassword;
        partial void OnSkipAdminPasswordChanging(string value);
        partial void OnSkipAdminPasswordChanged();
    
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
                OnSkipApplicationsChanging(value);
                ReportPropertyChanging("SkipApplications");
                _SkipApplications = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipApplications");
                OnSkipApplicationsChanged();
            }
        }
        private string _SkipApplications;
        partial void OnSkipApplicationsChanging(string value);
        partial void OnSkipApplicationsChanged();
    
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
                OnSkipAppsOnUpgradeChanging(value);
                ReportPropertyChanging("SkipAppsOnUpgrade");
                _SkipAppsOnUpgrade = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipAppsOnUpgrade");
                OnSkipAppsOnUpgradeChanged();
            }
        }
        private string _SkipAppsOnUpgrade;
        partial void OnSkipAppsOnUpgradeChanging(string value);
        partial void OnSkipAppsOnUpgradeChanged();
    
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
                OnSkipComputerBackupChanging(value);
                ReportPropertyChanging("SkipComputerBackup");
                _SkipComputerBackup = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipComputerBackup");
                OnSkipComputerBackupChanged();
            }
        }
        private string _SkipComputerBackup;
        partial void OnSkipComputerBackupChanging(string value);
        partial void OnSkipComputerBackupChanged();
    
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
                OnSkipDomainMembershipChanging(value);
                ReportPropertyChanging("SkipDomainMembership");
                _SkipDomainMembership = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipDomainMembership");
                OnSkipDomainMembershipChanged();
            }
        }
        private string _SkipDomainMembership;
        partial void OnSkipDomainMembershipChanging(string value);
        partial void OnSkipDomainMembershipChanged();
    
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
                OnSkipComputerNameChanging(value);
                ReportPropertyChanging("SkipComputerName");
                _SkipComputerName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipComputerName");
                OnSkipComputerNameChanged();
            }
        }
        private string _SkipComputerName;
        partial void OnSkipComputerNameChanging(string value);
        partial void OnSkipComputerNameChanged();
    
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
                OnSkipDeploymentTypeChanging(value);
                ReportPropertyChanging("SkipDeploymentType");
                _SkipDeploymentType = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipDeploymentType");
                OnSkipDeploymentTypeChanged();
            }
        }
        private string _SkipDeploymentType;
        partial void OnSkipDeploymentTypeChanging(string value);
        partial void OnSkipDeploymentTypeChanged();
    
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
                OnSkipUserDataChanging(value);
                ReportPropertyChanging("SkipUserData");
                _SkipUserData = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipUserData");
                OnSkipUserDataChanged();
            }
        }
        private string _SkipUserData;
        partial void OnSkipUserDataChanging(string value);
        partial void OnSkipUserDataChanged();
    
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
                OnSkipPackageDisplayChanging(value);
                ReportPropertyChanging("SkipPackageDisplay");
                _SkipPackageDisplay = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipPackageDisplay");
                OnSkipPackageDisplayChanged();
            }
        }
        private string _SkipPackageDisplay;
        partial void OnSkipPackageDisplayChanging(string value);
        partial void OnSkipPackageDisplayChanged();
    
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
                OnSkipLocaleSelectionChanging(value);
                ReportPropertyChanging("SkipLocaleSelection");
                _SkipLocaleSelection = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipLocaleSelection");
                OnSkipLocaleSelectionChanged();
            }
        }
        private string _SkipLocaleSelection;
        partial void OnSkipLocaleSelectionChanging(string value);
        partial void OnSkipLocaleSelectionChanged();
    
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
                OnSkipProductKeyChanging(value);
                ReportPropertyChanging("SkipProductKey");
                _SkipProductKey = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipProductKey");
                OnSkipProductKeyChanged();
            }
        }
        private string _SkipProductKey;
        partial void OnSkipProductKeyChanging(string value);
        partial void OnSkipProductKeyChanged();
    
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
                OnSkipSummaryChanging(value);
                ReportPropertyChanging("SkipSummary");
                _SkipSummary = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipSummary");
                OnSkipSummaryChanged();
            }
        }
        private string _SkipSummary;
        partial void OnSkipSummaryChanging(string value);
        partial void OnSkipSummaryChanged();
    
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
                OnSkipFinalSummaryChanging(value);
                ReportPropertyChanging("SkipFinalSummary");
                _SkipFinalSummary = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipFinalSummary");
                OnSkipFinalSummaryChanged();
            }
        }
        private string _SkipFinalSummary;
        partial void OnSkipFinalSummaryChanging(string value);
        partial void OnSkipFinalSummaryChanged();
    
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
                OnSkipBDDWelcomeChanging(value);
                ReportPropertyChanging("SkipBDDWelcome");
                _SkipBDDWelcome = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipBDDWelcome");
                OnSkipBDDWelcomeChanged();
            }
        }
        private string _SkipBDDWelcome;
        partial void OnSkipBDDWelcomeChanging(string value);
        partial void OnSkipBDDWelcomeChanged();
    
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
                OnSkipTimeZoneChanging(value);
                ReportPropertyChanging("SkipTimeZone");
                _SkipTimeZone = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipTimeZone");
                OnSkipTimeZoneChanged();
            }
        }
        private string _SkipTimeZone;
        partial void OnSkipTimeZoneChanging(string value);
        partial void OnSkipTimeZoneChanged();
    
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
                OnSkipBuildChanging(value);
                ReportPropertyChanging("SkipBuild");
                _SkipBuild = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipBuild");
                OnSkipBuildChanged();
            }
        }
        private string _SkipBuild;
        partial void OnSkipBuildChanging(string value);
        partial void OnSkipBuildChanged();
    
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
                OnSkipTaskSequenceChanging(value);
                ReportPropertyChanging("SkipTaskSequence");
                _SkipTaskSequence = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipTaskSequence");
                OnSkipTaskSequenceChanged();
            }
        }
        private string _SkipTaskSequence;
        partial void OnSkipTaskSequenceChanging(string value);
        partial void OnSkipTaskSequenceChanged();
    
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
                OnSkipBitLockerChanging(value);
                ReportPropertyChanging("SkipBitLocker");
                _SkipBitLocker = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipBitLocker");
                OnSkipBitLockerChanged();
            }
        }
        private string _SkipBitLocker;
        partial void OnSkipBitLockerChanging(string value);
        partial void OnSkipBitLockerChanged();
    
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
                OnSkipBitLockerDetailsChanging(value);
                ReportPropertyChanging("SkipBitLockerDetails");
                _SkipBitLockerDetails = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipBitLockerDetails");
                OnSkipBitLockerDetailsChanged();
            }
        }
        private string _SkipBitLockerDetails;
        partial void OnSkipBitLockerDetailsChanging(string value);
        partial void OnSkipBitLockerDetailsChanged();
    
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
                OnSkipDestinationDiskChanging(value);
                ReportPropertyChanging("SkipDestinationDisk");
                _SkipDestinationDisk = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SkipDestinationDisk");
                OnSkipDestinationDiskChanged();
            }
        }
        private string _SkipDestinationDisk;
        partial void OnSkipDestinationDiskChanging(string value);
        partial void OnSkipDestinationDiskChanged();
    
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
                OnDestinationDiskChanging(value);
                ReportPropertyChanging("DestinationDisk");
                _DestinationDisk = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DestinationDisk");
                OnDestinationDiskChanged();
            }
        }
        private string _DestinationDisk;
        partial void OnDestinationDiskChanging(string value);
        partial void OnDestinationDiskChanged();
    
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
                OnDestinationPartitionChanging(value);
                ReportPropertyChanging("DestinationPartition");
                _DestinationPartition = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DestinationPartition");
                OnDestinationPartitionChanged();
            }
        }
        private string _DestinationPartition;
        partial void OnDestinationPartitionChanging(string value);
        partial void OnDestinationPartitionChanged();
    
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
                OnOSDAdapterCountChanging(value);
                ReportPropertyChanging("OSDAdapterCount");
                _OSDAdapterCount = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapterCount");
                OnOSDAdapterCountChanged();
            }
        }
        private string _OSDAdapterCount;
        partial void OnOSDAdapterCountChanging(string value);
        partial void OnOSDAdapterCountChanged();
    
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
                OnOSDAdapter0NameChanging(value);
                ReportPropertyChanging("OSDAdapter0Name");
                _OSDAdapter0Name = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0Name");
                OnOSDAdapter0NameChanged();
            }
        }
        private string _OSDAdapter0Name;
        partial void OnOSDAdapter0NameChanging(string value);
        partial void OnOSDAdapter0NameChanged();
    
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
                OnOSDAdapter0MacAddressChanging(value);
                ReportPropertyChanging("OSDAdapter0MacAddress");
                _OSDAdapter0MacAddress = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0MacAddress");
                OnOSDAdapter0MacAddressChanged();
            }
        }
        private string _OSDAdapter0MacAddress;
        partial void OnOSDAdapter0MacAddressChanging(string value);
        partial void OnOSDAdapter0MacAddressChanged();
    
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
                OnOSDAdapter0EnableDHCPChanging(value);
                ReportPropertyChanging("OSDAdapter0EnableDHCP");
                _OSDAdapter0EnableDHCP = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0EnableDHCP");
                OnOSDAdapter0EnableDHCPChanged();
            }
        }
        private string _OSDAdapter0EnableDHCP;
        partial void OnOSDAdapter0EnableDHCPChanging(string value);
        partial void OnOSDAdapter0EnableDHCPChanged();
    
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
                OnOSDAdapter0IPAddressListChanging(value);
                ReportPropertyChanging("OSDAdapter0IPAddressList");
                _OSDAdapter0IPAddressList = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0IPAddressList");
                OnOSDAdapter0IPAddressListChanged();
            }
        }
        private string _OSDAdapter0IPAddressList;
        partial void OnOSDAdapter0IPAddressListChanging(string value);
        partial void OnOSDAdapter0IPAddressListChanged();
    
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
                OnOSDAdapter0SubnetMaskChanging(value);
                ReportPropertyChanging("OSDAdapter0SubnetMask");
                _OSDAdapter0SubnetMask = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0SubnetMask");
                OnOSDAdapter0SubnetMaskChanged();
            }
        }
        private string _OSDAdapter0SubnetMask;
        partial void OnOSDAdapter0SubnetMaskChanging(string value);
        partial void OnOSDAdapter0SubnetMaskChanged();
    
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
                OnOSDAdapter0GatewaysChanging(value);
                ReportPropertyChanging("OSDAdapter0Gateways");
                _OSDAdapter0Gateways = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0Gateways");
                OnOSDAdapter0GatewaysChanged();
            }
        }
        private string _OSDAdapter0Gateways;
        partial void OnOSDAdapter0GatewaysChanging(string value);
        partial void OnOSDAdapter0GatewaysChanged();
    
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
                OnOSDAdapter0GatewayCostMetricChanging(value);
                ReportPropertyChanging("OSDAdapter0GatewayCostMetric");
                _OSDAdapter0GatewayCostMetric = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0GatewayCostMetric");
                OnOSDAdapter0GatewayCostMetricChanged();
            }
        }
        private string _OSDAdapter0GatewayCostMetric;
        partial void OnOSDAdapter0GatewayCostMetricChanging(string value);
        partial void OnOSDAdapter0GatewayCostMetricChanged();
    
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
                OnOSDAdapter0DNSServerListChanging(value);
                ReportPropertyChanging("OSDAdapter0DNSServerList");
                _OSDAdapter0DNSServerList = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0DNSServerList");
                OnOSDAdapter0DNSServerListChanged();
            }
        }
        private string _OSDAdapter0DNSServerList;
        partial void OnOSDAdapter0DNSServerListChanging(string value);
        partial void OnOSDAdapter0DNSServerListChanged();
    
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
                OnOSDAdapter0DNSSuffixChanging(value);
                ReportPropertyChanging("OSDAdapter0DNSSuffix");
                _OSDAdapter0DNSSuffix = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0DNSSuffix");
                OnOSDAdapter0DNSSuffixChanged();
            }
        }
        private string _OSDAdapter0DNSSuffix;
        partial void OnOSDAdapter0DNSSuffixChanging(string value);
        partial void OnOSDAdapter0DNSSuffixChanged();
    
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
                OnOSDAdapter0EnableDNSRegistrationChanging(value);
                ReportPropertyChanging("OSDAdapter0EnableDNSRegistration");
                _OSDAdapter0EnableDNSRegistration = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0EnableDNSRegistration");
                OnOSDAdapter0EnableDNSRegistrationChanged();
            }
        }
        private string _OSDAdapter0EnableDNSRegistration;
        partial void OnOSDAdapter0EnableDNSRegistrationChanging(string value);
        partial void OnOSDAdapter0EnableDNSRegistrationChanged();
    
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
                OnOSDAdapter0EnableFullDNSRegistrationChanging(value);
                ReportPropertyChanging("OSDAdapter0EnableFullDNSRegistration");
                _OSDAdapter0EnableFullDNSRegistration = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0EnableFullDNSRegistration");
                OnOSDAdapter0EnableFullDNSRegistrationChanged();
            }
        }
        private string _OSDAdapter0EnableFullDNSRegistration;
        partial void OnOSDAdapter0EnableFullDNSRegistrationChanging(string value);
        partial void OnOSDAdapter0EnableFullDNSRegistrationChanged();
    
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
                OnOSDAdapter0EnableLMHOSTSChanging(value);
                ReportPropertyChanging("OSDAdapter0EnableLMHOSTS");
                _OSDAdapter0EnableLMHOSTS = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0EnableLMHOSTS");
                OnOSDAdapter0EnableLMHOSTSChanged();
            }
        }
        private string _OSDAdapter0EnableLMHOSTS;
        partial void OnOSDAdapter0EnableLMHOSTSChanging(string value);
        partial void OnOSDAdapter0EnableLMHOSTSChanged();
    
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
                OnOSDAdapter0EnableWINSChanging(value);
                ReportPropertyChanging("OSDAdapter0EnableWINS");
                _OSDAdapter0EnableWINS = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0EnableWINS");
                OnOSDAdapter0EnableWINSChanged();
            }
        }
        private string _OSDAdapter0EnableWINS;
        partial void OnOSDAdapter0EnableWINSChanging(string value);
        partial void OnOSDAdapter0EnableWINSChanged();
    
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
                OnOSDAdapter0TcpipNetbiosOptionsChanging(value);
                ReportPropertyChanging("OSDAdapter0TcpipNetbiosOptions");
                _OSDAdapter0TcpipNetbiosOptions = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0TcpipNetbiosOptions");
                OnOSDAdapter0TcpipNetbiosOptionsChanged();
            }
        }
        private string _OSDAdapter0TcpipNetbiosOptions;
        partial void OnOSDAdapter0TcpipNetbiosOptionsChanging(string value);
        partial void OnOSDAdapter0TcpipNetbiosOptionsChanged();
    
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
                OnOSDAdapter0WINSServerListChanging(value);
                ReportPropertyChanging("OSDAdapter0WINSServerList");
                _OSDAdapter0WINSServerList = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0WINSServerList");
                OnOSDAdapter0WINSServerListChanged();
            }
        }
        private string _OSDAdapter0WINSServerList;
        partial void OnOSDAdapter0WINSServerListChanging(string value);
        partial void OnOSDAdapter0WINSServerListChanged();
    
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
                OnOSDAdapter0EnableTCPIPFilteringChanging(value);
                ReportPropertyChanging("OSDAdapter0EnableTCPIPFiltering");
                _OSDAdapter0EnableTCPIPFiltering = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0EnableTCPIPFiltering");
                OnOSDAdapter0EnableTCPIPFilteringChanged();
            }
        }
        private string _OSDAdapter0EnableTCPIPFiltering;
        partial void OnOSDAdapter0EnableTCPIPFilteringChanging(string value);
        partial void OnOSDAdapter0EnableTCPIPFilteringChanged();
    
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
                OnOSDAdapter0TCPFilterPortListChanging(value);
                ReportPropertyChanging("OSDAdapter0TCPFilterPortList");
                _OSDAdapter0TCPFilterPortList = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0TCPFilterPortList");
                OnOSDAdapter0TCPFilterPortListChanged();
            }
        }
        private string _OSDAdapter0TCPFilterPortList;
        partial void OnOSDAdapter0TCPFilterPortListChanging(string value);
        partial void OnOSDAdapter0TCPFilterPortListChanged();
    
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
                OnOSDAdapter0UDPFilterPortListChanging(value);
                ReportPropertyChanging("OSDAdapter0UDPFilterPortList");
                _OSDAdapter0UDPFilterPortList = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0UDPFilterPortList");
                OnOSDAdapter0UDPFilterPortListChanged();
            }
        }
        private string _OSDAdapter0UDPFilterPortList;
        partial void OnOSDAdapter0UDPFilterPortListChanging(string value);
        partial void OnOSDAdapter0UDPFilterPortListChanged();
    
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
                OnOSDAdapter0IPProtocolFilterListChanging(value);
                ReportPropertyChanging("OSDAdapter0IPProtocolFilterList");
                _OSDAdapter0IPProtocolFilterList = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDAdapter0IPProtocolFilterList");
                OnOSDAdapter0IPProtocolFilterListChanged();
            }
        }
        private string _OSDAdapter0IPProtocolFilterList;
        partial void OnOSDAdapter0IPProtocolFilterListChanging(string value);
        partial void OnOSDAdapter0IPProtocolFilterListChanged();
    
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
                OnOSDDiskIndexChanging(value);
                ReportPropertyChanging("OSDDiskIndex");
                _OSDDiskIndex = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDDiskIndex");
                OnOSDDiskIndexChanged();
            }
        }
        private string _OSDDiskIndex;
        partial void OnOSDDiskIndexChanging(string value);
        partial void OnOSDDiskIndexChanged();
    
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
                OnOSDPartitionsChanging(value);
                ReportPropertyChanging("OSDPartitions");
                _OSDPartitions = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions");
                OnOSDPartitionsChanged();
            }
        }
        private string _OSDPartitions;
        partial void OnOSDPartitionsChanging(string value);
        partial void OnOSDPartitionsChanged();
    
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
                OnOSDPartitions0TYPEChanging(value);
                ReportPropertyChanging("OSDPartitions0TYPE");
                _OSDPartitions0TYPE = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions0TYPE");
                OnOSDPartitions0TYPEChanged();
            }
        }
        private string _OSDPartitions0TYPE;
        partial void OnOSDPartitions0TYPEChanging(string value);
        partial void OnOSDPartitions0TYPEChanged();
    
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
                OnOSDPartitions0FILESYSTEMChanging(value);
                ReportPropertyChanging("OSDPartitions0FILESYSTEM");
                _OSDPartitions0FILESYSTEM = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions0FILESYSTEM");
                OnOSDPartitions0FILESYSTEMChanged();
            }
        }
        private string _OSDPartitions0FILESYSTEM;
        partial void OnOSDPartitions0FILESYSTEMChanging(string value);
        partial void OnOSDPartitions0FILESYSTEMChanged();
    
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
                OnOSDPartitions0BOOTABLEChanging(value);
                ReportPropertyChanging("OSDPartitions0BOOTABLE");
                _OSDPartitions0BOOTABLE = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions0BOOTABLE");
                OnOSDPartitions0BOOTABLEChanged();
            }
        }
        private string _OSDPartitions0BOOTABLE;
        partial void OnOSDPartitions0BOOTABLEChanging(string value);
        partial void OnOSDPartitions0BOOTABLEChanged();
    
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
                OnOSDPartitions0QUICKFORMATChanging(value);
                ReportPropertyChanging("OSDPartitions0QUICKFORMAT");
                _OSDPartitions0QUICKFORMAT = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions0QUICKFORMAT");
                OnOSDPartitions0QUICKFORMATChanged();
            }
        }
        private string _OSDPartitions0QUICKFORMAT;
        partial void OnOSDPartitions0QUICKFORMATChanging(string value);
        partial void OnOSDPartitions0QUICKFORMATChanged();
    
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
                OnOSDPartitions0VOLUMENAMEChanging(value);
                ReportPropertyChanging("OSDPartitions0VOLUMENAME");
                _OSDPartitions0VOLUMENAME = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions0VOLUMENAME");
                OnOSDPartitions0VOLUMENAMEChanged();
            }
        }
        private string _OSDPartitions0VOLUMENAME;
        partial void OnOSDPartitions0VOLUMENAMEChanging(string value);
        partial void OnOSDPartitions0VOLUMENAMEChanged();
    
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
                OnOSDPartitions0SIZEChanging(value);
                ReportPropertyChanging("OSDPartitions0SIZE");
                _OSDPartitions0SIZE = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions0SIZE");
                OnOSDPartitions0SIZEChanged();
            }
        }
        private string _OSDPartitions0SIZE;
        partial void OnOSDPartitions0SIZEChanging(string value);
        partial void OnOSDPartitions0SIZEChanged();
    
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
                OnOSDPartitions0SIZEUNITSChanging(value);
                ReportPropertyChanging("OSDPartitions0SIZEUNITS");
                _OSDPartitions0SIZEUNITS = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions0SIZEUNITS");
                OnOSDPartitions0SIZEUNITSChanged();
            }
        }
        private string _OSDPartitions0SIZEUNITS;
        partial void OnOSDPartitions0SIZEUNITSChanging(string value);
        partial void OnOSDPartitions0SIZEUNITSChanged();
    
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
                OnOSDPartitions0VOLUMELETTERVARIABLEChanging(value);
                ReportPropertyChanging("OSDPartitions0VOLUMELETTERVARIABLE");
                _OSDPartitions0VOLUMELETTERVARIABLE = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions0VOLUMELETTERVARIABLE");
                OnOSDPartitions0VOLUMELETTERVARIABLEChanged();
            }
        }
        private string _OSDPartitions0VOLUMELETTERVARIABLE;
        partial void OnOSDPartitions0VOLUMELETTERVARIABLEChanging(string value);
        partial void OnOSDPartitions0VOLUMELETTERVARIABLEChanged();
    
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
                OnOSDPartitions1TYPEChanging(value);
                ReportPropertyChanging("OSDPartitions1TYPE");
                _OSDPartitions1TYPE = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions1TYPE");
                OnOSDPartitions1TYPEChanged();
            }
        }
        private string _OSDPartitions1TYPE;
        partial void OnOSDPartitions1TYPEChanging(string value);
        partial void OnOSDPartitions1TYPEChanged();
    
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
                OnOSDPartitions1FILESYSTEMChanging(value);
                ReportPropertyChanging("OSDPartitions1FILESYSTEM");
                _OSDPartitions1FILESYSTEM = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions1FILESYSTEM");
                OnOSDPartitions1FILESYSTEMChanged();
            }
        }
        private string _OSDPartitions1FILESYSTEM;
        partial void OnOSDPartitions1FILESYSTEMChanging(string value);
        partial void OnOSDPartitions1FILESYSTEMChanged();
    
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
                OnOSDPartitions1BOOTABLEChanging(value);
                ReportPropertyChanging("OSDPartitions1BOOTABLE");
                _OSDPartitions1BOOTABLE = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions1BOOTABLE");
                OnOSDPartitions1BOOTABLEChanged();
            }
        }
        private string _OSDPartitions1BOOTABLE;
        partial void OnOSDPartitions1BOOTABLEChanging(string value);
        partial void OnOSDPartitions1BOOTABLEChanged();
    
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
                OnOSDPartitions1QUICKFORMATChanging(value);
                ReportPropertyChanging("OSDPartitions1QUICKFORMAT");
                _OSDPartitions1QUICKFORMAT = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions1QUICKFORMAT");
                OnOSDPartitions1QUICKFORMATChanged();
            }
        }
        private string _OSDPartitions1QUICKFORMAT;
        partial void OnOSDPartitions1QUICKFORMATChanging(string value);
        partial void OnOSDPartitions1QUICKFORMATChanged();
    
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
                OnOSDPartitions1VOLUMENAMEChanging(value);
                ReportPropertyChanging("OSDPartitions1VOLUMENAME");
                _OSDPartitions1VOLUMENAME = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions1VOLUMENAME");
                OnOSDPartitions1VOLUMENAMEChanged();
            }
        }
        private string _OSDPartitions1VOLUMENAME;
        partial void OnOSDPartitions1VOLUMENAMEChanging(string value);
        partial void OnOSDPartitions1VOLUMENAMEChanged();
    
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
                OnOSDPartitions1SIZEChanging(value);
                ReportPropertyChanging("OSDPartitions1SIZE");
                _OSDPartitions1SIZE = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions1SIZE");
                OnOSDPartitions1SIZEChanged();
            }
        }
        private string _OSDPartitions1SIZE;
        partial void OnOSDPartitions1SIZEChanging(string value);
        partial void OnOSDPartitions1SIZEChanged();
    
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
                OnOSDPartitions1SIZEUNITSChanging(value);
                ReportPropertyChanging("OSDPartitions1SIZEUNITS");
                _OSDPartitions1SIZEUNITS = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions1SIZEUNITS");
                OnOSDPartitions1SIZEUNITSChanged();
            }
        }
        private string _OSDPartitions1SIZEUNITS;
        partial void OnOSDPartitions1SIZEUNITSChanging(string value);
        partial void OnOSDPartitions1SIZEUNITSChanged();
    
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
                OnOSDPartitions1VOLUMELETTERVARIABLEChanging(value);
                ReportPropertyChanging("OSDPartitions1VOLUMELETTERVARIABLE");
                _OSDPartitions1VOLUMELETTERVARIABLE = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSDPartitions1VOLUMELETTERVARIABLE");
                OnOSDPartitions1VOLUMELETTERVARIABLEChanged();
            }
        }
        private string _OSDPartitions1VOLUMELETTERVARIABLE;
        partial void OnOSDPartitions1VOLUMELETTERVARIABLEChanging(string value);
        partial void OnOSDPartitions1VOLUMELETTERVARIABLEChanged();
    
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
                OnDoNotCreateExtraPartitionChanging(value);
                ReportPropertyChanging("DoNotCreateExtraPartition");
                _DoNotCreateExtraPartition = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DoNotCreateExtraPartition");
                OnDoNotCreateExtraPartitionChanged();
            }
        }
        private string _DoNotCreateExtraPartition;
        partial void OnDoNotCreateExtraPartitionChanging(string value);
        partial void OnDoNotCreateExtraPartitionChanged();
    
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
                OnOSRolesChanging(value);
                ReportPropertyChanging("OSRoles");
                _OSRoles = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSRoles");
                OnOSRolesChanged();
            }
        }
        private string _OSRoles;
        partial void OnOSRolesChanging(string value);
        partial void OnOSRolesChanged();
    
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
                OnOSRoleServicesChanging(value);
                ReportPropertyChanging("OSRoleServices");
                _OSRoleServices = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSRoleServices");
                OnOSRoleServicesChanged();
            }
        }
        private string _OSRoleServices;
        partial void OnOSRoleServicesChanging(string value);
        partial void OnOSRoleServicesChanged();
    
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
                OnOSFeaturesChanging(value);
                ReportPropertyChanging("OSFeatures");
                _OSFeatures = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("OSFeatures");
                OnOSFeaturesChanged();
            }
        }
        private string _OSFeatures;
        partial void OnOSFeaturesChanging(string value);
        partial void OnOSFeaturesChanged();
    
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
                OnReplicaOrNewDomainChanging(value);
                ReportPropertyChanging("ReplicaOrNewDomain");
                _ReplicaOrNewDomain = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ReplicaOrNewDomain");
                OnReplicaOrNewDomainChanged();
            }
        }
        private string _ReplicaOrNewDomain;
        partial void OnReplicaOrNewDomainChanging(string value);
        partial void OnReplicaOrNewDomainChanged();
    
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
                OnNewDomainChanging(value);
                ReportPropertyChanging("NewDomain");
                _NewDomain = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("NewDomain");
                OnNewDomainChanged();
            }
        }
        private string _NewDomain;
        partial void OnNewDomainChanging(string value);
        partial void OnNewDomainChanged();
    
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
                OnNewDomainDNSNameChanging(value);
                ReportPropertyChanging("NewDomainDNSName");
                _NewDomainDNSName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("NewDomainDNSName");
                OnNewDomainDNSNameChanged();
            }
        }
        private string _NewDomainDNSName;
        partial void OnNewDomainDNSNameChanging(string value);
        partial void OnNewDomainDNSNameChanged();
    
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
                OnParentDomainDNSNameChanging(value);
                ReportPropertyChanging("ParentDomainDNSName");
                _ParentDomainDNSName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ParentDomainDNSName");
                OnParentDomainDNSNameChanged();
            }
        }
        private string _ParentDomainDNSName;
        partial void OnParentDomainDNSNameChanging(string value);
        partial void OnParentDomainDNSNameChanged();
    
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
                OnReplicaDomainDNSNameChanging(value);
                ReportPropertyChanging("ReplicaDomainDNSName");
                _ReplicaDomainDNSName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ReplicaDomainDNSName");
                OnReplicaDomainDNSNameChanged();
            }
        }
        private string _ReplicaDomainDNSName;
        partial void OnReplicaDomainDNSNameChanging(string value);
        partial void OnReplicaDomainDNSNameChanged();
    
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
                OnChildNameChanging(value);
                ReportPropertyChanging("ChildName");
                _ChildName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ChildName");
                OnChildNameChanged();
            }
        }
        private string _ChildName;
        partial void OnChildNameChanging(string value);
        partial void OnChildNameChanged();
    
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
                OnDomainNetBiosNameChanging(value);
                ReportPropertyChanging("DomainNetBiosName");
                _DomainNetBiosName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DomainNetBiosName");
                OnDomainNetBiosNameChanged();
            }
        }
        private string _DomainNetBiosName;
        partial void OnDomainNetBiosNameChanging(string value);
        partial void OnDomainNetBiosNameChanged();
    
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
                OnForestLevelChanging(value);
                ReportPropertyChanging("ForestLevel");
                _ForestLevel = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ForestLevel");
                OnForestLevelChanged();
            }
        }
        private string _ForestLevel;
        partial void OnForestLevelChanging(string value);
        partial void OnForestLevelChanged();
    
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
                OnDomainLevelChanging(value);
                ReportPropertyChanging("DomainLevel");
                _DomainLevel = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DomainLevel");
                OnDomainLevelChanged();
            }
        }
        private string _DomainLevel;
        partial void OnDomainLevelChanging(string value);
        partial void OnDomainLevelChanged();
    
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
                OnAutoConfigDNSChanging(value);
                ReportPropertyChanging("AutoConfigDNS");
                _AutoConfigDNS = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("AutoConfigDNS");
                OnAutoConfigDNSChanged();
            }
        }
        private string _AutoConfigDNS;
        partial void OnAutoConfigDNSChanging(string value);
        partial void OnAutoConfigDNSChanged();
    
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
                OnConfirmGCChanging(value);
                ReportPropertyChanging("ConfirmGC");
                _ConfirmGC = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ConfirmGC");
                OnConfirmGCChanged();
            }
        }
        private string _ConfirmGC;
        partial void OnConfirmGCChanging(string value);
        partial void OnConfirmGCChanged();
    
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
                OnCriticalReplicationOnlyChanging(value);
                ReportPropertyChanging("CriticalReplicationOnly");
                _CriticalReplicationOnly = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("CriticalReplicationOnly");
                OnCriticalReplicationOnlyChanged();
            }
        }
        private string _CriticalReplicationOnly;
        partial void OnCriticalReplicationOnlyChanging(string value);
        partial void OnCriticalReplicationOnlyChanged();
    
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
                OnADDSUserNameChanging(value);
                ReportPropertyChanging("ADDSUserName");
                _ADDSUserName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ADDSUserName");
                OnADDSUserNameChanged();
            }
        }
        private string _ADDSUserName;
        partial void OnADDSUserNameChanging(string value);
        partial void OnADDSUserNameChanged();
    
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
                OnADDSUserDomainChanging(value);
                ReportPropertyChanging("ADDSUserDomain");
                _ADDSUserDomain = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ADDSUserDomain");
                OnADDSUserDomainChanged();
            }
        }
        private string _ADDSUserDomain;
        partial void OnADDSUserDomainChanging(string value);
        partial void OnADDSUserDomainChanged();
    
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
                OnADDSPasswordChanging(value);
                ReportPropertyChanging("ADDSPassword");
                _ADDSPassword = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ADDSPassword");
                OnADDSPasswordChanged();
            }
        }
        private string _ADDSPassword;
        partial void OnADDSPasswordChanging(string value);
        partial void OnADDSPasswordChanged();
    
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
                OnReplicationSourceDCChanging(value);
                ReportPropertyChanging("ReplicationSourceDC");
                _ReplicationSourceDC = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ReplicationSourceDC");
                OnReplicationSourceDCChanged();
            }
        }
        private string _ReplicationSourceDC;
        partial void OnReplicationSourceDCChanging(string value);
        partial void OnReplicationSourceDCChanged();
    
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
                OnDatabasePathChanging(value);
                ReportPropertyChanging("DatabasePath");
                _DatabasePath = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DatabasePath");
                OnDatabasePathChanged();
            }
        }
        private string _DatabasePath;
        partial void OnDatabasePathChanging(string value);
        partial void OnDatabasePathChanged();
    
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
                OnADDSLogPathChanging(value);
                ReportPropertyChanging("ADDSLogPath");
                _ADDSLogPath = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ADDSLogPath");
                OnADDSLogPathChanged();
            }
        }
        private string _ADDSLogPath;
        partial void OnADDSLogPathChanging(string value);
        partial void OnADDSLogPathChanged();
    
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
                OnSysVolPathChanging(value);
                ReportPropertyChanging("SysVolPath");
                _SysVolPath = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SysVolPath");
                OnSysVolPathChanged();
            }
        }
        private string _SysVolPath;
        partial void OnSysVolPathChanging(string value);
        partial void OnSysVolPathChanged();
    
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
                OnSafeModeAdminPasswordChanging(value);
                ReportPropertyChanging("SafeModeAdminPassword");
                _SafeModeAdminPassword = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SafeModeAdminPassword");
                OnSafeModeAdminPasswordChanged();
            }
        }
        private string _SafeModeAdminPassword;
        partial void OnSafeModeAdminPasswordChanging(string value);
        partial void OnSafeModeAdminPasswordChanged();
    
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
                OnSiteNameChanging(value);
                ReportPropertyChanging("SiteName");
                _SiteName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("SiteName");
                OnSiteNameChanged();
            }
        }
        private string _SiteName;
        partial void OnSiteNameChanging(string value);
        partial void OnSiteNameChanged();
    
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
                OnDHCPServerOptionRouterChanging(value);
                ReportPropertyChanging("DHCPServerOptionRouter");
                _DHCPServerOptionRouter = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPServerOptionRouter");
                OnDHCPServerOptionRouterChanged();
            }
        }
        private string _DHCPServerOptionRouter;
        partial void OnDHCPServerOptionRouterChanging(string value);
        partial void OnDHCPServerOptionRouterChanged();
    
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
                OnDHCPServerOptionDNSServerChanging(value);
                ReportPropertyChanging("DHCPServerOptionDNSServer");
                _DHCPServerOptionDNSServer = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPServerOptionDNSServer");
                OnDHCPServerOptionDNSServerChanged();
            }
        }
        private string _DHCPServerOptionDNSServer;
        partial void OnDHCPServerOptionDNSServerChanging(string value);
        partial void OnDHCPServerOptionDNSServerChanged();
    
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
                OnDHCPServerOptionWINSServerChanging(value);
                ReportPropertyChanging("DHCPServerOptionWINSServer");
                _DHCPServerOptionWINSServer = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPServerOptionWINSServer");
                OnDHCPServerOptionWINSServerChanged();
            }
        }
        private string _DHCPServerOptionWINSServer;
        partial void OnDHCPServerOptionWINSServerChanging(string value);
        partial void OnDHCPServerOptionWINSServerChanged();
    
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
                OnDHCPServerOptionDNSDomainChanging(value);
                ReportPropertyChanging("DHCPServerOptionDNSDomain");
                _DHCPServerOptionDNSDomain = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPServerOptionDNSDomain");
                OnDHCPServerOptionDNSDomainChanged();
            }
        }
        private string _DHCPServerOptionDNSDomain;
        partial void OnDHCPServerOptionDNSDomainChanging(string value);
        partial void OnDHCPServerOptionDNSDomainChanged();
    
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
                OnDHCPServerOptionNBTNodeTypeChanging(value);
                ReportPropertyChanging("DHCPServerOptionNBTNodeType");
                _DHCPServerOptionNBTNodeType = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPServerOptionNBTNodeType");
                OnDHCPServerOptionNBTNodeTypeChanged();
            }
        }
        private string _DHCPServerOptionNBTNodeType;
        partial void OnDHCPServerOptionNBTNodeTypeChanging(string value);
        partial void OnDHCPServerOptionNBTNodeTypeChanged();
    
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
                OnDHCPServerOptionPXEClientChanging(value);
                ReportPropertyChanging("DHCPServerOptionPXEClient");
                _DHCPServerOptionPXEClient = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPServerOptionPXEClient");
                OnDHCPServerOptionPXEClientChanged();
            }
        }
        private string _DHCPServerOptionPXEClient;
        partial void OnDHCPServerOptionPXEClientChanging(string value);
        partial void OnDHCPServerOptionPXEClientChanged();
    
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
                OnDHCPScopesChanging(value);
                ReportPropertyChanging("DHCPScopes");
                _DHCPScopes = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPScopes");
                OnDHCPScopesChanged();
            }
        }
        private string _DHCPScopes;
        partial void OnDHCPScopesChanging(string value);
        partial void OnDHCPScopesChanged();
    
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
                OnDHCPScopes0SubnetMaskChanging(value);
                ReportPropertyChanging("DHCPScopes0SubnetMask");
                _DHCPScopes0SubnetMask = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPScopes0SubnetMask");
                OnDHCPScopes0SubnetMaskChanged();
            }
        }
        private string _DHCPScopes0SubnetMask;
        partial void OnDHCPScopes0SubnetMaskChanging(string value);
        partial void OnDHCPScopes0SubnetMaskChanged();
    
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
                OnDHCPScopes0IPChanging(value);
                ReportPropertyChanging("DHCPScopes0IP");
                _DHCPScopes0IP = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPScopes0IP");
                OnDHCPScopes0IPChanged();
            }
        }
        private string _DHCPScopes0IP;
        partial void OnDHCPScopes0IPChanging(string value);
        partial void OnDHCPScopes0IPChanged();
    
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
                OnDHCPScopes0NameChanging(value);
                ReportPropertyChanging("DHCPScopes0Name");
                _DHCPScopes0Name = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPScopes0Name");
                OnDHCPScopes0NameChanged();
            }
        }
        private string _DHCPScopes0Name;
        partial void OnDHCPScopes0NameChanging(string value);
        partial void OnDHCPScopes0NameChanged();
    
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
                OnDHCPScopes0DescriptionChanging(value);
                ReportPropertyChanging("DHCPScopes0Description");
                _DHCPScopes0Description = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPScopes0Description");
                OnDHCPScopes0DescriptionChanged();
            }
        }
        private string _DHCPScopes0Description;
        partial void OnDHCPScopes0DescriptionChanging(string value);
        partial void OnDHCPScopes0DescriptionChanged();
    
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
                OnDHCPScopes0StartIPChanging(value);
                ReportPropertyChanging("DHCPScopes0StartIP");
                _DHCPScopes0StartIP = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPScopes0StartIP");
                OnDHCPScopes0StartIPChanged();
            }
        }
        private string _DHCPScopes0StartIP;
        partial void OnDHCPScopes0StartIPChanging(string value);
        partial void OnDHCPScopes0StartIPChanged();
    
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
                OnDHCPScopes0EndIPChanging(value);
                ReportPropertyChanging("DHCPScopes0EndIP");
                _DHCPScopes0EndIP = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPScopes0EndIP");
                OnDHCPScopes0EndIPChanged();
            }
        }
        private string _DHCPScopes0EndIP;
        partial void OnDHCPScopes0EndIPChanging(string value);
        partial void OnDHCPScopes0EndIPChanged();
    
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
                OnDHCPScopes0ExcludeStartIPChanging(value);
                ReportPropertyChanging("DHCPScopes0ExcludeStartIP");
                _DHCPScopes0ExcludeStartIP = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPScopes0ExcludeStartIP");
                OnDHCPScopes0ExcludeStartIPChanged();
            }
        }
        private string _DHCPScopes0ExcludeStartIP;
        partial void OnDHCPScopes0ExcludeStartIPChanging(string value);
        partial void OnDHCPScopes0ExcludeStartIPChanged();
    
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
                OnDHCPScopes0ExcludeEndIPChanging(value);
                ReportPropertyChanging("DHCPScopes0ExcludeEndIP");
                _DHCPScopes0ExcludeEndIP = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPScopes0ExcludeEndIP");
                OnDHCPScopes0ExcludeEndIPChanged();
            }
        }
        private string _DHCPScopes0ExcludeEndIP;
        partial void OnDHCPScopes0ExcludeEndIPChanging(string value);
        partial void OnDHCPScopes0ExcludeEndIPChanged();
    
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
                OnDHCPScopes0OptionRouterChanging(value);
                ReportPropertyChanging("DHCPScopes0OptionRouter");
                _DHCPScopes0OptionRouter = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPScopes0OptionRouter");
                OnDHCPScopes0OptionRouterChanged();
            }
        }
        private string _DHCPScopes0OptionRouter;
        partial void OnDHCPScopes0OptionRouterChanging(string value);
        partial void OnDHCPScopes0OptionRouterChanged();
    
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
                OnDHCPScopes0OptionDNSServerChanging(value);
                ReportPropertyChanging("DHCPScopes0OptionDNSServer");
                _DHCPScopes0OptionDNSServer = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPScopes0OptionDNSServer");
                OnDHCPScopes0OptionDNSServerChanged();
            }
        }
        private string _DHCPScopes0OptionDNSServer;
        partial void OnDHCPScopes0OptionDNSServerChanging(string value);
        partial void OnDHCPScopes0OptionDNSServerChanged();
    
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
                OnDHCPScopes0OptionWINSServerChanging(value);
                ReportPropertyChanging("DHCPScopes0OptionWINSServer");
                _DHCPScopes0OptionWINSServer = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPScopes0OptionWINSServer");
                OnDHCPScopes0OptionWINSServerChanged();
            }
        }
        private string _DHCPScopes0OptionWINSServer;
        partial void OnDHCPScopes0OptionWINSServerChanging(string value);
        partial void OnDHCPScopes0OptionWINSServerChanged();
    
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
                OnDHCPScopes0OptionDNSDomainNameChanging(value);
                ReportPropertyChanging("DHCPScopes0OptionDNSDomainName");
                _DHCPScopes0OptionDNSDomainName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPScopes0OptionDNSDomainName");
                OnDHCPScopes0OptionDNSDomainNameChanged();
            }
        }
        private string _DHCPScopes0OptionDNSDomainName;
        partial void OnDHCPScopes0OptionDNSDomainNameChanging(string value);
        partial void OnDHCPScopes0OptionDNSDomainNameChanged();
    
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
                OnDHCPScopes0OptionNBTNodeTypeChanging(value);
                ReportPropertyChanging("DHCPScopes0OptionNBTNodeType");
                _DHCPScopes0OptionNBTNodeType = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPScopes0OptionNBTNodeType");
                OnDHCPScopes0OptionNBTNodeTypeChanged();
            }
        }
        private string _DHCPScopes0OptionNBTNodeType;
        partial void OnDHCPScopes0OptionNBTNodeTypeChanging(string value);
        partial void OnDHCPScopes0OptionNBTNodeTypeChanged();
    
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
                OnDHCPScopes0OptionLeaseChanging(value);
                ReportPropertyChanging("DHCPScopes0OptionLease");
                _DHCPScopes0OptionLease = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPScopes0OptionLease");
                OnDHCPScopes0OptionLeaseChanged();
            }
        }
        private string _DHCPScopes0OptionLease;
        partial void OnDHCPScopes0OptionLeaseChanging(string value);
        partial void OnDHCPScopes0OptionLeaseChanged();
    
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
                OnDHCPScopes0OptionPXEClientChanging(value);
                ReportPropertyChanging("DHCPScopes0OptionPXEClient");
                _DHCPScopes0OptionPXEClient = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DHCPScopes0OptionPXEClient");
                OnDHCPScopes0OptionPXEClientChanged();
            }
        }
        private string _DHCPScopes0OptionPXEClient;
        partial void OnDHCPScopes0OptionPXEClientChanging(string value);
        partial void OnDHCPScopes0OptionPXEClientChanged();
    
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
                OnDNSZonesChanging(value);
                ReportPropertyChanging("DNSZones");
                _DNSZones = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DNSZones");
                OnDNSZonesChanged();
            }
        }
        private string _DNSZones;
        partial void OnDNSZonesChanging(string value);
        partial void OnDNSZonesChanged();
    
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
                OnDNSZones0NameChanging(value);
                ReportPropertyChanging("DNSZones0Name");
                _DNSZones0Name = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DNSZones0Name");
                OnDNSZones0NameChanged();
            }
        }
        private string _DNSZones0Name;
        partial void OnDNSZones0NameChanging(string value);
        partial void OnDNSZones0NameChanged();
    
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
                OnDNSZones0TypeChanging(value);
                ReportPropertyChanging("DNSZones0Type");
                _DNSZones0Type = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DNSZones0Type");
                OnDNSZones0TypeChanged();
            }
        }
        private string _DNSZones0Type;
        partial void OnDNSZones0TypeChanging(string value);
        partial void OnDNSZones0TypeChanged();
    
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
                OnDNSZones0MasterIPChanging(value);
                ReportPropertyChanging("DNSZones0MasterIP");
                _DNSZones0MasterIP = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DNSZones0MasterIP");
                OnDNSZones0MasterIPChanged();
            }
        }
        private string _DNSZones0MasterIP;
        partial void OnDNSZones0MasterIPChanging(string value);
        partial void OnDNSZones0MasterIPChanged();
    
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
                OnDNSZones0DirectoryPartitionChanging(value);
                ReportPropertyChanging("DNSZones0DirectoryPartition");
                _DNSZones0DirectoryPartition = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DNSZones0DirectoryPartition");
                OnDNSZones0DirectoryPartitionChanged();
            }
        }
        private string _DNSZones0DirectoryPartition;
        partial void OnDNSZones0DirectoryPartitionChanging(string value);
        partial void OnDNSZones0DirectoryPartitionChanged();
    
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
                OnDNSZones0FileNameChanging(value);
                ReportPropertyChanging("DNSZones0FileName");
                _DNSZones0FileName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DNSZones0FileName");
                OnDNSZones0FileNameChanged();
            }
        }
        private string _DNSZones0FileName;
        partial void OnDNSZones0FileNameChanging(string value);
        partial void OnDNSZones0FileNameChanged();
    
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
                OnDNSZones0ScavengeChanging(value);
                ReportPropertyChanging("DNSZones0Scavenge");
                _DNSZones0Scavenge = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DNSZones0Scavenge");
                OnDNSZones0ScavengeChanged();
            }
        }
        private string _DNSZones0Scavenge;
        partial void OnDNSZones0ScavengeChanging(string value);
        partial void OnDNSZones0ScavengeChanged();
    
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
                OnDNSZones0UpdateChanging(value);
                ReportPropertyChanging("DNSZones0Update");
                _DNSZones0Update = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DNSZones0Update");
                OnDNSZones0UpdateChanged();
            }
        }
        private string _DNSZones0Update;
        partial void OnDNSZones0UpdateChanging(string value);
        partial void OnDNSZones0UpdateChanged();
    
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
                OnDNSServerOptionDisableRecursionChanging(value);
                ReportPropertyChanging("DNSServerOptionDisableRecursion");
                _DNSServerOptionDisableRecursion = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DNSServerOptionDisableRecursion");
                OnDNSServerOptionDisableRecursionChanged();
            }
        }
        private string _DNSServerOptionDisableRecursion;
        partial void OnDNSServerOptionDisableRecursionChanging(string value);
        partial void OnDNSServerOptionDisableRecursionChanged();
    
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
                OnDNSServerOptionBINDSecondariesChanging(value);
                ReportPropertyChanging("DNSServerOptionBINDSecondaries");
                _DNSServerOptionBINDSecondaries = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DNSServerOptionBINDSecondaries");
                OnDNSServerOptionBINDSecondariesChanged();
            }
        }
        private string _DNSServerOptionBINDSecondaries;
        partial void OnDNSServerOptionBINDSecondariesChanging(string value);
        partial void OnDNSServerOptionBINDSecondariesChanged();
    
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
                OnDNSServerOptionFailOnLoadChanging(value);
                ReportPropertyChanging("DNSServerOptionFailOnLoad");
                _DNSServerOptionFailOnLoad = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DNSServerOptionFailOnLoad");
                OnDNSServerOptionFailOnLoadChanged();
            }
        }
        private string _DNSServerOptionFailOnLoad;
        partial void OnDNSServerOptionFailOnLoadChanging(string value);
        partial void OnDNSServerOptionFailOnLoadChanged();
    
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
                OnDNSServerOptionEnableRoundRobinChanging(value);
                ReportPropertyChanging("DNSServerOptionEnableRoundRobin");
                _DNSServerOptionEnableRoundRobin = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DNSServerOptionEnableRoundRobin");
                OnDNSServerOptionEnableRoundRobinChanged();
            }
        }
        private string _DNSServerOptionEnableRoundRobin;
        partial void OnDNSServerOptionEnableRoundRobinChanging(string value);
        partial void OnDNSServerOptionEnableRoundRobinChanged();
    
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
                OnDNSServerOptionEnableNetmaskOrderingChanging(value);
                ReportPropertyChanging("DNSServerOptionEnableNetmaskOrdering");
                _DNSServerOptionEnableNetmaskOrdering = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DNSServerOptionEnableNetmaskOrdering");
                OnDNSServerOptionEnableNetmaskOrderingChanged();
            }
        }
        private string _DNSServerOptionEnableNetmaskOrdering;
        partial void OnDNSServerOptionEnableNetmaskOrderingChanging(string value);
        partial void OnDNSServerOptionEnableNetmaskOrderingChanged();
    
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
                OnDNSServerOptionEnableSecureCacheChanging(value);
                ReportPropertyChanging("DNSServerOptionEnableSecureCache");
                _DNSServerOptionEnableSecureCache = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DNSServerOptionEnableSecureCache");
                OnDNSServerOptionEnableSecureCacheChanged();
            }
        }
        private string _DNSServerOptionEnableSecureCache;
        partial void OnDNSServerOptionEnableSecureCacheChanging(string value);
        partial void OnDNSServerOptionEnableSecureCacheChanged();
    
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
                OnDNSServerOptionNameCheckFlagChanging(value);
                ReportPropertyChanging("DNSServerOptionNameCheckFlag");
                _DNSServerOptionNameCheckFlag = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("DNSServerOptionNameCheckFlag");
                OnDNSServerOptionNameCheckFlagChanged();
            }
        }
        private string _DNSServerOptionNameCheckFlag;
        partial void OnDNSServerOptionNameCheckFlagChanging(string value);
        partial void OnDNSServerOptionNameCheckFlagChanged();

        #endregion
    
    }

    #endregion
}
