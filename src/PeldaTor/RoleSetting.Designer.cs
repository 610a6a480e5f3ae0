namespace PeldaTor
{
    #region Entities

    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [global::System.Runtime.Serialization.DataContractAttribute(IsReference = true)]
    [global::System.Serializable()]
    [global::System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="RoleSetting")]
    public class RoleSetting : global::System.Data.Objects.DataClasses.EntityObject
    {
        #region Factory Method
    
        /// <summary>
        /// Create a new RoleSetting object.
        /// </summary>
        /// <param name="type">Initial value of the Type property.</param>
        /// <param name="id">Initial value of the ID property.</param>
        /// <param name="oSInstall">Initial value of the OSInstall property.</param>
        public static RoleSetting CreateRoleSetting(global::System.String type, global::System.Int32 id, global::System.String oSInstall)
        {
            RoleSetting roleSetting = new RoleSetting();
            roleSetting.Type = type;
            roleSetting.ID = id;
            roleSetting.OSInstall = oSInstall;
            return roleSetting;
        }

        #endregion
        #region Primitive Properties
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String Role
        {
            get
            {
                return _Role;
            }
            set
            {
                this.ReportPropertyChanging("Role");
                _Role = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Role");
            }
        }
        private global::System.String _Role;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        public global::System.String Type
        {
            get
            {
                return _Type;
            }
            set
            {
                if (_Type != value)
                {
                    this.ReportPropertyChanging("Type");
                    _Type = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, false);
                    this.ReportPropertyChanged("Type");
                }
            }
        }
        private global::System.String _Type;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        public global::System.Int32 ID
        {
            get
            {
                return _ID;
            }
            set
            {
                if (_ID != value)
                {
                    this.ReportPropertyChanging("ID");
                    _ID = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value);
                    this.ReportPropertyChanged("ID");
                }
            }
        }
        private global::System.Int32 _ID;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String UserID
        {
            get
            {
                return _UserID;
            }
            set
            {
                this.ReportPropertyChanging("UserID");
                _UserID = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UserID");
            }
        }
        private global::System.String _UserID;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String UserDomain
        {
            get
            {
                return _UserDomain;
            }
            set
            {
                this.ReportPropertyChanging("UserDomain");
                _UserDomain = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UserDomain");
            }
        }
        private global::System.String _UserDomain;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String UserPassword
        {
            get
            {
                return _UserPassword;
            }
            set
            {
                this.ReportPropertyChanging("UserPassword");
                _UserPassword = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UserPassword");
            }
        }
        private global::System.String _UserPassword;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String UDShare
        {
            get
            {
                return _UDShare;
            }
            set
            {
                this.ReportPropertyChanging("UDShare");
                _UDShare = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UDShare");
            }
        }
        private global::System.String _UDShare;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String UDDir
        {
            get
            {
                return _UDDir;
            }
            set
            {
                this.ReportPropertyChanging("UDDir");
                _UDDir = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UDDir");
            }
        }
        private global::System.String _UDDir;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String UDProfiles
        {
            get
            {
                return _UDProfiles;
            }
            set
            {
                this.ReportPropertyChanging("UDProfiles");
                _UDProfiles = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UDProfiles");
            }
        }
        private global::System.String _UDProfiles;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SLShare
        {
            get
            {
                return _SLShare;
            }
            set
            {
                this.ReportPropertyChanging("SLShare");
                _SLShare = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SLShare");
            }
        }
        private global::System.String _SLShare;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SLShareDynamicLogging
        {
            get
            {
                return _SLShareDynamicLogging;
            }
            set
            {
                this.ReportPropertyChanging("SLShareDynamicLogging");
                _SLShareDynamicLogging = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SLShareDynamicLogging");
            }
        }
        private global::System.String _SLShareDynamicLogging;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String EventShare
        {
            get
            {
                return _EventShare;
            }
            set
            {
                this.ReportPropertyChanging("EventShare");
                _EventShare = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("EventShare");
            }
        }
        private global::System.String _EventShare;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        public global::System.String OSInstall
        {
            get
            {
                return _OSInstall;
            }
            set
            {
                if (_OSInstall != value)
                {
                    this.ReportPropertyChanging("OSInstall");
                    _OSInstall = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, false);
                    this.ReportPropertyChanged("OSInstall");
                }
            }
        }
        private global::System.String _OSInstall;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ComputerName
        {
            get
            {
                return _ComputerName;
            }
            set
            {
                this.ReportPropertyChanging("ComputerName");
                _ComputerName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ComputerName");
            }
        }
        private global::System.String _ComputerName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDComputerName
        {
            get
            {
                return _OSDComputerName;
            }
            set
            {
                this.ReportPropertyChanging("OSDComputerName");
                _OSDComputerName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDComputerName");
            }
        }
        private global::System.String _OSDComputerName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String Home_Page
        {
            get
            {
                return _Home_Page;
            }
            set
            {
                this.ReportPropertyChanging("Home_Page");
                _Home_Page = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Home_Page");
            }
        }
        private global::System.String _Home_Page;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String JoinDomain
        {
            get
            {
                return _JoinDomain;
            }
            set
            {
                this.ReportPropertyChanging("JoinDomain");
                _JoinDomain = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("JoinDomain");
            }
        }
        private global::System.String _JoinDomain;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String JoinWorkGroup
        {
            get
            {
                return _JoinWorkGroup;
            }
            set
            {
                this.ReportPropertyChanging("JoinWorkGroup");
                _JoinWorkGroup = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("JoinWorkGroup");
            }
        }
        private global::System.String _JoinWorkGroup;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DomainAdmin
        {
            get
            {
                return _DomainAdmin;
            }
            set
            {
                this.ReportPropertyChanging("DomainAdmin");
                _DomainAdmin = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DomainAdmin");
            }
        }
        private global::System.String _DomainAdmin;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DomainAdminDomain
        {
            get
            {
                return _DomainAdminDomain;
            }
            set
            {
                this.ReportPropertyChanging("DomainAdminDomain");
                _DomainAdminDomain = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DomainAdminDomain");
            }
        }
        private global::System.String _DomainAdminDomain;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DomainAdminPassword
        {
            get
            {
                return _DomainAdminPassword;
            }
            set
            {
                this.ReportPropertyChanging("DomainAdminPassword");
                _DomainAdminPassword = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DomainAdminPassword");
            }
        }
        private global::System.String _DomainAdminPassword;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String MachineObjectOU
        {
            get
            {
                return _MachineObjectOU;
            }
            set
            {
                this.ReportPropertyChanging("MachineObjectOU");
                _MachineObjectOU = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("MachineObjectOU");
            }
        }
        private global::System.String _MachineObjectOU;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDINSTALLSILENT
        {
            get
            {
                return _OSDINSTALLSILENT;
            }
            set
            {
                this.ReportPropertyChanging("OSDINSTALLSILENT");
                _OSDINSTALLSILENT = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDINSTALLSILENT");
            }
        }
        private global::System.String _OSDINSTALLSILENT;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDINSTALLPACKAGE
        {
            get
            {
                return _OSDINSTALLPACKAGE;
            }
            set
            {
                this.ReportPropertyChanging("OSDINSTALLPACKAGE");
                _OSDINSTALLPACKAGE = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDINSTALLPACKAGE");
            }
        }
        private global::System.String _OSDINSTALLPACKAGE;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDINSTALLPROGRAM
        {
            get
            {
                return _OSDINSTALLPROGRAM;
            }
            set
            {
                this.ReportPropertyChanging("OSDINSTALLPROGRAM");
                _OSDINSTALLPROGRAM = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDINSTALLPROGRAM");
            }
        }
        private global::System.String _OSDINSTALLPROGRAM;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDNEWMACHINENAME
        {
            get
            {
                return _OSDNEWMACHINENAME;
            }
            set
            {
                this.ReportPropertyChanging("OSDNEWMACHINENAME");
                _OSDNEWMACHINENAME = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDNEWMACHINENAME");
            }
        }
        private global::System.String _OSDNEWMACHINENAME;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ScanStateArgs
        {
            get
            {
                return _ScanStateArgs;
            }
            set
            {
                this.ReportPropertyChanging("ScanStateArgs");
                _ScanStateArgs = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ScanStateArgs");
            }
        }
        private global::System.String _ScanStateArgs;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String LoadStateArgs
        {
            get
            {
                return _LoadStateArgs;
            }
            set
            {
                this.ReportPropertyChanging("LoadStateArgs");
                _LoadStateArgs = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("LoadStateArgs");
            }
        }
        private global::System.String _LoadStateArgs;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ComputerBackupLocation
        {
            get
            {
                return _ComputerBackupLocation;
            }
            set
            {
                this.ReportPropertyChanging("ComputerBackupLocation");
                _ComputerBackupLocation = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ComputerBackupLocation");
            }
        }
        private global::System.String _ComputerBackupLocation;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String BackupShare
        {
            get
            {
                return _BackupShare;
            }
            set
            {
                this.ReportPropertyChanging("BackupShare");
                _BackupShare = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BackupShare");
            }
        }
        private global::System.String _BackupShare;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String BackupDir
        {
            get
            {
                return _BackupDir;
            }
            set
            {
                this.ReportPropertyChanging("BackupDir");
                _BackupDir = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BackupDir");
            }
        }
        private global::System.String _BackupDir;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String UserDataLocation
        {
            get
            {
                return _UserDataLocation;
            }
            set
            {
                this.ReportPropertyChanging("UserDataLocation");
                _UserDataLocation = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UserDataLocation");
            }
        }
        private global::System.String _UserDataLocation;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DoCapture
        {
            get
            {
                return _DoCapture;
            }
            set
            {
                this.ReportPropertyChanging("DoCapture");
                _DoCapture = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DoCapture");
            }
        }
        private global::System.String _DoCapture;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ProductKey
        {
            get
            {
                return _ProductKey;
            }
            set
            {
                this.ReportPropertyChanging("ProductKey");
                _ProductKey = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ProductKey");
            }
        }
        private global::System.String _ProductKey;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OverrideProductKey
        {
            get
            {
                return _OverrideProductKey;
            }
            set
            {
                this.ReportPropertyChanging("OverrideProductKey");
                _OverrideProductKey = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OverrideProductKey");
            }
        }
        private global::System.String _OverrideProductKey;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String WDSServer
        {
            get
            {
                return _WDSServer;
            }
            set
            {
                this.ReportPropertyChanging("WDSServer");
                _WDSServer = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("WDSServer");
            }
        }
        private global::System.String _WDSServer;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String CaptureGroups
        {
            get
            {
                return _CaptureGroups;
            }
            set
            {
                this.ReportPropertyChanging("CaptureGroups");
                _CaptureGroups = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("CaptureGroups");
            }
        }
        private global::System.String _CaptureGroups;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String AdminPassword
        {
            get
            {
                return _AdminPassword;
            }
            set
            {
                this.ReportPropertyChanging("AdminPassword");
                _AdminPassword = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("AdminPassword");
            }
        }
        private global::System.String _AdminPassword;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OrgName
        {
            get
            {
                return _OrgName;
            }
            set
            {
                this.ReportPropertyChanging("OrgName");
                _OrgName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OrgName");
            }
        }
        private global::System.String _OrgName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String FullName
        {
            get
            {
                return _FullName;
            }
            set
            {
                this.ReportPropertyChanging("FullName");
                _FullName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("FullName");
            }
        }
        private global::System.String _FullName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String TimeZone
        {
            get
            {
                return _TimeZone;
            }
            set
            {
                this.ReportPropertyChanging("TimeZone");
                _TimeZone = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("TimeZone");
            }
        }
        private global::System.String _TimeZone;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String TimeZoneName
        {
            get
            {
                return _TimeZoneName;
            }
            set
            {
                this.ReportPropertyChanging("TimeZoneName");
                _TimeZoneName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("TimeZoneName");
            }
        }
        private global::System.String _TimeZoneName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String TaskSequenceID
        {
            get
            {
                return _TaskSequenceID;
            }
            set
            {
                this.ReportPropertyChanging("TaskSequenceID");
                _TaskSequenceID = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("TaskSequenceID");
            }
        }
        private global::System.String _TaskSequenceID;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String BuildID
        {
            get
            {
                return _BuildID;
            }
            set
            {
                this.ReportPropertyChanging("BuildID");
                _BuildID = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BuildID");
            }
        }
        private global::System.String _BuildID;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String KeyboardLocale
        {
            get
            {
                return _KeyboardLocale;
            }
            set
            {
                this.ReportPropertyChanging("KeyboardLocale");
                _KeyboardLocale = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("KeyboardLocale");
            }
        }
        private global::System.String _KeyboardLocale;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String InputLocale
        {
            get
            {
                return _InputLocale;
            }
            set
            {
                this.ReportPropertyChanging("InputLocale");
                _InputLocale = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("InputLocale");
            }
        }
        private global::System.String _InputLocale;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String UserLocale
        {
            get
            {
                return _UserLocale;
            }
            set
            {
                this.ReportPropertyChanging("UserLocale");
                _UserLocale = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UserLocale");
            }
        }
        private global::System.String _UserLocale;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SystemLocale
        {
            get
            {
                return _SystemLocale;
            }
            set
            {
                this.ReportPropertyChanging("SystemLocale");
                _SystemLocale = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SystemLocale");
            }
        }
        private global::System.String _SystemLocale;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String UILanguage
        {
            get
            {
                return _UILanguage;
            }
            set
            {
                this.ReportPropertyChanging("UILanguage");
                _UILanguage = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UILanguage");
            }
        }
        private global::System.String _UILanguage;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String Xresolution
        {
            get
            {
                return _Xresolution;
            }
            set
            {
                this.ReportPropertyChanging("Xresolution");
                _Xresolution = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Xresolution");
            }
        }
        private global::System.String _Xresolution;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String Yresolution
        {
            get
            {
                return _Yresolution;
            }
            set
            {
                this.ReportPropertyChanging("Yresolution");
                _Yresolution = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Yresolution");
            }
        }
        private global::System.String _Yresolution;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String BitsPerPel
        {
            get
            {
                return _BitsPerPel;
            }
            set
            {
                this.ReportPropertyChanging("BitsPerPel");
                _BitsPerPel = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BitsPerPel");
            }
        }
        private global::System.String _BitsPerPel;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String Vrefresh
        {
            get
            {
                return _Vrefresh;
            }
            set
            {
                this.ReportPropertyChanging("Vrefresh");
                _Vrefresh = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Vrefresh");
            }
        }
        private global::System.String _Vrefresh;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String AreaCode
        {
            get
            {
                return _AreaCode;
            }
            set
            {
                this.ReportPropertyChanging("AreaCode");
                _AreaCode = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("AreaCode");
            }
        }
        private global::System.String _AreaCode;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String CountryCode
        {
            get
            {
                return _CountryCode;
            }
            set
            {
                this.ReportPropertyChanging("CountryCode");
                _CountryCode = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("CountryCode");
            }
        }
        private global::System.String _CountryCode;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String LongDistanceAccess
        {
            get
            {
                return _LongDistanceAccess;
            }
            set
            {
                this.ReportPropertyChanging("LongDistanceAccess");
                _LongDistanceAccess = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("LongDistanceAccess");
            }
        }
        private global::System.String _LongDistanceAccess;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String Dialing
        {
            get
            {
                return _Dialing;
            }
            set
            {
                this.ReportPropertyChanging("Dialing");
                _Dialing = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Dialing");
            }
        }
        private global::System.String _Dialing;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDBitlockerMode
        {
            get
            {
                return _OSDBitlockerMode;
            }
            set
            {
                this.ReportPropertyChanging("OSDBitlockerMode");
                _OSDBitlockerMode = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDBitlockerMode");
            }
        }
        private global::System.String _OSDBitlockerMode;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String BdeInstallSuppress
        {
            get
            {
                return _BdeInstallSuppress;
            }
            set
            {
                this.ReportPropertyChanging("BdeInstallSuppress");
                _BdeInstallSuppress = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BdeInstallSuppress");
            }
        }
        private global::System.String _BdeInstallSuppress;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String BdeInstall
        {
            get
            {
                return _BdeInstall;
            }
            set
            {
                this.ReportPropertyChanging("BdeInstall");
                _BdeInstall = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BdeInstall");
            }
        }
        private global::System.String _BdeInstall;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDBitLockerStartupKeyDrive
        {
            get
            {
                return _OSDBitLockerStartupKeyDrive;
            }
            set
            {
                this.ReportPropertyChanging("OSDBitLockerStartupKeyDrive");
                _OSDBitLockerStartupKeyDrive = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDBitLockerStartupKeyDrive");
            }
        }
        private global::System.String _OSDBitLockerStartupKeyDrive;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDBitLockerCreateRecoveryPassword
        {
            get
            {
                return _OSDBitLockerCreateRecoveryPassword;
            }
            set
            {
                this.ReportPropertyChanging("OSDBitLockerCreateRecoveryPassword");
                _OSDBitLockerCreateRecoveryPassword = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDBitLockerCreateRecoveryPassword");
            }
        }
        private global::System.String _OSDBitLockerCreateRecoveryPassword;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDBitLockerWaitForEncryption
        {
            get
            {
                return _OSDBitLockerWaitForEncryption;
            }
            set
            {
                this.ReportPropertyChanging("OSDBitLockerWaitForEncryption");
                _OSDBitLockerWaitForEncryption = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDBitLockerWaitForEncryption");
            }
        }
        private global::System.String _OSDBitLockerWaitForEncryption;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String BDEWaitForEncryption
        {
            get
            {
                return _BDEWaitForEncryption;
            }
            set
            {
                this.ReportPropertyChanging("BDEWaitForEncryption");
                _BDEWaitForEncryption = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BDEWaitForEncryption");
            }
        }
        private global::System.String _BDEWaitForEncryption;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String BdeDriveLetter
        {
            get
            {
                return _BdeDriveLetter;
            }
            set
            {
                this.ReportPropertyChanging("BdeDriveLetter");
                _BdeDriveLetter = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BdeDriveLetter");
            }
        }
        private global::System.String _BdeDriveLetter;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String BdeDriveSize
        {
            get
            {
                return _BdeDriveSize;
            }
            set
            {
                this.ReportPropertyChanging("BdeDriveSize");
                _BdeDriveSize = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BdeDriveSize");
            }
        }
        private global::System.String _BdeDriveSize;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String BdePin
        {
            get
            {
                return _BdePin;
            }
            set
            {
                this.ReportPropertyChanging("BdePin");
                _BdePin = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BdePin");
            }
        }
        private global::System.String _BdePin;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String BdeRecoveryKey
        {
            get
            {
                return _BdeRecoveryKey;
            }
            set
            {
                this.ReportPropertyChanging("BdeRecoveryKey");
                _BdeRecoveryKey = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BdeRecoveryKey");
            }
        }
        private global::System.String _BdeRecoveryKey;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String BdeKeyLocation
        {
            get
            {
                return _BdeKeyLocation;
            }
            set
            {
                this.ReportPropertyChanging("BdeKeyLocation");
                _BdeKeyLocation = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BdeKeyLocation");
            }
        }
        private global::System.String _BdeKeyLocation;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String TpmOwnerPassword
        {
            get
            {
                return _TpmOwnerPassword;
            }
            set
            {
                this.ReportPropertyChanging("TpmOwnerPassword");
                _TpmOwnerPassword = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("TpmOwnerPassword");
            }
        }
        private global::System.String _TpmOwnerPassword;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDBitLockerRecoveryPassword
        {
            get
            {
                return _OSDBitLockerRecoveryPassword;
            }
            set
            {
                this.ReportPropertyChanging("OSDBitLockerRecoveryPassword");
                _OSDBitLockerRecoveryPassword = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDBitLockerRecoveryPassword");
            }
        }
        private global::System.String _OSDBitLockerRecoveryPassword;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDBitLockerStartupKey
        {
            get
            {
                return _OSDBitLockerStartupKey;
            }
            set
            {
                this.ReportPropertyChanging("OSDBitLockerStartupKey");
                _OSDBitLockerStartupKey = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDBitLockerStartupKey");
            }
        }
        private global::System.String _OSDBitLockerStartupKey;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDMP
        {
            get
            {
                return _OSDMP;
            }
            set
            {
                this.ReportPropertyChanging("OSDMP");
                _OSDMP = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDMP");
            }
        }
        private global::System.String _OSDMP;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDSITECODE
        {
            get
            {
                return _OSDSITECODE;
            }
            set
            {
                this.ReportPropertyChanging("OSDSITECODE");
                _OSDSITECODE = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDSITECODE");
            }
        }
        private global::System.String _OSDSITECODE;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DriverGroup
        {
            get
            {
                return _DriverGroup;
            }
            set
            {
                this.ReportPropertyChanging("DriverGroup");
                _DriverGroup = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DriverGroup");
            }
        }
        private global::System.String _DriverGroup;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ServerA
        {
            get
            {
                return _ServerA;
            }
            set
            {
                this.ReportPropertyChanging("ServerA");
                _ServerA = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ServerA");
            }
        }
        private global::System.String _ServerA;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ServerB
        {
            get
            {
                return _ServerB;
            }
            set
            {
                this.ReportPropertyChanging("ServerB");
                _ServerB = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ServerB");
            }
        }
        private global::System.String _ServerB;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ServerC
        {
            get
            {
                return _ServerC;
            }
            set
            {
                this.ReportPropertyChanging("ServerC");
                _ServerC = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ServerC");
            }
        }
        private global::System.String _ServerC;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ResourceRoot
        {
            get
            {
                return _ResourceRoot;
            }
            set
            {
                this.ReportPropertyChanging("ResourceRoot");
                _ResourceRoot = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ResourceRoot");
            }
        }
        private global::System.String _ResourceRoot;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String FinishAction
        {
            get
            {
                return _FinishAction;
            }
            set
            {
                this.ReportPropertyChanging("FinishAction");
                _FinishAction = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("FinishAction");
            }
        }
        private global::System.String _FinishAction;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SMSTSRunCommandLineUserName
        {
            get
            {
                return _SMSTSRunCommandLineUserName;
            }
            set
            {
                this.ReportPropertyChanging("SMSTSRunCommandLineUserName");
                _SMSTSRunCommandLineUserName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SMSTSRunCommandLineUserName");
            }
        }
        private global::System.String _SMSTSRunCommandLineUserName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SMSTSRunCommandLineUserPassword
        {
            get
            {
                return _SMSTSRunCommandLineUserPassword;
            }
            set
            {
                this.ReportPropertyChanging("SMSTSRunCommandLineUserPassword");
                _SMSTSRunCommandLineUserPassword = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SMSTSRunCommandLineUserPassword");
            }
        }
        private global::System.String _SMSTSRunCommandLineUserPassword;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String USMTConfigFile
        {
            get
            {
                return _USMTConfigFile;
            }
            set
            {
                this.ReportPropertyChanging("USMTConfigFile");
                _USMTConfigFile = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("USMTConfigFile");
            }
        }
        private global::System.String _USMTConfigFile;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String WipeDisk
        {
            get
            {
                return _WipeDisk;
            }
            set
            {
                this.ReportPropertyChanging("WipeDisk");
                _WipeDisk = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("WipeDisk");
            }
        }
        private global::System.String _WipeDisk;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String C_SMSTSORGNAME
        {
            get
            {
                return _C_SMSTSORGNAME;
            }
            set
            {
                this.ReportPropertyChanging("C_SMSTSORGNAME");
                _C_SMSTSORGNAME = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("C_SMSTSORGNAME");
            }
        }
        private global::System.String _C_SMSTSORGNAME;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String WsusServer
        {
            get
            {
                return _WsusServer;
            }
            set
            {
                this.ReportPropertyChanging("WsusServer");
                _WsusServer = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("WsusServer");
            }
        }
        private global::System.String _WsusServer;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String USMT3
        {
            get
            {
                return _USMT3;
            }
            set
            {
                this.ReportPropertyChanging("USMT3");
                _USMT3 = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("USMT3");
            }
        }
        private global::System.String _USMT3;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DriverSelectionProfile
        {
            get
            {
                return _DriverSelectionProfile;
            }
            set
            {
                this.ReportPropertyChanging("DriverSelectionProfile");
                _DriverSelectionProfile = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DriverSelectionProfile");
            }
        }
        private global::System.String _DriverSelectionProfile;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String PackageSelectionProfile
        {
            get
            {
                return _PackageSelectionProfile;
            }
            set
            {
                this.ReportPropertyChanging("PackageSelectionProfile");
                _PackageSelectionProfile = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("PackageSelectionProfile");
            }
        }
        private global::System.String _PackageSelectionProfile;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String WizardSelectionProfile
        {
            get
            {
                return _WizardSelectionProfile;
            }
            set
            {
                this.ReportPropertyChanging("WizardSelectionProfile");
                _WizardSelectionProfile = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("WizardSelectionProfile");
            }
        }
        private global::System.String _WizardSelectionProfile;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String AutoMode
        {
            get
            {
                return _AutoMode;
            }
            set
            {
                this.ReportPropertyChanging("AutoMode");
                _AutoMode = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("AutoMode");
            }
        }
        private global::System.String _AutoMode;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String AutoUsers
        {
            get
            {
                return _AutoUsers;
            }
            set
            {
                this.ReportPropertyChanging("AutoUsers");
                _AutoUsers = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("AutoUsers");
            }
        }
        private global::System.String _AutoUsers;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ApplicationSuccessCodes
        {
            get
            {
                return _ApplicationSuccessCodes;
            }
            set
            {
                this.ReportPropertyChanging("ApplicationSuccessCodes");
                _ApplicationSuccessCodes = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ApplicationSuccessCodes");
            }
        }
        private global::System.String _ApplicationSuccessCodes;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String BackupFile
        {
            get
            {
                return _BackupFile;
            }
            set
            {
                this.ReportPropertyChanging("BackupFile");
                _BackupFile = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BackupFile");
            }
        }
        private global::System.String _BackupFile;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipWizard
        {
            get
            {
                return _SkipWizard;
            }
            set
            {
                this.ReportPropertyChanging("SkipWizard");
                _SkipWizard = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipWizard");
            }
        }
        private global::System.String _SkipWizard;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipCapture
        {
            get
            {
                return _SkipCapture;
            }
            set
            {
                this.ReportPropertyChanging("SkipCapture");
                _SkipCapture = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipCapture");
            }
        }
        private global::System.String _SkipCapture;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipAdminPassword
        {
            get
            {
                return _SkipAdminPassword;
            }
            set
            {
                this.ReportPropertyChanging("SkipAdminPassword");
                _SkipAdminPassword = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipAdminPassword");
            }
        }
        private global::System.String _SkipAdminPassword;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipApplications
        {
            get
            {
                return _SkipApplications;
            }
            set
            {
                this.ReportPropertyChanging("SkipApplications");
                _SkipApplications = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipApplications");
            }
        }
        private global::System.String _SkipApplications;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipAppsOnUpgrade
        {
            get
            {
                return _SkipAppsOnUpgrade;
            }
            set
            {
                this.ReportPropertyChanging("SkipAppsOnUpgrade");
                _SkipAppsOnUpgrade = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipAppsOnUpgrade");
            }
        }
        private global::System.String _SkipAppsOnUpgrade;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipComputerBackup
        {
            get
            {
                return _SkipComputerBackup;
            }
            set
            {
                this.ReportPropertyChanging("SkipComputerBackup");
                _SkipComputerBackup = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipComputerBackup");
            }
        }
        private global::System.String _SkipComputerBackup;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipDomainMembership
        {
            get
            {
                return _SkipDomainMembership;
            }
            set
            {
                this.ReportPropertyChanging("SkipDomainMembership");
                _SkipDomainMembership = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipDomainMembership");
            }
        }
        private global::System.String _SkipDomainMembership;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipComputerName
        {
            get
            {
                return _SkipComputerName;
            }
            set
            {
                this.ReportPropertyChanging("SkipComputerName");
                _SkipComputerName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipComputerName");
            }
        }
        private global::System.String _SkipComputerName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipDeploymentType
        {
            get
            {
                return _SkipDeploymentType;
            }
            set
            {
                this.ReportPropertyChanging("SkipDeploymentType");
                _SkipDeploymentType = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipDeploymentType");
            }
        }
        private global::System.String _SkipDeploymentType;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipUserData
        {
            get
            {
                return _SkipUserData;
            }
            set
            {
                this.ReportPropertyChanging("SkipUserData");
                _SkipUserData = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipUserData");
            }
        }
        private global::System.String _SkipUserData;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipPackageDisplay
        {
            get
            {
                return _SkipPackageDisplay;
            }
            set
            {
                this.ReportPropertyChanging("SkipPackageDisplay");
                _SkipPackageDisplay = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipPackageDisplay");
            }
        }
        private global::System.String _SkipPackageDisplay;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipLocaleSelection
        {
            get
            {
                return _SkipLocaleSelection;
            }
            set
            {
                this.ReportPropertyChanging("SkipLocaleSelection");
                _SkipLocaleSelection = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipLocaleSelection");
            }
        }
        private global::System.String _SkipLocaleSelection;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipProductKey
        {
            get
            {
                return _SkipProductKey;
            }
            set
            {
                this.ReportPropertyChanging("SkipProductKey");
                _SkipProductKey = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipProductKey");
            }
        }
        private global::System.String _SkipProductKey;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipSummary
        {
            get
            {
                return _SkipSummary;
            }
            set
            {
                this.ReportPropertyChanging("SkipSummary");
                _SkipSummary = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipSummary");
            }
        }
        private global::System.String _SkipSummary;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipFinalSummary
        {
            get
            {
                return _SkipFinalSummary;
            }
            set
            {
                this.ReportPropertyChanging("SkipFinalSummary");
                _SkipFinalSummary = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipFinalSummary");
            }
        }
        private global::System.String _SkipFinalSummary;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipBDDWelcome
        {
            get
            {
                return _SkipBDDWelcome;
            }
            set
            {
                this.ReportPropertyChanging("SkipBDDWelcome");
                _SkipBDDWelcome = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipBDDWelcome");
            }
        }
        private global::System.String _SkipBDDWelcome;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipTimeZone
        {
            get
            {
                return _SkipTimeZone;
            }
            set
            {
                this.ReportPropertyChanging("SkipTimeZone");
                _SkipTimeZone = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipTimeZone");
            }
        }
        private global::System.String _SkipTimeZone;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipBuild
        {
            get
            {
                return _SkipBuild;
            }
            set
            {
                this.ReportPropertyChanging("SkipBuild");
                _SkipBuild = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipBuild");
            }
        }
        private global::System.String _SkipBuild;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipTaskSequence
        {
            get
            {
                return _SkipTaskSequence;
            }
            set
            {
                this.ReportPropertyChanging("SkipTaskSequence");
                _SkipTaskSequence = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipTaskSequence");
            }
        }
        private global::System.String _SkipTaskSequence;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipBitLocker
        {
            get
            {
                return _SkipBitLocker;
            }
            set
            {
                this.ReportPropertyChanging("SkipBitLocker");
                _SkipBitLocker = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipBitLocker");
            }
        }
        private global::System.String _SkipBitLocker;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipBitLockerDetails
        {
            get
            {
                return _SkipBitLockerDetails;
            }
            set
            {
                this.ReportPropertyChanging("SkipBitLockerDetails");
                _SkipBitLockerDetails = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipBitLockerDetails");
            }
        }
        private global::System.String _SkipBitLockerDetails;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SkipDestinationDisk
        {
            get
            {
                return _SkipDestinationDisk;
            }
            set
            {
                this.ReportPropertyChanging("SkipDestinationDisk");
                _SkipDestinationDisk = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipDestinationDisk");
            }
        }
        private global::System.String _SkipDestinationDisk;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DestinationDisk
        {
            get
            {
                return _DestinationDisk;
            }
            set
            {
                this.ReportPropertyChanging("DestinationDisk");
                _DestinationDisk = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DestinationDisk");
            }
        }
        private global::System.String _DestinationDisk;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DestinationPartition
        {
            get
            {
                return _DestinationPartition;
            }
            set
            {
                this.ReportPropertyChanging("DestinationPartition");
                _DestinationPartition = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DestinationPartition");
            }
        }
        private global::System.String _DestinationPartition;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapterCount
        {
            get
            {
                return _OSDAdapterCount;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapterCount");
                _OSDAdapterCount = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapterCount");
            }
        }
        private global::System.String _OSDAdapterCount;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0Name
        {
            get
            {
                return _OSDAdapter0Name;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0Name");
                _OSDAdapter0Name = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0Name");
            }
        }
        private global::System.String _OSDAdapter0Name;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0MacAddress
        {
            get
            {
                return _OSDAdapter0MacAddress;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0MacAddress");
                _OSDAdapter0MacAddress = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0MacAddress");
            }
        }
        private global::System.String _OSDAdapter0MacAddress;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0EnableDHCP
        {
            get
            {
                return _OSDAdapter0EnableDHCP;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0EnableDHCP");
                _OSDAdapter0EnableDHCP = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0EnableDHCP");
            }
        }
        private global::System.String _OSDAdapter0EnableDHCP;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0IPAddressList
        {
            get
            {
                return _OSDAdapter0IPAddressList;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0IPAddressList");
                _OSDAdapter0IPAddressList = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0IPAddressList");
            }
        }
        private global::System.String _OSDAdapter0IPAddressList;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0SubnetMask
        {
            get
            {
                return _OSDAdapter0SubnetMask;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0SubnetMask");
                _OSDAdapter0SubnetMask = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0SubnetMask");
            }
        }
        private global::System.String _OSDAdapter0SubnetMask;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0Gateways
        {
            get
            {
                return _OSDAdapter0Gateways;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0Gateways");
                _OSDAdapter0Gateways = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0Gateways");
            }
        }
        private global::System.String _OSDAdapter0Gateways;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0GatewayCostMetric
        {
            get
            {
                return _OSDAdapter0GatewayCostMetric;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0GatewayCostMetric");
                _OSDAdapter0GatewayCostMetric = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0GatewayCostMetric");
            }
        }
        private global::System.String _OSDAdapter0GatewayCostMetric;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0DNSServerList
        {
            get
            {
                return _OSDAdapter0DNSServerList;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0DNSServerList");
                _OSDAdapter0DNSServerList = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0DNSServerList");
            }
        }
        private global::System.String _OSDAdapter0DNSServerList;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0DNSSuffix
        {
            get
            {
                return _OSDAdapter0DNSSuffix;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0DNSSuffix");
                _OSDAdapter0DNSSuffix = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0DNSSuffix");
            }
        }
        private global::System.String _OSDAdapter0DNSSuffix;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0EnableDNSRegistration
        {
            get
            {
                return _OSDAdapter0EnableDNSRegistration;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0EnableDNSRegistration");
                _OSDAdapter0EnableDNSRegistration = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0EnableDNSRegistration");
            }
        }
        private global::System.String _OSDAdapter0EnableDNSRegistration;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0EnableFullDNSRegistration
        {
            get
            {
                return _OSDAdapter0EnableFullDNSRegistration;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0EnableFullDNSRegistration");
                _OSDAdapter0EnableFullDNSRegistration = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0EnableFullDNSRegistration");
            }
        }
        private global::System.String _OSDAdapter0EnableFullDNSRegistration;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0EnableLMHOSTS
        {
            get
            {
                return _OSDAdapter0EnableLMHOSTS;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0EnableLMHOSTS");
                _OSDAdapter0EnableLMHOSTS = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0EnableLMHOSTS");
            }
        }
        private global::System.String _OSDAdapter0EnableLMHOSTS;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0EnableWINS
        {
            get
            {
                return _OSDAdapter0EnableWINS;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0EnableWINS");
                _OSDAdapter0EnableWINS = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0EnableWINS");
            }
        }
        private global::System.String _OSDAdapter0EnableWINS;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0TcpipNetbiosOptions
        {
            get
            {
                return _OSDAdapter0TcpipNetbiosOptions;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0TcpipNetbiosOptions");
                _OSDAdapter0TcpipNetbiosOptions = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0TcpipNetbiosOptions");
            }
        }
        private global::System.String _OSDAdapter0TcpipNetbiosOptions;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0WINSServerList
        {
            get
            {
                return _OSDAdapter0WINSServerList;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0WINSServerList");
                _OSDAdapter0WINSServerList = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0WINSServerList");
            }
        }
        private global::System.String _OSDAdapter0WINSServerList;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0EnableTCPIPFiltering
        {
            get
            {
                return _OSDAdapter0EnableTCPIPFiltering;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0EnableTCPIPFiltering");
                _OSDAdapter0EnableTCPIPFiltering = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0EnableTCPIPFiltering");
            }
        }
        private global::System.String _OSDAdapter0EnableTCPIPFiltering;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0TCPFilterPortList
        {
            get
            {
                return _OSDAdapter0TCPFilterPortList;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0TCPFilterPortList");
                _OSDAdapter0TCPFilterPortList = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0TCPFilterPortList");
            }
        }
        private global::System.String _OSDAdapter0TCPFilterPortList;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0UDPFilterPortList
        {
            get
            {
                return _OSDAdapter0UDPFilterPortList;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0UDPFilterPortList");
                _OSDAdapter0UDPFilterPortList = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0UDPFilterPortList");
            }
        }
        private global::System.String _OSDAdapter0UDPFilterPortList;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDAdapter0IPProtocolFilterList
        {
            get
            {
                return _OSDAdapter0IPProtocolFilterList;
            }
            set
            {
                this.ReportPropertyChanging("OSDAdapter0IPProtocolFilterList");
                _OSDAdapter0IPProtocolFilterList = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0IPProtocolFilterList");
            }
        }
        private global::System.String _OSDAdapter0IPProtocolFilterList;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDDiskIndex
        {
            get
            {
                return _OSDDiskIndex;
            }
            set
            {
                this.ReportPropertyChanging("OSDDiskIndex");
                _OSDDiskIndex = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDDiskIndex");
            }
        }
        private global::System.String _OSDDiskIndex;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions
        {
            get
            {
                return _OSDPartitions;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions");
                _OSDPartitions = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions");
            }
        }
        private global::System.String _OSDPartitions;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions0TYPE
        {
            get
            {
                return _OSDPartitions0TYPE;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions0TYPE");
                _OSDPartitions0TYPE = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions0TYPE");
            }
        }
        private global::System.String _OSDPartitions0TYPE;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions0FILESYSTEM
        {
            get
            {
                return _OSDPartitions0FILESYSTEM;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions0FILESYSTEM");
                _OSDPartitions0FILESYSTEM = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions0FILESYSTEM");
            }
        }
        private global::System.String _OSDPartitions0FILESYSTEM;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions0BOOTABLE
        {
            get
            {
                return _OSDPartitions0BOOTABLE;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions0BOOTABLE");
                _OSDPartitions0BOOTABLE = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions0BOOTABLE");
            }
        }
        private global::System.String _OSDPartitions0BOOTABLE;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions0QUICKFORMAT
        {
            get
            {
                return _OSDPartitions0QUICKFORMAT;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions0QUICKFORMAT");
                _OSDPartitions0QUICKFORMAT = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions0QUICKFORMAT");
            }
        }
        private global::System.String _OSDPartitions0QUICKFORMAT;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions0VOLUMENAME
        {
            get
            {
                return _OSDPartitions0VOLUMENAME;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions0VOLUMENAME");
                _OSDPartitions0VOLUMENAME = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions0VOLUMENAME");
            }
        }
        private global::System.String _OSDPartitions0VOLUMENAME;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions0SIZE
        {
            get
            {
                return _OSDPartitions0SIZE;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions0SIZE");
                _OSDPartitions0SIZE = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions0SIZE");
            }
        }
        private global::System.String _OSDPartitions0SIZE;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions0SIZEUNITS
        {
            get
            {
                return _OSDPartitions0SIZEUNITS;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions0SIZEUNITS");
                _OSDPartitions0SIZEUNITS = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions0SIZEUNITS");
            }
        }
        private global::System.String _OSDPartitions0SIZEUNITS;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions0VOLUMELETTERVARIABLE
        {
            get
            {
                return _OSDPartitions0VOLUMELETTERVARIABLE;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions0VOLUMELETTERVARIABLE");
                _OSDPartitions0VOLUMELETTERVARIABLE = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions0VOLUMELETTERVARIABLE");
            }
        }
        private global::System.String _OSDPartitions0VOLUMELETTERVARIABLE;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions1TYPE
        {
            get
            {
                return _OSDPartitions1TYPE;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions1TYPE");
                _OSDPartitions1TYPE = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions1TYPE");
            }
        }
        private global::System.String _OSDPartitions1TYPE;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions1FILESYSTEM
        {
            get
            {
                return _OSDPartitions1FILESYSTEM;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions1FILESYSTEM");
                _OSDPartitions1FILESYSTEM = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions1FILESYSTEM");
            }
        }
        private global::System.String _OSDPartitions1FILESYSTEM;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions1BOOTABLE
        {
            get
            {
                return _OSDPartitions1BOOTABLE;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions1BOOTABLE");
                _OSDPartitions1BOOTABLE = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions1BOOTABLE");
            }
        }
        private global::System.String _OSDPartitions1BOOTABLE;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions1QUICKFORMAT
        {
            get
            {
                return _OSDPartitions1QUICKFORMAT;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions1QUICKFORMAT");
                _OSDPartitions1QUICKFORMAT = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions1QUICKFORMAT");
            }
        }
        private global::System.String _OSDPartitions1QUICKFORMAT;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions1VOLUMENAME
        {
            get
            {
                return _OSDPartitions1VOLUMENAME;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions1VOLUMENAME");
                _OSDPartitions1VOLUMENAME = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions1VOLUMENAME");
            }
        }
        private global::System.String _OSDPartitions1VOLUMENAME;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions1SIZE
        {
            get
            {
                return _OSDPartitions1SIZE;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions1SIZE");
                _OSDPartitions1SIZE = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions1SIZE");
            }
        }
        private global::System.String _OSDPartitions1SIZE;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions1SIZEUNITS
        {
            get
            {
                return _OSDPartitions1SIZEUNITS;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions1SIZEUNITS");
                _OSDPartitions1SIZEUNITS = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions1SIZEUNITS");
            }
        }
        private global::System.String _OSDPartitions1SIZEUNITS;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSDPartitions1VOLUMELETTERVARIABLE
        {
            get
            {
                return _OSDPartitions1VOLUMELETTERVARIABLE;
            }
            set
            {
                this.ReportPropertyChanging("OSDPartitions1VOLUMELETTERVARIABLE");
                _OSDPartitions1VOLUMELETTERVARIABLE = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions1VOLUMELETTERVARIABLE");
            }
        }
        private global::System.String _OSDPartitions1VOLUMELETTERVARIABLE;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DoNotCreateExtraPartition
        {
            get
            {
                return _DoNotCreateExtraPartition;
            }
            set
            {
                this.ReportPropertyChanging("DoNotCreateExtraPartition");
                _DoNotCreateExtraPartition = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DoNotCreateExtraPartition");
            }
        }
        private global::System.String _DoNotCreateExtraPartition;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSRoles
        {
            get
            {
                return _OSRoles;
            }
            set
            {
                this.ReportPropertyChanging("OSRoles");
                _OSRoles = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSRoles");
            }
        }
        private global::System.String _OSRoles;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSRoleServices
        {
            get
            {
                return _OSRoleServices;
            }
            set
            {
                this.ReportPropertyChanging("OSRoleServices");
                _OSRoleServices = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSRoleServices");
            }
        }
        private global::System.String _OSRoleServices;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String OSFeatures
        {
            get
            {
                return _OSFeatures;
            }
            set
            {
                this.ReportPropertyChanging("OSFeatures");
                _OSFeatures = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSFeatures");
            }
        }
        private global::System.String _OSFeatures;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ReplicaOrNewDomain
        {
            get
            {
                return _ReplicaOrNewDomain;
            }
            set
            {
                this.ReportPropertyChanging("ReplicaOrNewDomain");
                _ReplicaOrNewDomain = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ReplicaOrNewDomain");
            }
        }
        private global::System.String _ReplicaOrNewDomain;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String NewDomain
        {
            get
            {
                return _NewDomain;
            }
            set
            {
                this.ReportPropertyChanging("NewDomain");
                _NewDomain = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("NewDomain");
            }
        }
        private global::System.String _NewDomain;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String NewDomainDNSName
        {
            get
            {
                return _NewDomainDNSName;
            }
            set
            {
                this.ReportPropertyChanging("NewDomainDNSName");
                _NewDomainDNSName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("NewDomainDNSName");
            }
        }
        private global::System.String _NewDomainDNSName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ParentDomainDNSName
        {
            get
            {
                return _ParentDomainDNSName;
            }
            set
            {
                this.ReportPropertyChanging("ParentDomainDNSName");
                _ParentDomainDNSName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ParentDomainDNSName");
            }
        }
        private global::System.String _ParentDomainDNSName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ReplicaDomainDNSName
        {
            get
            {
                return _ReplicaDomainDNSName;
            }
            set
            {
                this.ReportPropertyChanging("ReplicaDomainDNSName");
                _ReplicaDomainDNSName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ReplicaDomainDNSName");
            }
        }
        private global::System.String _ReplicaDomainDNSName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ChildName
        {
            get
            {
                return _ChildName;
            }
            set
            {
                this.ReportPropertyChanging("ChildName");
                _ChildName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ChildName");
            }
        }
        private global::System.String _ChildName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DomainNetBiosName
        {
            get
            {
                return _DomainNetBiosName;
            }
            set
            {
                this.ReportPropertyChanging("DomainNetBiosName");
                _DomainNetBiosName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DomainNetBiosName");
            }
        }
        private global::System.String _DomainNetBiosName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ForestLevel
        {
            get
            {
                return _ForestLevel;
            }
            set
            {
                this.ReportPropertyChanging("ForestLevel");
                _ForestLevel = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ForestLevel");
            }
        }
        private global::System.String _ForestLevel;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DomainLevel
        {
            get
            {
                return _DomainLevel;
            }
            set
            {
                this.ReportPropertyChanging("DomainLevel");
                _DomainLevel = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DomainLevel");
            }
        }
        private global::System.String _DomainLevel;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String AutoConfigDNS
        {
            get
            {
                return _AutoConfigDNS;
            }
            set
            {
                this.ReportPropertyChanging("AutoConfigDNS");
                _AutoConfigDNS = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("AutoConfigDNS");
            }
        }
        private global::System.String _AutoConfigDNS;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ConfirmGC
        {
            get
            {
                return _ConfirmGC;
            }
            set
            {
                this.ReportPropertyChanging("ConfirmGC");
                _ConfirmGC = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ConfirmGC");
            }
        }
        private global::System.String _ConfirmGC;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String CriticalReplicationOnly
        {
            get
            {
                return _CriticalReplicationOnly;
            }
            set
            {
                this.ReportPropertyChanging("CriticalReplicationOnly");
                _CriticalReplicationOnly = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("CriticalReplicationOnly");
            }
        }
        private global::System.String _CriticalReplicationOnly;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ADDSUserName
        {
            get
            {
                return _ADDSUserName;
            }
            set
            {
                this.ReportPropertyChanging("ADDSUserName");
                _ADDSUserName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ADDSUserName");
            }
        }
        private global::System.String _ADDSUserName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ADDSUserDomain
        {
            get
            {
                return _ADDSUserDomain;
            }
            set
            {
                this.ReportPropertyChanging("ADDSUserDomain");
                _ADDSUserDomain = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ADDSUserDomain");
            }
        }
        private global::System.String _ADDSUserDomain;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ADDSPassword
        {
            get
            {
                return _ADDSPassword;
            }
            set
            {
                this.ReportPropertyChanging("ADDSPassword");
                _ADDSPassword = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ADDSPassword");
            }
        }
        private global::System.String _ADDSPassword;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ReplicationSourceDC
        {
            get
            {
                return _ReplicationSourceDC;
            }
            set
            {
                this.ReportPropertyChanging("ReplicationSourceDC");
                _ReplicationSourceDC = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ReplicationSourceDC");
            }
        }
        private global::System.String _ReplicationSourceDC;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DatabasePath
        {
            get
            {
                return _DatabasePath;
            }
            set
            {
                this.ReportPropertyChanging("DatabasePath");
                _DatabasePath = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DatabasePath");
            }
        }
        private global::System.String _DatabasePath;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String ADDSLogPath
        {
            get
            {
                return _ADDSLogPath;
            }
            set
            {
                this.ReportPropertyChanging("ADDSLogPath");
                _ADDSLogPath = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ADDSLogPath");
            }
        }
        private global::System.String _ADDSLogPath;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SysVolPath
        {
            get
            {
                return _SysVolPath;
            }
            set
            {
                this.ReportPropertyChanging("SysVolPath");
                _SysVolPath = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SysVolPath");
            }
        }
        private global::System.String _SysVolPath;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SafeModeAdminPassword
        {
            get
            {
                return _SafeModeAdminPassword;
            }
            set
            {
                this.ReportPropertyChanging("SafeModeAdminPassword");
                _SafeModeAdminPassword = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SafeModeAdminPassword");
            }
        }
        private global::System.String _SafeModeAdminPassword;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String SiteName
        {
            get
            {
                return _SiteName;
            }
            set
            {
                this.ReportPropertyChanging("SiteName");
                _SiteName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SiteName");
            }
        }
        private global::System.String _SiteName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPServerOptionRouter
        {
            get
            {
                return _DHCPServerOptionRouter;
            }
            set
            {
                this.ReportPropertyChanging("DHCPServerOptionRouter");
                _DHCPServerOptionRouter = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPServerOptionRouter");
            }
        }
        private global::System.String _DHCPServerOptionRouter;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPServerOptionDNSServer
        {
            get
            {
                return _DHCPServerOptionDNSServer;
            }
            set
            {
                this.ReportPropertyChanging("DHCPServerOptionDNSServer");
                _DHCPServerOptionDNSServer = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPServerOptionDNSServer");
            }
        }
        private global::System.String _DHCPServerOptionDNSServer;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPServerOptionWINSServer
        {
            get
            {
                return _DHCPServerOptionWINSServer;
            }
            set
            {
                this.ReportPropertyChanging("DHCPServerOptionWINSServer");
                _DHCPServerOptionWINSServer = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPServerOptionWINSServer");
            }
        }
        private global::System.String _DHCPServerOptionWINSServer;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPServerOptionDNSDomain
        {
            get
            {
                return _DHCPServerOptionDNSDomain;
            }
            set
            {
                this.ReportPropertyChanging("DHCPServerOptionDNSDomain");
                _DHCPServerOptionDNSDomain = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPServerOptionDNSDomain");
            }
        }
        private global::System.String _DHCPServerOptionDNSDomain;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPServerOptionNBTNodeType
        {
            get
            {
                return _DHCPServerOptionNBTNodeType;
            }
            set
            {
                this.ReportPropertyChanging("DHCPServerOptionNBTNodeType");
                _DHCPServerOptionNBTNodeType = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPServerOptionNBTNodeType");
            }
        }
        private global::System.String _DHCPServerOptionNBTNodeType;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPServerOptionPXEClient
        {
            get
            {
                return _DHCPServerOptionPXEClient;
            }
            set
            {
                this.ReportPropertyChanging("DHCPServerOptionPXEClient");
                _DHCPServerOptionPXEClient = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPServerOptionPXEClient");
            }
        }
        private global::System.String _DHCPServerOptionPXEClient;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPScopes
        {
            get
            {
                return _DHCPScopes;
            }
            set
            {
                this.ReportPropertyChanging("DHCPScopes");
                _DHCPScopes = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes");
            }
        }
        private global::System.String _DHCPScopes;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPScopes0SubnetMask
        {
            get
            {
                return _DHCPScopes0SubnetMask;
            }
            set
            {
                this.ReportPropertyChanging("DHCPScopes0SubnetMask");
                _DHCPScopes0SubnetMask = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0SubnetMask");
            }
        }
        private global::System.String _DHCPScopes0SubnetMask;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPScopes0IP
        {
            get
            {
                return _DHCPScopes0IP;
            }
            set
            {
                this.ReportPropertyChanging("DHCPScopes0IP");
                _DHCPScopes0IP = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0IP");
            }
        }
        private global::System.String _DHCPScopes0IP;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPScopes0Name
        {
            get
            {
                return _DHCPScopes0Name;
            }
            set
            {
                this.ReportPropertyChanging("DHCPScopes0Name");
                _DHCPScopes0Name = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0Name");
            }
        }
        private global::System.String _DHCPScopes0Name;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPScopes0Description
        {
            get
            {
                return _DHCPScopes0Description;
            }
            set
            {
                this.ReportPropertyChanging("DHCPScopes0Description");
                _DHCPScopes0Description = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0Description");
            }
        }
        private global::System.String _DHCPScopes0Description;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPScopes0StartIP
        {
            get
            {
                return _DHCPScopes0StartIP;
            }
            set
            {
                this.ReportPropertyChanging("DHCPScopes0StartIP");
                _DHCPScopes0StartIP = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0StartIP");
            }
        }
        private global::System.String _DHCPScopes0StartIP;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPScopes0EndIP
        {
            get
            {
                return _DHCPScopes0EndIP;
            }
            set
            {
                this.ReportPropertyChanging("DHCPScopes0EndIP");
                _DHCPScopes0EndIP = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0EndIP");
            }
        }
        private global::System.String _DHCPScopes0EndIP;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPScopes0ExcludeStartIP
        {
            get
            {
                return _DHCPScopes0ExcludeStartIP;
            }
            set
            {
                this.ReportPropertyChanging("DHCPScopes0ExcludeStartIP");
                _DHCPScopes0ExcludeStartIP = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0ExcludeStartIP");
            }
        }
        private global::System.String _DHCPScopes0ExcludeStartIP;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPScopes0ExcludeEndIP
        {
            get
            {
                return _DHCPScopes0ExcludeEndIP;
            }
            set
            {
                this.ReportPropertyChanging("DHCPScopes0ExcludeEndIP");
                _DHCPScopes0ExcludeEndIP = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0ExcludeEndIP");
            }
        }
        private global::System.String _DHCPScopes0ExcludeEndIP;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPScopes0OptionRouter
        {
            get
            {
                return _DHCPScopes0OptionRouter;
            }
            set
            {
                this.ReportPropertyChanging("DHCPScopes0OptionRouter");
                _DHCPScopes0OptionRouter = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0OptionRouter");
            }
        }
        private global::System.String _DHCPScopes0OptionRouter;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPScopes0OptionDNSServer
        {
            get
            {
                return _DHCPScopes0OptionDNSServer;
            }
            set
            {
                this.ReportPropertyChanging("DHCPScopes0OptionDNSServer");
                _DHCPScopes0OptionDNSServer = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0OptionDNSServer");
            }
        }
        private global::System.String _DHCPScopes0OptionDNSServer;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPScopes0OptionWINSServer
        {
            get
            {
                return _DHCPScopes0OptionWINSServer;
            }
            set
            {
                this.ReportPropertyChanging("DHCPScopes0OptionWINSServer");
                _DHCPScopes0OptionWINSServer = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0OptionWINSServer");
            }
        }
        private global::System.String _DHCPScopes0OptionWINSServer;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPScopes0OptionDNSDomainName
        {
            get
            {
                return _DHCPScopes0OptionDNSDomainName;
            }
            set
            {
                this.ReportPropertyChanging("DHCPScopes0OptionDNSDomainName");
                _DHCPScopes0OptionDNSDomainName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0OptionDNSDomainName");
            }
        }
        private global::System.String _DHCPScopes0OptionDNSDomainName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPScopes0OptionNBTNodeType
        {
            get
            {
                return _DHCPScopes0OptionNBTNodeType;
            }
            set
            {
                this.ReportPropertyChanging("DHCPScopes0OptionNBTNodeType");
                _DHCPScopes0OptionNBTNodeType = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0OptionNBTNodeType");
            }
        }
        private global::System.String _DHCPScopes0OptionNBTNodeType;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPScopes0OptionLease
        {
            get
            {
                return _DHCPScopes0OptionLease;
            }
            set
            {
                this.ReportPropertyChanging("DHCPScopes0OptionLease");
                _DHCPScopes0OptionLease = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0OptionLease");
            }
        }
        private global::System.String _DHCPScopes0OptionLease;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DHCPScopes0OptionPXEClient
        {
            get
            {
                return _DHCPScopes0OptionPXEClient;
            }
            set
            {
                this.ReportPropertyChanging("DHCPScopes0OptionPXEClient");
                _DHCPScopes0OptionPXEClient = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0OptionPXEClient");
            }
        }
        private global::System.String _DHCPScopes0OptionPXEClient;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DNSZones
        {
            get
            {
                return _DNSZones;
            }
            set
            {
                this.ReportPropertyChanging("DNSZones");
                _DNSZones = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSZones");
            }
        }
        private global::System.String _DNSZones;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DNSZones0Name
        {
            get
            {
                return _DNSZones0Name;
            }
            set
            {
                this.ReportPropertyChanging("DNSZones0Name");
                _DNSZones0Name = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSZones0Name");
            }
        }
        private global::System.String _DNSZones0Name;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DNSZones0Type
        {
            get
            {
                return _DNSZones0Type;
            }
            set
            {
                this.ReportPropertyChanging("DNSZones0Type");
                _DNSZones0Type = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSZones0Type");
            }
        }
        private global::System.String _DNSZones0Type;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DNSZones0MasterIP
        {
            get
            {
                return _DNSZones0MasterIP;
            }
            set
            {
                this.ReportPropertyChanging("DNSZones0MasterIP");
                _DNSZones0MasterIP = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSZones0MasterIP");
            }
        }
        private global::System.String _DNSZones0MasterIP;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DNSZones0DirectoryPartition
        {
            get
            {
                return _DNSZones0DirectoryPartition;
            }
            set
            {
                this.ReportPropertyChanging("DNSZones0DirectoryPartition");
                _DNSZones0DirectoryPartition = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSZones0DirectoryPartition");
            }
        }
        private global::System.String _DNSZones0DirectoryPartition;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DNSZones0FileName
        {
            get
            {
                return _DNSZones0FileName;
            }
            set
            {
                this.ReportPropertyChanging("DNSZones0FileName");
                _DNSZones0FileName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSZones0FileName");
            }
        }
        private global::System.String _DNSZones0FileName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DNSZones0Scavenge
        {
            get
            {
                return _DNSZones0Scavenge;
            }
            set
            {
                this.ReportPropertyChanging("DNSZones0Scavenge");
                _DNSZones0Scavenge = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSZones0Scavenge");
            }
        }
        private global::System.String _DNSZones0Scavenge;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DNSZones0Update
        {
            get
            {
                return _DNSZones0Update;
            }
            set
            {
                this.ReportPropertyChanging("DNSZones0Update");
                _DNSZones0Update = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSZones0Update");
            }
        }
        private global::System.String _DNSZones0Update;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DNSServerOptionDisableRecursion
        {
            get
            {
                return _DNSServerOptionDisableRecursion;
            }
            set
            {
                this.ReportPropertyChanging("DNSServerOptionDisableRecursion");
                _DNSServerOptionDisableRecursion = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSServerOptionDisableRecursion");
            }
        }
        private global::System.String _DNSServerOptionDisableRecursion;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DNSServerOptionBINDSecondaries
        {
            get
            {
                return _DNSServerOptionBINDSecondaries;
            }
            set
            {
                this.ReportPropertyChanging("DNSServerOptionBINDSecondaries");
                _DNSServerOptionBINDSecondaries = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSServerOptionBINDSecondaries");
            }
        }
        private global::System.String _DNSServerOptionBINDSecondaries;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DNSServerOptionFailOnLoad
        {
            get
            {
                return _DNSServerOptionFailOnLoad;
            }
            set
            {
                this.ReportPropertyChanging("DNSServerOptionFailOnLoad");
                _DNSServerOptionFailOnLoad = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSServerOptionFailOnLoad");
            }
        }
        private global::System.String _DNSServerOptionFailOnLoad;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DNSServerOptionEnableRoundRobin
        {
            get
            {
                return _DNSServerOptionEnableRoundRobin;
            }
            set
            {
                this.ReportPropertyChanging("DNSServerOptionEnableRoundRobin");
                _DNSServerOptionEnableRoundRobin = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSServerOptionEnableRoundRobin");
            }
        }
        private global::System.String _DNSServerOptionEnableRoundRobin;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DNSServerOptionEnableNetmaskOrdering
        {
            get
            {
                return _DNSServerOptionEnableNetmaskOrdering;
            }
            set
            {
                this.ReportPropertyChanging("DNSServerOptionEnableNetmaskOrdering");
                _DNSServerOptionEnableNetmaskOrdering = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSServerOptionEnableNetmaskOrdering");
            }
        }
        private global::System.String _DNSServerOptionEnableNetmaskOrdering;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DNSServerOptionEnableSecureCache
        {
            get
            {
                return _DNSServerOptionEnableSecureCache;
            }
            set
            {
                this.ReportPropertyChanging("DNSServerOptionEnableSecureCache");
                _DNSServerOptionEnableSecureCache = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSServerOptionEnableSecureCache");
            }
        }
        private global::System.String _DNSServerOptionEnableSecureCache;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String DNSServerOptionNameCheckFlag
        {
            get
            {
                return _DNSServerOptionNameCheckFlag;
            }
            set
            {
                this.ReportPropertyChanging("DNSServerOptionNameCheckFlag");
                _DNSServerOptionNameCheckFlag = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSServerOptionNameCheckFlag");
            }
        }
        private global::System.String _DNSServerOptionNameCheckFlag;

        #endregion
    
    }

    #endregion
    
}
