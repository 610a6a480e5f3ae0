[assembly: global::System.Data.Objects.DataClasses.EdmSchemaAttribute()]
[assembly: global::System.Data.Objects.DataClasses.EdmRelationshipAttribute("MDT2010U1Model", "FK_LocationIdentity", "LocationIdentity", global::System.Data.Metadata.Edm.RelationshipMultiplicity.One, typeof(PeldaTor.LocationIdentity), "LocationIdentity_DefaultGateway", global::System.Data.Metadata.Edm.RelationshipMultiplicity.Many, typeof(PeldaTor.LocationIdentity_DefaultGateway), true)]

namespace PeldaTor
{
using System;
using System.Data.EntityClient;
using System.Data.Objects;
using System.Data.Objects.DataClasses;
using System.Runtime.Serialization;

public partial class MDT2010U1Entities : ObjectContext
{
    private ObjectSet<ComputerIdentity> _ComputerIdentities;
    private ObjectSet<LocationIdentity> _LocationIdentities;
    private ObjectSet<LocationIdentity_DefaultGateway> _LocationIdentity_DefaultGateway;
    private ObjectSet<MakeModelIdentity> _MakeModelIdentities;
    private ObjectSet<RoleIdentity> _RoleIdentities;
    private ObjectSet<Setting> _Settings;
    private ObjectSet<Settings_Administrators> _Settings_Administrators;
    private ObjectSet<Settings_Applications> _Settings_Applications;
    private ObjectSet<Settings_Packages> _Settings_Packages;
    private ObjectSet<Settings_Roles> _Settings_Roles;
    private ObjectSet<ComputerAdministrator> _ComputerAdministrators;
    private ObjectSet<ComputerApplication> _ComputerApplications;
    private ObjectSet<ComputerPackage> _ComputerPackages;
    private ObjectSet<ComputerRole> _ComputerRoles;
    private ObjectSet<ComputerSetting> _ComputerSettings;
    private ObjectSet<LocationAdministrator> _LocationAdministrators;
    private ObjectSet<LocationApplication> _LocationApplications;
    private ObjectSet<LocationPackage> _LocationPackages;
    private ObjectSet<LocationRole> _LocationRoles;
    private ObjectSet<Location> _Locations;
    private ObjectSet<LocationSetting> _LocationSettings;
    private ObjectSet<MakeModelAdministrator> _MakeModelAdministrators;
    private ObjectSet<MakeModelApplication> _MakeModelApplications;
    private ObjectSet<MakeModelPackage> _MakeModelPackages;
    private ObjectSet<MakeModelRole> _MakeModelRoles;
    private ObjectSet<MakeModelSetting> _MakeModelSettings;
    private ObjectSet<RoleAdministrator> _RoleAdministrators;
    private ObjectSet<RoleApplication> _RoleApplications;
    private ObjectSet<RolePackage> _RolePackages;
    private ObjectSet<RoleSetting> _RoleSettings;
    public MDT2010U1Entities() :
            base("name=MDT2010U1Entities", "MDT2010U1Entities")
    {
        this.ContextOptions.LazyLoadingEnabled = true;
    }

    public MDT2010U1Entities(string connectionString) :
            base(connectionString, "MDT2010U1Entities")
    {
        this.ContextOptions.LazyLoadingEnabled = true;
    }

    public MDT2010U1Entities(EntityConnection connection) :
            base(connection, "MDT2010U1Entities")
    {
        this.ContextOptions.LazyLoadingEnabled = true;
    }
    public ObjectSet<ComputerIdentity> ComputerIdentities
    {
        get
        {
            if ((_ComputerIdentities == null))
            {
                _ComputerIdentities = base.CreateObjectSet<ComputerIdentity>("ComputerIdentities");
            }
            return _ComputerIdentities;
        }
    }

    public ObjectSet<LocationIdentity> LocationIdentities
    {
        get
        {
            if ((_LocationIdentities == null))
            {
                _LocationIdentities = base.CreateObjectSet<LocationIdentity>("LocationIdentities");
            }
            return _LocationIdentities;
        }
    }

    public ObjectSet<LocationIdentity_DefaultGateway> LocationIdentity_DefaultGateway
    {
        get
        {
            if ((_LocationIdentity_DefaultGateway == null))
            {
                _LocationIdentity_DefaultGateway = base.CreateObjectSet<LocationIdentity_DefaultGateway>("LocationIdentity_DefaultGateway");
            }
            return _LocationIdentity_DefaultGateway;
        }
    }

