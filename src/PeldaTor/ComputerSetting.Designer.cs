namespace PeldaTor {
    using System.Data.Objects.DataClasses;
    using System.Runtime.Serialization;
    using System;
    using System.Data.EntityClient;
    using System.Xml.Serialization;
    
    
    [EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="ComputerSetting")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public class ComputerSetting : EntityObject {
        public static ComputerSetting CreateComputerSetting(string type, int id, string oSInstall) {
            ComputerSetting computerSetting = new ComputerSetting();
            computerSetting.Type = type;
            computerSetting.ID = id;
            computerSetting.OSInstall = oSInstall;
            return computerSetting;
        }
        private string _AssetTag;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string AssetTag {
            get {
                return _AssetTag;
            }
            set {
                this.ReportPropertyChanging("AssetTag");
                _AssetTag = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("AssetTag");
            }
        }
        private string _UUID;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string UUID {
            get {
                return _UUID;
            }
            set {
                this.ReportPropertyChanging("UUID");
                _UUID = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UUID");
            }
        }
        private string _SerialNumber;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SerialNumber {
            get {
                return _SerialNumber;
            }
            set {
                this.ReportPropertyChanging("SerialNumber");
                _SerialNumber = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SerialNumber");
            }
        }
        private string _MacAddress;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string MacAddress {
            get {
                return _MacAddress;
            }
            set {
                this.ReportPropertyChanging("MacAddress");
                _MacAddress = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("MacAddress");
            }
        }
        private string _Type;
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public string Type {
            get {
                return _Type;
            }
            set {
                if (_Type != value) {
                    this.ReportPropertyChanging("Type");
                    _Type = StructuralObject.SetValidValue(value, false);
                    this.ReportPropertyChanged("Type");
                }
            }
        }
        private int _ID;
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public int ID {
            get {
                return _ID;
            }
            set {
                if (_ID != value) {
                    this.ReportPropertyChanging("ID");
                    _ID = StructuralObject.SetValidValue(value);
                    this.ReportPropertyChanged("ID");
                }
            }
        }
        private string _UserID;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string UserID {
            get {
                return _UserID;
            }
            set {
                this.ReportPropertyChanging("UserID");
                _UserID = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UserID");
            }
        }
        private string _UserDomain;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string UserDomain {
            get {
                return _UserDomain;
            }
            set {
                this.ReportPropertyChanging("UserDomain");
                _UserDomain = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UserDomain");
            }
        }
        private string _UserPassword;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string UserPassword {
            get {
                return _UserPassword;
            }
            set {
                this.ReportPropertyChanging("UserPassword");
                _UserPassword = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UserPassword");
            }
        }
        private string _UDShare;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string UDShare {
            get {
                return _UDShare;
            }
            set {
                this.ReportPropertyChanging("UDShare");
                _UDShare = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UDShare");
            }
        }
        private string _UDDir;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string UDDir {
            get {
                return _UDDir;
            }
            set {
                this.ReportPropertyChanging("UDDir");
                _UDDir = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UDDir");
            }
        }
        private string _UDProfiles;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string UDProfiles {
            get {
                return _UDProfiles;
            }
            set {
                this.ReportPropertyChanging("UDProfiles");
                _UDProfiles = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UDProfiles");
            }
        }
        private string _SLShare;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SLShare {
            get {
                return _SLShare;
            }
            set {
                this.ReportPropertyChanging("SLShare");
                _SLShare = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SLShare");
            }
        }
        private string _SLShareDynamicLogging;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SLShareDynamicLogging {
            get {
                return _SLShareDynamicLogging;
            }
            set {
                this.ReportPropertyChanging("SLShareDynamicLogging");
                _SLShareDynamicLogging = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SLShareDynamicLogging");
            }
        }
        private string _EventShare;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string EventShare {
            get {
                return _EventShare;
            }
            set {
                this.ReportPropertyChanging("EventShare");
                _EventShare = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("EventShare");
            }
        }
        private string _OSInstall;
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public string OSInstall {
            get {
                return _OSInstall;
            }
            set {
                if (_OSInstall != value) {
                    this.ReportPropertyChanging("OSInstall");
                    _OSInstall = StructuralObject.SetValidValue(value, false);
                    this.ReportPropertyChanged("OSInstall");
                }
            }
        }
        private string _ComputerName;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ComputerName {
            get {
                return _ComputerName;
            }
            set {
                this.ReportPropertyChanging("ComputerName");
                _ComputerName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ComputerName");
            }
        }
        private string _OSDComputerName;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDComputerName {
            get {
                return _OSDComputerName;
            }
            set {
                this.ReportPropertyChanging("OSDComputerName");
                _OSDComputerName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDComputerName");
            }
        }
        private string _Home_Page;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Home_Page {
            get {
                return _Home_Page;
            }
            set {
                this.ReportPropertyChanging("Home_Page");
                _Home_Page = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Home_Page");
            }
        }
        private string _JoinDomain;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string JoinDomain {
            get {
                return _JoinDomain;
            }
            set {
                this.ReportPropertyChanging("JoinDomain");
                _JoinDomain = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("JoinDomain");
            }
        }
        private string _JoinWorkGroup;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string JoinWorkGroup {
            get {
                return _JoinWorkGroup;
            }
            set {
                this.ReportPropertyChanging("JoinWorkGroup");
                _JoinWorkGroup = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("JoinWorkGroup");
            }
        }
        private string _DomainAdmin;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DomainAdmin {
            get {
                return _DomainAdmin;
            }
            set {
                this.ReportPropertyChanging("DomainAdmin");
                _DomainAdmin = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DomainAdmin");
            }
        }
        private string _DomainAdminDomain;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DomainAdminDomain {
            get {
                return _DomainAdminDomain;
            }
            set {
                this.ReportPropertyChanging("DomainAdminDomain");
                _DomainAdminDomain = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DomainAdminDomain");
            }
        }
        private string _DomainAdminPassword;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DomainAdminPassword {
            get {
                return _DomainAdminPassword;
            }
            set {
                this.ReportPropertyChanging("DomainAdminPassword");
                _DomainAdminPassword = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DomainAdminPassword");
            }
        }
        private string _MachineObjectOU;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string MachineObjectOU {
            get {
                return _MachineObjectOU;
            }
            set {
                this.ReportPropertyChanging("MachineObjectOU");
                _MachineObjectOU = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("MachineObjectOU");
            }
        }
        private string _OSDINSTALLSILENT;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDINSTALLSILENT {
            get {
                return _OSDINSTALLSILENT;
            }
            set {
                this.ReportPropertyChanging("OSDINSTALLSILENT");
                _OSDINSTALLSILENT = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDINSTALLSILENT");
            }
        }
        private string _OSDINSTALLPACKAGE;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDINSTALLPACKAGE {
            get {
                return _OSDINSTALLPACKAGE;
            }
            set {
                this.ReportPropertyChanging("OSDINSTALLPACKAGE");
                _OSDINSTALLPACKAGE = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDINSTALLPACKAGE");
            }
        }
        private string _OSDINSTALLPROGRAM;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDINSTALLPROGRAM {
            get {
                return _OSDINSTALLPROGRAM;
            }
            set {
                this.ReportPropertyChanging("OSDINSTALLPROGRAM");
                _OSDINSTALLPROGRAM = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDINSTALLPROGRAM");
            }
        }
        private string _OSDNEWMACHINENAME;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDNEWMACHINENAME {
            get {
                return _OSDNEWMACHINENAME;
            }
            set {
                this.ReportPropertyChanging("OSDNEWMACHINENAME");
                _OSDNEWMACHINENAME = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDNEWMACHINENAME");
            }
        }
        private string _ScanStateArgs;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ScanStateArgs {
            get {
                return _ScanStateArgs;
            }
            set {
                this.ReportPropertyChanging("ScanStateArgs");
                _ScanStateArgs = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ScanStateArgs");
            }
        }
        private string _LoadStateArgs;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string LoadStateArgs {
            get {
                return _LoadStateArgs;
            }
            set {
                this.ReportPropertyChanging("LoadStateArgs");
                _LoadStateArgs = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("LoadStateArgs");
            }
        }
        private string _ComputerBackupLocation;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ComputerBackupLocation {
            get {
                return _ComputerBackupLocation;
            }
            set {
                this.ReportPropertyChanging("ComputerBackupLocation");
                _ComputerBackupLocation = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ComputerBackupLocation");
            }
        }
        private string _BackupShare;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string BackupShare {
            get {
                return _BackupShare;
            }
            set {
                this.ReportPropertyChanging("BackupShare");
                _BackupShare = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BackupShare");
            }
        }
        private string _BackupDir;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string BackupDir {
            get {
                return _BackupDir;
            }
            set {
                this.ReportPropertyChanging("BackupDir");
                _BackupDir = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BackupDir");
            }
        }
        private string _UserDataLocation;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string UserDataLocation {
            get {
                return _UserDataLocation;
            }
            set {
                this.ReportPropertyChanging("UserDataLocation");
                _UserDataLocation = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UserDataLocation");
            }
        }
        private string _DoCapture;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DoCapture {
            get {
                return _DoCapture;
            }
            set {
                this.ReportPropertyChanging("DoCapture");
                _DoCapture = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DoCapture");
            }
        }
        private string _ProductKey;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ProductKey {
            get {
                return _ProductKey;
            }
            set {
                this.ReportPropertyChanging("ProductKey");
                _ProductKey = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ProductKey");
            }
        }
        private string _OverrideProductKey;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OverrideProductKey {
            get {
                return _OverrideProductKey;
            }
            set {
                this.ReportPropertyChanging("OverrideProductKey");
                _OverrideProductKey = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OverrideProductKey");
            }
        }
        private string _WDSServer;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string WDSServer {
            get {
                return _WDSServer;
            }
            set {
                this.ReportPropertyChanging("WDSServer");
                _WDSServer = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("WDSServer");
            }
        }
        private string _CaptureGroups;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string CaptureGroups {
            get {
                return _CaptureGroups;
            }
            set {
                this.ReportPropertyChanging("CaptureGroups");
                _CaptureGroups = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("CaptureGroups");
            }
        }
        private string _AdminPassword;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string AdminPassword {
            get {
                return _AdminPassword;
            }
            set {
                this.ReportPropertyChanging("AdminPassword");
                _AdminPassword = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("AdminPassword");
            }
        }
        private string _OrgName;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OrgName {
            get {
                return _OrgName;
            }
            set {
                this.ReportPropertyChanging("OrgName");
                _OrgName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OrgName");
            }
        }
        private string _FullName;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string FullName {
            get {
                return _FullName;
            }
            set {
                this.ReportPropertyChanging("FullName");
                _FullName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("FullName");
            }
        }
        private string _TimeZone;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string TimeZone {
            get {
                return _TimeZone;
            }
            set {
                this.ReportPropertyChanging("TimeZone");
                _TimeZone = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("TimeZone");
            }
        }
        private string _TimeZoneName;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string TimeZoneName {
            get {
                return _TimeZoneName;
            }
            set {
                this.ReportPropertyChanging("TimeZoneName");
                _TimeZoneName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("TimeZoneName");
            }
        }
        private string _TaskSequenceID;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string TaskSequenceID {
            get {
                return _TaskSequenceID;
            }
            set {
                this.ReportPropertyChanging("TaskSequenceID");
                _TaskSequenceID = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("TaskSequenceID");
            }
        }
        private string _BuildID;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string BuildID {
            get {
                return _BuildID;
            }
            set {
                this.ReportPropertyChanging("BuildID");
                _BuildID = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BuildID");
            }
        }
        private string _KeyboardLocale;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string KeyboardLocale {
            get {
                return _KeyboardLocale;
            }
            set {
                this.ReportPropertyChanging("KeyboardLocale");
                _KeyboardLocale = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("KeyboardLocale");
            }
        }
        private string _InputLocale;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string InputLocale {
            get {
                return _InputLocale;
            }
            set {
                this.ReportPropertyChanging("InputLocale");
                _InputLocale = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("InputLocale");
            }
        }
        private string _UserLocale;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string UserLocale {
            get {
                return _UserLocale;
            }
            set {
                this.ReportPropertyChanging("UserLocale");
                _UserLocale = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UserLocale");
            }
        }
        private string _SystemLocale;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SystemLocale {
            get {
                return _SystemLocale;
            }
            set {
                this.ReportPropertyChanging("SystemLocale");
                _SystemLocale = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SystemLocale");
            }
        }
        private string _UILanguage;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string UILanguage {
            get {
                return _UILanguage;
            }
            set {
                this.ReportPropertyChanging("UILanguage");
                _UILanguage = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("UILanguage");
            }
        }
        private string _Xresolution;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Xresolution {
            get {
                return _Xresolution;
            }
            set {
                this.ReportPropertyChanging("Xresolution");
                _Xresolution = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Xresolution");
            }
        }
        private string _Yresolution;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Yresolution {
            get {
                return _Yresolution;
            }
            set {
                this.ReportPropertyChanging("Yresolution");
                _Yresolution = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Yresolution");
            }
        }
        private string _BitsPerPel;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string BitsPerPel {
            get {
                return _BitsPerPel;
            }
            set {
                this.ReportPropertyChanging("BitsPerPel");
                _BitsPerPel = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BitsPerPel");
            }
        }
        private string _Vrefresh;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Vrefresh {
            get {
                return _Vrefresh;
            }
            set {
                this.ReportPropertyChanging("Vrefresh");
                _Vrefresh = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Vrefresh");
            }
        }
        private string _AreaCode;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string AreaCode {
            get {
                return _AreaCode;
            }
            set {
                this.ReportPropertyChanging("AreaCode");
                _AreaCode = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("AreaCode");
            }
        }
        private string _CountryCode;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string CountryCode {
            get {
                return _CountryCode;
            }
            set {
                this.ReportPropertyChanging("CountryCode");
                _CountryCode = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("CountryCode");
            }
        }
        private string _LongDistanceAccess;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string LongDistanceAccess {
            get {
                return _LongDistanceAccess;
            }
            set {
                this.ReportPropertyChanging("LongDistanceAccess");
                _LongDistanceAccess = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("LongDistanceAccess");
            }
        }
        private string _Dialing;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Dialing {
            get {
                return _Dialing;
            }
            set {
                this.ReportPropertyChanging("Dialing");
                _Dialing = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Dialing");
            }
        }
        private string _OSDBitlockerMode;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDBitlockerMode {
            get {
                return _OSDBitlockerMode;
            }
            set {
                this.ReportPropertyChanging("OSDBitlockerMode");
                _OSDBitlockerMode = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDBitlockerMode");
            }
        }
        private string _BdeInstallSuppress;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string BdeInstallSuppress {
            get {
                return _BdeInstallSuppress;
            }
            set {
                this.ReportPropertyChanging("BdeInstallSuppress");
                _BdeInstallSuppress = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BdeInstallSuppress");
            }
        }
        private string _BdeInstall;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string BdeInstall {
            get {
                return _BdeInstall;
            }
            set {
                this.ReportPropertyChanging("BdeInstall");
                _BdeInstall = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BdeInstall");
            }
        }
        private string _OSDBitLockerStartupKeyDrive;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDBitLockerStartupKeyDrive {
            get {
                return _OSDBitLockerStartupKeyDrive;
            }
            set {
                this.ReportPropertyChanging("OSDBitLockerStartupKeyDrive");
                _OSDBitLockerStartupKeyDrive = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDBitLockerStartupKeyDrive");
            }
        }
        private string _OSDBitLockerCreateRecoveryPassword;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDBitLockerCreateRecoveryPassword {
            get {
                return _OSDBitLockerCreateRecoveryPassword;
            }
            set {
                this.ReportPropertyChanging("OSDBitLockerCreateRecoveryPassword");
                _OSDBitLockerCreateRecoveryPassword = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDBitLockerCreateRecoveryPassword");
            }
        }
        private string _OSDBitLockerWaitForEncryption;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDBitLockerWaitForEncryption {
            get {
                return _OSDBitLockerWaitForEncryption;
            }
            set {
                this.ReportPropertyChanging("OSDBitLockerWaitForEncryption");
                _OSDBitLockerWaitForEncryption = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDBitLockerWaitForEncryption");
            }
        }
        private string _BDEWaitForEncryption;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string BDEWaitForEncryption {
            get {
                return _BDEWaitForEncryption;
            }
            set {
                this.ReportPropertyChanging("BDEWaitForEncryption");
                _BDEWaitForEncryption = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BDEWaitForEncryption");
            }
        }
        private string _BdeDriveLetter;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string BdeDriveLetter {
            get {
                return _BdeDriveLetter;
            }
            set {
                this.ReportPropertyChanging("BdeDriveLetter");
                _BdeDriveLetter = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BdeDriveLetter");
            }
        }
        private string _BdeDriveSize;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string BdeDriveSize {
            get {
                return _BdeDriveSize;
            }
            set {
                this.ReportPropertyChanging("BdeDriveSize");
                _BdeDriveSize = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BdeDriveSize");
            }
        }
        private string _BdePin;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string BdePin {
            get {
                return _BdePin;
            }
            set {
                this.ReportPropertyChanging("BdePin");
                _BdePin = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BdePin");
            }
        }
        private string _BdeRecoveryKey;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string BdeRecoveryKey {
            get {
                return _BdeRecoveryKey;
            }
            set {
                this.ReportPropertyChanging("BdeRecoveryKey");
                _BdeRecoveryKey = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BdeRecoveryKey");
            }
        }
        private string _BdeKeyLocation;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string BdeKeyLocation {
            get {
                return _BdeKeyLocation;
            }
            set {
                this.ReportPropertyChanging("BdeKeyLocation");
                _BdeKeyLocation = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BdeKeyLocation");
            }
        }
        private string _TpmOwnerPassword;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string TpmOwnerPassword {
            get {
                return _TpmOwnerPassword;
            }
            set {
                this.ReportPropertyChanging("TpmOwnerPassword");
                _TpmOwnerPassword = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("TpmOwnerPassword");
            }
        }
        private string _OSDBitLockerRecoveryPassword;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDBitLockerRecoveryPassword {
            get {
                return _OSDBitLockerRecoveryPassword;
            }
            set {
                this.ReportPropertyChanging("OSDBitLockerRecoveryPassword");
                _OSDBitLockerRecoveryPassword = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDBitLockerRecoveryPassword");
            }
        }
        private string _OSDBitLockerStartupKey;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDBitLockerStartupKey {
            get {
                return _OSDBitLockerStartupKey;
            }
            set {
                this.ReportPropertyChanging("OSDBitLockerStartupKey");
                _OSDBitLockerStartupKey = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDBitLockerStartupKey");
            }
        }
        private string _OSDMP;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDMP {
            get {
                return _OSDMP;
            }
            set {
                this.ReportPropertyChanging("OSDMP");
                _OSDMP = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDMP");
            }
        }
        private string _OSDSITECODE;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDSITECODE {
            get {
                return _OSDSITECODE;
            }
            set {
                this.ReportPropertyChanging("OSDSITECODE");
                _OSDSITECODE = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDSITECODE");
            }
        }
        private string _DriverGroup;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DriverGroup {
            get {
                return _DriverGroup;
            }
            set {
                this.ReportPropertyChanging("DriverGroup");
                _DriverGroup = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DriverGroup");
            }
        }
        private string _ServerA;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ServerA {
            get {
                return _ServerA;
            }
            set {
                this.ReportPropertyChanging("ServerA");
                _ServerA = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ServerA");
            }
        }
        private string _ServerB;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ServerB {
            get {
                return _ServerB;
            }
            set {
                this.ReportPropertyChanging("ServerB");
                _ServerB = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ServerB");
            }
        }
        private string _ServerC;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ServerC {
            get {
                return _ServerC;
            }
            set {
                this.ReportPropertyChanging("ServerC");
                _ServerC = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ServerC");
            }
        }
        private string _ResourceRoot;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ResourceRoot {
            get {
                return _ResourceRoot;
            }
            set {
                this.ReportPropertyChanging("ResourceRoot");
                _ResourceRoot = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ResourceRoot");
            }
        }
        private string _FinishAction;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string FinishAction {
            get {
                return _FinishAction;
            }
            set {
                this.ReportPropertyChanging("FinishAction");
                _FinishAction = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("FinishAction");
            }
        }
        private string _SMSTSRunCommandLineUserName;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SMSTSRunCommandLineUserName {
            get {
                return _SMSTSRunCommandLineUserName;
            }
            set {
                this.ReportPropertyChanging("SMSTSRunCommandLineUserName");
                _SMSTSRunCommandLineUserName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SMSTSRunCommandLineUserName");
            }
        }
        private string _SMSTSRunCommandLineUserPassword;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SMSTSRunCommandLineUserPassword {
            get {
                return _SMSTSRunCommandLineUserPassword;
            }
            set {
                this.ReportPropertyChanging("SMSTSRunCommandLineUserPassword");
                _SMSTSRunCommandLineUserPassword = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SMSTSRunCommandLineUserPassword");
            }
        }
        private string _USMTConfigFile;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string USMTConfigFile {
            get {
                return _USMTConfigFile;
            }
            set {
                this.ReportPropertyChanging("USMTConfigFile");
                _USMTConfigFile = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("USMTConfigFile");
            }
        }
        private string _WipeDisk;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string WipeDisk {
            get {
                return _WipeDisk;
            }
            set {
                this.ReportPropertyChanging("WipeDisk");
                _WipeDisk = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("WipeDisk");
            }
        }
        private string _C_SMSTSORGNAME;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string C_SMSTSORGNAME {
            get {
                return _C_SMSTSORGNAME;
            }
            set {
                this.ReportPropertyChanging("C_SMSTSORGNAME");
                _C_SMSTSORGNAME = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("C_SMSTSORGNAME");
            }
        }
        private string _WsusServer;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string WsusServer {
            get {
                return _WsusServer;
            }
            set {
                this.ReportPropertyChanging("WsusServer");
                _WsusServer = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("WsusServer");
            }
        }
        private string _USMT3;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string USMT3 {
            get {
                return _USMT3;
            }
            set {
                this.ReportPropertyChanging("USMT3");
                _USMT3 = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("USMT3");
            }
        }
        private string _DriverSelectionProfile;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DriverSelectionProfile {
            get {
                return _DriverSelectionProfile;
            }
            set {
                this.ReportPropertyChanging("DriverSelectionProfile");
                _DriverSelectionProfile = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DriverSelectionProfile");
            }
        }
        private string _PackageSelectionProfile;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string PackageSelectionProfile {
            get {
                return _PackageSelectionProfile;
            }
            set {
                this.ReportPropertyChanging("PackageSelectionProfile");
                _PackageSelectionProfile = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("PackageSelectionProfile");
            }
        }
        private string _WizardSelectionProfile;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string WizardSelectionProfile {
            get {
                return _WizardSelectionProfile;
            }
            set {
                this.ReportPropertyChanging("WizardSelectionProfile");
                _WizardSelectionProfile = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("WizardSelectionProfile");
            }
        }
        private string _AutoMode;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string AutoMode {
            get {
                return _AutoMode;
            }
            set {
                this.ReportPropertyChanging("AutoMode");
                _AutoMode = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("AutoMode");
            }
        }
        private string _AutoUsers;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string AutoUsers {
            get {
                return _AutoUsers;
            }
            set {
                this.ReportPropertyChanging("AutoUsers");
                _AutoUsers = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("AutoUsers");
            }
        }
        private string _ApplicationSuccessCodes;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ApplicationSuccessCodes {
            get {
                return _ApplicationSuccessCodes;
            }
            set {
                this.ReportPropertyChanging("ApplicationSuccessCodes");
                _ApplicationSuccessCodes = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ApplicationSuccessCodes");
            }
        }
        private string _BackupFile;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string BackupFile {
            get {
                return _BackupFile;
            }
            set {
                this.ReportPropertyChanging("BackupFile");
                _BackupFile = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BackupFile");
            }
        }
        private string _SkipWizard;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipWizard {
            get {
                return _SkipWizard;
            }
            set {
                this.ReportPropertyChanging("SkipWizard");
                _SkipWizard = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipWizard");
            }
        }
        private string _SkipCapture;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipCapture {
            get {
                return _SkipCapture;
            }
            set {
                this.ReportPropertyChanging("SkipCapture");
                _SkipCapture = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipCapture");
            }
        }
        private string _SkipAdminPassword;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipAdminPassword {
            get {
                return _SkipAdminPassword;
            }
            set {
                this.ReportPropertyChanging("SkipAdminPassword");
                _SkipAdminPassword = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipAdminPassword");
            }
        }
        private string _SkipApplications;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipApplications {
            get {
                return _SkipApplications;
            }
            set {
                this.ReportPropertyChanging("SkipApplications");
                _SkipApplications = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipApplications");
            }
        }
        private string _SkipAppsOnUpgrade;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipAppsOnUpgrade {
            get {
                return _SkipAppsOnUpgrade;
            }
            set {
                this.ReportPropertyChanging("SkipAppsOnUpgrade");
                _SkipAppsOnUpgrade = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipAppsOnUpgrade");
            }
        }
        private string _SkipComputerBackup;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipComputerBackup {
            get {
                return _SkipComputerBackup;
            }
            set {
                this.ReportPropertyChanging("SkipComputerBackup");
                _SkipComputerBackup = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipComputerBackup");
            }
        }
        private string _SkipDomainMembership;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipDomainMembership {
            get {
                return _SkipDomainMembership;
            }
            set {
                this.ReportPropertyChanging("SkipDomainMembership");
                _SkipDomainMembership = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipDomainMembership");
            }
        }
        private string _SkipComputerName;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipComputerName {
            get {
                return _SkipComputerName;
            }
            set {
                this.ReportPropertyChanging("SkipComputerName");
                _SkipComputerName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipComputerName");
            }
        }
        private string _SkipDeploymentType;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipDeploymentType {
            get {
                return _SkipDeploymentType;
            }
            set {
                this.ReportPropertyChanging("SkipDeploymentType");
                _SkipDeploymentType = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipDeploymentType");
            }
        }
        private string _SkipUserData;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipUserData {
            get {
                return _SkipUserData;
            }
            set {
                this.ReportPropertyChanging("SkipUserData");
                _SkipUserData = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipUserData");
            }
        }
        private string _SkipPackageDisplay;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipPackageDisplay {
            get {
                return _SkipPackageDisplay;
            }
            set {
                this.ReportPropertyChanging("SkipPackageDisplay");
                _SkipPackageDisplay = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipPackageDisplay");
            }
        }
        private string _SkipLocaleSelection;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipLocaleSelection {
            get {
                return _SkipLocaleSelection;
            }
            set {
                this.ReportPropertyChanging("SkipLocaleSelection");
                _SkipLocaleSelection = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipLocaleSelection");
            }
        }
        private string _SkipProductKey;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipProductKey {
            get {
                return _SkipProductKey;
            }
            set {
                this.ReportPropertyChanging("SkipProductKey");
                _SkipProductKey = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipProductKey");
            }
        }
        private string _SkipSummary;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipSummary {
            get {
                return _SkipSummary;
            }
            set {
                this.ReportPropertyChanging("SkipSummary");
                _SkipSummary = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipSummary");
            }
        }
        private string _SkipFinalSummary;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipFinalSummary {
            get {
                return _SkipFinalSummary;
            }
            set {
                this.ReportPropertyChanging("SkipFinalSummary");
                _SkipFinalSummary = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipFinalSummary");
            }
        }
        private string _SkipBDDWelcome;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipBDDWelcome {
            get {
                return _SkipBDDWelcome;
            }
            set {
                this.ReportPropertyChanging("SkipBDDWelcome");
                _SkipBDDWelcome = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipBDDWelcome");
            }
        }
        private string _SkipTimeZone;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipTimeZone {
            get {
                return _SkipTimeZone;
            }
            set {
                this.ReportPropertyChanging("SkipTimeZone");
                _SkipTimeZone = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipTimeZone");
            }
        }
        private string _SkipBuild;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipBuild {
            get {
                return _SkipBuild;
            }
            set {
                this.ReportPropertyChanging("SkipBuild");
                _SkipBuild = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipBuild");
            }
        }
        private string _SkipTaskSequence;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipTaskSequence {
            get {
                return _SkipTaskSequence;
            }
            set {
                this.ReportPropertyChanging("SkipTaskSequence");
                _SkipTaskSequence = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipTaskSequence");
            }
        }
        private string _SkipBitLocker;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipBitLocker {
            get {
                return _SkipBitLocker;
            }
            set {
                this.ReportPropertyChanging("SkipBitLocker");
                _SkipBitLocker = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipBitLocker");
            }
        }
        private string _SkipBitLockerDetails;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipBitLockerDetails {
            get {
                return _SkipBitLockerDetails;
            }
            set {
                this.ReportPropertyChanging("SkipBitLockerDetails");
                _SkipBitLockerDetails = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipBitLockerDetails");
            }
        }
        private string _SkipDestinationDisk;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SkipDestinationDisk {
            get {
                return _SkipDestinationDisk;
            }
            set {
                this.ReportPropertyChanging("SkipDestinationDisk");
                _SkipDestinationDisk = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SkipDestinationDisk");
            }
        }
        private string _DestinationDisk;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DestinationDisk {
            get {
                return _DestinationDisk;
            }
            set {
                this.ReportPropertyChanging("DestinationDisk");
                _DestinationDisk = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DestinationDisk");
            }
        }
        private string _DestinationPartition;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DestinationPartition {
            get {
                return _DestinationPartition;
            }
            set {
                this.ReportPropertyChanging("DestinationPartition");
                _DestinationPartition = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DestinationPartition");
            }
        }
        private string _OSDAdapterCount;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapterCount {
            get {
                return _OSDAdapterCount;
            }
            set {
                this.ReportPropertyChanging("OSDAdapterCount");
                _OSDAdapterCount = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapterCount");
            }
        }
        private string _OSDAdapter0Name;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0Name {
            get {
                return _OSDAdapter0Name;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0Name");
                _OSDAdapter0Name = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0Name");
            }
        }
        private string _OSDAdapter0MacAddress;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0MacAddress {
            get {
                return _OSDAdapter0MacAddress;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0MacAddress");
                _OSDAdapter0MacAddress = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0MacAddress");
            }
        }
        private string _OSDAdapter0EnableDHCP;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0EnableDHCP {
            get {
                return _OSDAdapter0EnableDHCP;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0EnableDHCP");
                _OSDAdapter0EnableDHCP = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0EnableDHCP");
            }
        }
        private string _OSDAdapter0IPAddressList;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0IPAddressList {
            get {
                return _OSDAdapter0IPAddressList;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0IPAddressList");
                _OSDAdapter0IPAddressList = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0IPAddressList");
            }
        }
        private string _OSDAdapter0SubnetMask;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0SubnetMask {
            get {
                return _OSDAdapter0SubnetMask;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0SubnetMask");
                _OSDAdapter0SubnetMask = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0SubnetMask");
            }
        }
        private string _OSDAdapter0Gateways;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0Gateways {
            get {
                return _OSDAdapter0Gateways;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0Gateways");
                _OSDAdapter0Gateways = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0Gateways");
            }
        }
        private string _OSDAdapter0GatewayCostMetric;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0GatewayCostMetric {
            get {
                return _OSDAdapter0GatewayCostMetric;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0GatewayCostMetric");
                _OSDAdapter0GatewayCostMetric = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0GatewayCostMetric");
            }
        }
        private string _OSDAdapter0DNSServerList;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0DNSServerList {
            get {
                return _OSDAdapter0DNSServerList;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0DNSServerList");
                _OSDAdapter0DNSServerList = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0DNSServerList");
            }
        }
        private string _OSDAdapter0DNSSuffix;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0DNSSuffix {
            get {
                return _OSDAdapter0DNSSuffix;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0DNSSuffix");
                _OSDAdapter0DNSSuffix = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0DNSSuffix");
            }
        }
        private string _OSDAdapter0EnableDNSRegistration;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0EnableDNSRegistration {
            get {
                return _OSDAdapter0EnableDNSRegistration;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0EnableDNSRegistration");
                _OSDAdapter0EnableDNSRegistration = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0EnableDNSRegistration");
            }
        }
        private string _OSDAdapter0EnableFullDNSRegistration;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0EnableFullDNSRegistration {
            get {
                return _OSDAdapter0EnableFullDNSRegistration;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0EnableFullDNSRegistration");
                _OSDAdapter0EnableFullDNSRegistration = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0EnableFullDNSRegistration");
            }
        }
        private string _OSDAdapter0EnableLMHOSTS;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0EnableLMHOSTS {
            get {
                return _OSDAdapter0EnableLMHOSTS;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0EnableLMHOSTS");
                _OSDAdapter0EnableLMHOSTS = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0EnableLMHOSTS");
            }
        }
        private string _OSDAdapter0EnableWINS;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0EnableWINS {
            get {
                return _OSDAdapter0EnableWINS;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0EnableWINS");
                _OSDAdapter0EnableWINS = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0EnableWINS");
            }
        }
        private string _OSDAdapter0TcpipNetbiosOptions;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0TcpipNetbiosOptions {
            get {
                return _OSDAdapter0TcpipNetbiosOptions;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0TcpipNetbiosOptions");
                _OSDAdapter0TcpipNetbiosOptions = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0TcpipNetbiosOptions");
            }
        }
        private string _OSDAdapter0WINSServerList;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0WINSServerList {
            get {
                return _OSDAdapter0WINSServerList;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0WINSServerList");
                _OSDAdapter0WINSServerList = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0WINSServerList");
            }
        }
        private string _OSDAdapter0EnableTCPIPFiltering;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0EnableTCPIPFiltering {
            get {
                return _OSDAdapter0EnableTCPIPFiltering;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0EnableTCPIPFiltering");
                _OSDAdapter0EnableTCPIPFiltering = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0EnableTCPIPFiltering");
            }
        }
        private string _OSDAdapter0TCPFilterPortList;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0TCPFilterPortList {
            get {
                return _OSDAdapter0TCPFilterPortList;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0TCPFilterPortList");
                _OSDAdapter0TCPFilterPortList = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0TCPFilterPortList");
            }
        }
        private string _OSDAdapter0UDPFilterPortList;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0UDPFilterPortList {
            get {
                return _OSDAdapter0UDPFilterPortList;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0UDPFilterPortList");
                _OSDAdapter0UDPFilterPortList = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0UDPFilterPortList");
            }
        }
        private string _OSDAdapter0IPProtocolFilterList;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDAdapter0IPProtocolFilterList {
            get {
                return _OSDAdapter0IPProtocolFilterList;
            }
            set {
                this.ReportPropertyChanging("OSDAdapter0IPProtocolFilterList");
                _OSDAdapter0IPProtocolFilterList = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDAdapter0IPProtocolFilterList");
            }
        }
        private string _OSDDiskIndex;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDDiskIndex {
            get {
                return _OSDDiskIndex;
            }
            set {
                this.ReportPropertyChanging("OSDDiskIndex");
                _OSDDiskIndex = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDDiskIndex");
            }
        }
        private string _OSDPartitions;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions {
            get {
                return _OSDPartitions;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions");
                _OSDPartitions = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions");
            }
        }
        private string _OSDPartitions0TYPE;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions0TYPE {
            get {
                return _OSDPartitions0TYPE;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions0TYPE");
                _OSDPartitions0TYPE = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions0TYPE");
            }
        }
        private string _OSDPartitions0FILESYSTEM;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions0FILESYSTEM {
            get {
                return _OSDPartitions0FILESYSTEM;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions0FILESYSTEM");
                _OSDPartitions0FILESYSTEM = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions0FILESYSTEM");
            }
        }
        private string _OSDPartitions0BOOTABLE;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions0BOOTABLE {
            get {
                return _OSDPartitions0BOOTABLE;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions0BOOTABLE");
                _OSDPartitions0BOOTABLE = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions0BOOTABLE");
            }
        }
        private string _OSDPartitions0QUICKFORMAT;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions0QUICKFORMAT {
            get {
                return _OSDPartitions0QUICKFORMAT;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions0QUICKFORMAT");
                _OSDPartitions0QUICKFORMAT = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions0QUICKFORMAT");
            }
        }
        private string _OSDPartitions0VOLUMENAME;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions0VOLUMENAME {
            get {
                return _OSDPartitions0VOLUMENAME;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions0VOLUMENAME");
                _OSDPartitions0VOLUMENAME = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions0VOLUMENAME");
            }
        }
        private string _OSDPartitions0SIZE;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions0SIZE {
            get {
                return _OSDPartitions0SIZE;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions0SIZE");
                _OSDPartitions0SIZE = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions0SIZE");
            }
        }
        private string _OSDPartitions0SIZEUNITS;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions0SIZEUNITS {
            get {
                return _OSDPartitions0SIZEUNITS;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions0SIZEUNITS");
                _OSDPartitions0SIZEUNITS = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions0SIZEUNITS");
            }
        }
        private string _OSDPartitions0VOLUMELETTERVARIABLE;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions0VOLUMELETTERVARIABLE {
            get {
                return _OSDPartitions0VOLUMELETTERVARIABLE;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions0VOLUMELETTERVARIABLE");
                _OSDPartitions0VOLUMELETTERVARIABLE = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions0VOLUMELETTERVARIABLE");
            }
        }
        private string _OSDPartitions1TYPE;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions1TYPE {
            get {
                return _OSDPartitions1TYPE;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions1TYPE");
                _OSDPartitions1TYPE = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions1TYPE");
            }
        }
        private string _OSDPartitions1FILESYSTEM;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions1FILESYSTEM {
            get {
                return _OSDPartitions1FILESYSTEM;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions1FILESYSTEM");
                _OSDPartitions1FILESYSTEM = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions1FILESYSTEM");
            }
        }
        private string _OSDPartitions1BOOTABLE;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions1BOOTABLE {
            get {
                return _OSDPartitions1BOOTABLE;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions1BOOTABLE");
                _OSDPartitions1BOOTABLE = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions1BOOTABLE");
            }
        }
        private string _OSDPartitions1QUICKFORMAT;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions1QUICKFORMAT {
            get {
                return _OSDPartitions1QUICKFORMAT;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions1QUICKFORMAT");
                _OSDPartitions1QUICKFORMAT = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions1QUICKFORMAT");
            }
        }
        private string _OSDPartitions1VOLUMENAME;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions1VOLUMENAME {
            get {
                return _OSDPartitions1VOLUMENAME;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions1VOLUMENAME");
                _OSDPartitions1VOLUMENAME = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions1VOLUMENAME");
            }
        }
        private string _OSDPartitions1SIZE;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions1SIZE {
            get {
                return _OSDPartitions1SIZE;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions1SIZE");
                _OSDPartitions1SIZE = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions1SIZE");
            }
        }
        private string _OSDPartitions1SIZEUNITS;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions1SIZEUNITS {
            get {
                return _OSDPartitions1SIZEUNITS;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions1SIZEUNITS");
                _OSDPartitions1SIZEUNITS = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions1SIZEUNITS");
            }
        }
        private string _OSDPartitions1VOLUMELETTERVARIABLE;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSDPartitions1VOLUMELETTERVARIABLE {
            get {
                return _OSDPartitions1VOLUMELETTERVARIABLE;
            }
            set {
                this.ReportPropertyChanging("OSDPartitions1VOLUMELETTERVARIABLE");
                _OSDPartitions1VOLUMELETTERVARIABLE = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSDPartitions1VOLUMELETTERVARIABLE");
            }
        }
        private string _DoNotCreateExtraPartition;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DoNotCreateExtraPartition {
            get {
                return _DoNotCreateExtraPartition;
            }
            set {
                this.ReportPropertyChanging("DoNotCreateExtraPartition");
                _DoNotCreateExtraPartition = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DoNotCreateExtraPartition");
            }
        }
        private string _OSRoles;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSRoles {
            get {
                return _OSRoles;
            }
            set {
                this.ReportPropertyChanging("OSRoles");
                _OSRoles = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSRoles");
            }
        }
        private string _OSRoleServices;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSRoleServices {
            get {
                return _OSRoleServices;
            }
            set {
                this.ReportPropertyChanging("OSRoleServices");
                _OSRoleServices = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSRoleServices");
            }
        }
        private string _OSFeatures;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string OSFeatures {
            get {
                return _OSFeatures;
            }
            set {
                this.ReportPropertyChanging("OSFeatures");
                _OSFeatures = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("OSFeatures");
            }
        }
        private string _ReplicaOrNewDomain;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ReplicaOrNewDomain {
            get {
                return _ReplicaOrNewDomain;
            }
            set {
                this.ReportPropertyChanging("ReplicaOrNewDomain");
                _ReplicaOrNewDomain = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ReplicaOrNewDomain");
            }
        }
        private string _NewDomain;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string NewDomain {
            get {
                return _NewDomain;
            }
            set {
                this.ReportPropertyChanging("NewDomain");
                _NewDomain = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("NewDomain");
            }
        }
        private string _NewDomainDNSName;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string NewDomainDNSName {
            get {
                return _NewDomainDNSName;
            }
            set {
                this.ReportPropertyChanging("NewDomainDNSName");
                _NewDomainDNSName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("NewDomainDNSName");
            }
        }
        private string _ParentDomainDNSName;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ParentDomainDNSName {
            get {
                return _ParentDomainDNSName;
            }
            set {
                this.ReportPropertyChanging("ParentDomainDNSName");
                _ParentDomainDNSName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ParentDomainDNSName");
            }
        }
        private string _ReplicaDomainDNSName;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ReplicaDomainDNSName {
            get {
                return _ReplicaDomainDNSName;
            }
            set {
                this.ReportPropertyChanging("ReplicaDomainDNSName");
                _ReplicaDomainDNSName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ReplicaDomainDNSName");
            }
        }
        private string _ChildName;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ChildName {
            get {
                return _ChildName;
            }
            set {
                this.ReportPropertyChanging("ChildName");
                _ChildName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ChildName");
            }
        }
        private string _DomainNetBiosName;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DomainNetBiosName {
            get {
                return _DomainNetBiosName;
            }
            set {
                this.ReportPropertyChanging("DomainNetBiosName");
                _DomainNetBiosName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DomainNetBiosName");
            }
        }
        private string _ForestLevel;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ForestLevel {
            get {
                return _ForestLevel;
            }
            set {
                this.ReportPropertyChanging("ForestLevel");
                _ForestLevel = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ForestLevel");
            }
        }
        private string _DomainLevel;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DomainLevel {
            get {
                return _DomainLevel;
            }
            set {
                this.ReportPropertyChanging("DomainLevel");
                _DomainLevel = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DomainLevel");
            }
        }
        private string _AutoConfigDNS;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string AutoConfigDNS {
            get {
                return _AutoConfigDNS;
            }
            set {
                this.ReportPropertyChanging("AutoConfigDNS");
                _AutoConfigDNS = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("AutoConfigDNS");
            }
        }
        private string _ConfirmGC;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ConfirmGC {
            get {
                return _ConfirmGC;
            }
            set {
                this.ReportPropertyChanging("ConfirmGC");
                _ConfirmGC = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ConfirmGC");
            }
        }
        private string _CriticalReplicationOnly;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string CriticalReplicationOnly {
            get {
                return _CriticalReplicationOnly;
            }
            set {
                this.ReportPropertyChanging("CriticalReplicationOnly");
                _CriticalReplicationOnly = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("CriticalReplicationOnly");
            }
        }
        private string _ADDSUserName;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ADDSUserName {
            get {
                return _ADDSUserName;
            }
            set {
                this.ReportPropertyChanging("ADDSUserName");
                _ADDSUserName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ADDSUserName");
            }
        }
        private string _ADDSUserDomain;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ADDSUserDomain {
            get {
                return _ADDSUserDomain;
            }
            set {
                this.ReportPropertyChanging("ADDSUserDomain");
                _ADDSUserDomain = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ADDSUserDomain");
            }
        }
        private string _ADDSPassword;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ADDSPassword {
            get {
                return _ADDSPassword;
            }
            set {
                this.ReportPropertyChanging("ADDSPassword");
                _ADDSPassword = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ADDSPassword");
            }
        }
        private string _ReplicationSourceDC;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ReplicationSourceDC {
            get {
                return _ReplicationSourceDC;
            }
            set {
                this.ReportPropertyChanging("ReplicationSourceDC");
                _ReplicationSourceDC = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ReplicationSourceDC");
            }
        }
        private string _DatabasePath;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DatabasePath {
            get {
                return _DatabasePath;
            }
            set {
                this.ReportPropertyChanging("DatabasePath");
                _DatabasePath = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DatabasePath");
            }
        }
        private string _ADDSLogPath;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string ADDSLogPath {
            get {
                return _ADDSLogPath;
            }
            set {
                this.ReportPropertyChanging("ADDSLogPath");
                _ADDSLogPath = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("ADDSLogPath");
            }
        }
        private string _SysVolPath;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SysVolPath {
            get {
                return _SysVolPath;
            }
            set {
                this.ReportPropertyChanging("SysVolPath");
                _SysVolPath = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SysVolPath");
            }
        }
        private string _SafeModeAdminPassword;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SafeModeAdminPassword {
            get {
                return _SafeModeAdminPassword;
            }
            set {
                this.ReportPropertyChanging("SafeModeAdminPassword");
                _SafeModeAdminPassword = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SafeModeAdminPassword");
            }
        }
        private string _SiteName;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string SiteName {
            get {
                return _SiteName;
            }
            set {
                this.ReportPropertyChanging("SiteName");
                _SiteName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("SiteName");
            }
        }
        private string _DHCPServerOptionRouter;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPServerOptionRouter {
            get {
                return _DHCPServerOptionRouter;
            }
            set {
                this.ReportPropertyChanging("DHCPServerOptionRouter");
                _DHCPServerOptionRouter = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPServerOptionRouter");
            }
        }
        private string _DHCPServerOptionDNSServer;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPServerOptionDNSServer {
            get {
                return _DHCPServerOptionDNSServer;
            }
            set {
                this.ReportPropertyChanging("DHCPServerOptionDNSServer");
                _DHCPServerOptionDNSServer = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPServerOptionDNSServer");
            }
        }
        private string _DHCPServerOptionWINSServer;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPServerOptionWINSServer {
            get {
                return _DHCPServerOptionWINSServer;
            }
            set {
                this.ReportPropertyChanging("DHCPServerOptionWINSServer");
                _DHCPServerOptionWINSServer = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPServerOptionWINSServer");
            }
        }
        private string _DHCPServerOptionDNSDomain;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPServerOptionDNSDomain {
            get {
                return _DHCPServerOptionDNSDomain;
            }
            set {
                this.ReportPropertyChanging("DHCPServerOptionDNSDomain");
                _DHCPServerOptionDNSDomain = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPServerOptionDNSDomain");
            }
        }
        private string _DHCPServerOptionNBTNodeType;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPServerOptionNBTNodeType {
            get {
                return _DHCPServerOptionNBTNodeType;
            }
            set {
                this.ReportPropertyChanging("DHCPServerOptionNBTNodeType");
                _DHCPServerOptionNBTNodeType = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPServerOptionNBTNodeType");
            }
        }
        private string _DHCPServerOptionPXEClient;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPServerOptionPXEClient {
            get {
                return _DHCPServerOptionPXEClient;
            }
            set {
                this.ReportPropertyChanging("DHCPServerOptionPXEClient");
                _DHCPServerOptionPXEClient = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPServerOptionPXEClient");
            }
        }
        private string _DHCPScopes;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPScopes {
            get {
                return _DHCPScopes;
            }
            set {
                this.ReportPropertyChanging("DHCPScopes");
                _DHCPScopes = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes");
            }
        }
        private string _DHCPScopes0SubnetMask;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPScopes0SubnetMask {
            get {
                return _DHCPScopes0SubnetMask;
            }
            set {
                this.ReportPropertyChanging("DHCPScopes0SubnetMask");
                _DHCPScopes0SubnetMask = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0SubnetMask");
            }
        }
        private string _DHCPScopes0IP;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPScopes0IP {
            get {
                return _DHCPScopes0IP;
            }
            set {
                this.ReportPropertyChanging("DHCPScopes0IP");
                _DHCPScopes0IP = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0IP");
            }
        }
        private string _DHCPScopes0Name;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPScopes0Name {
            get {
                return _DHCPScopes0Name;
            }
            set {
                this.ReportPropertyChanging("DHCPScopes0Name");
                _DHCPScopes0Name = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0Name");
            }
        }
        private string _DHCPScopes0Description;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPScopes0Description {
            get {
                return _DHCPScopes0Description;
            }
            set {
                this.ReportPropertyChanging("DHCPScopes0Description");
                _DHCPScopes0Description = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0Description");
            }
        }
        private string _DHCPScopes0StartIP;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPScopes0StartIP {
            get {
                return _DHCPScopes0StartIP;
            }
            set {
                this.ReportPropertyChanging("DHCPScopes0StartIP");
                _DHCPScopes0StartIP = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0StartIP");
            }
        }
        private string _DHCPScopes0EndIP;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPScopes0EndIP {
            get {
                return _DHCPScopes0EndIP;
            }
            set {
                this.ReportPropertyChanging("DHCPScopes0EndIP");
                _DHCPScopes0EndIP = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0EndIP");
            }
        }
        private string _DHCPScopes0ExcludeStartIP;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPScopes0ExcludeStartIP {
            get {
                return _DHCPScopes0ExcludeStartIP;
            }
            set {
                this.ReportPropertyChanging("DHCPScopes0ExcludeStartIP");
                _DHCPScopes0ExcludeStartIP = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0ExcludeStartIP");
            }
        }
        private string _DHCPScopes0ExcludeEndIP;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPScopes0ExcludeEndIP {
            get {
                return _DHCPScopes0ExcludeEndIP;
            }
            set {
                this.ReportPropertyChanging("DHCPScopes0ExcludeEndIP");
                _DHCPScopes0ExcludeEndIP = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0ExcludeEndIP");
            }
        }
        private string _DHCPScopes0OptionRouter;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPScopes0OptionRouter {
            get {
                return _DHCPScopes0OptionRouter;
            }
            set {
                this.ReportPropertyChanging("DHCPScopes0OptionRouter");
                _DHCPScopes0OptionRouter = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0OptionRouter");
            }
        }
        private string _DHCPScopes0OptionDNSServer;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPScopes0OptionDNSServer {
            get {
                return _DHCPScopes0OptionDNSServer;
            }
            set {
                this.ReportPropertyChanging("DHCPScopes0OptionDNSServer");
                _DHCPScopes0OptionDNSServer = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0OptionDNSServer");
            }
        }
        private string _DHCPScopes0OptionWINSServer;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPScopes0OptionWINSServer {
            get {
                return _DHCPScopes0OptionWINSServer;
            }
            set {
                this.ReportPropertyChanging("DHCPScopes0OptionWINSServer");
                _DHCPScopes0OptionWINSServer = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0OptionWINSServer");
            }
        }
        private string _DHCPScopes0OptionDNSDomainName;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPScopes0OptionDNSDomainName {
            get {
                return _DHCPScopes0OptionDNSDomainName;
            }
            set {
                this.ReportPropertyChanging("DHCPScopes0OptionDNSDomainName");
                _DHCPScopes0OptionDNSDomainName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0OptionDNSDomainName");
            }
        }
        private string _DHCPScopes0OptionNBTNodeType;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPScopes0OptionNBTNodeType {
            get {
                return _DHCPScopes0OptionNBTNodeType;
            }
            set {
                this.ReportPropertyChanging("DHCPScopes0OptionNBTNodeType");
                _DHCPScopes0OptionNBTNodeType = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0OptionNBTNodeType");
            }
        }
        private string _DHCPScopes0OptionLease;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPScopes0OptionLease {
            get {
                return _DHCPScopes0OptionLease;
            }
            set {
                this.ReportPropertyChanging("DHCPScopes0OptionLease");
                _DHCPScopes0OptionLease = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0OptionLease");
            }
        }
        private string _DHCPScopes0OptionPXEClient;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DHCPScopes0OptionPXEClient {
            get {
                return _DHCPScopes0OptionPXEClient;
            }
            set {
                this.ReportPropertyChanging("DHCPScopes0OptionPXEClient");
                _DHCPScopes0OptionPXEClient = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DHCPScopes0OptionPXEClient");
            }
        }
        private string _DNSZones;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DNSZones {
            get {
                return _DNSZones;
            }
            set {
                this.ReportPropertyChanging("DNSZones");
                _DNSZones = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSZones");
            }
        }
        private string _DNSZones0Name;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DNSZones0Name {
            get {
                return _DNSZones0Name;
            }
            set {
                this.ReportPropertyChanging("DNSZones0Name");
                _DNSZones0Name = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSZones0Name");
            }
        }
        private string _DNSZones0Type;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DNSZones0Type {
            get {
                return _DNSZones0Type;
            }
            set {
                this.ReportPropertyChanging("DNSZones0Type");
                _DNSZones0Type = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSZones0Type");
            }
        }
        private string _DNSZones0MasterIP;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DNSZones0MasterIP {
            get {
                return _DNSZones0MasterIP;
            }
            set {
                this.ReportPropertyChanging("DNSZones0MasterIP");
                _DNSZones0MasterIP = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSZones0MasterIP");
            }
        }
        private string _DNSZones0DirectoryPartition;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DNSZones0DirectoryPartition {
            get {
                return _DNSZones0DirectoryPartition;
            }
            set {
                this.ReportPropertyChanging("DNSZones0DirectoryPartition");
                _DNSZones0DirectoryPartition = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSZones0DirectoryPartition");
            }
        }
        private string _DNSZones0FileName;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DNSZones0FileName {
            get {
                return _DNSZones0FileName;
            }
            set {
                this.ReportPropertyChanging("DNSZones0FileName");
                _DNSZones0FileName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSZones0FileName");
            }
        }
        private string _DNSZones0Scavenge;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DNSZones0Scavenge {
            get {
                return _DNSZones0Scavenge;
            }
            set {
                this.ReportPropertyChanging("DNSZones0Scavenge");
                _DNSZones0Scavenge = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSZones0Scavenge");
            }
        }
        private string _DNSZones0Update;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DNSZones0Update {
            get {
                return _DNSZones0Update;
            }
            set {
                this.ReportPropertyChanging("DNSZones0Update");
                _DNSZones0Update = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSZones0Update");
            }
        }
        private string _DNSServerOptionDisableRecursion;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DNSServerOptionDisableRecursion {
            get {
                return _DNSServerOptionDisableRecursion;
            }
            set {
                this.ReportPropertyChanging("DNSServerOptionDisableRecursion");
                _DNSServerOptionDisableRecursion = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSServerOptionDisableRecursion");
            }
        }
        private string _DNSServerOptionBINDSecondaries;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DNSServerOptionBINDSecondaries {
            get {
                return _DNSServerOptionBINDSecondaries;
            }
            set {
                this.ReportPropertyChanging("DNSServerOptionBINDSecondaries");
                _DNSServerOptionBINDSecondaries = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSServerOptionBINDSecondaries");
            }
        }
        private string _DNSServerOptionFailOnLoad;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DNSServerOptionFailOnLoad {
            get {
                return _DNSServerOptionFailOnLoad;
            }
            set {
                this.ReportPropertyChanging("DNSServerOptionFailOnLoad");
                _DNSServerOptionFailOnLoad = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSServerOptionFailOnLoad");
            }
        }
        private string _DNSServerOptionEnableRoundRobin;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DNSServerOptionEnableRoundRobin {
            get {
                return _DNSServerOptionEnableRoundRobin;
            }
            set {
                this.ReportPropertyChanging("DNSServerOptionEnableRoundRobin");
                _DNSServerOptionEnableRoundRobin = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSServerOptionEnableRoundRobin");
            }
        }
        private string _DNSServerOptionEnableNetmaskOrdering;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DNSServerOptionEnableNetmaskOrdering {
            get {
                return _DNSServerOptionEnableNetmaskOrdering;
            }
            set {
                this.ReportPropertyChanging("DNSServerOptionEnableNetmaskOrdering");
                _DNSServerOptionEnableNetmaskOrdering = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSServerOptionEnableNetmaskOrdering");
            }
        }
        private string _DNSServerOptionEnableSecureCache;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DNSServerOptionEnableSecureCache {
            get {
                return _DNSServerOptionEnableSecureCache;
            }
            set {
                this.ReportPropertyChanging("DNSServerOptionEnableSecureCache");
                _DNSServerOptionEnableSecureCache = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSServerOptionEnableSecureCache");
            }
        }
        private string _DNSServerOptionNameCheckFlag;
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string DNSServerOptionNameCheckFlag {
            get {
                return _DNSServerOptionNameCheckFlag;
            }
            set {
                this.ReportPropertyChanging("DNSServerOptionNameCheckFlag");
                _DNSServerOptionNameCheckFlag = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("DNSServerOptionNameCheckFlag");
            }
        }
    }
}
