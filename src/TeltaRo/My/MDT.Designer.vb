Option Strict Off
Option Explicit On

<Assembly: Global.System.Data.Objects.DataClasses.EdmSchemaAttribute()>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("MDT2010U1Model", "FK_LocationIdentity", "LocationIdentity", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.One, GetType(LocationIdentity), "LocationIdentity_DefaultGateway", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(LocationIdentity_DefaultGateway), True)>

Namespace My

    Partial Friend Class MyApplication
    End Class

End Namespace


'''<summary>
'''There are no comments for MDT2010U1Entities in the schema.
'''</summary>
Partial Public Class MDT2010U1Entities
    Inherits Global.System.Data.Objects.ObjectContext
    
    '''<summary>
    '''Initializes a new MDT2010U1Entities object using the connection string found in the 'MDT2010U1Entities' section of the application configuration file.
    '''</summary>
    Public Sub New()
        MyBase.New("name=MDT2010U1Entities", "MDT2010U1Entities")
        Me.ContextOptions.LazyLoadingEnabled = true
        OnContextCreated
    End Sub
    
    '''<summary>
    '''Initialize a new MDT2010U1Entities object.
    '''</summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "MDT2010U1Entities")
        Me.ContextOptions.LazyLoadingEnabled = true
        OnContextCreated
    End Sub
    
    '''<summary>
    '''Initialize a new MDT2010U1Entities object.
    '''</summary>
    Public Sub New(ByVal connection As Global.System.Data.EntityClient.EntityConnection)
        MyBase.New(connection, "MDT2010U1Entities")
        Me.ContextOptions.LazyLoadingEnabled = true
        OnContextCreated
    End Sub
    
    Partial Private Sub OnContextCreated()
    End Sub
    
    '''<summary>
    '''There are no comments for ComputerIdentities in the schema.
    '''</summary>
    Public ReadOnly Property ComputerIdentities() As Global.System.Data.Objects.ObjectSet(Of ComputerIdentity)
        Get
            If (Me._ComputerIdentities Is Nothing) Then
                Me._ComputerIdentities = MyBase.CreateObjectSet(Of ComputerIdentity)("ComputerIdentities")
            End If
            Return Me._ComputerIdentities
        End Get
    End Property
    Private _ComputerIdentities As Global.System.Data.Objects.ObjectSet(Of ComputerIdentity)
    
    '''<summary>
    '''There are no comments for LocationIdentities in the schema.
    '''</summary>
    Public ReadOnly Property LocationIdentities() As Global.System.Data.Objects.ObjectSet(Of LocationIdentity)
        Get
            If (Me._LocationIdentities Is Nothing) Then
                Me._LocationIdentities = MyBase.CreateObjectSet(Of LocationIdentity)("LocationIdentities")
            End If
            Return Me._LocationIdentities
        End Get
    End Property
    Private _LocationIdentities As Global.System.Data.Objects.ObjectSet(Of LocationIdentity)
    
    '''<summary>
    '''There are no comments for LocationIdentity_DefaultGateway in the schema.
    '''</summary>
    Public ReadOnly Property LocationIdentity_DefaultGateway() As Global.System.Data.Objects.ObjectSet(Of LocationIdentity_DefaultGateway)
        Get
            If (Me._LocationIdentity_DefaultGateway Is Nothing) Then
                Me._LocationIdentity_DefaultGateway = MyBase.CreateObjectSet(Of LocationIdentity_DefaultGateway)("LocationIdentity_DefaultGateway")
            End If
            Return Me._LocationIdentity_DefaultGateway
        End Get
    End Property
    Private _LocationIdentity_DefaultGateway As Global.System.Data.Objects.ObjectSet(Of LocationIdentity_DefaultGateway)
    
    '''<summary>
    '''There are no comments for RoleIdentities in the schema.
    '''</summary>
    Public ReadOnly Property RoleIdentities() As Global.System.Data.Objects.ObjectSet(Of RoleIdentity)
        Get
            If (Me._RoleIdentities Is Nothing) Then
                Me._RoleIdentities = MyBase.CreateObjectSet(Of RoleIdentity)("RoleIdentities")
            End If
            Return Me._RoleIdentities
        End Get
    End Property
    Private _RoleIdentities As Global.System.Data.Objects.ObjectSet(Of RoleIdentity)
    
    '''<summary>
    '''There are no comments for ComputerRoles in the schema.
    '''</summary>
    Public ReadOnly Property ComputerRoles() As Global.System.Data.Objects.ObjectSet(Of ComputerRole)
        Get
            If (Me._ComputerRoles Is Nothing) Then
                Me._ComputerRoles = MyBase.CreateObjectSet(Of ComputerRole)("ComputerRoles")
            End If
            Return Me._ComputerRoles
        End Get
    End Property
    Private _ComputerRoles As Global.System.Data.Objects.ObjectSet(Of ComputerRole)
    
    '''<summary>
    '''There are no comments for MakeModelIdentities in the schema.
    '''</summary>
    Public ReadOnly Property MakeModelIdentities() As Global.System.Data.Objects.ObjectSet(Of MakeModelIdentity)
        Get
            If (Me._MakeModelIdentities Is Nothing) Then
                Me._MakeModelIdentities = MyBase.CreateObjectSet(Of MakeModelIdentity)("MakeModelIdentities")
            End If
            Return Me._MakeModelIdentities
        End Get
    End Property
    Private _MakeModelIdentities As Global.System.Data.Objects.ObjectSet(Of MakeModelIdentity)
    
    '''<summary>
    '''There are no comments for Settings in the schema.
    '''</summary>
    Public ReadOnly Property Settings() As Global.System.Data.Objects.ObjectSet(Of Setting)
        Get
            If (Me._Settings Is Nothing) Then
                Me._Settings = MyBase.CreateObjectSet(Of Setting)("Settings")
            End If
            Return Me._Settings
        End Get
    End Property
    Private _Settings As Global.System.Data.Objects.ObjectSet(Of Setting)
    
    '''<summary>
    '''There are no comments for Settings_Administrators in the schema.
    '''</summary>
    Public ReadOnly Property Settings_Administrators() As Global.System.Data.Objects.ObjectSet(Of Settings_Administrators)
        Get
            If (Me._Settings_Administrators Is Nothing) Then
                Me._Settings_Administrators = MyBase.CreateObjectSet(Of Settings_Administrators)("Settings_Administrators")
            End If
            Return Me._Settings_Administrators
        End Get
    End Property
    Private _Settings_Administrators As Global.System.Data.Objects.ObjectSet(Of Settings_Administrators)
    
    '''<summary>
    '''There are no comments for Settings_Applications in the schema.
    '''</summary>
    Public ReadOnly Property Settings_Applications() As Global.System.Data.Objects.ObjectSet(Of Settings_Applications)
        Get
            If (Me._Settings_Applications Is Nothing) Then
                Me._Settings_Applications = MyBase.CreateObjectSet(Of Settings_Applications)("Settings_Applications")
            End If
            Return Me._Settings_Applications
        End Get
    End Property
    Private _Settings_Applications As Global.System.Data.Objects.ObjectSet(Of Settings_Applications)
    
    '''<summary>
    '''There are no comments for Settings_Packages in the schema.
    '''</summary>
    Public ReadOnly Property Settings_Packages() As Global.System.Data.Objects.ObjectSet(Of Settings_Packages)
        Get
            If (Me._Settings_Packages Is Nothing) Then
                Me._Settings_Packages = MyBase.CreateObjectSet(Of Settings_Packages)("Settings_Packages")
            End If
            Return Me._Settings_Packages
        End Get
    End Property
    Private _Settings_Packages As Global.System.Data.Objects.ObjectSet(Of Settings_Packages)
    
    '''<summary>
    '''There are no comments for Settings_Roles in the schema.
    '''</summary>
    Public ReadOnly Property Settings_Roles() As Global.System.Data.Objects.ObjectSet(Of Settings_Roles)
        Get
            If (Me._Settings_Roles Is Nothing) Then
                Me._Settings_Roles = MyBase.CreateObjectSet(Of Settings_Roles)("Settings_Roles")
            End If
            Return Me._Settings_Roles
        End Get
    End Property
    Private _Settings_Roles As Global.System.Data.Objects.ObjectSet(Of Settings_Roles)
    
    '''<summary>
    '''There are no comments for ComputerAdministrators in the schema.
    '''</summary>
    Public ReadOnly Property ComputerAdministrators() As Global.System.Data.Objects.ObjectSet(Of ComputerAdministrator)
        Get
            If (Me._ComputerAdministrators Is Nothing) Then
                Me._ComputerAdministrators = MyBase.CreateObjectSet(Of ComputerAdministrator)("ComputerAdministrators")
            End If
            Return Me._ComputerAdministrators
        End Get
    End Property
    Private _ComputerAdministrators As Global.System.Data.Objects.ObjectSet(Of ComputerAdministrator)
    
    '''<summary>
    '''There are no comments for ComputerApplications in the schema.
    '''</summary>
    Public ReadOnly Property ComputerApplications() As Global.System.Data.Objects.ObjectSet(Of ComputerApplication)
        Get
            If (Me._ComputerApplications Is Nothing) Then
                Me._ComputerApplications = MyBase.CreateObjectSet(Of ComputerApplication)("ComputerApplications")
            End If
            Return Me._ComputerApplications
        End Get
    End Property
    Private _ComputerApplications As Global.System.Data.Objects.ObjectSet(Of ComputerApplication)
    
    '''<summary>
    '''There are no comments for ComputerPackages in the schema.
    '''</summary>
    Public ReadOnly Property ComputerPackages() As Global.System.Data.Objects.ObjectSet(Of ComputerPackage)
        Get
            If (Me._ComputerPackages Is Nothing) Then
                Me._ComputerPackages = MyBase.CreateObjectSet(Of ComputerPackage)("ComputerPackages")
            End If
            Return Me._ComputerPackages
        End Get
    End Property
    Private _ComputerPackages As Global.System.Data.Objects.ObjectSet(Of ComputerPackage)
    
    '''<summary>
    '''There are no comments for ComputerSettings in the schema.
    '''</summary>
    Public ReadOnly Property ComputerSettings() As Global.System.Data.Objects.ObjectSet(Of ComputerSetting)
        Get
            If (Me._ComputerSettings Is Nothing) Then
                Me._ComputerSettings = MyBase.CreateObjectSet(Of ComputerSetting)("ComputerSettings")
            End If
            Return Me._ComputerSettings
        End Get
    End Property
    Private _ComputerSettings As Global.System.Data.Objects.ObjectSet(Of ComputerSetting)
    
    '''<summary>
    '''There are no comments for LocationAdministrators in the schema.
    '''</summary>
    Public ReadOnly Property LocationAdministrators() As Global.System.Data.Objects.ObjectSet(Of LocationAdministrator)
        Get
            If (Me._LocationAdministrators Is Nothing) Then
                Me._LocationAdministrators = MyBase.CreateObjectSet(Of LocationAdministrator)("LocationAdministrators")
            End If
            Return Me._LocationAdministrators
        End Get
    End Property
    Private _LocationAdministrators As Global.System.Data.Objects.ObjectSet(Of LocationAdministrator)
    
    '''<summary>
    '''There are no comments for LocationApplications in the schema.
    '''</summary>
    Public ReadOnly Property LocationApplications() As Global.System.Data.Objects.ObjectSet(Of LocationApplication)
        Get
            If (Me._LocationApplications Is Nothing) Then
                Me._LocationApplications = MyBase.CreateObjectSet(Of LocationApplication)("LocationApplications")
            End If
            Return Me._LocationApplications
        End Get
    End Property
    Private _LocationApplications As Global.System.Data.Objects.ObjectSet(Of LocationApplication)
    
    '''<summary>
    '''There are no comments for LocationPackages in the schema.
    '''</summary>
    Public ReadOnly Property LocationPackages() As Global.System.Data.Objects.ObjectSet(Of LocationPackage)
        Get
            If (Me._LocationPackages Is Nothing) Then
                Me._LocationPackages = MyBase.CreateObjectSet(Of LocationPackage)("LocationPackages")
            End If
            Return Me._LocationPackages
        End Get
    End Property
    Private _LocationPackages As Global.System.Data.Objects.ObjectSet(Of LocationPackage)
    
    '''<summary>
    '''There are no comments for LocationRoles in the schema.
    '''</summary>
    Public ReadOnly Property LocationRoles() As Global.System.Data.Objects.ObjectSet(Of LocationRole)
        Get
            If (Me._LocationRoles Is Nothing) Then
                Me._LocationRoles = MyBase.CreateObjectSet(Of LocationRole)("LocationRoles")
            End If
            Return Me._LocationRoles
        End Get
    End Property
    Private _LocationRoles As Global.System.Data.Objects.ObjectSet(Of LocationRole)
    
    '''<summary>
    '''There are no comments for Locations in the schema.
    '''</summary>
    Public ReadOnly Property Locations() As Global.System.Data.Objects.ObjectSet(Of Location)
        Get
            If (Me._Locations Is Nothing) Then
                Me._Locations = MyBase.CreateObjectSet(Of Location)("Locations")
            End If
            Return Me._Locations
        End Get
    End Property
    Private _Locations As Global.System.Data.Objects.ObjectSet(Of Location)
    
    '''<summary>
    '''There are no comments for LocationSettings in the schema.
    '''</summary>
    Public ReadOnly Property LocationSettings() As Global.System.Data.Objects.ObjectSet(Of LocationSetting)
        Get
            If (Me._LocationSettings Is Nothing) Then
                Me._LocationSettings = MyBase.CreateObjectSet(Of LocationSetting)("LocationSettings")
            End If
            Return Me._LocationSettings
        End Get
    End Property
    Private _LocationSettings As Global.System.Data.Objects.ObjectSet(Of LocationSetting)
    
    '''<summary>
    '''There are no comments for MakeModelAdministrators in the schema.
    '''</summary>
    Public ReadOnly Property MakeModelAdministrators() As Global.System.Data.Objects.ObjectSet(Of MakeModelAdministrator)
        Get
            If (Me._MakeModelAdministrators Is Nothing) Then
                Me._MakeModelAdministrators = MyBase.CreateObjectSet(Of MakeModelAdministrator)("MakeModelAdministrators")
            End If
            Return Me._MakeModelAdministrators
        End Get
    End Property
    Private _MakeModelAdministrators As Global.System.Data.Objects.ObjectSet(Of MakeModelAdministrator)
    
    '''<summary>
    '''There are no comments for MakeModelApplications in the schema.
    '''</summary>
    Public ReadOnly Property MakeModelApplications() As Global.System.Data.Objects.ObjectSet(Of MakeModelApplication)
        Get
            If (Me._MakeModelApplications Is Nothing) Then
                Me._MakeModelApplications = MyBase.CreateObjectSet(Of MakeModelApplication)("MakeModelApplications")
            End If
            Return Me._MakeModelApplications
        End Get
    End Property
    Private _MakeModelApplications As Global.System.Data.Objects.ObjectSet(Of MakeModelApplication)
    
    '''<summary>
    '''There are no comments for MakeModelPackages in the schema.
    '''</summary>
    Public ReadOnly Property MakeModelPackages() As Global.System.Data.Objects.ObjectSet(Of MakeModelPackage)
        Get
            If (Me._MakeModelPackages Is Nothing) Then
                Me._MakeModelPackages = MyBase.CreateObjectSet(Of MakeModelPackage)("MakeModelPackages")
            End If
            Return Me._MakeModelPackages
        End Get
    End Property
    Private _MakeModelPackages As Global.System.Data.Objects.ObjectSet(Of MakeModelPackage)
    
    '''<summary>
    '''There are no comments for MakeModelRoles in the schema.
    '''</summary>
    Public ReadOnly Property MakeModelRoles() As Global.System.Data.Objects.ObjectSet(Of MakeModelRole)
        Get
            If (Me._MakeModelRoles Is Nothing) Then
                Me._MakeModelRoles = MyBase.CreateObjectSet(Of MakeModelRole)("MakeModelRoles")
            End If
            Return Me._MakeModelRoles
        End Get
    End Property
    Private _MakeModelRoles As Global.System.Data.Objects.ObjectSet(Of MakeModelRole)
    
    '''<summary>
    '''There are no comments for MakeModelSettings in the schema.
    '''</summary>
    Public ReadOnly Property MakeModelSettings() As Global.System.Data.Objects.ObjectSet(Of MakeModelSetting)
        Get
            If (Me._MakeModelSettings Is Nothing) Then
                Me._MakeModelSettings = MyBase.CreateObjectSet(Of MakeModelSetting)("MakeModelSettings")
            End If
            Return Me._MakeModelSettings
        End Get
    End Property
    Private _MakeModelSettings As Global.System.Data.Objects.ObjectSet(Of MakeModelSetting)
    
    '''<summary>
    '''There are no comments for RoleAdministrators in the schema.
    '''</summary>
    Public ReadOnly Property RoleAdministrators() As Global.System.Data.Objects.ObjectSet(Of RoleAdministrator)
        Get
            If (Me._RoleAdministrators Is Nothing) Then
                Me._RoleAdministrators = MyBase.CreateObjectSet(Of RoleAdministrator)("RoleAdministrators")
            End If
            Return Me._RoleAdministrators
        End Get
    End Property
    Private _RoleAdministrators As Global.System.Data.Objects.ObjectSet(Of RoleAdministrator)
    
    '''<summary>
    '''There are no comments for RoleApplications in the schema.
    '''</summary>
    Public ReadOnly Property RoleApplications() As Global.System.Data.Objects.ObjectSet(Of RoleApplication)
        Get
            If (Me._RoleApplications Is Nothing) Then
                Me._RoleApplications = MyBase.CreateObjectSet(Of RoleApplication)("RoleApplications")
            End If
            Return Me._RoleApplications
        End Get
    End Property
    Private _RoleApplications As Global.System.Data.Objects.ObjectSet(Of RoleApplication)
    
    '''<summary>
    '''There are no comments for RolePackages in the schema.
    '''</summary>
    Public ReadOnly Property RolePackages() As Global.System.Data.Objects.ObjectSet(Of RolePackage)
        Get
            If (Me._RolePackages Is Nothing) Then
                Me._RolePackages = MyBase.CreateObjectSet(Of RolePackage)("RolePackages")
            End If
            Return Me._RolePackages
        End Get
    End Property
    Private _RolePackages As Global.System.Data.Objects.ObjectSet(Of RolePackage)
    
    '''<summary>
    '''There are no comments for RoleSettings in the schema.
    '''</summary>
    Public ReadOnly Property RoleSettings() As Global.System.Data.Objects.ObjectSet(Of RoleSetting)
        Get
            If (Me._RoleSettings Is Nothing) Then
                Me._RoleSettings = MyBase.CreateObjectSet(Of RoleSetting)("RoleSettings")
            End If
            Return Me._RoleSettings
        End Get
    End Property
    Private _RoleSettings As Global.System.Data.Objects.ObjectSet(Of RoleSetting)
    
    '''<summary>
    '''Deprecated Method for adding a new object to the ComputerIdentities EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToComputerIdentities(ByVal computerIdentity As ComputerIdentity)
        MyBase.AddObject("ComputerIdentities", computerIdentity)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the LocationIdentities EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToLocationIdentities(ByVal locationIdentity As LocationIdentity)
        MyBase.AddObject("LocationIdentities", locationIdentity)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the LocationIdentity_DefaultGateway EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToLocationIdentity_DefaultGateway(ByVal locationIdentity_DefaultGateway As LocationIdentity_DefaultGateway)
        MyBase.AddObject("LocationIdentity_DefaultGateway", locationIdentity_DefaultGateway)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the RoleIdentities EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToRoleIdentities(ByVal roleIdentity As RoleIdentity)
        MyBase.AddObject("RoleIdentities", roleIdentity)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the ComputerRoles EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToComputerRoles(ByVal computerRole As ComputerRole)
        MyBase.AddObject("ComputerRoles", computerRole)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the MakeModelIdentities EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToMakeModelIdentities(ByVal makeModelIdentity As MakeModelIdentity)
        MyBase.AddObject("MakeModelIdentities", makeModelIdentity)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the Settings EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToSettings(ByVal setting As Setting)
        MyBase.AddObject("Settings", setting)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the Settings_Administrators EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToSettings_Administrators(ByVal settings_Administrators As Settings_Administrators)
        MyBase.AddObject("Settings_Administrators", settings_Administrators)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the Settings_Applications EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToSettings_Applications(ByVal settings_Applications As Settings_Applications)
        MyBase.AddObject("Settings_Applications", settings_Applications)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the Settings_Packages EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToSettings_Packages(ByVal settings_Packages As Settings_Packages)
        MyBase.AddObject("Settings_Packages", settings_Packages)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the Settings_Roles EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToSettings_Roles(ByVal settings_Roles As Settings_Roles)
        MyBase.AddObject("Settings_Roles", settings_Roles)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the ComputerAdministrators EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToComputerAdministrators(ByVal computerAdministrator As ComputerAdministrator)
        MyBase.AddObject("ComputerAdministrators", computerAdministrator)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the ComputerApplications EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToComputerApplications(ByVal computerApplication As ComputerApplication)
        MyBase.AddObject("ComputerApplications", computerApplication)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the ComputerPackages EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToComputerPackages(ByVal computerPackage As ComputerPackage)
        MyBase.AddObject("ComputerPackages", computerPackage)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the ComputerSettings EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToComputerSettings(ByVal computerSetting As ComputerSetting)
        MyBase.AddObject("ComputerSettings", computerSetting)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the LocationAdministrators EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToLocationAdministrators(ByVal locationAdministrator As LocationAdministrator)
        MyBase.AddObject("LocationAdministrators", locationAdministrator)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the LocationApplications EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToLocationApplications(ByVal locationApplication As LocationApplication)
        MyBase.AddObject("LocationApplications", locationApplication)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the LocationPackages EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToLocationPackages(ByVal locationPackage As LocationPackage)
        MyBase.AddObject("LocationPackages", locationPackage)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the LocationRoles EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToLocationRoles(ByVal locationRole As LocationRole)
        MyBase.AddObject("LocationRoles", locationRole)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the Locations EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToLocations(ByVal location As Location)
        MyBase.AddObject("Locations", location)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the LocationSettings EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToLocationSettings(ByVal locationSetting As LocationSetting)
        MyBase.AddObject("LocationSettings", locationSetting)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the MakeModelAdministrators EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToMakeModelAdministrators(ByVal makeModelAdministrator As MakeModelAdministrator)
        MyBase.AddObject("MakeModelAdministrators", makeModelAdministrator)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the MakeModelApplications EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToMakeModelApplications(ByVal makeModelApplication As MakeModelApplication)
        MyBase.AddObject("MakeModelApplications", makeModelApplication)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the MakeModelPackages EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToMakeModelPackages(ByVal makeModelPackage As MakeModelPackage)
        MyBase.AddObject("MakeModelPackages", makeModelPackage)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the MakeModelRoles EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToMakeModelRoles(ByVal makeModelRole As MakeModelRole)
        MyBase.AddObject("MakeModelRoles", makeModelRole)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the MakeModelSettings EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToMakeModelSettings(ByVal makeModelSetting As MakeModelSetting)
        MyBase.AddObject("MakeModelSettings", makeModelSetting)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the RoleAdministrators EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToRoleAdministrators(ByVal roleAdministrator As RoleAdministrator)
        MyBase.AddObject("RoleAdministrators", roleAdministrator)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the RoleApplications EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToRoleApplications(ByVal roleApplication As RoleApplication)
        MyBase.AddObject("RoleApplications", roleApplication)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the RolePackages EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToRolePackages(ByVal rolePackage As RolePackage)
        MyBase.AddObject("RolePackages", rolePackage)
    End Sub
    
    '''<summary>
    '''Deprecated Method for adding a new object to the RoleSettings EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToRoleSettings(ByVal roleSetting As RoleSetting)
        MyBase.AddObject("RoleSettings", roleSetting)
    End Sub
    
    '''<summary>
    '''There are no comments for RetrievePackages in the schema.
    '''</summary>
    Public Function RetrievePackages(ByVal macAddress As String) As Global.System.Data.Objects.ObjectResult(Of PackageMapping)
        Dim MacAddressParameter As Global.System.Data.Objects.ObjectParameter
        If (Not (macAddress) Is Nothing) Then
            MacAddressParameter = New Global.System.Data.Objects.ObjectParameter("MacAddress", macAddress)
        Else
            MacAddressParameter = New Global.System.Data.Objects.ObjectParameter("MacAddress", GetType(String))
        End If
        Return MyBase.ExecuteFunction(Of PackageMapping)("RetrievePackages", MacAddressParameter)
    End Function
End Class

'''<summary>
'''There are no comments for MDT2010U1Model.ComputerAdministrator in the schema.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Runtime.Serialization.DataContract(IsReference:=true),  _
 Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="ComputerAdministrator")>  _
Public Class ComputerAdministrator
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Create a new ComputerAdministrator object.
    '''</summary>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="sequence">Initial value of the Sequence property.</param>
    Public Shared Function CreateComputerAdministrator(ByVal type As String, ByVal id As Integer, ByVal sequence As Integer) As ComputerAdministrator
        Dim computerAdministrator As ComputerAdministrator = New ComputerAdministrator
        computerAdministrator.Type = type
        computerAdministrator.ID = id
        computerAdministrator.Sequence = sequence
        Return computerAdministrator
    End Function
    
    '''<summary>
    '''There are no comments for AssetTag in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMember(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property AssetTag() As String
        Get
            Return Me._AssetTag
        End Get
        Set
            Me.ReportPropertyChanging("AssetTag")
            Me._AssetTag = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssetTag")
        End Set
    End Property
    Private _AssetTag As String
    
    '''<summary>
    '''There are no comments for UUID in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMember(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property UUID() As String
        Get
            Return Me._UUID
        End Get
        Set
            Me.ReportPropertyChanging("UUID")
            Me._UUID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UUID")
        End Set
    End Property
    Private _UUID As String
    
    '''<summary>
    '''There are no comments for SerialNumber in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMember(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property SerialNumber() As String
        Get
            Return Me._SerialNumber
        End Get
        Set
            Me.ReportPropertyChanging("SerialNumber")
            Me._SerialNumber = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SerialNumber")
        End Set
    End Property
    Private _SerialNumber As String
    
    '''<summary>
    '''There are no comments for MacAddress in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMember(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property MacAddress() As String
        Get
            Return Me._MacAddress
        End Get
        Set
            Me.ReportPropertyChanging("MacAddress")
            Me._MacAddress = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MacAddress")
        End Set
    End Property
    Private _MacAddress As String
    
    '''<summary>
    '''There are no comments for Type in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMember(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set
            If (Me._Type <> value) Then
                Me.ReportPropertyChanging("Type")
                Me._Type = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("Type")
            End If
        End Set
    End Property
    Private _Type As String
    
    '''<summary>
    '''There are no comments for ID in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMember(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Sequence in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMember(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property Sequence() As Integer
        Get
            Return Me._Sequence
        End Get
        Set
            If (Me._Sequence <> value) Then
                Me.ReportPropertyChanging("Sequence")
                Me._Sequence = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
            End If
        End Set
    End Property
    Private _Sequence As Integer
    
    '''<summary>
    '''There are no comments for Administrators in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMember(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property Administrators() As String
        Get
            Return Me._Administrators
        End Get
        Set
            Me.ReportPropertyChanging("Administrators")
            Me._Administrators = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Administrators")
        End Set
    End Property
    Private _Administrators As String
    
End Class
