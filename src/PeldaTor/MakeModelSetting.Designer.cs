#pragma warning disable 1591

using System.Data.Objects.DataClasses;

namespace PeldaTor {
	[global::System.Serializable()]
	[global::System.Runtime.Serialization.DataContractAttribute(IsReference=true)]
	[global::System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="MakeModelSetting")]
	
	public class MakeModelSetting : global::System.Data.Objects.DataClasses.EntityObject
	{
		#region Factory Method
		
		/// <summary>
		/// Creates a new MakeModelSetting object.
		/// </summary>
		/// <param name="type">The type for this MakeModelSetting, which is the key used to identify this MakeModelSetting within a MakeModelSettings list.</param>
		/// <param name="id">The id for this MakeModelSetting, which is the key used to identify this MakeModelSetting within a MakeModelSettings list.</param>
		/// <param name="oSInstall">The oSInstall for this MakeModelSetting, which is the key used to identify this MakeModelSetting within a MakeModelSettings list.</param>
		public static MakeModelSetting CreateMakeModelSetting(global::System.String type, global::System.Int32 id, global::System.String oSInstall)
		{
			MakeModelSetting makeModelSetting = new MakeModelSetting();
			makeModelSetting.Type = type;
			makeModelSetting.ID = id;
			makeModelSetting.OSInstall = oSInstall;
			return makeModelSetting;
		}

		#endregion

		#region Primitive Properties
		
		private string _Make;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
		public string Make
		{
			get
			{
				return _Make;
			}
			set
			{
                ReportPropertyChanging("Make");
				_Make = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Make");
			}
		}
		
		private string _Model;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
		public string Model
		{
			get
			{
				return _Model;
			}
			set
			{
                ReportPropertyChanging("Model");
				_Model = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Model");
			}
		}
		
		private string _Type;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = true, IsNullable = false)]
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
		
		private int _ID;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = true, IsNullable = false)]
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
		
		private string _UserID;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _UserDomain;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _UserPassword;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _UDShare;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _UDDir;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _UDProfiles;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SLShare;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SLShareDynamicLogging;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _EventShare;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSInstall;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = true, IsNullable = false)]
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
		
		private string _ComputerName;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDComputerName;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _Home_Page;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _JoinDomain;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _JoinWorkGroup;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DomainAdmin;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DomainAdminDomain;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DomainAdminPassword;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _MachineObjectOU;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDINSTALLSILENT;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDINSTALLPACKAGE;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDINSTALLPROGRAM;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDNEWMACHINENAME;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ScanStateArgs;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _LoadStateArgs;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ComputerBackupLocation;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _BackupShare;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _BackupDir;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _UserDataLocation;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DoCapture;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ProductKey;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OverrideProductKey;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _WDSServer;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _CaptureGroups;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _AdminPassword;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OrgName;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _FullName;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _TimeZone;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _TimeZoneName;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _TaskSequenceID;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _BuildID;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _KeyboardLocale;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _InputLocale;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _UserLocale;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SystemLocale;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _UILanguage;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _Xresolution;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _Yresolution;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _BitsPerPel;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _Vrefresh;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _AreaCode;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _CountryCode;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _LongDistanceAccess;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _Dialing;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDBitlockerMode;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _BdeInstallSuppress;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _BdeInstall;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDBitLockerStartupKeyDrive;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDBitLockerCreateRecoveryPassword;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDBitLockerWaitForEncryption;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _BDEWaitForEncryption;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _BdeDriveLetter;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _BdeDriveSize;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _BdePin;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _BdeRecoveryKey;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _BdeKeyLocation;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _TpmOwnerPassword;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDBitLockerRecoveryPassword;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDBitLockerStartupKey;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDMP;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDSITECODE;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DriverGroup;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ServerA;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ServerB;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ServerC;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ResourceRoot;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _FinishAction;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SMSTSRunCommandLineUserName;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SMSTSRunCommandLineUserPassword;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _USMTConfigFile;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _WipeDisk;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _C_SMSTSORGNAME;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _WsusServer;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _USMT3;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DriverSelectionProfile;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _PackageSelectionProfile;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _WizardSelectionProfile;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _AutoMode;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _AutoUsers;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ApplicationSuccessCodes;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _BackupFile;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipWizard;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipCapture;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipAdminPassword;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipApplications;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipAppsOnUpgrade;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipComputerBackup;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipDomainMembership;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipComputerName;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipDeploymentType;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipUserData;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipPackageDisplay;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipLocaleSelection;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipProductKey;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipSummary;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipFinalSummary;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipBDDWelcome;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipTimeZone;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipBuild;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipTaskSequence;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipBitLocker;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipBitLockerDetails;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SkipDestinationDisk;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DestinationDisk;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DestinationPartition;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapterCount;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0Name;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0MacAddress;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0EnableDHCP;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0IPAddressList;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0SubnetMask;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0Gateways;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0GatewayCostMetric;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0DNSServerList;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0DNSSuffix;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0EnableDNSRegistration;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0EnableFullDNSRegistration;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0EnableLMHOSTS;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0EnableWINS;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0TcpipNetbiosOptions;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0WINSServerList;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0EnableTCPIPFiltering;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0TCPFilterPortList;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0UDPFilterPortList;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDAdapter0IPProtocolFilterList;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDDiskIndex;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions0TYPE;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions0FILESYSTEM;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions0BOOTABLE;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions0QUICKFORMAT;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions0VOLUMENAME;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions0SIZE;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions0SIZEUNITS;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions0VOLUMELETTERVARIABLE;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions1TYPE;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions1FILESYSTEM;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions1BOOTABLE;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions1QUICKFORMAT;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions1VOLUMENAME;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions1SIZE;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions1SIZEUNITS;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSDPartitions1VOLUMELETTERVARIABLE;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DoNotCreateExtraPartition;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSRoles;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSRoleServices;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _OSFeatures;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ReplicaOrNewDomain;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _NewDomain;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _NewDomainDNSName;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ParentDomainDNSName;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ReplicaDomainDNSName;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ChildName;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DomainNetBiosName;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ForestLevel;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DomainLevel;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _AutoConfigDNS;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ConfirmGC;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _CriticalReplicationOnly;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ADDSUserName;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ADDSUserDomain;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ADDSPassword;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ReplicationSourceDC;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DatabasePath;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _ADDSLogPath;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SysVolPath;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SafeModeAdminPassword;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _SiteName;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPServerOptionRouter;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPServerOptionDNSServer;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPServerOptionWINSServer;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPServerOptionDNSDomain;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPServerOptionNBTNodeType;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPServerOptionPXEClient;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPScopes;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPScopes0SubnetMask;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPScopes0IP;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPScopes0Name;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPScopes0Description;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPScopes0StartIP;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPScopes0EndIP;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPScopes0ExcludeStartIP;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPScopes0ExcludeEndIP;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPScopes0OptionRouter;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPScopes0OptionDNSServer;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPScopes0OptionWINSServer;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPScopes0OptionDNSDomainName;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPScopes0OptionNBTNodeType;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPScopes0OptionLease;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DHCPScopes0OptionPXEClient;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DNSZones;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DNSZones0Name;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DNSZones0Type;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DNSZones0MasterIP;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DNSZones0DirectoryPartition;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DNSZones0FileName;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DNSZones0Scavenge;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DNSZones0Update;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DNSServerOptionDisableRecursion;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DNSServerOptionBINDSecondaries;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DNSServerOptionFailOnLoad;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DNSServerOptionEnableRoundRobin;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DNSServerOptionEnableNetmaskOrdering;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DNSServerOptionEnableSecureCache;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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
		
		private string _DNSServerOptionNameCheckFlag;

        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty = false, IsNullable = true)]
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

		#endregion

	}
}

#pragma warning restore 1591