    public ObjectSet<MakeModelIdentity> MakeModelIdentities
    {
        get
        {
            if ((_MakeModelIdentities == null))
            {
                _MakeModelIdentities = base.CreateObjectSet<MakeModelIdentity>("MakeModelIdentities");
            }
            return _MakeModelIdentities;
        }
    }

    public ObjectSet<RoleIdentity> RoleIdentities
    {
        get
        {
            if ((_RoleIdentities == null))
            {
                _RoleIdentities = base.CreateObjectSet<RoleIdentity>("RoleIdentities");
            }
            return _RoleIdentities;
        }
    }

    public ObjectSet<Setting> Settings
    {
        get
        {
            if ((_Settings == null))
            {
                _Settings = base.CreateObjectSet<Setting>("Settings");
            }
            return _Settings;
        }
    }
    public ObjectSet<Settings_Administrators> Settings_Administrators
    {
        get
        {
            if ((_Settings_Administrators == null))
            {
                _Settings_Administrators = base.CreateObjectSet<Settings_Administrators>("Settings_Administrators");
            }
            return _Settings_Administrators;
        }
    }

    public ObjectSet<Settings_Applications> Settings_Applications
    {
        get
        {
            if ((_Settings_Applications == null))
            {
                _Settings_Applications = base.CreateObjectSet<Settings_Applications>("Settings_Applications");
            }
            return _Settings_Applications;
        }
    }

    public ObjectSet<Settings_Packages> Settings_Packages
    {
        get
        {
            if ((_Settings_Packages == null))
            {
                _Settings_Packages = base.CreateObjectSet<Settings_Packages>("Settings_Packages");
            }
            return _Settings_Packages;
        }
    }

    public ObjectSet<Settings_Roles> Settings_Roles
    {
        get
        {
            if ((_Settings_Roles == null))
            {
                _Settings_Roles = base.CreateObjectSet<Settings_Roles>("Settings_Roles");
            }
            return _Settings_Roles;
        }
    }

    public ObjectSet<ComputerAdministrator> ComputerAdministrators
    {
        get
        {
            if ((_ComputerAdministrators == null))
            {
                _ComputerAdministrators = base.CreateObjectSet<ComputerAdministrator>("ComputerAdministrators");
            }
            return _ComputerAdministrators;
        }
    }

    public ObjectSet<ComputerApplication> ComputerApplications
    {
        get
        {
            if ((_ComputerApplications == null))
            {
                _ComputerApplications = base.CreateObjectSet<ComputerApplication>("ComputerApplications");
            }
            return _ComputerApplications;
        }
    }

    public ObjectSet<ComputerPackage> ComputerPackages
    {
        get
        {
            if ((_ComputerPackages == null))
            {
                _ComputerPackages = base.CreateObjectSet<ComputerPackage>("ComputerPackages");
            }
            return _ComputerPackages;
        }
    }

    public ObjectSet<ComputerRole> ComputerRoles
    {
        get
        {
            if ((_ComputerRoles == null))
            {
                _ComputerRoles = base.CreateObjectSet<ComputerRole>("ComputerRoles");
            }
            return _ComputerRoles;
        }
    }

    public ObjectSet<ComputerSetting> ComputerSettings
    {
        get
        {
            if ((_ComputerSettings == null))
            {
                _ComputerSettings = base.CreateObjectSet<ComputerSetting>("ComputerSettings");
            }
            return _ComputerSettings;
        }
    }
    public ObjectSet<LocationAdministrator> LocationAdministrators
    {
        get
        {
            if ((_LocationAdministrators == null))
            {
                _LocationAdministrators = base.CreateObjectSet<LocationAdministrator>("LocationAdministrators");
            }
            return _LocationAdministrators;
        }
    }

    public ObjectSet<LocationApplication> LocationApplications
    {
        get
        {
            if ((_LocationApplications == null))
            {
                _LocationApplications = base.CreateObjectSet<LocationApplication>("LocationApplications");
            }
            return _LocationApplications;
        }
    }

    public ObjectSet<LocationPackage> LocationPackages
    {
        get
        {
            if ((_LocationPackages == null))
            {
                _LocationPackages = base.CreateObjectSet<LocationPackage>("LocationPackages");
            }
            return _LocationPackages;
        }
    }

    public ObjectSet<LocationRole> LocationRoles
    {
        get
        {
            if ((_LocationRoles == null))
            {
                _LocationRoles = base.CreateObjectSet<LocationRole>("LocationRoles");
            }
            return _LocationRoles;
        }
    }

    public ObjectSet<Location> Locations
    {
        get
        {
            if ((_Locations == null))
            {
                _Locations = base.CreateObjectSet<Location>("Locations");
            }
            return _Locations;
        }
    }

    public ObjectSet<LocationSetting> LocationSettings
    {
        get
        {
            if ((_LocationSettings == null))
            {
                _LocationSettings = base.CreateObjectSet<LocationSetting>("LocationSettings");
            }
            return _LocationSettings;
        }
    }
    public ObjectSet<MakeModelAdministrator> MakeModelAdministrators
    {
        get
        {
            if ((_MakeModelAdministrators == null))
            {
                _MakeModelAdministrators = base.CreateObjectSet<MakeModelAdministrator>("MakeModelAdministrators");
            }
            return _MakeModelAdministrators;
        }
    }

    public ObjectSet<MakeModelApplication> MakeModelApplications
    {
        get
        {
            if ((_MakeModelApplications == null))
            {
                _MakeModelApplications = base.CreateObjectSet<MakeModelApplication>("MakeModelApplications");
            }
            return _MakeModelApplications;
        }
    }

    public ObjectSet<MakeModelPackage> MakeModelPackages
    {
        get
        {
            if ((_MakeModelPackages == null))
            {
                _MakeModelPackages = base.CreateObjectSet<MakeModelPackage>("MakeModelPackages");
            }
            return _MakeModelPackages;
        }
    }

    public ObjectSet<MakeModelRole> MakeModelRoles
    {
        get
        {
            if ((_MakeModelRoles == null))
            {
                _MakeModelRoles = base.CreateObjectSet<MakeModelRole>("MakeModelRoles");
            }
            return _MakeModelRoles;
        }
    }

    public ObjectSet<MakeModelSetting> MakeModelSettings
    {
        get
        {
            if ((_MakeModelSettings == null))
            {
                _MakeModelSettings = base.CreateObjectSet<MakeModelSetting>("MakeModelSettings");
            }
            return _MakeModelSettings;
        }
    }
    public ObjectSet<RoleAdministrator> RoleAdministrators
    {
        get
        {
            if ((_RoleAdministrators == null))
            {
                _RoleAdministrators = base.CreateObjectSet<RoleAdministrator>("RoleAdministrators");
            }
            return _RoleAdministrators;
        }
    }

    public ObjectSet<RoleApplication> RoleApplications
    {
        get
        {
            if ((_RoleApplications == null))
            {
                _RoleApplications = base.CreateObjectSet<RoleApplication>("RoleApplications");
            }
            return _RoleApplications;
        }
    }

    public ObjectSet<RolePackage> RolePackages
    {
        get
        {
            if ((_RolePackages == null))
            {
                _RolePackages = base.CreateObjectSet<RolePackage>("RolePackages");
            }
            return _RolePackages;
        }
    }

    public ObjectSet<RoleSetting> RoleSettings
    {
        get
        {
            if ((_RoleSettings == null))
            {
                _RoleSettings = base.CreateObjectSet<RoleSetting>("RoleSettings");
            }
            return _RoleSettings;
        }
    }
    public void AddToComputerIdentities(ComputerIdentity computerIdentity)
    {
        base.AddObject("ComputerIdentities", computerIdentity);
    }

    public void AddToLocationIdentities(LocationIdentity locationIdentity)
    {
        base.AddObject("LocationIdentities", locationIdentity);
    }

    public void AddToLocationIdentity_DefaultGateway(LocationIdentity_DefaultGateway locationIdentity_DefaultGateway)
    {
        base.AddObject("LocationIdentity_DefaultGateway", locationIdentity_DefaultGateway);
    }

    public void AddToMakeModelIdentities(MakeModelIdentity makeModelIdentity)
    {
        base.AddObject("MakeModelIdentities", makeModelIdentity);
    }

    public void AddToRoleIdentities(RoleIdentity roleIdentity)
    {
        base.AddObject("RoleIdentities", roleIdentity);
    }

    public void AddToSettings(Setting setting)
    {
        base.AddObject("Settings", setting);
    }
    public void AddToSettings_Administrators(Settings_Administrators settings_Administrators)
    {
        base.AddObject("Settings_Administrators", settings_Administrators);
    }

    public void AddToSettings_Applications(Settings_Applications settings_Applications)
    {
        base.AddObject("Settings_Applications", settings_Applications);
    }

    public void AddToSettings_Packages(Settings_Packages settings_Packages)
    {
        base.AddObject("Settings_Packages", settings_Packages);
    }

    public void AddToSettings_Roles(Settings_Roles settings_Roles)
    {
        base.AddObject("Settings_Roles", settings_Roles);
    }

    public void AddToComputerAdministrators(ComputerAdministrator computerAdministrator)
    {
        base.AddObject("ComputerAdministrators", computerAdministrator);
    }

    public void AddToComputerApplications(ComputerApplication computerApplication)
    {
        base.AddObject("ComputerApplications", computerApplication);
    }

    public void AddToComputerPackages(ComputerPackage computerPackage)
    {
        base.AddObject("ComputerPackages", computerPackage);
    }

    public void AddToComputerRoles(ComputerRole computerRole)
    {
        base.AddObject("ComputerRoles", computerRole);
    }

    public void AddToComputerSettings(ComputerSetting computerSetting)
    {
        base.AddObject("ComputerSettings", computerSetting);
    }
    public void AddToLocationAdministrators(LocationAdministrator locationAdministrator)
    {
        base.AddObject("LocationAdministrators", locationAdministrator);
    }

    public void AddToLocationApplications(LocationApplication locationApplication)
    {
        base.AddObject("LocationApplications", locationApplication);
    }

    public void AddToLocationPackages(LocationPackage locationPackage)
    {
        base.AddObject("LocationPackages", locationPackage);
    }

    public void AddToLocationRoles(LocationRole locationRole)
    {
        base.AddObject("LocationRoles", locationRole);
    }

    public void AddToLocations(Location location)
    {
        base.AddObject("Locations", location);
    }

    public void AddToLocationSettings(LocationSetting locationSetting)
    {
        base.AddObject("LocationSettings", locationSetting);
    }
    public void AddToMakeModelAdministrators(MakeModelAdministrator makeModelAdministrator)
    {
        base.AddObject("MakeModelAdministrators", makeModelAdministrator);
    }

    public void AddToMakeModelApplications(MakeModelApplication makeModelApplication)
    {
        base.AddObject("MakeModelApplications", makeModelApplication);
    }

    public void AddToMakeModelPackages(MakeModelPackage makeModelPackage)
    {
        base.AddObject("MakeModelPackages", makeModelPackage);
    }

    public void AddToMakeModelRoles(MakeModelRole makeModelRole)
    {
        base.AddObject("MakeModelRoles", makeModelRole);
    }

    public void AddToMakeModelSettings(MakeModelSetting makeModelSetting)
    {
        base.AddObject("MakeModelSettings", makeModelSetting);
    }
    public void AddToRoleAdministrators(RoleAdministrator roleAdministrator)
    {
        base.AddObject("RoleAdministrators", roleAdministrator);
    }

    public void AddToRoleApplications(RoleApplication roleApplication)
    {
        base.AddObject("RoleApplications", roleApplication);
    }

    public void AddToRolePackages(RolePackage rolePackage)
    {
        base.AddObject("RolePackages", rolePackage);
    }

    public void AddToRoleSettings(RoleSetting roleSetting)
    {
        base.AddObject("RoleSettings", roleSetting);
    }
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    public ObjectResult<PackageMapping> RetrievePackages(string macAddress)
    {
        ObjectParameter macAddressParameter;
        if ((macAddress != null))
        {
            macAddressParameter = new ObjectParameter("MacAddress", macAddress);
        }
        else
        {
            macAddressParameter = new ObjectParameter("MacAddress", typeof(string));
        }
        return base.ExecuteFunction<PackageMapping>("RetrievePackages", macAddressParameter);
    }
}
[Serializable()]
[DataContract(IsReference=true)]
[EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="ComputerAdministrator")]
public partial class ComputerAdministrator : EntityObject
{
    #region Factory Method
    /// <summary>
    /// Create a new ComputerAdministrator object.
    /// </summary>
    /// <param name="type">Initial value of the Type property.</param>
    /// <param name="id">Initial value of the ID property.</param>
    /// <param name="sequence">Initial value of the Sequence property.</param>
    public static ComputerAdministrator CreateComputerAdministrator(string type, int id, int sequence)
    {
        ComputerAdministrator computerAdministrator = new ComputerAdministrator();
        computerAdministrator.Type = type;
        computerAdministrator.ID = id;
        computerAdministrator.Sequence = sequence;
        return computerAdministrator;
    }
    #endregion

    #region Primitive Properties
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [DataMember()]
    [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    public string AssetTag
    {
        get
        {
            return _AssetTag;
        }
        set
        {
            OnAssetTagChanging(value);
            ReportPropertyChanging("AssetTag");
            _AssetTag = StructuralObject.SetValidValue(value, true);
            ReportPropertyChanged("AssetTag");
            OnAssetTagChanged();
        }
    }
    private string _AssetTag;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the AssetTag property is changing.
    /// </summary>
    partial void OnAssetTagChanging(string value);

    /// <summary>
    /// Called when the AssetTag property is changed.
    /// </summary>
    partial void OnAssetTagChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    [DataMember()]
    public string UUID
    {
        get
        {
            return _UUID;
        }
        set
        {
            OnUUIDChanging(value);
            ReportPropertyChanging("UUID");
            _UUID = StructuralObject.SetValidValue(value, true);
            ReportPropertyChanged("UUID");
            OnUUIDChanged();
        }
    }
    private string _UUID;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the UUID property is changing.
    /// </summary>
    partial void OnUUIDChanging(string value);

    /// <summary>
    /// Called when the UUID property is changed.
    /// </summary>
    partial void OnUUIDChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [DataMember()]
    [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    public string SerialNumber
    {
        get
        {
            return _SerialNumber;
        }
        set
        {
            OnSerialNumberChanging(value);
            ReportPropertyChanging("SerialNumber");
            _SerialNumber = StructuralObject.SetValidValue(value, true);
            ReportPropertyChanged("SerialNumber");
            OnSerialNumberChanged();
        }
    }
    private string _SerialNumber;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the SerialNumber property is changing.
    /// </summary>
    partial void OnSerialNumberChanging(string value);

    /// <summary>
    /// Called when the SerialNumber property is changed.
    /// </summary>
    partial void OnSerialNumberChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    [DataMember()]
    public string MacAddress
    {
        get
        {
            return _MacAddress;
        }
        set
        {
            OnMacAddressChanging(value);
            ReportPropertyChanging("MacAddress");
            _MacAddress = StructuralObject.SetValidValue(value, true);
            ReportPropertyChanged("MacAddress");
            OnMacAddressChanged();
        }
    }
    private string _MacAddress;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the MacAddress property is changing.
    /// </summary>
    partial void OnMacAddressChanging(string value);

    /// <summary>
    /// Called when the MacAddress property is changed.
    /// </summary>
    partial void OnMacAddressChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [DataMember()]
    [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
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
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the Type property is changing.
    /// </summary>
    partial void OnTypeChanging(string value);

    /// <summary>
    /// Called when the Type property is changed.
    /// </summary>
    partial void OnTypeChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [DataMember()]
    [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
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
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the ID property is changing.
    /// </summary>
    partial void OnIDChanging(int value);

    /// <summary>
    /// Called when the ID property is changed.
    /// </summary>
    partial void OnIDChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
    [DataMember()]
    public int Sequence
    {
        get
        {
            return _Sequence;
        }
        set
        {
            if (_Sequence != value)
            {
                OnSequenceChanging(value);
                ReportPropertyChanging("Sequence");
                _Sequence = StructuralObject.SetValidValue(value);
                ReportPropertyChanged("Sequence");
                OnSequenceChanged();
            }
        }
    }
    private int _Sequence;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the Sequence property is changing.
    /// </summary>
    partial void OnSequenceChanging(int value);

    /// <summary>
    /// Called when the Sequence property is changed.
    /// </summary>
    partial void OnSequenceChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    [DataMember()]
    public string Administrators
    {
        get
        {
            return _Administrators;
        }
        set
        {
            OnAdministratorsChanging(value);
            ReportPropertyChanging("Administrators");
            _Administrators = StructuralObject.SetValidValue(value, true);
            ReportPropertyChanged("Administrators");
            OnAdministratorsChanged();
        }
    }
    private string _Administrators;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the Administrators property is changing.
    /// </summary>
    partial void OnAdministratorsChanging(string value);

    /// <summary>
    /// Called when the Administrators property is changed.
    /// </summary>
    partial void OnAdministratorsChanged();

    #endregion

    #endregion

}

[Serializable()]
[DataContract(IsReference=true)]
[EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="ComputerApplication")]
public partial class ComputerApplication : EntityObject
{
    #region Factory Method
    /// <summary>
    /// Create a new ComputerApplication object.
    /// </summary>
    /// <param name="type">Initial value of the Type property.</param>
    /// <param name="id">Initial value of the ID property.</param>
    /// <param name="sequence">Initial value of the Sequence property.</param>
    public static ComputerApplication CreateComputerApplication(string type, int id, int sequence)
    {
        ComputerApplication computerApplication = new ComputerApplication();
        computerApplication.Type = type;
        computerApplication.ID = id;
        computerApplication.Sequence = sequence;
        return computerApplication;
    }
    #endregion

    #region Primitive Properties
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    [DataMember()]
    public string AssetTag
    {
        get
        {
            return _AssetTag;
        }
        set
        {
            OnAssetTagChanging(value);
            ReportPropertyChanging("AssetTag");
            _AssetTag = StructuralObject.SetValidValue(value, true);
            ReportPropertyChanged("AssetTag");
            OnAssetTagChanged();
        }
    }
    private string _AssetTag;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the AssetTag property is changing.
    /// </summary>
    partial void OnAssetTagChanging(string value);

    /// <summary>
    /// Called when the AssetTag property is changed.
    /// </summary>
    partial void OnAssetTagChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    [DataMember()]
    public string UUID
    {
        get
        {
            return _UUID;
        }
        set
        {
            OnUUIDChanging(value);
            ReportPropertyChanging("UUID");
            _UUID = StructuralObject.SetValidValue(value, true);
            ReportPropertyChanged("UUID");
            OnUUIDChanged();
        }
    }
    private string _UUID;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the UUID property is changing.
    /// </summary>
    partial void OnUUIDChanging(string value);

    /// <summary>
    /// Called when the UUID property is changed.
    /// </summary>
    partial void OnUUIDChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [DataMember()]
    [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    public string SerialNumber
    {
        get
        {
            return _SerialNumber;
        }
        set
        {
            OnSerialNumberChanging(value);
            ReportPropertyChanging("SerialNumber");
            _SerialNumber = StructuralObject.SetValidValue(value, true);
            ReportPropertyChanged("SerialNumber");
            OnSerialNumberChanged();
        }
    }
    private string _SerialNumber;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the SerialNumber property is changing.
    /// </summary>
    partial void OnSerialNumberChanging(string value);

    /// <summary>
    /// Called when the SerialNumber property is changed.
    /// </summary>
    partial void OnSerialNumberChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [DataMember()]
    [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    public string MacAddress
    {
        get
        {
            return _MacAddress;
        }
        set
        {
            OnMacAddressChanging(value);
            ReportPropertyChanging("MacAddress");
            _MacAddress = StructuralObject.SetValidValue(value, true);
            ReportPropertyChanged("MacAddress");
            OnMacAddressChanged();
        }
    }
    private string _MacAddress;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the MacAddress property is changing.
    /// </summary>
    partial void OnMacAddressChanging(string value);

    /// <summary>
    /// Called when the MacAddress property is changed.
    /// </summary>
    partial void OnMacAddressChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
    [DataMember()]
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
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the Type property is changing.
    /// </summary>
    partial void OnTypeChanging(string value);

    /// <summary>
    /// Called when the Type property is changed.
    /// </summary>
    partial void OnTypeChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [DataMember()]
    [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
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
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the ID property is changing.
    /// </summary>
    partial void OnIDChanging(int value);

    /// <summary>
    /// Called when the ID property is changed.
    /// </summary>
    partial void OnIDChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
    [DataMember()]
    public int Sequence
    {
        get
        {
            return _Sequence;
        }
        set
        {
            if (_Sequence != value)
            {
                OnSequenceChanging(value);
                ReportPropertyChanging("Sequence");
                _Sequence = StructuralObject.SetValidValue(value);
                ReportPropertyChanged("Sequence");
                OnSequenceChanged();
            }
        }
    }
    private int _Sequence;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the Sequence property is changing.
    /// </summary>
    partial void OnSequenceChanging(int value);

    /// <summary>
    /// Called when the Sequence property is changed.
    /// </summary>
    partial void OnSequenceChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [DataMember()]
    [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    public string Applications
    {
        get
        {
            return _Applications;
        }
        set
        {
            OnApplicationsChanging(value);
            ReportPropertyChanging("Applications");
            _Applications = StructuralObject.SetValidValue(value, true);
            ReportPropertyChanged("Applications");
            OnApplicationsChanged();
        }
    }
    private string _Applications;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the Applications property is changing.
    /// </summary>
    partial void OnApplicationsChanging(string value);

    /// <summary>
    /// Called when the Applications property is changed.
    /// </summary>
    partial void OnApplicationsChanged();

    #endregion

    #endregion

}

[Serializable()]
[DataContract(IsReference=true)]
[EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="ComputerIdentity")]
public partial class ComputerIdentity : EntityObject
{
    #region Factory Method
    /// <summary>
    /// Create a new ComputerIdentity object.
    /// </summary>
    /// <param name="id">Initial value of the ID property.</param>
    public static ComputerIdentity CreateComputerIdentity(int id)
    {
        ComputerIdentity computerIdentity = new ComputerIdentity();
        computerIdentity.ID = id;
        return computerIdentity;
    }
    #endregion

    #region Primitive Properties
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
    [DataMember()]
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
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the ID property is changing.
    /// </summary>
    partial void OnIDChanging(int value);

    /// <summary>
    /// Called when the ID property is changed.
    /// </summary>
    partial void OnIDChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [DataMember()]
    [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    public string Description
    {
        get
        {
            return _Description;
        }
        set
        {
            OnDescriptionChanging(value);
            ReportPropertyChanging("Description");
            _Description = StructuralObject.SetValidValue(value, true);
            ReportPropertyChanged("Description");
            OnDescriptionChanged();
        }
    }
    private string _Description;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the Description property is changing.
    /// </summary>
    partial void OnDescriptionChanging(string value);

    /// <summary>
    /// Called when the Description property is changed.
    /// </summary>
    partial void OnDescriptionChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    [DataMember()]
    public string AssetTag
    {
        get
        {
            return _AssetTag;
        }
        set
        {
            OnAssetTagChanging(value);
            ReportPropertyChanging("AssetTag");
            _AssetTag = StructuralObject.SetValidValue(value, true);
            ReportPropertyChanged("AssetTag");
            OnAssetTagChanged();
        }
    }
    private string _AssetTag;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the AssetTag property is changing.
    /// </summary>
    partial void OnAssetTagChanging(string value);

    /// <summary>
    /// Called when the AssetTag property is changed.
    /// </summary>
    partial void OnAssetTagChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [DataMember()]
    [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    public string UUID
    {
        get
        {
            return _UUID;
        }
        set
        {
            OnUUIDChanging(value);
            ReportPropertyChanging("UUID");
            _UUID = StructuralObject.SetValidValue(value, true);
            ReportPropertyChanged("UUID");
            OnUUIDChanged();
        }
    }
    private string _UUID;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the UUID property is changing.
    /// </summary>
    partial void OnUUIDChanging(string value);

    /// <summary>
    /// Called when the UUID property is changed.
    /// </summary>
    partial void OnUUIDChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [DataMember()]
    [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    public string SerialNumber
    {
        get
        {
            return _SerialNumber;
        }
        set
        {
            OnSerialNumberChanging(value);
            ReportPropertyChanging("SerialNumber");
            _SerialNumber = StructuralObject.SetValidValue(value, true);
            ReportPropertyChanged("SerialNumber");
            OnSerialNumberChanged();
        }
    }
    private string _SerialNumber;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the SerialNumber property is changing.
    /// </summary>
    partial void OnSerialNumberChanging(string value);

    /// <summary>
    /// Called when the SerialNumber property is changed.
    /// </summary>
    partial void OnSerialNumberChanged();

    #endregion
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [DataMember()]
    [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
    public string MacAddress
    {
        get
        {
            return _MacAddress;
        }
        set
        {
            OnMacAddressChanging(value);
            ReportPropertyChanging("MacAddress");
            _MacAddress = StructuralObject.SetValidValue(value, true);
            ReportPropertyChanged("MacAddress");
            OnMacAddressChanged();
        }
    }
    private string _MacAddress;
    #region Extensibility Method Definitions

    /// <summary>
    /// Called when the MacAddress property is changing.
    /// </summary>
    partial void OnMacAddressChanging(string value);

    /// <summary>
    /// Called when the MacAddress property is changed.
    /// </summary>
    partial void OnMacAddressChanged();

    #endregion

    #endregion

}
}
