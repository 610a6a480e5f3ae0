Option Strict On
Option Explicit On

Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="RoleSetting"), _
 Serializable(), _
 DataContractAttribute(IsReference:=true)> _
Partial Public Class RoleSetting
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new RoleSetting object.
    '''</summary>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="oSInstall">Initial value of the OSInstall property.</param>
    Public Shared Function CreateRoleSetting(type As String, id As Integer, oSInstall As String) As RoleSetting
        Dim newRoleSetting As New RoleSetting()
        newRoleSetting.Type = type
        newRoleSetting.ID = id
        newRoleSetting.OSInstall = oSInstall
        Return newRoleSetting
    End Function

    #End Region

    #Region "Primitive Properties"
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Role() As String
        Get
            Return _Role
        End Get
        Set
            OnRoleChanging(value)
            ReportPropertyChanging("Role")
            _Role = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("Role")
            OnRoleChanged
        End Set
    End Property
    Private _Role As String
    Partial Private Sub OnRoleChanging(value As String)
    End Sub
    Partial Private Sub OnRoleChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set
            If _Type <> value Then
                OnTypeChanging(value)
                ReportPropertyChanging("Type")
                _Type = StructuralObject.SetValidValue(value, false)
                ReportPropertyChanged("Type")
                OnTypeChanged
            End If
        End Set
    End Property
    Private _Type As String
    Partial Private Sub OnTypeChanging(value As String)
    End Sub
    Partial Private Sub OnTypeChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set
            If _ID <> value Then
                OnIDChanging(value)
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
                OnIDChanged
            End If
        End Set
    End Property
    Private _ID As Integer
    Partial Private Sub OnIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserID() As String
        Get
            Return _UserID
        End Get
        Set
            OnUserIDChanging(value)
            ReportPropertyChanging("UserID")
            _UserID = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("UserID")
            OnUserIDChanged
        End Set
    End Property
    Private _UserID As String
    Partial Private Sub OnUserIDChanging(value As String)
    End Sub
    Partial Private Sub OnUserIDChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserDomain() As String
        Get
            Return _UserDomain
        End Get
        Set
            OnUserDomainChanging(value)
            ReportPropertyChanging("UserDomain")
            _UserDomain = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("UserDomain")
            OnUserDomainChanged
        End Set
    End Property
    Private _UserDomain As String
    Partial Private Sub OnUserDomainChanging(value As String)
    End Sub
    Partial Private Sub OnUserDomainChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserPassword() As String
        Get
            Return _UserPassword
        End Get
        Set
            OnUserPasswordChanging(value)
            ReportPropertyChanging("UserPassword")
            _UserPassword = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("UserPassword")
            OnUserPasswordChanged
        End Set
    End Property
    Private _UserPassword As String
    Partial Private Sub OnUserPasswordChanging(value As String)
    End Sub
    Partial Private Sub OnUserPasswordChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UDShare() As String
        Get
            Return _UDShare
        End Get
        Set
            OnUDShareChanging(value)
            ReportPropertyChanging("UDShare")
            _UDShare = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("UDShare")
            OnUDShareChanged
        End Set
    End Property
    Private _UDShare As String
    Partial Private Sub OnUDShareChanging(value As String)
    End Sub
    Partial Private Sub OnUDShareChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UDDir() As String
        Get
            Return _UDDir
        End Get
        Set
            OnUDDirChanging(value)
            ReportPropertyChanging("UDDir")
            _UDDir = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("UDDir")
            OnUDDirChanged
        End Set
    End Property
    Private _UDDir As String
    Partial Private Sub OnUDDirChanging(value As String)
    End Sub
    Partial Private Sub OnUDDirChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UDProfiles() As String
        Get
            Return _UDProfiles
        End Get
        Set
            OnUDProfilesChanging(value)
            ReportPropertyChanging("UDProfiles")
            _UDProfiles = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("UDProfiles")
            OnUDProfilesChanged
        End Set
    End Property
    Private _UDProfiles As String
    Partial Private Sub OnUDProfilesChanging(value As String)
    End Sub
    Partial Private Sub OnUDProfilesChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SLShare() As String
        Get
            Return _SLShare
        End Get
        Set
            OnSLShareChanging(value)
            ReportPropertyChanging("SLShare")
            _SLShare = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SLShare")
            OnSLShareChanged
        End Set
    End Property
    Private _SLShare As String
    Partial Private Sub OnSLShareChanging(value As String)
    End Sub
    Partial Private Sub OnSLShareChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SLShareDynamicLogging() As String
        Get
            Return _SLShareDynamicLogging
        End Get
        Set
            OnSLShareDynamicLoggingChanging(value)
            ReportPropertyChanging("SLShareDynamicLogging")
            _SLShareDynamicLogging = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SLShareDynamicLogging")
            OnSLShareDynamicLoggingChanged
        End Set
    End Property
    Private _SLShareDynamicLogging As String
    Partial Private Sub OnSLShareDynamicLoggingChanging(value As String)
    End Sub
    Partial Private Sub OnSLShareDynamicLoggingChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EventShare() As String
        Get
            Return _EventShare
        End Get
        Set
            OnEventShareChanging(value)
            ReportPropertyChanging("EventShare")
            _EventShare = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("EventShare")
            OnEventShareChanged
        End Set
    End Property
    Private _EventShare As String
    Partial Private Sub OnEventShareChanging(value As String)
    End Sub
    Partial Private Sub OnEventShareChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OSInstall() As String
        Get
            Return _OSInstall
        End Get
        Set
            If _OSInstall <> value Then
                OnOSInstallChanging(value)
                ReportPropertyChanging("OSInstall")
                _OSInstall = StructuralObject.SetValidValue(value, false)
                ReportPropertyChanged("OSInstall")
                OnOSInstallChanged
            End If
        End Set
    End Property
    Private _OSInstall As String
    Partial Private Sub OnOSInstallChanging(value As String)
    End Sub
    Partial Private Sub OnOSInstallChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ComputerName() As String
        Get
            Return _ComputerName
        End Get
        Set
            OnComputerNameChanging(value)
            ReportPropertyChanging("ComputerName")
            _ComputerName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ComputerName")
            OnComputerNameChanged
        End Set
    End Property
    Private _ComputerName As String
    Partial Private Sub OnComputerNameChanging(value As String)
    End Sub
    Partial Private Sub OnComputerNameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDComputerName() As String
        Get
            Return _OSDComputerName
        End Get
        Set
            OnOSDComputerNameChanging(value)
            ReportPropertyChanging("OSDComputerName")
            _OSDComputerName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDComputerName")
            OnOSDComputerNameChanged
        End Set
    End Property
    Private _OSDComputerName As String
    Partial Private Sub OnOSDComputerNameChanging(value As String)
    End Sub
    Partial Private Sub OnOSDComputerNameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Home_Page() As String
        Get
            Return _Home_Page
        End Get
        Set
            OnHome_PageChanging(value)
            ReportPropertyChanging("Home_Page")
            _Home_Page = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("Home_Page")
            OnHome_PageChanged
        End Set
    End Property
    Private _Home_Page As String
    Partial Private Sub OnHome_PageChanging(value As String)
    End Sub
    Partial Private Sub OnHome_PageChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property JoinDomain() As String
        Get
            Return _JoinDomain
        End Get
        Set
            OnJoinDomainChanging(value)
            ReportPropertyChanging("JoinDomain")
            _JoinDomain = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("JoinDomain")
            OnJoinDomainChanged
        End Set
    End Property
    Private _JoinDomain As String
    Partial Private Sub OnJoinDomainChanging(value As String)
    End Sub
    Partial Private Sub OnJoinDomainChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property JoinWorkGroup() As String
        Get
            Return _JoinWorkGroup
        End Get
        Set
            OnJoinWorkGroupChanging(value)
            ReportPropertyChanging("JoinWorkGroup")
            _JoinWorkGroup = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("JoinWorkGroup")
            OnJoinWorkGroupChanged
        End Set
    End Property
    Private _JoinWorkGroup As String
    Partial Private Sub OnJoinWorkGroupChanging(value As String)
    End Sub
    Partial Private Sub OnJoinWorkGroupChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DomainAdmin() As String
        Get
            Return _DomainAdmin
        End Get
        Set
            OnDomainAdminChanging(value)
            ReportPropertyChanging("DomainAdmin")
            _DomainAdmin = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DomainAdmin")
            OnDomainAdminChanged
        End Set
    End Property
    Private _DomainAdmin As String
    Partial Private Sub OnDomainAdminChanging(value As String)
    End Sub
    Partial Private Sub OnDomainAdminChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DomainAdminDomain() As String
        Get
            Return _DomainAdminDomain
        End Get
        Set
            OnDomainAdminDomainChanging(value)
            ReportPropertyChanging("DomainAdminDomain")
            _DomainAdminDomain = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DomainAdminDomain")
            OnDomainAdminDomainChanged
        End Set
    End Property
    Private _DomainAdminDomain As String
    Partial Private Sub OnDomainAdminDomainChanging(value As String)
    End Sub
    Partial Private Sub OnDomainAdminDomainChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DomainAdminPassword() As String
        Get
            Return _DomainAdminPassword
        End Get
        Set
            OnDomainAdminPasswordChanging(value)
            ReportPropertyChanging("DomainAdminPassword")
            _DomainAdminPassword = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DomainAdminPassword")
            OnDomainAdminPasswordChanged
        End Set
    End Property
    Private _DomainAdminPassword As String
    Partial Private Sub OnDomainAdminPasswordChanging(value As String)
    End Sub
    Partial Private Sub OnDomainAdminPasswordChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MachineObjectOU() As String
        Get
            Return _MachineObjectOU
        End Get
        Set
            OnMachineObjectOUChanging(value)
            ReportPropertyChanging("MachineObjectOU")
            _MachineObjectOU = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("MachineObjectOU")
            OnMachineObjectOUChanged
        End Set
    End Property
    Private _MachineObjectOU As String
    Partial Private Sub OnMachineObjectOUChanging(value As String)
    End Sub
    Partial Private Sub OnMachineObjectOUChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDINSTALLSILENT() As String
        Get
            Return _OSDINSTALLSILENT
        End Get
        Set
            OnOSDINSTALLSILENTChanging(value)
            ReportPropertyChanging("OSDINSTALLSILENT")
            _OSDINSTALLSILENT = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDINSTALLSILENT")
            OnOSDINSTALLSILENTChanged
        End Set
    End Property
    Private _OSDINSTALLSILENT As String
    Partial Private Sub OnOSDINSTALLSILENTChanging(value As String)
    End Sub
    Partial Private Sub OnOSDINSTALLSILENTChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDINSTALLPACKAGE() As String
        Get
            Return _OSDINSTALLPACKAGE
        End Get
        Set
            OnOSDINSTALLPACKAGEChanging(value)
            ReportPropertyChanging("OSDINSTALLPACKAGE")
            _OSDINSTALLPACKAGE = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDINSTALLPACKAGE")
            OnOSDINSTALLPACKAGEChanged
        End Set
    End Property
    Private _OSDINSTALLPACKAGE As String
    Partial Private Sub OnOSDINSTALLPACKAGEChanging(value As String)
    End Sub
    Partial Private Sub OnOSDINSTALLPACKAGEChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDINSTALLPROGRAM() As String
        Get
            Return _OSDINSTALLPROGRAM
        End Get
        Set
            OnOSDINSTALLPROGRAMChanging(value)
            ReportPropertyChanging("OSDINSTALLPROGRAM")
            _OSDINSTALLPROGRAM = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDINSTALLPROGRAM")
            OnOSDINSTALLPROGRAMChanged
        End Set
    End Property
    Private _OSDINSTALLPROGRAM As String
    Partial Private Sub OnOSDINSTALLPROGRAMChanging(value As String)
    End Sub
    Partial Private Sub OnOSDINSTALLPROGRAMChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDNEWMACHINENAME() As String
        Get
            Return _OSDNEWMACHINENAME
        End Get
        Set
            OnOSDNEWMACHINENAMEChanging(value)
            ReportPropertyChanging("OSDNEWMACHINENAME")
            _OSDNEWMACHINENAME = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDNEWMACHINENAME")
            OnOSDNEWMACHINENAMEChanged
        End Set
    End Property
    Private _OSDNEWMACHINENAME As String
    Partial Private Sub OnOSDNEWMACHINENAMEChanging(value As String)
    End Sub
    Partial Private Sub OnOSDNEWMACHINENAMEChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ScanStateArgs() As String
        Get
            Return _ScanStateArgs
        End Get
        Set
            OnScanStateArgsChanging(value)
            ReportPropertyChanging("ScanStateArgs")
            _ScanStateArgs = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ScanStateArgs")
            OnScanStateArgsChanged
        End Set
    End Property
    Private _ScanStateArgs As String
    Partial Private Sub OnScanStateArgsChanging(value As String)
    End Sub
    Partial Private Sub OnScanStateArgsChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LoadStateArgs() As String
        Get
            Return _LoadStateArgs
        End Get
        Set
            OnLoadStateArgsChanging(value)
            ReportPropertyChanging("LoadStateArgs")
            _LoadStateArgs = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("LoadStateArgs")
            OnLoadStateArgsChanged
        End Set
    End Property
    Private _LoadStateArgs As String
    Partial Private Sub OnLoadStateArgsChanging(value As String)
    End Sub
    Partial Private Sub OnLoadStateArgsChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ComputerBackupLocation() As String
        Get
            Return _ComputerBackupLocation
        End Get
        Set
            OnComputerBackupLocationChanging(value)
            ReportPropertyChanging("ComputerBackupLocation")
            _ComputerBackupLocation = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ComputerBackupLocation")
            OnComputerBackupLocationChanged
        End Set
    End Property
    Private _ComputerBackupLocation As String
    Partial Private Sub OnComputerBackupLocationChanging(value As String)
    End Sub
    Partial Private Sub OnComputerBackupLocationChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BackupShare() As String
        Get
            Return _BackupShare
        End Get
        Set
            OnBackupShareChanging(value)
            ReportPropertyChanging("BackupShare")
            _BackupShare = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("BackupShare")
            OnBackupShareChanged
        End Set
    End Property
    Private _BackupShare As String
    Partial Private Sub OnBackupShareChanging(value As String)
    End Sub
    Partial Private Sub OnBackupShareChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BackupDir() As String
        Get
            Return _BackupDir
        End Get
        Set
            OnBackupDirChanging(value)
            ReportPropertyChanging("BackupDir")
            _BackupDir = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("BackupDir")
            OnBackupDirChanged
        End Set
    End Property
    Private _BackupDir As String
    Partial Private Sub OnBackupDirChanging(value As String)
    End Sub
    Partial Private Sub OnBackupDirChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserDataLocation() As String
        Get
            Return _UserDataLocation
        End Get
        Set
            OnUserDataLocationChanging(value)
            ReportPropertyChanging("UserDataLocation")
            _UserDataLocation = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("UserDataLocation")
            OnUserDataLocationChanged
        End Set
    End Property
    Private _UserDataLocation As String
    Partial Private Sub OnUserDataLocationChanging(value As String)
    End Sub
    Partial Private Sub OnUserDataLocationChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DoCapture() As String
        Get
            Return _DoCapture
        End Get
        Set
            OnDoCaptureChanging(value)
            ReportPropertyChanging("DoCapture")
            _DoCapture = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DoCapture")
            OnDoCaptureChanged
        End Set
    End Property
    Private _DoCapture As String
    Partial Private Sub OnDoCaptureChanging(value As String)
    End Sub
    Partial Private Sub OnDoCaptureChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProductKey() As String
        Get
            Return _ProductKey
        End Get
        Set
            OnProductKeyChanging(value)
            ReportPropertyChanging("ProductKey")
            _ProductKey = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ProductKey")
            OnProductKeyChanged
        End Set
    End Property
    Private _ProductKey As String
    Partial Private Sub OnProductKeyChanging(value As String)
    End Sub
    Partial Private Sub OnProductKeyChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OverrideProductKey() As String
        Get
            Return _OverrideProductKey
        End Get
        Set
            OnOverrideProductKeyChanging(value)
            ReportPropertyChanging("OverrideProductKey")
            _OverrideProductKey = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OverrideProductKey")
            OnOverrideProductKeyChanged
        End Set
    End Property
    Private _OverrideProductKey As String
    Partial Private Sub OnOverrideProductKeyChanging(value As String)
    End Sub
    Partial Private Sub OnOverrideProductKeyChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property WDSServer() As String
        Get
            Return _WDSServer
        End Get
        Set
            OnWDSServerChanging(value)
            ReportPropertyChanging("WDSServer")
            _WDSServer = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("WDSServer")
            OnWDSServerChanged
        End Set
    End Property
    Private _WDSServer As String
    Partial Private Sub OnWDSServerChanging(value As String)
    End Sub
    Partial Private Sub OnWDSServerChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CaptureGroups() As String
        Get
            Return _CaptureGroups
        End Get
        Set
            OnCaptureGroupsChanging(value)
            ReportPropertyChanging("CaptureGroups")
            _CaptureGroups = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("CaptureGroups")
            OnCaptureGroupsChanged
        End Set
    End Property
    Private _CaptureGroups As String
    Partial Private Sub OnCaptureGroupsChanging(value As String)
    End Sub
    Partial Private Sub OnCaptureGroupsChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AdminPassword() As String
        Get
            Return _AdminPassword
        End Get
        Set
            OnAdminPasswordChanging(value)
            ReportPropertyChanging("AdminPassword")
            _AdminPassword = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AdminPassword")
            OnAdminPasswordChanged
        End Set
    End Property
    Private _AdminPassword As String
    Partial Private Sub OnAdminPasswordChanging(value As String)
    End Sub
    Partial Private Sub OnAdminPasswordChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrgName() As String
        Get
            Return _OrgName
        End Get
        Set
            OnOrgNameChanging(value)
            ReportPropertyChanging("OrgName")
            _OrgName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OrgName")
            OnOrgNameChanged
        End Set
    End Property
    Private _OrgName As String
    Partial Private Sub OnOrgNameChanging(value As String)
    End Sub
    Partial Private Sub OnOrgNameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FullName() As String
        Get
            Return _FullName
        End Get
        Set
            OnFullNameChanging(value)
            ReportPropertyChanging("FullName")
            _FullName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("FullName")
            OnFullNameChanged
        End Set
    End Property
    Private _FullName As String
    Partial Private Sub OnFullNameChanging(value As String)
    End Sub
    Partial Private Sub OnFullNameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TimeZone() As String
        Get
            Return _TimeZone
        End Get
        Set
            OnTimeZoneChanging(value)
            ReportPropertyChanging("TimeZone")
            _TimeZone = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("TimeZone")
            OnTimeZoneChanged
        End Set
    End Property
    Private _TimeZone As String
    Partial Private Sub OnTimeZoneChanging(value As String)
    End Sub
    Partial Private Sub OnTimeZoneChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TimeZoneName() As String
        Get
            Return _TimeZoneName
        End Get
        Set
            OnTimeZoneNameChanging(value)
            ReportPropertyChanging("TimeZoneName")
            _TimeZoneName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("TimeZoneName")
            OnTimeZoneNameChanged
        End Set
    End Property
    Private _TimeZoneName As String
    Partial Private Sub OnTimeZoneNameChanging(value As String)
    End Sub
    Partial Private Sub OnTimeZoneNameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TaskSequenceID() As String
        Get
            Return _TaskSequenceID
        End Get
        Set
            OnTaskSequenceIDChanging(value)
            ReportPropertyChanging("TaskSequenceID")
            _TaskSequenceID = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("TaskSequenceID")
            OnTaskSequenceIDChanged
        End Set
    End Property
    Private _TaskSequenceID As String
    Partial Private Sub OnTaskSequenceIDChanging(value As String)
    End Sub
    Partial Private Sub OnTaskSequenceIDChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BuildID() As String
        Get
            Return _BuildID
        End Get
        Set
            OnBuildIDChanging(value)
            ReportPropertyChanging("BuildID")
            _BuildID = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("BuildID")
            OnBuildIDChanged
        End Set
    End Property
    Private _BuildID As String
    Partial Private Sub OnBuildIDChanging(value As String)
    End Sub
    Partial Private Sub OnBuildIDChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property KeyboardLocale() As String
        Get
            Return _KeyboardLocale
        End Get
        Set
            OnKeyboardLocaleChanging(value)
            ReportPropertyChanging("KeyboardLocale")
            _KeyboardLocale = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("KeyboardLocale")
            OnKeyboardLocaleChanged
        End Set
    End Property
    Private _KeyboardLocale As String
    Partial Private Sub OnKeyboardLocaleChanging(value As String)
    End Sub
    Partial Private Sub OnKeyboardLocaleChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property InputLocale() As String
        Get
            Return _InputLocale
        End Get
        Set
            OnInputLocaleChanging(value)
            ReportPropertyChanging("InputLocale")
            _InputLocale = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("InputLocale")
            OnInputLocaleChanged
        End Set
    End Property
    Private _InputLocale As String
    Partial Private Sub OnInputLocaleChanging(value As String)
    End Sub
    Partial Private Sub OnInputLocaleChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserLocale() As String
        Get
            Return _UserLocale
        End Get
        Set
            OnUserLocaleChanging(value)
            ReportPropertyChanging("UserLocale")
            _UserLocale = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("UserLocale")
            OnUserLocaleChanged
        End Set
    End Property
    Private _UserLocale As String
    Partial Private Sub OnUserLocaleChanging(value As String)
    End Sub
    Partial Private Sub OnUserLocaleChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SystemLocale() As String
        Get
            Return _SystemLocale
        End Get
        Set
            OnSystemLocaleChanging(value)
            ReportPropertyChanging("SystemLocale")
            _SystemLocale = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SystemLocale")
            OnSystemLocaleChanged
        End Set
    End Property
    Private _SystemLocale As String
    Partial Private Sub OnSystemLocaleChanging(value As String)
    End Sub
    Partial Private Sub OnSystemLocaleChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UILanguage() As String
        Get
            Return _UILanguage
        End Get
        Set
            OnUILanguageChanging(value)
            ReportPropertyChanging("UILanguage")
            _UILanguage = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("UILanguage")
            OnUILanguageChanged
        End Set
    End Property
    Private _UILanguage As String
    Partial Private Sub OnUILanguageChanging(value As String)
    End Sub
    Partial Private Sub OnUILanguageChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Xresolution() As String
        Get
            Return _Xresolution
        End Get
        Set
            OnXresolutionChanging(value)
            ReportPropertyChanging("Xresolution")
            _Xresolution = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("Xresolution")
            OnXresolutionChanged
        End Set
    End Property
    Private _Xresolution As String
    Partial Private Sub OnXresolutionChanging(value As String)
    End Sub
    Partial Private Sub OnXresolutionChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Yresolution() As String
        Get
            Return _Yresolution
        End Get
        Set
            OnYresolutionChanging(value)
            ReportPropertyChanging("Yresolution")
            _Yresolution = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("Yresolution")
            OnYresolutionChanged
        End Set
    End Property
    Private _Yresolution As String
    Partial Private Sub OnYresolutionChanging(value As String)
    End Sub
    Partial Private Sub OnYresolutionChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BitsPerPel() As String
        Get
            Return _BitsPerPel
        End Get
        Set
            OnBitsPerPelChanging(value)
            ReportPropertyChanging("BitsPerPel")
            _BitsPerPel = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("BitsPerPel")
            OnBitsPerPelChanged
        End Set
    End Property
    Private _BitsPerPel As String
    Partial Private Sub OnBitsPerPelChanging(value As String)
    End Sub
    Partial Private Sub OnBitsPerPelChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Vrefresh() As String
        Get
            Return _Vrefresh
        End Get
        Set
            OnVrefreshChanging(value)
            ReportPropertyChanging("Vrefresh")
            _Vrefresh = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("Vrefresh")
            OnVrefreshChanged
        End Set
    End Property
    Private _Vrefresh As String
    Partial Private Sub OnVrefreshChanging(value As String)
    End Sub
    Partial Private Sub OnVrefreshChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AreaCode() As String
        Get
            Return _AreaCode
        End Get
        Set
            OnAreaCodeChanging(value)
            ReportPropertyChanging("AreaCode")
            _AreaCode = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AreaCode")
            OnAreaCodeChanged
        End Set
    End Property
    Private _AreaCode As String
    Partial Private Sub OnAreaCodeChanging(value As String)
    End Sub
    Partial Private Sub OnAreaCodeChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CountryCode() As String
        Get
            Return _CountryCode
        End Get
        Set
            OnCountryCodeChanging(value)
            ReportPropertyChanging("CountryCode")
            _CountryCode = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("CountryCode")
            OnCountryCodeChanged
        End Set
    End Property
    Private _CountryCode As String
    Partial Private Sub OnCountryCodeChanging(value As String)
    End Sub
    Partial Private Sub OnCountryCodeChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LongDistanceAccess() As String
        Get
            Return _LongDistanceAccess
        End Get
        Set
            OnLongDistanceAccessChanging(value)
            ReportPropertyChanging("LongDistanceAccess")
            _LongDistanceAccess = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("LongDistanceAccess")
            OnLongDistanceAccessChanged
        End Set
    End Property
    Private _LongDistanceAccess As String
    Partial Private Sub OnLongDistanceAccessChanging(value As String)
    End Sub
    Partial Private Sub OnLongDistanceAccessChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Dialing() As String
        Get
            Return _Dialing
        End Get
        Set
            OnDialingChanging(value)
            ReportPropertyChanging("Dialing")
            _Dialing = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("Dialing")
            OnDialingChanged
        End Set
    End Property
    Private _Dialing As String
    Partial Private Sub OnDialingChanging(value As String)
    End Sub
    Partial Private Sub OnDialingChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDBitlockerMode() As String
        Get
            Return _OSDBitlockerMode
        End Get
        Set
            OnOSDBitlockerModeChanging(value)
            ReportPropertyChanging("OSDBitlockerMode")
            _OSDBitlockerMode = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDBitlockerMode")
            OnOSDBitlockerModeChanged
        End Set
    End Property
    Private _OSDBitlockerMode As String
    Partial Private Sub OnOSDBitlockerModeChanging(value As String)
    End Sub
    Partial Private Sub OnOSDBitlockerModeChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BdeInstallSuppress() As String
        Get
            Return _BdeInstallSuppress
        End Get
        Set
            OnBdeInstallSuppressChanging(value)
            ReportPropertyChanging("BdeInstallSuppress")
            _BdeInstallSuppress = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("BdeInstallSuppress")
            OnBdeInstallSuppressChanged
        End Set
    End Property
    Private _BdeInstallSuppress As String
    Partial Private Sub OnBdeInstallSuppressChanging(value As String)
    End Sub
    Partial Private Sub OnBdeInstallSuppressChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BdeInstall() As String
        Get
            Return _BdeInstall
        End Get
        Set
            OnBdeInstallChanging(value)
            ReportPropertyChanging("BdeInstall")
            _BdeInstall = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("BdeInstall")
            OnBdeInstallChanged
        End Set
    End Property
    Private _BdeInstall As String
    Partial Private Sub OnBdeInstallChanging(value As String)
    End Sub
    Partial Private Sub OnBdeInstallChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDBitLockerStartupKeyDrive() As String
        Get
            Return _OSDBitLockerStartupKeyDrive
        End Get
        Set
            OnOSDBitLockerStartupKeyDriveChanging(value)
            ReportPropertyChanging("OSDBitLockerStartupKeyDrive")
            _OSDBitLockerStartupKeyDrive = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDBitLockerStartupKeyDrive")
            OnOSDBitLockerStartupKeyDriveChanged
        End Set
    End Property
    Private _OSDBitLockerStartupKeyDrive As String
    Partial Private Sub OnOSDBitLockerStartupKeyDriveChanging(value As String)
    End Sub
    Partial Private Sub OnOSDBitLockerStartupKeyDriveChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDBitLockerCreateRecoveryPassword() As String
        Get
            Return _OSDBitLockerCreateRecoveryPassword
        End Get
        Set
            OnOSDBitLockerCreateRecoveryPasswordChanging(value)
            ReportPropertyChanging("OSDBitLockerCreateRecoveryPassword")
            _OSDBitLockerCreateRecoveryPassword = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDBitLockerCreateRecoveryPassword")
            OnOSDBitLockerCreateRecoveryPasswordChanged
        End Set
    End Property
    Private _OSDBitLockerCreateRecoveryPassword As String
    Partial Private Sub OnOSDBitLockerCreateRecoveryPasswordChanging(value As String)
    End Sub
    Partial Private Sub OnOSDBitLockerCreateRecoveryPasswordChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDBitLockerWaitForEncryption() As String
        Get
            Return _OSDBitLockerWaitForEncryption
        End Get
        Set
            OnOSDBitLockerWaitForEncryptionChanging(value)
            ReportPropertyChanging("OSDBitLockerWaitForEncryption")
            _OSDBitLockerWaitForEncryption = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDBitLockerWaitForEncryption")
            OnOSDBitLockerWaitForEncryptionChanged
        End Set
    End Property
    Private _OSDBitLockerWaitForEncryption As String
    Partial Private Sub OnOSDBitLockerWaitForEncryptionChanging(value As String)
    End Sub
    Partial Private Sub OnOSDBitLockerWaitForEncryptionChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BDEWaitForEncryption() As String
        Get
            Return _BDEWaitForEncryption
        End Get
        Set
            OnBDEWaitForEncryptionChanging(value)
            ReportPropertyChanging("BDEWaitForEncryption")
            _BDEWaitForEncryption = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("BDEWaitForEncryption")
            OnBDEWaitForEncryptionChanged
        End Set
    End Property
    Private _BDEWaitForEncryption As String
    Partial Private Sub OnBDEWaitForEncryptionChanging(value As String)
    End Sub
    Partial Private Sub OnBDEWaitForEncryptionChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BdeDriveLetter() As String
        Get
            Return _BdeDriveLetter
        End Get
        Set
            OnBdeDriveLetterChanging(value)
            ReportPropertyChanging("BdeDriveLetter")
            _BdeDriveLetter = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("BdeDriveLetter")
            OnBdeDriveLetterChanged
        End Set
    End Property
    Private _BdeDriveLetter As String
    Partial Private Sub OnBdeDriveLetterChanging(value As String)
    End Sub
    Partial Private Sub OnBdeDriveLetterChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BdeDriveSize() As String
        Get
            Return _BdeDriveSize
        End Get
        Set
            OnBdeDriveSizeChanging(value)
            ReportPropertyChanging("BdeDriveSize")
            _BdeDriveSize = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("BdeDriveSize")
            OnBdeDriveSizeChanged
        End Set
    End Property
    Private _BdeDriveSize As String
    Partial Private Sub OnBdeDriveSizeChanging(value As String)
    End Sub
    Partial Private Sub OnBdeDriveSizeChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BdePin() As String
        Get
            Return _BdePin
        End Get
        Set
            OnBdePinChanging(value)
            ReportPropertyChanging("BdePin")
            _BdePin = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("BdePin")
            OnBdePinChanged
        End Set
    End Property
    Private _BdePin As String
    Partial Private Sub OnBdePinChanging(value As String)
    End Sub
    Partial Private Sub OnBdePinChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BdeRecoveryKey() As String
        Get
            Return _BdeRecoveryKey
        End Get
        Set
            OnBdeRecoveryKeyChanging(value)
            ReportPropertyChanging("BdeRecoveryKey")
            _BdeRecoveryKey = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("BdeRecoveryKey")
            OnBdeRecoveryKeyChanged
        End Set
    End Property
    Private _BdeRecoveryKey As String
    Partial Private Sub OnBdeRecoveryKeyChanging(value As String)
    End Sub
    Partial Private Sub OnBdeRecoveryKeyChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BdeKeyLocation() As String
        Get
            Return _BdeKeyLocation
        End Get
        Set
            OnBdeKeyLocationChanging(value)
            ReportPropertyChanging("BdeKeyLocation")
            _BdeKeyLocation = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("BdeKeyLocation")
            OnBdeKeyLocationChanged
        End Set
    End Property
    Private _BdeKeyLocation As String
    Partial Private Sub OnBdeKeyLocationChanging(value As String)
    End Sub
    Partial Private Sub OnBdeKeyLocationChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TpmOwnerPassword() As String
        Get
            Return _TpmOwnerPassword
        End Get
        Set
            OnTpmOwnerPasswordChanging(value)
            ReportPropertyChanging("TpmOwnerPassword")
            _TpmOwnerPassword = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("TpmOwnerPassword")
            OnTpmOwnerPasswordChanged
        End Set
    End Property
    Private _TpmOwnerPassword As String
    Partial Private Sub OnTpmOwnerPasswordChanging(value As String)
    End Sub
    Partial Private Sub OnTpmOwnerPasswordChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDBitLockerRecoveryPassword() As String
        Get
            Return _OSDBitLockerRecoveryPassword
        End Get
        Set
            OnOSDBitLockerRecoveryPasswordChanging(value)
            ReportPropertyChanging("OSDBitLockerRecoveryPassword")
            _OSDBitLockerRecoveryPassword = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDBitLockerRecoveryPassword")
            OnOSDBitLockerRecoveryPasswordChanged
        End Set
    End Property
    Private _OSDBitLockerRecoveryPassword As String
    Partial Private Sub OnOSDBitLockerRecoveryPasswordChanging(value As String)
    End Sub
    Partial Private Sub OnOSDBitLockerRecoveryPasswordChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDBitLockerStartupKey() As String
        Get
            Return _OSDBitLockerStartupKey
        End Get
        Set
            OnOSDBitLockerStartupKeyChanging(value)
            ReportPropertyChanging("OSDBitLockerStartupKey")
            _OSDBitLockerStartupKey = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDBitLockerStartupKey")
            OnOSDBitLockerStartupKeyChanged
        End Set
    End Property
    Private _OSDBitLockerStartupKey As String
    Partial Private Sub OnOSDBitLockerStartupKeyChanging(value As String)
    End Sub
    Partial Private Sub OnOSDBitLockerStartupKeyChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDMP() As String
        Get
            Return _OSDMP
        End Get
        Set
            OnOSDMPChanging(value)
            ReportPropertyChanging("OSDMP")
            _OSDMP = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDMP")
            OnOSDMPChanged
        End Set
    End Property
    Private _OSDMP As String
    Partial Private Sub OnOSDMPChanging(value As String)
    End Sub
    Partial Private Sub OnOSDMPChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDSITECODE() As String
        Get
            Return _OSDSITECODE
        End Get
        Set
            OnOSDSITECODEChanging(value)
            ReportPropertyChanging("OSDSITECODE")
            _OSDSITECODE = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDSITECODE")
            OnOSDSITECODEChanged
        End Set
    End Property
    Private _OSDSITECODE As String
    Partial Private Sub OnOSDSITECODEChanging(value As String)
    End Sub
    Partial Private Sub OnOSDSITECODEChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DriverGroup() As String
        Get
            Return _DriverGroup
        End Get
        Set
            OnDriverGroupChanging(value)
            ReportPropertyChanging("DriverGroup")
            _DriverGroup = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DriverGroup")
            OnDriverGroupChanged
        End Set
    End Property
    Private _DriverGroup As String
    Partial Private Sub OnDriverGroupChanging(value As String)
    End Sub
    Partial Private Sub OnDriverGroupChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ServerA() As String
        Get
            Return _ServerA
        End Get
        Set
            OnServerAChanging(value)
            ReportPropertyChanging("ServerA")
            _ServerA = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ServerA")
            OnServerAChanged
        End Set
    End Property
    Private _ServerA As String
    Partial Private Sub OnServerAChanging(value As String)
    End Sub
    Partial Private Sub OnServerAChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ServerB() As String
        Get
            Return _ServerB
        End Get
        Set
            OnServerBChanging(value)
            ReportPropertyChanging("ServerB")
            _ServerB = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ServerB")
            OnServerBChanged
        End Set
    End Property
    Private _ServerB As String
    Partial Private Sub OnServerBChanging(value As String)
    End Sub
    Partial Private Sub OnServerBChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ServerC() As String
        Get
            Return _ServerC
        End Get
        Set
            OnServerCChanging(value)
            ReportPropertyChanging("ServerC")
            _ServerC = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ServerC")
            OnServerCChanged
        End Set
    End Property
    Private _ServerC As String
    Partial Private Sub OnServerCChanging(value As String)
    End Sub
    Partial Private Sub OnServerCChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ResourceRoot() As String
        Get
            Return _ResourceRoot
        End Get
        Set
            OnResourceRootChanging(value)
            ReportPropertyChanging("ResourceRoot")
            _ResourceRoot = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ResourceRoot")
            OnResourceRootChanged
        End Set
    End Property
    Private _ResourceRoot As String
    Partial Private Sub OnResourceRootChanging(value As String)
    End Sub
    Partial Private Sub OnResourceRootChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FinishAction() As String
        Get
            Return _FinishAction
        End Get
        Set
            OnFinishActionChanging(value)
            ReportPropertyChanging("FinishAction")
            _FinishAction = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("FinishAction")
            OnFinishActionChanged
        End Set
    End Property
    Private _FinishAction As String
    Partial Private Sub OnFinishActionChanging(value As String)
    End Sub
    Partial Private Sub OnFinishActionChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SMSTSRunCommandLineUserName() As String
        Get
            Return _SMSTSRunCommandLineUserName
        End Get
        Set
            OnSMSTSRunCommandLineUserNameChanging(value)
            ReportPropertyChanging("SMSTSRunCommandLineUserName")
            _SMSTSRunCommandLineUserName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SMSTSRunCommandLineUserName")
            OnSMSTSRunCommandLineUserNameChanged
        End Set
    End Property
    Private _SMSTSRunCommandLineUserName As String
    Partial Private Sub OnSMSTSRunCommandLineUserNameChanging(value As String)
    End Sub
    Partial Private Sub OnSMSTSRunCommandLineUserNameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SMSTSRunCommandLineUserPassword() As String
        Get
            Return _SMSTSRunCommandLineUserPassword
        End Get
        Set
            OnSMSTSRunCommandLineUserPasswordChanging(value)
            ReportPropertyChanging("SMSTSRunCommandLineUserPassword")
            _SMSTSRunCommandLineUserPassword = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SMSTSRunCommandLineUserPassword")
            OnSMSTSRunCommandLineUserPasswordChanged
        End Set
    End Property
    Private _SMSTSRunCommandLineUserPassword As String
    Partial Private Sub OnSMSTSRunCommandLineUserPasswordChanging(value As String)
    End Sub
    Partial Private Sub OnSMSTSRunCommandLineUserPasswordChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property USMTConfigFile() As String
        Get
            Return _USMTConfigFile
        End Get
        Set
            OnUSMTConfigFileChanging(value)
            ReportPropertyChanging("USMTConfigFile")
            _USMTConfigFile = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("USMTConfigFile")
            OnUSMTConfigFileChanged
        End Set
    End Property
    Private _USMTConfigFile As String
    Partial Private Sub OnUSMTConfigFileChanging(value As String)
    End Sub
    Partial Private Sub OnUSMTConfigFileChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property WipeDisk() As String
        Get
            Return _WipeDisk
        End Get
        Set
            OnWipeDiskChanging(value)
            ReportPropertyChanging("WipeDisk")
            _WipeDisk = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("WipeDisk")
            OnWipeDiskChanged
        End Set
    End Property
    Private _WipeDisk As String
    Partial Private Sub OnWipeDiskChanging(value As String)
    End Sub
    Partial Private Sub OnWipeDiskChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property C_SMSTSORGNAME() As String
        Get
            Return _C_SMSTSORGNAME
        End Get
        Set
            OnC_SMSTSORGNAMEChanging(value)
            ReportPropertyChanging("C_SMSTSORGNAME")
            _C_SMSTSORGNAME = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("C_SMSTSORGNAME")
            OnC_SMSTSORGNAMEChanged
        End Set
    End Property
    Private _C_SMSTSORGNAME As String
    Partial Private Sub OnC_SMSTSORGNAMEChanging(value As String)
    End Sub
    Partial Private Sub OnC_SMSTSORGNAMEChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property WsusServer() As String
        Get
            Return _WsusServer
        End Get
        Set
            OnWsusServerChanging(value)
            ReportPropertyChanging("WsusServer")
            _WsusServer = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("WsusServer")
            OnWsusServerChanged
        End Set
    End Property
    Private _WsusServer As String
    Partial Private Sub OnWsusServerChanging(value As String)
    End Sub
    Partial Private Sub OnWsusServerChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property USMT3() As String
        Get
            Return _USMT3
        End Get
        Set
            OnUSMT3Changing(value)
            ReportPropertyChanging("USMT3")
            _USMT3 = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("USMT3")
            OnUSMT3Changed
        End Set
    End Property
    Private _USMT3 As String
    Partial Private Sub OnUSMT3Changing(value As String)
    End Sub
    Partial Private Sub OnUSMT3Changed()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DriverSelectionProfile() As String
        Get
            Return _DriverSelectionProfile
        End Get
        Set
            OnDriverSelectionProfileChanging(value)
            ReportPropertyChanging("DriverSelectionProfile")
            _DriverSelectionProfile = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DriverSelectionProfile")
            OnDriverSelectionProfileChanged
        End Set
    End Property
    Private _DriverSelectionProfile As String
    Partial Private Sub OnDriverSelectionProfileChanging(value As String)
    End Sub
    Partial Private Sub OnDriverSelectionProfileChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PackageSelectionProfile() As String
        Get
            Return _PackageSelectionProfile
        End Get
        Set
            OnPackageSelectionProfileChanging(value)
            ReportPropertyChanging("PackageSelectionProfile")
            _PackageSelectionProfile = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("PackageSelectionProfile")
            OnPackageSelectionProfileChanged
        End Set
    End Property
    Private _PackageSelectionProfile As String
    Partial Private Sub OnPackageSelectionProfileChanging(value As String)
    End Sub
    Partial Private Sub OnPackageSelectionProfileChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property WizardSelectionProfile() As String
        Get
            Return _WizardSelectionProfile
        End Get
        Set
            OnWizardSelectionProfileChanging(value)
            ReportPropertyChanging("WizardSelectionProfile")
            _WizardSelectionProfile = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("WizardSelectionProfile")
            OnWizardSelectionProfileChanged
        End Set
    End Property
    Private _WizardSelectionProfile As String
    Partial Private Sub OnWizardSelectionProfileChanging(value As String)
    End Sub
    Partial Private Sub OnWizardSelectionProfileChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AutoMode() As String
        Get
            Return _AutoMode
        End Get
        Set
            OnAutoModeChanging(value)
            ReportPropertyChanging("AutoMode")
            _AutoMode = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AutoMode")
            OnAutoModeChanged
        End Set
    End Property
    Private _AutoMode As String
    Partial Private Sub OnAutoModeChanging(value As String)
    End Sub
    Partial Private Sub OnAutoModeChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AutoUsers() As String
        Get
            Return _AutoUsers
        End Get
        Set
            OnAutoUsersChanging(value)
            ReportPropertyChanging("AutoUsers")
            _AutoUsers = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AutoUsers")
            OnAutoUsersChanged
        End Set
    End Property
    Private _AutoUsers As String
    Partial Private Sub OnAutoUsersChanging(value As String)
    End Sub
    Partial Private Sub OnAutoUsersChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ApplicationSuccessCodes() As String
        Get
            Return _ApplicationSuccessCodes
        End Get
        Set
            OnApplicationSuccessCodesChanging(value)
            ReportPropertyChanging("ApplicationSuccessCodes")
            _ApplicationSuccessCodes = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ApplicationSuccessCodes")
            OnApplicationSuccessCodesChanged
        End Set
    End Property
    Private _ApplicationSuccessCodes As String
    Partial Private Sub OnApplicationSuccessCodesChanging(value As String)
    End Sub
    Partial Private Sub OnApplicationSuccessCodesChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BackupFile() As String
        Get
            Return _BackupFile
        End Get
        Set
            OnBackupFileChanging(value)
            ReportPropertyChanging("BackupFile")
            _BackupFile = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("BackupFile")
            OnBackupFileChanged
        End Set
    End Property
    Private _BackupFile As String
    Partial Private Sub OnBackupFileChanging(value As String)
    End Sub
    Partial Private Sub OnBackupFileChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipWizard() As String
        Get
            Return _SkipWizard
        End Get
        Set
            OnSkipWizardChanging(value)
            ReportPropertyChanging("SkipWizard")
            _SkipWizard = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipWizard")
            OnSkipWizardChanged
        End Set
    End Property
    Private _SkipWizard As String
    Partial Private Sub OnSkipWizardChanging(value As String)
    End Sub
    Partial Private Sub OnSkipWizardChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipCapture() As String
        Get
            Return _SkipCapture
        End Get
        Set
            OnSkipCaptureChanging(value)
            ReportPropertyChanging("SkipCapture")
            _SkipCapture = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipCapture")
            OnSkipCaptureChanged
        End Set
    End Property
    Private _SkipCapture As String
    Partial Private Sub OnSkipCaptureChanging(value As String)
    End Sub
    Partial Private Sub OnSkipCaptureChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipAdminPassword() As String
        Get
            Return _SkipAdminPassword
        End Get
        Set
            OnSkipAdminPasswordChanging(value)
            ReportPropertyChanging("SkipAdminPassword")
            _SkipAdminPassword = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipAdminPassword")
            OnSkipAdminPasswordChanged
        End Set
    End Property
    Private _SkipAdminPassword As String
    Partial Private Sub OnSkipAdminPasswordChanging(value As String)
    End Sub
    Partial Private Sub OnSkipAdminPasswordChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipApplications() As String
        Get
            Return _SkipApplications
        End Get
        Set
            OnSkipApplicationsChanging(value)
            ReportPropertyChanging("SkipApplications")
            _SkipApplications = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipApplications")
            OnSkipApplicationsChanged
        End Set
    End Property
    Private _SkipApplications As String
    Partial Private Sub OnSkipApplicationsChanging(value As String)
    End Sub
    Partial Private Sub OnSkipApplicationsChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipAppsOnUpgrade() As String
        Get
            Return _SkipAppsOnUpgrade
        End Get
        Set
            OnSkipAppsOnUpgradeChanging(value)
            ReportPropertyChanging("SkipAppsOnUpgrade")
            _SkipAppsOnUpgrade = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipAppsOnUpgrade")
            OnSkipAppsOnUpgradeChanged
        End Set
    End Property
    Private _SkipAppsOnUpgrade As String
    Partial Private Sub OnSkipAppsOnUpgradeChanging(value As String)
    End Sub
    Partial Private Sub OnSkipAppsOnUpgradeChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipComputerBackup() As String
        Get
            Return _SkipComputerBackup
        End Get
        Set
            OnSkipComputerBackupChanging(value)
            ReportPropertyChanging("SkipComputerBackup")
            _SkipComputerBackup = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipComputerBackup")
            OnSkipComputerBackupChanged
        End Set
    End Property
    Private _SkipComputerBackup As String
    Partial Private Sub OnSkipComputerBackupChanging(value As String)
    End Sub
    Partial Private Sub OnSkipComputerBackupChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipDomainMembership() As String
        Get
            Return _SkipDomainMembership
        End Get
        Set
            OnSkipDomainMembershipChanging(value)
            ReportPropertyChanging("SkipDomainMembership")
            _SkipDomainMembership = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipDomainMembership")
            OnSkipDomainMembershipChanged
        End Set
    End Property
    Private _SkipDomainMembership As String
    Partial Private Sub OnSkipDomainMembershipChanging(value As String)
    End Sub
    Partial Private Sub OnSkipDomainMembershipChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipComputerName() As String
        Get
            Return _SkipComputerName
        End Get
        Set
            OnSkipComputerNameChanging(value)
            ReportPropertyChanging("SkipComputerName")
            _SkipComputerName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipComputerName")
            OnSkipComputerNameChanged
        End Set
    End Property
    Private _SkipComputerName As String
    Partial Private Sub OnSkipComputerNameChanging(value As String)
    End Sub
    Partial Private Sub OnSkipComputerNameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipDeploymentType() As String
        Get
            Return _SkipDeploymentType
        End Get
        Set
            OnSkipDeploymentTypeChanging(value)
            ReportPropertyChanging("SkipDeploymentType")
            _SkipDeploymentType = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipDeploymentType")
            OnSkipDeploymentTypeChanged
        End Set
    End Property
    Private _SkipDeploymentType As String
    Partial Private Sub OnSkipDeploymentTypeChanging(value As String)
    End Sub
    Partial Private Sub OnSkipDeploymentTypeChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipUserData() As String
        Get
            Return _SkipUserData
        End Get
        Set
            OnSkipUserDataChanging(value)
            ReportPropertyChanging("SkipUserData")
            _SkipUserData = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipUserData")
            OnSkipUserDataChanged
        End Set
    End Property
    Private _SkipUserData As String
    Partial Private Sub OnSkipUserDataChanging(value As String)
    End Sub
    Partial Private Sub OnSkipUserDataChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipPackageDisplay() As String
        Get
            Return _SkipPackageDisplay
        End Get
        Set
            OnSkipPackageDisplayChanging(value)
            ReportPropertyChanging("SkipPackageDisplay")
            _SkipPackageDisplay = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipPackageDisplay")
            OnSkipPackageDisplayChanged
        End Set
    End Property
    Private _SkipPackageDisplay As String
    Partial Private Sub OnSkipPackageDisplayChanging(value As String)
    End Sub
    Partial Private Sub OnSkipPackageDisplayChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipLocaleSelection() As String
        Get
            Return _SkipLocaleSelection
        End Get
        Set
            OnSkipLocaleSelectionChanging(value)
            ReportPropertyChanging("SkipLocaleSelection")
            _SkipLocaleSelection = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipLocaleSelection")
            OnSkipLocaleSelectionChanged
        End Set
    End Property
    Private _SkipLocaleSelection As String
    Partial Private Sub OnSkipLocaleSelectionChanging(value As String)
    End Sub
    Partial Private Sub OnSkipLocaleSelectionChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipProductKey() As String
        Get
            Return _SkipProductKey
        End Get
        Set
            OnSkipProductKeyChanging(value)
            ReportPropertyChanging("SkipProductKey")
            _SkipProductKey = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipProductKey")
            OnSkipProductKeyChanged
        End Set
    End Property
    Private _SkipProductKey As String
    Partial Private Sub OnSkipProductKeyChanging(value As String)
    End Sub
    Partial Private Sub OnSkipProductKeyChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipSummary() As String
        Get
            Return _SkipSummary
        End Get
        Set
            OnSkipSummaryChanging(value)
            ReportPropertyChanging("SkipSummary")
            _SkipSummary = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipSummary")
            OnSkipSummaryChanged
        End Set
    End Property
    Private _SkipSummary As String
    Partial Private Sub OnSkipSummaryChanging(value As String)
    End Sub
    Partial Private Sub OnSkipSummaryChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipFinalSummary() As String
        Get
            Return _SkipFinalSummary
        End Get
        Set
            OnSkipFinalSummaryChanging(value)
            ReportPropertyChanging("SkipFinalSummary")
            _SkipFinalSummary = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipFinalSummary")
            OnSkipFinalSummaryChanged
        End Set
    End Property
    Private _SkipFinalSummary As String
    Partial Private Sub OnSkipFinalSummaryChanging(value As String)
    End Sub
    Partial Private Sub OnSkipFinalSummaryChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipBDDWelcome() As String
        Get
            Return _SkipBDDWelcome
        End Get
        Set
            OnSkipBDDWelcomeChanging(value)
            ReportPropertyChanging("SkipBDDWelcome")
            _SkipBDDWelcome = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipBDDWelcome")
            OnSkipBDDWelcomeChanged
        End Set
    End Property
    Private _SkipBDDWelcome As String
    Partial Private Sub OnSkipBDDWelcomeChanging(value As String)
    End Sub
    Partial Private Sub OnSkipBDDWelcomeChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipTimeZone() As String
        Get
            Return _SkipTimeZone
        End Get
        Set
            OnSkipTimeZoneChanging(value)
            ReportPropertyChanging("SkipTimeZone")
            _SkipTimeZone = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipTimeZone")
            OnSkipTimeZoneChanged
        End Set
    End Property
    Private _SkipTimeZone As String
    Partial Private Sub OnSkipTimeZoneChanging(value As String)
    End Sub
    Partial Private Sub OnSkipTimeZoneChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipBuild() As String
        Get
            Return _SkipBuild
        End Get
        Set
            OnSkipBuildChanging(value)
            ReportPropertyChanging("SkipBuild")
            _SkipBuild = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipBuild")
            OnSkipBuildChanged
        End Set
    End Property
    Private _SkipBuild As String
    Partial Private Sub OnSkipBuildChanging(value As String)
    End Sub
    Partial Private Sub OnSkipBuildChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipTaskSequence() As String
        Get
            Return _SkipTaskSequence
        End Get
        Set
            OnSkipTaskSequenceChanging(value)
            ReportPropertyChanging("SkipTaskSequence")
            _SkipTaskSequence = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipTaskSequence")
            OnSkipTaskSequenceChanged
        End Set
    End Property
    Private _SkipTaskSequence As String
    Partial Private Sub OnSkipTaskSequenceChanging(value As String)
    End Sub
    Partial Private Sub OnSkipTaskSequenceChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipBitLocker() As String
        Get
            Return _SkipBitLocker
        End Get
        Set
            OnSkipBitLockerChanging(value)
            ReportPropertyChanging("SkipBitLocker")
            _SkipBitLocker = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipBitLocker")
            OnSkipBitLockerChanged
        End Set
    End Property
    Private _SkipBitLocker As String
    Partial Private Sub OnSkipBitLockerChanging(value As String)
    End Sub
    Partial Private Sub OnSkipBitLockerChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipBitLockerDetails() As String
        Get
            Return _SkipBitLockerDetails
        End Get
        Set
            OnSkipBitLockerDetailsChanging(value)
            ReportPropertyChanging("SkipBitLockerDetails")
            _SkipBitLockerDetails = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipBitLockerDetails")
            OnSkipBitLockerDetailsChanged
        End Set
    End Property
    Private _SkipBitLockerDetails As String
    Partial Private Sub OnSkipBitLockerDetailsChanging(value As String)
    End Sub
    Partial Private Sub OnSkipBitLockerDetailsChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SkipDestinationDisk() As String
        Get
            Return _SkipDestinationDisk
        End Get
        Set
            OnSkipDestinationDiskChanging(value)
            ReportPropertyChanging("SkipDestinationDisk")
            _SkipDestinationDisk = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SkipDestinationDisk")
            OnSkipDestinationDiskChanged
        End Set
    End Property
    Private _SkipDestinationDisk As String
    Partial Private Sub OnSkipDestinationDiskChanging(value As String)
    End Sub
    Partial Private Sub OnSkipDestinationDiskChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DestinationDisk() As String
        Get
            Return _DestinationDisk
        End Get
        Set
            OnDestinationDiskChanging(value)
            ReportPropertyChanging("DestinationDisk")
            _DestinationDisk = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DestinationDisk")
            OnDestinationDiskChanged
        End Set
    End Property
    Private _DestinationDisk As String
    Partial Private Sub OnDestinationDiskChanging(value As String)
    End Sub
    Partial Private Sub OnDestinationDiskChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DestinationPartition() As String
        Get
            Return _DestinationPartition
        End Get
        Set
            OnDestinationPartitionChanging(value)
            ReportPropertyChanging("DestinationPartition")
            _DestinationPartition = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DestinationPartition")
            OnDestinationPartitionChanged
        End Set
    End Property
    Private _DestinationPartition As String
    Partial Private Sub OnDestinationPartitionChanging(value As String)
    End Sub
    Partial Private Sub OnDestinationPartitionChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapterCount() As String
        Get
            Return _OSDAdapterCount
        End Get
        Set
            OnOSDAdapterCountChanging(value)
            ReportPropertyChanging("OSDAdapterCount")
            _OSDAdapterCount = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapterCount")
            OnOSDAdapterCountChanged
        End Set
    End Property
    Private _OSDAdapterCount As String
    Partial Private Sub OnOSDAdapterCountChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapterCountChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0Name() As String
        Get
            Return _OSDAdapter0Name
        End Get
        Set
            OnOSDAdapter0NameChanging(value)
            ReportPropertyChanging("OSDAdapter0Name")
            _OSDAdapter0Name = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0Name")
            OnOSDAdapter0NameChanged
        End Set
    End Property
    Private _OSDAdapter0Name As String
    Partial Private Sub OnOSDAdapter0NameChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0NameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0MacAddress() As String
        Get
            Return _OSDAdapter0MacAddress
        End Get
        Set
            OnOSDAdapter0MacAddressChanging(value)
            ReportPropertyChanging("OSDAdapter0MacAddress")
            _OSDAdapter0MacAddress = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0MacAddress")
            OnOSDAdapter0MacAddressChanged
        End Set
    End Property
    Private _OSDAdapter0MacAddress As String
    Partial Private Sub OnOSDAdapter0MacAddressChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0MacAddressChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0EnableDHCP() As String
        Get
            Return _OSDAdapter0EnableDHCP
        End Get
        Set
            OnOSDAdapter0EnableDHCPChanging(value)
            ReportPropertyChanging("OSDAdapter0EnableDHCP")
            _OSDAdapter0EnableDHCP = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0EnableDHCP")
            OnOSDAdapter0EnableDHCPChanged
        End Set
    End Property
    Private _OSDAdapter0EnableDHCP As String
    Partial Private Sub OnOSDAdapter0EnableDHCPChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0EnableDHCPChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0IPAddressList() As String
        Get
            Return _OSDAdapter0IPAddressList
        End Get
        Set
            OnOSDAdapter0IPAddressListChanging(value)
            ReportPropertyChanging("OSDAdapter0IPAddressList")
            _OSDAdapter0IPAddressList = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0IPAddressList")
            OnOSDAdapter0IPAddressListChanged
        End Set
    End Property
    Private _OSDAdapter0IPAddressList As String
    Partial Private Sub OnOSDAdapter0IPAddressListChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0IPAddressListChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0SubnetMask() As String
        Get
            Return _OSDAdapter0SubnetMask
        End Get
        Set
            OnOSDAdapter0SubnetMaskChanging(value)
            ReportPropertyChanging("OSDAdapter0SubnetMask")
            _OSDAdapter0SubnetMask = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0SubnetMask")
            OnOSDAdapter0SubnetMaskChanged
        End Set
    End Property
    Private _OSDAdapter0SubnetMask As String
    Partial Private Sub OnOSDAdapter0SubnetMaskChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0SubnetMaskChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0Gateways() As String
        Get
            Return _OSDAdapter0Gateways
        End Get
        Set
            OnOSDAdapter0GatewaysChanging(value)
            ReportPropertyChanging("OSDAdapter0Gateways")
            _OSDAdapter0Gateways = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0Gateways")
            OnOSDAdapter0GatewaysChanged
        End Set
    End Property
    Private _OSDAdapter0Gateways As String
    Partial Private Sub OnOSDAdapter0GatewaysChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0GatewaysChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0GatewayCostMetric() As String
        Get
            Return _OSDAdapter0GatewayCostMetric
        End Get
        Set
            OnOSDAdapter0GatewayCostMetricChanging(value)
            ReportPropertyChanging("OSDAdapter0GatewayCostMetric")
            _OSDAdapter0GatewayCostMetric = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0GatewayCostMetric")
            OnOSDAdapter0GatewayCostMetricChanged
        End Set
    End Property
    Private _OSDAdapter0GatewayCostMetric As String
    Partial Private Sub OnOSDAdapter0GatewayCostMetricChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0GatewayCostMetricChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0DNSServerList() As String
        Get
            Return _OSDAdapter0DNSServerList
        End Get
        Set
            OnOSDAdapter0DNSServerListChanging(value)
            ReportPropertyChanging("OSDAdapter0DNSServerList")
            _OSDAdapter0DNSServerList = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0DNSServerList")
            OnOSDAdapter0DNSServerListChanged
        End Set
    End Property
    Private _OSDAdapter0DNSServerList As String
    Partial Private Sub OnOSDAdapter0DNSServerListChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0DNSServerListChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0DNSSuffix() As String
        Get
            Return _OSDAdapter0DNSSuffix
        End Get
        Set
            OnOSDAdapter0DNSSuffixChanging(value)
            ReportPropertyChanging("OSDAdapter0DNSSuffix")
            _OSDAdapter0DNSSuffix = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0DNSSuffix")
            OnOSDAdapter0DNSSuffixChanged
        End Set
    End Property
    Private _OSDAdapter0DNSSuffix As String
    Partial Private Sub OnOSDAdapter0DNSSuffixChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0DNSSuffixChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0EnableDNSRegistration() As String
        Get
            Return _OSDAdapter0EnableDNSRegistration
        End Get
        Set
            OnOSDAdapter0EnableDNSRegistrationChanging(value)
            ReportPropertyChanging("OSDAdapter0EnableDNSRegistration")
            _OSDAdapter0EnableDNSRegistration = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0EnableDNSRegistration")
            OnOSDAdapter0EnableDNSRegistrationChanged
        End Set
    End Property
    Private _OSDAdapter0EnableDNSRegistration As String
    Partial Private Sub OnOSDAdapter0EnableDNSRegistrationChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0EnableDNSRegistrationChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0EnableFullDNSRegistration() As String
        Get
            Return _OSDAdapter0EnableFullDNSRegistration
        End Get
        Set
            OnOSDAdapter0EnableFullDNSRegistrationChanging(value)
            ReportPropertyChanging("OSDAdapter0EnableFullDNSRegistration")
            _OSDAdapter0EnableFullDNSRegistration = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0EnableFullDNSRegistration")
            OnOSDAdapter0EnableFullDNSRegistrationChanged
        End Set
    End Property
    Private _OSDAdapter0EnableFullDNSRegistration As String
    Partial Private Sub OnOSDAdapter0EnableFullDNSRegistrationChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0EnableFullDNSRegistrationChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0EnableLMHOSTS() As String
        Get
            Return _OSDAdapter0EnableLMHOSTS
        End Get
        Set
            OnOSDAdapter0EnableLMHOSTSChanging(value)
            ReportPropertyChanging("OSDAdapter0EnableLMHOSTS")
            _OSDAdapter0EnableLMHOSTS = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0EnableLMHOSTS")
            OnOSDAdapter0EnableLMHOSTSChanged
        End Set
    End Property
    Private _OSDAdapter0EnableLMHOSTS As String
    Partial Private Sub OnOSDAdapter0EnableLMHOSTSChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0EnableLMHOSTSChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0EnableWINS() As String
        Get
            Return _OSDAdapter0EnableWINS
        End Get
        Set
            OnOSDAdapter0EnableWINSChanging(value)
            ReportPropertyChanging("OSDAdapter0EnableWINS")
            _OSDAdapter0EnableWINS = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0EnableWINS")
            OnOSDAdapter0EnableWINSChanged
        End Set
    End Property
    Private _OSDAdapter0EnableWINS As String
    Partial Private Sub OnOSDAdapter0EnableWINSChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0EnableWINSChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0TcpipNetbiosOptions() As String
        Get
            Return _OSDAdapter0TcpipNetbiosOptions
        End Get
        Set
            OnOSDAdapter0TcpipNetbiosOptionsChanging(value)
            ReportPropertyChanging("OSDAdapter0TcpipNetbiosOptions")
            _OSDAdapter0TcpipNetbiosOptions = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0TcpipNetbiosOptions")
            OnOSDAdapter0TcpipNetbiosOptionsChanged
        End Set
    End Property
    Private _OSDAdapter0TcpipNetbiosOptions As String
    Partial Private Sub OnOSDAdapter0TcpipNetbiosOptionsChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0TcpipNetbiosOptionsChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0WINSServerList() As String
        Get
            Return _OSDAdapter0WINSServerList
        End Get
        Set
            OnOSDAdapter0WINSServerListChanging(value)
            ReportPropertyChanging("OSDAdapter0WINSServerList")
            _OSDAdapter0WINSServerList = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0WINSServerList")
            OnOSDAdapter0WINSServerListChanged
        End Set
    End Property
    Private _OSDAdapter0WINSServerList As String
    Partial Private Sub OnOSDAdapter0WINSServerListChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0WINSServerListChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0EnableTCPIPFiltering() As String
        Get
            Return _OSDAdapter0EnableTCPIPFiltering
        End Get
        Set
            OnOSDAdapter0EnableTCPIPFilteringChanging(value)
            ReportPropertyChanging("OSDAdapter0EnableTCPIPFiltering")
            _OSDAdapter0EnableTCPIPFiltering = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0EnableTCPIPFiltering")
            OnOSDAdapter0EnableTCPIPFilteringChanged
        End Set
    End Property
    Private _OSDAdapter0EnableTCPIPFiltering As String
    Partial Private Sub OnOSDAdapter0EnableTCPIPFilteringChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0EnableTCPIPFilteringChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0TCPFilterPortList() As String
        Get
            Return _OSDAdapter0TCPFilterPortList
        End Get
        Set
            OnOSDAdapter0TCPFilterPortListChanging(value)
            ReportPropertyChanging("OSDAdapter0TCPFilterPortList")
            _OSDAdapter0TCPFilterPortList = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0TCPFilterPortList")
            OnOSDAdapter0TCPFilterPortListChanged
        End Set
    End Property
    Private _OSDAdapter0TCPFilterPortList As String
    Partial Private Sub OnOSDAdapter0TCPFilterPortListChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0TCPFilterPortListChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0UDPFilterPortList() As String
        Get
            Return _OSDAdapter0UDPFilterPortList
        End Get
        Set
            OnOSDAdapter0UDPFilterPortListChanging(value)
            ReportPropertyChanging("OSDAdapter0UDPFilterPortList")
            _OSDAdapter0UDPFilterPortList = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0UDPFilterPortList")
            OnOSDAdapter0UDPFilterPortListChanged
        End Set
    End Property
    Private _OSDAdapter0UDPFilterPortList As String
    Partial Private Sub OnOSDAdapter0UDPFilterPortListChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0UDPFilterPortListChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDAdapter0IPProtocolFilterList() As String
        Get
            Return _OSDAdapter0IPProtocolFilterList
        End Get
        Set
            OnOSDAdapter0IPProtocolFilterListChanging(value)
            ReportPropertyChanging("OSDAdapter0IPProtocolFilterList")
            _OSDAdapter0IPProtocolFilterList = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDAdapter0IPProtocolFilterList")
            OnOSDAdapter0IPProtocolFilterListChanged
        End Set
    End Property
    Private _OSDAdapter0IPProtocolFilterList As String
    Partial Private Sub OnOSDAdapter0IPProtocolFilterListChanging(value As String)
    End Sub
    Partial Private Sub OnOSDAdapter0IPProtocolFilterListChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDDiskIndex() As String
        Get
            Return _OSDDiskIndex
        End Get
        Set
            OnOSDDiskIndexChanging(value)
            ReportPropertyChanging("OSDDiskIndex")
            _OSDDiskIndex = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDDiskIndex")
            OnOSDDiskIndexChanged
        End Set
    End Property
    Private _OSDDiskIndex As String
    Partial Private Sub OnOSDDiskIndexChanging(value As String)
    End Sub
    Partial Private Sub OnOSDDiskIndexChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions() As String
        Get
            Return _OSDPartitions
        End Get
        Set
            OnOSDPartitionsChanging(value)
            ReportPropertyChanging("OSDPartitions")
            _OSDPartitions = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions")
            OnOSDPartitionsChanged
        End Set
    End Property
    Private _OSDPartitions As String
    Partial Private Sub OnOSDPartitionsChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitionsChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions0TYPE() As String
        Get
            Return _OSDPartitions0TYPE
        End Get
        Set
            OnOSDPartitions0TYPEChanging(value)
            ReportPropertyChanging("OSDPartitions0TYPE")
            _OSDPartitions0TYPE = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions0TYPE")
            OnOSDPartitions0TYPEChanged
        End Set
    End Property
    Private _OSDPartitions0TYPE As String
    Partial Private Sub OnOSDPartitions0TYPEChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitions0TYPEChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions0FILESYSTEM() As String
        Get
            Return _OSDPartitions0FILESYSTEM
        End Get
        Set
            OnOSDPartitions0FILESYSTEMChanging(value)
            ReportPropertyChanging("OSDPartitions0FILESYSTEM")
            _OSDPartitions0FILESYSTEM = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions0FILESYSTEM")
            OnOSDPartitions0FILESYSTEMChanged
        End Set
    End Property
    Private _OSDPartitions0FILESYSTEM As String
    Partial Private Sub OnOSDPartitions0FILESYSTEMChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitions0FILESYSTEMChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions0BOOTABLE() As String
        Get
            Return _OSDPartitions0BOOTABLE
        End Get
        Set
            OnOSDPartitions0BOOTABLEChanging(value)
            ReportPropertyChanging("OSDPartitions0BOOTABLE")
            _OSDPartitions0BOOTABLE = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions0BOOTABLE")
            OnOSDPartitions0BOOTABLEChanged
        End Set
    End Property
    Private _OSDPartitions0BOOTABLE As String
    Partial Private Sub OnOSDPartitions0BOOTABLEChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitions0BOOTABLEChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions0QUICKFORMAT() As String
        Get
            Return _OSDPartitions0QUICKFORMAT
        End Get
        Set
            OnOSDPartitions0QUICKFORMATChanging(value)
            ReportPropertyChanging("OSDPartitions0QUICKFORMAT")
            _OSDPartitions0QUICKFORMAT = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions0QUICKFORMAT")
            OnOSDPartitions0QUICKFORMATChanged
        End Set
    End Property
    Private _OSDPartitions0QUICKFORMAT As String
    Partial Private Sub OnOSDPartitions0QUICKFORMATChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitions0QUICKFORMATChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions0VOLUMENAME() As String
        Get
            Return _OSDPartitions0VOLUMENAME
        End Get
        Set
            OnOSDPartitions0VOLUMENAMEChanging(value)
            ReportPropertyChanging("OSDPartitions0VOLUMENAME")
            _OSDPartitions0VOLUMENAME = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions0VOLUMENAME")
            OnOSDPartitions0VOLUMENAMEChanged
        End Set
    End Property
    Private _OSDPartitions0VOLUMENAME As String
    Partial Private Sub OnOSDPartitions0VOLUMENAMEChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitions0VOLUMENAMEChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions0SIZE() As String
        Get
            Return _OSDPartitions0SIZE
        End Get
        Set
            OnOSDPartitions0SIZEChanging(value)
            ReportPropertyChanging("OSDPartitions0SIZE")
            _OSDPartitions0SIZE = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions0SIZE")
            OnOSDPartitions0SIZEChanged
        End Set
    End Property
    Private _OSDPartitions0SIZE As String
    Partial Private Sub OnOSDPartitions0SIZEChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitions0SIZEChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions0SIZEUNITS() As String
        Get
            Return _OSDPartitions0SIZEUNITS
        End Get
        Set
            OnOSDPartitions0SIZEUNITSChanging(value)
            ReportPropertyChanging("OSDPartitions0SIZEUNITS")
            _OSDPartitions0SIZEUNITS = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions0SIZEUNITS")
            OnOSDPartitions0SIZEUNITSChanged
        End Set
    End Property
    Private _OSDPartitions0SIZEUNITS As String
    Partial Private Sub OnOSDPartitions0SIZEUNITSChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitions0SIZEUNITSChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions0VOLUMELETTERVARIABLE() As String
        Get
            Return _OSDPartitions0VOLUMELETTERVARIABLE
        End Get
        Set
            OnOSDPartitions0VOLUMELETTERVARIABLEChanging(value)
            ReportPropertyChanging("OSDPartitions0VOLUMELETTERVARIABLE")
            _OSDPartitions0VOLUMELETTERVARIABLE = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions0VOLUMELETTERVARIABLE")
            OnOSDPartitions0VOLUMELETTERVARIABLEChanged
        End Set
    End Property
    Private _OSDPartitions0VOLUMELETTERVARIABLE As String
    Partial Private Sub OnOSDPartitions0VOLUMELETTERVARIABLEChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitions0VOLUMELETTERVARIABLEChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions1TYPE() As String
        Get
            Return _OSDPartitions1TYPE
        End Get
        Set
            OnOSDPartitions1TYPEChanging(value)
            ReportPropertyChanging("OSDPartitions1TYPE")
            _OSDPartitions1TYPE = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions1TYPE")
            OnOSDPartitions1TYPEChanged
        End Set
    End Property
    Private _OSDPartitions1TYPE As String
    Partial Private Sub OnOSDPartitions1TYPEChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitions1TYPEChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions1FILESYSTEM() As String
        Get
            Return _OSDPartitions1FILESYSTEM
        End Get
        Set
            OnOSDPartitions1FILESYSTEMChanging(value)
            ReportPropertyChanging("OSDPartitions1FILESYSTEM")
            _OSDPartitions1FILESYSTEM = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions1FILESYSTEM")
            OnOSDPartitions1FILESYSTEMChanged
        End Set
    End Property
    Private _OSDPartitions1FILESYSTEM As String
    Partial Private Sub OnOSDPartitions1FILESYSTEMChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitions1FILESYSTEMChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions1BOOTABLE() As String
        Get
            Return _OSDPartitions1BOOTABLE
        End Get
        Set
            OnOSDPartitions1BOOTABLEChanging(value)
            ReportPropertyChanging("OSDPartitions1BOOTABLE")
            _OSDPartitions1BOOTABLE = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions1BOOTABLE")
            OnOSDPartitions1BOOTABLEChanged
        End Set
    End Property
    Private _OSDPartitions1BOOTABLE As String
    Partial Private Sub OnOSDPartitions1BOOTABLEChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitions1BOOTABLEChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions1QUICKFORMAT() As String
        Get
            Return _OSDPartitions1QUICKFORMAT
        End Get
        Set
            OnOSDPartitions1QUICKFORMATChanging(value)
            ReportPropertyChanging("OSDPartitions1QUICKFORMAT")
            _OSDPartitions1QUICKFORMAT = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions1QUICKFORMAT")
            OnOSDPartitions1QUICKFORMATChanged
        End Set
    End Property
    Private _OSDPartitions1QUICKFORMAT As String
    Partial Private Sub OnOSDPartitions1QUICKFORMATChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitions1QUICKFORMATChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions1VOLUMENAME() As String
        Get
            Return _OSDPartitions1VOLUMENAME
        End Get
        Set
            OnOSDPartitions1VOLUMENAMEChanging(value)
            ReportPropertyChanging("OSDPartitions1VOLUMENAME")
            _OSDPartitions1VOLUMENAME = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions1VOLUMENAME")
            OnOSDPartitions1VOLUMENAMEChanged
        End Set
    End Property
    Private _OSDPartitions1VOLUMENAME As String
    Partial Private Sub OnOSDPartitions1VOLUMENAMEChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitions1VOLUMENAMEChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions1SIZE() As String
        Get
            Return _OSDPartitions1SIZE
        End Get
        Set
            OnOSDPartitions1SIZEChanging(value)
            ReportPropertyChanging("OSDPartitions1SIZE")
            _OSDPartitions1SIZE = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions1SIZE")
            OnOSDPartitions1SIZEChanged
        End Set
    End Property
    Private _OSDPartitions1SIZE As String
    Partial Private Sub OnOSDPartitions1SIZEChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitions1SIZEChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions1SIZEUNITS() As String
        Get
            Return _OSDPartitions1SIZEUNITS
        End Get
        Set
            OnOSDPartitions1SIZEUNITSChanging(value)
            ReportPropertyChanging("OSDPartitions1SIZEUNITS")
            _OSDPartitions1SIZEUNITS = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions1SIZEUNITS")
            OnOSDPartitions1SIZEUNITSChanged
        End Set
    End Property
    Private _OSDPartitions1SIZEUNITS As String
    Partial Private Sub OnOSDPartitions1SIZEUNITSChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitions1SIZEUNITSChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSDPartitions1VOLUMELETTERVARIABLE() As String
        Get
            Return _OSDPartitions1VOLUMELETTERVARIABLE
        End Get
        Set
            OnOSDPartitions1VOLUMELETTERVARIABLEChanging(value)
            ReportPropertyChanging("OSDPartitions1VOLUMELETTERVARIABLE")
            _OSDPartitions1VOLUMELETTERVARIABLE = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSDPartitions1VOLUMELETTERVARIABLE")
            OnOSDPartitions1VOLUMELETTERVARIABLEChanged
        End Set
    End Property
    Private _OSDPartitions1VOLUMELETTERVARIABLE As String
    Partial Private Sub OnOSDPartitions1VOLUMELETTERVARIABLEChanging(value As String)
    End Sub
    Partial Private Sub OnOSDPartitions1VOLUMELETTERVARIABLEChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DoNotCreateExtraPartition() As String
        Get
            Return _DoNotCreateExtraPartition
        End Get
        Set
            OnDoNotCreateExtraPartitionChanging(value)
            ReportPropertyChanging("DoNotCreateExtraPartition")
            _DoNotCreateExtraPartition = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DoNotCreateExtraPartition")
            OnDoNotCreateExtraPartitionChanged
        End Set
    End Property
    Private _DoNotCreateExtraPartition As String
    Partial Private Sub OnDoNotCreateExtraPartitionChanging(value As String)
    End Sub
    Partial Private Sub OnDoNotCreateExtraPartitionChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSRoles() As String
        Get
            Return _OSRoles
        End Get
        Set
            OnOSRolesChanging(value)
            ReportPropertyChanging("OSRoles")
            _OSRoles = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSRoles")
            OnOSRolesChanged
        End Set
    End Property
    Private _OSRoles As String
    Partial Private Sub OnOSRolesChanging(value As String)
    End Sub
    Partial Private Sub OnOSRolesChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSRoleServices() As String
        Get
            Return _OSRoleServices
        End Get
        Set
            OnOSRoleServicesChanging(value)
            ReportPropertyChanging("OSRoleServices")
            _OSRoleServices = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSRoleServices")
            OnOSRoleServicesChanged
        End Set
    End Property
    Private _OSRoleServices As String
    Partial Private Sub OnOSRoleServicesChanging(value As String)
    End Sub
    Partial Private Sub OnOSRoleServicesChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OSFeatures() As String
        Get
            Return _OSFeatures
        End Get
        Set
            OnOSFeaturesChanging(value)
            ReportPropertyChanging("OSFeatures")
            _OSFeatures = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OSFeatures")
            OnOSFeaturesChanged
        End Set
    End Property
    Private _OSFeatures As String
    Partial Private Sub OnOSFeaturesChanging(value As String)
    End Sub
    Partial Private Sub OnOSFeaturesChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReplicaOrNewDomain() As String
        Get
            Return _ReplicaOrNewDomain
        End Get
        Set
            OnReplicaOrNewDomainChanging(value)
            ReportPropertyChanging("ReplicaOrNewDomain")
            _ReplicaOrNewDomain = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ReplicaOrNewDomain")
            OnReplicaOrNewDomainChanged
        End Set
    End Property
    Private _ReplicaOrNewDomain As String
    Partial Private Sub OnReplicaOrNewDomainChanging(value As String)
    End Sub
    Partial Private Sub OnReplicaOrNewDomainChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NewDomain() As String
        Get
            Return _NewDomain
        End Get
        Set
            OnNewDomainChanging(value)
            ReportPropertyChanging("NewDomain")
            _NewDomain = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("NewDomain")
            OnNewDomainChanged
        End Set
    End Property
    Private _NewDomain As String
    Partial Private Sub OnNewDomainChanging(value As String)
    End Sub
    Partial Private Sub OnNewDomainChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NewDomainDNSName() As String
        Get
            Return _NewDomainDNSName
        End Get
        Set
            OnNewDomainDNSNameChanging(value)
            ReportPropertyChanging("NewDomainDNSName")
            _NewDomainDNSName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("NewDomainDNSName")
            OnNewDomainDNSNameChanged
        End Set
    End Property
    Private _NewDomainDNSName As String
    Partial Private Sub OnNewDomainDNSNameChanging(value As String)
    End Sub
    Partial Private Sub OnNewDomainDNSNameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ParentDomainDNSName() As String
        Get
            Return _ParentDomainDNSName
        End Get
        Set
            OnParentDomainDNSNameChanging(value)
            ReportPropertyChanging("ParentDomainDNSName")
            _ParentDomainDNSName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ParentDomainDNSName")
            OnParentDomainDNSNameChanged
        End Set
    End Property
    Private _ParentDomainDNSName As String
    Partial Private Sub OnParentDomainDNSNameChanging(value As String)
    End Sub
    Partial Private Sub OnParentDomainDNSNameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReplicaDomainDNSName() As String
        Get
            Return _ReplicaDomainDNSName
        End Get
        Set
            OnReplicaDomainDNSNameChanging(value)
            ReportPropertyChanging("ReplicaDomainDNSName")
            _ReplicaDomainDNSName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ReplicaDomainDNSName")
            OnReplicaDomainDNSNameChanged
        End Set
    End Property
    Private _ReplicaDomainDNSName As String
    Partial Private Sub OnReplicaDomainDNSNameChanging(value As String)
    End Sub
    Partial Private Sub OnReplicaDomainDNSNameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ChildName() As String
        Get
            Return _ChildName
        End Get
        Set
            OnChildNameChanging(value)
            ReportPropertyChanging("ChildName")
            _ChildName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ChildName")
            OnChildNameChanged
        End Set
    End Property
    Private _ChildName As String
    Partial Private Sub OnChildNameChanging(value As String)
    End Sub
    Partial Private Sub OnChildNameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DomainNetBiosName() As String
        Get
            Return _DomainNetBiosName
        End Get
        Set
            OnDomainNetBiosNameChanging(value)
            ReportPropertyChanging("DomainNetBiosName")
            _DomainNetBiosName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DomainNetBiosName")
            OnDomainNetBiosNameChanged
        End Set
    End Property
    Private _DomainNetBiosName As String
    Partial Private Sub OnDomainNetBiosNameChanging(value As String)
    End Sub
    Partial Private Sub OnDomainNetBiosNameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ForestLevel() As String
        Get
            Return _ForestLevel
        End Get
        Set
            OnForestLevelChanging(value)
            ReportPropertyChanging("ForestLevel")
            _ForestLevel = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ForestLevel")
            OnForestLevelChanged
        End Set
    End Property
    Private _ForestLevel As String
    Partial Private Sub OnForestLevelChanging(value As String)
    End Sub
    Partial Private Sub OnForestLevelChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DomainLevel() As String
        Get
            Return _DomainLevel
        End Get
        Set
            OnDomainLevelChanging(value)
            ReportPropertyChanging("DomainLevel")
            _DomainLevel = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DomainLevel")
            OnDomainLevelChanged
        End Set
    End Property
    Private _DomainLevel As String
    Partial Private Sub OnDomainLevelChanging(value As String)
    End Sub
    Partial Private Sub OnDomainLevelChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AutoConfigDNS() As String
        Get
            Return _AutoConfigDNS
        End Get
        Set
            OnAutoConfigDNSChanging(value)
            ReportPropertyChanging("AutoConfigDNS")
            _AutoConfigDNS = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AutoConfigDNS")
            OnAutoConfigDNSChanged
        End Set
    End Property
    Private _AutoConfigDNS As String
    Partial Private Sub OnAutoConfigDNSChanging(value As String)
    End Sub
    Partial Private Sub OnAutoConfigDNSChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ConfirmGC() As String
        Get
            Return _ConfirmGC
        End Get
        Set
            OnConfirmGCChanging(value)
            ReportPropertyChanging("ConfirmGC")
            _ConfirmGC = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ConfirmGC")
            OnConfirmGCChanged
        End Set
    End Property
    Private _ConfirmGC As String
    Partial Private Sub OnConfirmGCChanging(value As String)
    End Sub
    Partial Private Sub OnConfirmGCChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CriticalReplicationOnly() As String
        Get
            Return _CriticalReplicationOnly
        End Get
        Set
            OnCriticalReplicationOnlyChanging(value)
            ReportPropertyChanging("CriticalReplicationOnly")
            _CriticalReplicationOnly = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("CriticalReplicationOnly")
            OnCriticalReplicationOnlyChanged
        End Set
    End Property
    Private _CriticalReplicationOnly As String
    Partial Private Sub OnCriticalReplicationOnlyChanging(value As String)
    End Sub
    Partial Private Sub OnCriticalReplicationOnlyChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ADDSUserName() As String
        Get
            Return _ADDSUserName
        End Get
        Set
            OnADDSUserNameChanging(value)
            ReportPropertyChanging("ADDSUserName")
            _ADDSUserName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ADDSUserName")
            OnADDSUserNameChanged
        End Set
    End Property
    Private _ADDSUserName As String
    Partial Private Sub OnADDSUserNameChanging(value As String)
    End Sub
    Partial Private Sub OnADDSUserNameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ADDSUserDomain() As String
        Get
            Return _ADDSUserDomain
        End Get
        Set
            OnADDSUserDomainChanging(value)
            ReportPropertyChanging("ADDSUserDomain")
            _ADDSUserDomain = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ADDSUserDomain")
            OnADDSUserDomainChanged
        End Set
    End Property
    Private _ADDSUserDomain As String
    Partial Private Sub OnADDSUserDomainChanging(value As String)
    End Sub
    Partial Private Sub OnADDSUserDomainChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ADDSPassword() As String
        Get
            Return _ADDSPassword
        End Get
        Set
            OnADDSPasswordChanging(value)
            ReportPropertyChanging("ADDSPassword")
            _ADDSPassword = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ADDSPassword")
            OnADDSPasswordChanged
        End Set
    End Property
    Private _ADDSPassword As String
    Partial Private Sub OnADDSPasswordChanging(value As String)
    End Sub
    Partial Private Sub OnADDSPasswordChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReplicationSourceDC() As String
        Get
            Return _ReplicationSourceDC
        End Get
        Set
            OnReplicationSourceDCChanging(value)
            ReportPropertyChanging("ReplicationSourceDC")
            _ReplicationSourceDC = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ReplicationSourceDC")
            OnReplicationSourceDCChanged
        End Set
    End Property
    Private _ReplicationSourceDC As String
    Partial Private Sub OnReplicationSourceDCChanging(value As String)
    End Sub
    Partial Private Sub OnReplicationSourceDCChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DatabasePath() As String
        Get
            Return _DatabasePath
        End Get
        Set
            OnDatabasePathChanging(value)
            ReportPropertyChanging("DatabasePath")
            _DatabasePath = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DatabasePath")
            OnDatabasePathChanged
        End Set
    End Property
    Private _DatabasePath As String
    Partial Private Sub OnDatabasePathChanging(value As String)
    End Sub
    Partial Private Sub OnDatabasePathChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ADDSLogPath() As String
        Get
            Return _ADDSLogPath
        End Get
        Set
            OnADDSLogPathChanging(value)
            ReportPropertyChanging("ADDSLogPath")
            _ADDSLogPath = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("ADDSLogPath")
            OnADDSLogPathChanged
        End Set
    End Property
    Private _ADDSLogPath As String
    Partial Private Sub OnADDSLogPathChanging(value As String)
    End Sub
    Partial Private Sub OnADDSLogPathChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SysVolPath() As String
        Get
            Return _SysVolPath
        End Get
        Set
            OnSysVolPathChanging(value)
            ReportPropertyChanging("SysVolPath")
            _SysVolPath = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SysVolPath")
            OnSysVolPathChanged
        End Set
    End Property
    Private _SysVolPath As String
    Partial Private Sub OnSysVolPathChanging(value As String)
    End Sub
    Partial Private Sub OnSysVolPathChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SafeModeAdminPassword() As String
        Get
            Return _SafeModeAdminPassword
        End Get
        Set
            OnSafeModeAdminPasswordChanging(value)
            ReportPropertyChanging("SafeModeAdminPassword")
            _SafeModeAdminPassword = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SafeModeAdminPassword")
            OnSafeModeAdminPasswordChanged
        End Set
    End Property
    Private _SafeModeAdminPassword As String
    Partial Private Sub OnSafeModeAdminPasswordChanging(value As String)
    End Sub
    Partial Private Sub OnSafeModeAdminPasswordChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SiteName() As String
        Get
            Return _SiteName
        End Get
        Set
            OnSiteNameChanging(value)
            ReportPropertyChanging("SiteName")
            _SiteName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("SiteName")
            OnSiteNameChanged
        End Set
    End Property
    Private _SiteName As String
    Partial Private Sub OnSiteNameChanging(value As String)
    End Sub
    Partial Private Sub OnSiteNameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPServerOptionRouter() As String
        Get
            Return _DHCPServerOptionRouter
        End Get
        Set
            OnDHCPServerOptionRouterChanging(value)
            ReportPropertyChanging("DHCPServerOptionRouter")
            _DHCPServerOptionRouter = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPServerOptionRouter")
            OnDHCPServerOptionRouterChanged
        End Set
    End Property
    Private _DHCPServerOptionRouter As String
    Partial Private Sub OnDHCPServerOptionRouterChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPServerOptionRouterChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPServerOptionDNSServer() As String
        Get
            Return _DHCPServerOptionDNSServer
        End Get
        Set
            OnDHCPServerOptionDNSServerChanging(value)
            ReportPropertyChanging("DHCPServerOptionDNSServer")
            _DHCPServerOptionDNSServer = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPServerOptionDNSServer")
            OnDHCPServerOptionDNSServerChanged
        End Set
    End Property
    Private _DHCPServerOptionDNSServer As String
    Partial Private Sub OnDHCPServerOptionDNSServerChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPServerOptionDNSServerChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPServerOptionWINSServer() As String
        Get
            Return _DHCPServerOptionWINSServer
        End Get
        Set
            OnDHCPServerOptionWINSServerChanging(value)
            ReportPropertyChanging("DHCPServerOptionWINSServer")
            _DHCPServerOptionWINSServer = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPServerOptionWINSServer")
            OnDHCPServerOptionWINSServerChanged
        End Set
    End Property
    Private _DHCPServerOptionWINSServer As String
    Partial Private Sub OnDHCPServerOptionWINSServerChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPServerOptionWINSServerChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPServerOptionDNSDomain() As String
        Get
            Return _DHCPServerOptionDNSDomain
        End Get
        Set
            OnDHCPServerOptionDNSDomainChanging(value)
            ReportPropertyChanging("DHCPServerOptionDNSDomain")
            _DHCPServerOptionDNSDomain = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPServerOptionDNSDomain")
            OnDHCPServerOptionDNSDomainChanged
        End Set
    End Property
    Private _DHCPServerOptionDNSDomain As String
    Partial Private Sub OnDHCPServerOptionDNSDomainChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPServerOptionDNSDomainChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPServerOptionNBTNodeType() As String
        Get
            Return _DHCPServerOptionNBTNodeType
        End Get
        Set
            OnDHCPServerOptionNBTNodeTypeChanging(value)
            ReportPropertyChanging("DHCPServerOptionNBTNodeType")
            _DHCPServerOptionNBTNodeType = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPServerOptionNBTNodeType")
            OnDHCPServerOptionNBTNodeTypeChanged
        End Set
    End Property
    Private _DHCPServerOptionNBTNodeType As String
    Partial Private Sub OnDHCPServerOptionNBTNodeTypeChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPServerOptionNBTNodeTypeChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPServerOptionPXEClient() As String
        Get
            Return _DHCPServerOptionPXEClient
        End Get
        Set
            OnDHCPServerOptionPXEClientChanging(value)
            ReportPropertyChanging("DHCPServerOptionPXEClient")
            _DHCPServerOptionPXEClient = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPServerOptionPXEClient")
            OnDHCPServerOptionPXEClientChanged
        End Set
    End Property
    Private _DHCPServerOptionPXEClient As String
    Partial Private Sub OnDHCPServerOptionPXEClientChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPServerOptionPXEClientChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPScopes() As String
        Get
            Return _DHCPScopes
        End Get
        Set
            OnDHCPScopesChanging(value)
            ReportPropertyChanging("DHCPScopes")
            _DHCPScopes = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPScopes")
            OnDHCPScopesChanged
        End Set
    End Property
    Private _DHCPScopes As String
    Partial Private Sub OnDHCPScopesChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPScopesChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPScopes0SubnetMask() As String
        Get
            Return _DHCPScopes0SubnetMask
        End Get
        Set
            OnDHCPScopes0SubnetMaskChanging(value)
            ReportPropertyChanging("DHCPScopes0SubnetMask")
            _DHCPScopes0SubnetMask = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPScopes0SubnetMask")
            OnDHCPScopes0SubnetMaskChanged
        End Set
    End Property
    Private _DHCPScopes0SubnetMask As String
    Partial Private Sub OnDHCPScopes0SubnetMaskChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPScopes0SubnetMaskChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPScopes0IP() As String
        Get
            Return _DHCPScopes0IP
        End Get
        Set
            OnDHCPScopes0IPChanging(value)
            ReportPropertyChanging("DHCPScopes0IP")
            _DHCPScopes0IP = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPScopes0IP")
            OnDHCPScopes0IPChanged
        End Set
    End Property
    Private _DHCPScopes0IP As String
    Partial Private Sub OnDHCPScopes0IPChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPScopes0IPChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPScopes0Name() As String
        Get
            Return _DHCPScopes0Name
        End Get
        Set
            OnDHCPScopes0NameChanging(value)
            ReportPropertyChanging("DHCPScopes0Name")
            _DHCPScopes0Name = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPScopes0Name")
            OnDHCPScopes0NameChanged
        End Set
    End Property
    Private _DHCPScopes0Name As String
    Partial Private Sub OnDHCPScopes0NameChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPScopes0NameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPScopes0Description() As String
        Get
            Return _DHCPScopes0Description
        End Get
        Set
            OnDHCPScopes0DescriptionChanging(value)
            ReportPropertyChanging("DHCPScopes0Description")
            _DHCPScopes0Description = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPScopes0Description")
            OnDHCPScopes0DescriptionChanged
        End Set
    End Property
    Private _DHCPScopes0Description As String
    Partial Private Sub OnDHCPScopes0DescriptionChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPScopes0DescriptionChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPScopes0StartIP() As String
        Get
            Return _DHCPScopes0StartIP
        End Get
        Set
            OnDHCPScopes0StartIPChanging(value)
            ReportPropertyChanging("DHCPScopes0StartIP")
            _DHCPScopes0StartIP = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPScopes0StartIP")
            OnDHCPScopes0StartIPChanged
        End Set
    End Property
    Private _DHCPScopes0StartIP As String
    Partial Private Sub OnDHCPScopes0StartIPChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPScopes0StartIPChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPScopes0EndIP() As String
        Get
            Return _DHCPScopes0EndIP
        End Get
        Set
            OnDHCPScopes0EndIPChanging(value)
            ReportPropertyChanging("DHCPScopes0EndIP")
            _DHCPScopes0EndIP = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPScopes0EndIP")
            OnDHCPScopes0EndIPChanged
        End Set
    End Property
    Private _DHCPScopes0EndIP As String
    Partial Private Sub OnDHCPScopes0EndIPChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPScopes0EndIPChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPScopes0ExcludeStartIP() As String
        Get
            Return _DHCPScopes0ExcludeStartIP
        End Get
        Set
            OnDHCPScopes0ExcludeStartIPChanging(value)
            ReportPropertyChanging("DHCPScopes0ExcludeStartIP")
            _DHCPScopes0ExcludeStartIP = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPScopes0ExcludeStartIP")
            OnDHCPScopes0ExcludeStartIPChanged
        End Set
    End Property
    Private _DHCPScopes0ExcludeStartIP As String
    Partial Private Sub OnDHCPScopes0ExcludeStartIPChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPScopes0ExcludeStartIPChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPScopes0ExcludeEndIP() As String
        Get
            Return _DHCPScopes0ExcludeEndIP
        End Get
        Set
            OnDHCPScopes0ExcludeEndIPChanging(value)
            ReportPropertyChanging("DHCPScopes0ExcludeEndIP")
            _DHCPScopes0ExcludeEndIP = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPScopes0ExcludeEndIP")
            OnDHCPScopes0ExcludeEndIPChanged
        End Set
    End Property
    Private _DHCPScopes0ExcludeEndIP As String
    Partial Private Sub OnDHCPScopes0ExcludeEndIPChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPScopes0ExcludeEndIPChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPScopes0OptionRouter() As String
        Get
            Return _DHCPScopes0OptionRouter
        End Get
        Set
            OnDHCPScopes0OptionRouterChanging(value)
            ReportPropertyChanging("DHCPScopes0OptionRouter")
            _DHCPScopes0OptionRouter = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPScopes0OptionRouter")
            OnDHCPScopes0OptionRouterChanged
        End Set
    End Property
    Private _DHCPScopes0OptionRouter As String
    Partial Private Sub OnDHCPScopes0OptionRouterChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPScopes0OptionRouterChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPScopes0OptionDNSServer() As String
        Get
            Return _DHCPScopes0OptionDNSServer
        End Get
        Set
            OnDHCPScopes0OptionDNSServerChanging(value)
            ReportPropertyChanging("DHCPScopes0OptionDNSServer")
            _DHCPScopes0OptionDNSServer = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPScopes0OptionDNSServer")
            OnDHCPScopes0OptionDNSServerChanged
        End Set
    End Property
    Private _DHCPScopes0OptionDNSServer As String
    Partial Private Sub OnDHCPScopes0OptionDNSServerChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPScopes0OptionDNSServerChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPScopes0OptionWINSServer() As String
        Get
            Return _DHCPScopes0OptionWINSServer
        End Get
        Set
            OnDHCPScopes0OptionWINSServerChanging(value)
            ReportPropertyChanging("DHCPScopes0OptionWINSServer")
            _DHCPScopes0OptionWINSServer = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPScopes0OptionWINSServer")
            OnDHCPScopes0OptionWINSServerChanged
        End Set
    End Property
    Private _DHCPScopes0OptionWINSServer As String
    Partial Private Sub OnDHCPScopes0OptionWINSServerChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPScopes0OptionWINSServerChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPScopes0OptionDNSDomainName() As String
        Get
            Return _DHCPScopes0OptionDNSDomainName
        End Get
        Set
            OnDHCPScopes0OptionDNSDomainNameChanging(value)
            ReportPropertyChanging("DHCPScopes0OptionDNSDomainName")
            _DHCPScopes0OptionDNSDomainName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPScopes0OptionDNSDomainName")
            OnDHCPScopes0OptionDNSDomainNameChanged
        End Set
    End Property
    Private _DHCPScopes0OptionDNSDomainName As String
    Partial Private Sub OnDHCPScopes0OptionDNSDomainNameChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPScopes0OptionDNSDomainNameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPScopes0OptionNBTNodeType() As String
        Get
            Return _DHCPScopes0OptionNBTNodeType
        End Get
        Set
            OnDHCPScopes0OptionNBTNodeTypeChanging(value)
            ReportPropertyChanging("DHCPScopes0OptionNBTNodeType")
            _DHCPScopes0OptionNBTNodeType = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPScopes0OptionNBTNodeType")
            OnDHCPScopes0OptionNBTNodeTypeChanged
        End Set
    End Property
    Private _DHCPScopes0OptionNBTNodeType As String
    Partial Private Sub OnDHCPScopes0OptionNBTNodeTypeChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPScopes0OptionNBTNodeTypeChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPScopes0OptionLease() As String
        Get
            Return _DHCPScopes0OptionLease
        End Get
        Set
            OnDHCPScopes0OptionLeaseChanging(value)
            ReportPropertyChanging("DHCPScopes0OptionLease")
            _DHCPScopes0OptionLease = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPScopes0OptionLease")
            OnDHCPScopes0OptionLeaseChanged
        End Set
    End Property
    Private _DHCPScopes0OptionLease As String
    Partial Private Sub OnDHCPScopes0OptionLeaseChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPScopes0OptionLeaseChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DHCPScopes0OptionPXEClient() As String
        Get
            Return _DHCPScopes0OptionPXEClient
        End Get
        Set
            OnDHCPScopes0OptionPXEClientChanging(value)
            ReportPropertyChanging("DHCPScopes0OptionPXEClient")
            _DHCPScopes0OptionPXEClient = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DHCPScopes0OptionPXEClient")
            OnDHCPScopes0OptionPXEClientChanged
        End Set
    End Property
    Private _DHCPScopes0OptionPXEClient As String
    Partial Private Sub OnDHCPScopes0OptionPXEClientChanging(value As String)
    End Sub
    Partial Private Sub OnDHCPScopes0OptionPXEClientChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DNSZones() As String
        Get
            Return _DNSZones
        End Get
        Set
            OnDNSZonesChanging(value)
            ReportPropertyChanging("DNSZones")
            _DNSZones = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DNSZones")
            OnDNSZonesChanged
        End Set
    End Property
    Private _DNSZones As String
    Partial Private Sub OnDNSZonesChanging(value As String)
    End Sub
    Partial Private Sub OnDNSZonesChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DNSZones0Name() As String
        Get
            Return _DNSZones0Name
        End Get
        Set
            OnDNSZones0NameChanging(value)
            ReportPropertyChanging("DNSZones0Name")
            _DNSZones0Name = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DNSZones0Name")
            OnDNSZones0NameChanged
        End Set
    End Property
    Private _DNSZones0Name As String
    Partial Private Sub OnDNSZones0NameChanging(value As String)
    End Sub
    Partial Private Sub OnDNSZones0NameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DNSZones0Type() As String
        Get
            Return _DNSZones0Type
        End Get
        Set
            OnDNSZones0TypeChanging(value)
            ReportPropertyChanging("DNSZones0Type")
            _DNSZones0Type = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DNSZones0Type")
            OnDNSZones0TypeChanged
        End Set
    End Property
    Private _DNSZones0Type As String
    Partial Private Sub OnDNSZones0TypeChanging(value As String)
    End Sub
    Partial Private Sub OnDNSZones0TypeChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DNSZones0MasterIP() As String
        Get
            Return _DNSZones0MasterIP
        End Get
        Set
            OnDNSZones0MasterIPChanging(value)
            ReportPropertyChanging("DNSZones0MasterIP")
            _DNSZones0MasterIP = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DNSZones0MasterIP")
            OnDNSZones0MasterIPChanged
        End Set
    End Property
    Private _DNSZones0MasterIP As String
    Partial Private Sub OnDNSZones0MasterIPChanging(value As String)
    End Sub
    Partial Private Sub OnDNSZones0MasterIPChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DNSZones0DirectoryPartition() As String
        Get
            Return _DNSZones0DirectoryPartition
        End Get
        Set
            OnDNSZones0DirectoryPartitionChanging(value)
            ReportPropertyChanging("DNSZones0DirectoryPartition")
            _DNSZones0DirectoryPartition = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DNSZones0DirectoryPartition")
            OnDNSZones0DirectoryPartitionChanged
        End Set
    End Property
    Private _DNSZones0DirectoryPartition As String
    Partial Private Sub OnDNSZones0DirectoryPartitionChanging(value As String)
    End Sub
    Partial Private Sub OnDNSZones0DirectoryPartitionChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DNSZones0FileName() As String
        Get
            Return _DNSZones0FileName
        End Get
        Set
            OnDNSZones0FileNameChanging(value)
            ReportPropertyChanging("DNSZones0FileName")
            _DNSZones0FileName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DNSZones0FileName")
            OnDNSZones0FileNameChanged
        End Set
    End Property
    Private _DNSZones0FileName As String
    Partial Private Sub OnDNSZones0FileNameChanging(value As String)
    End Sub
    Partial Private Sub OnDNSZones0FileNameChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DNSZones0Scavenge() As String
        Get
            Return _DNSZones0Scavenge
        End Get
        Set
            OnDNSZones0ScavengeChanging(value)
            ReportPropertyChanging("DNSZones0Scavenge")
            _DNSZones0Scavenge = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DNSZones0Scavenge")
            OnDNSZones0ScavengeChanged
        End Set
    End Property
    Private _DNSZones0Scavenge As String
    Partial Private Sub OnDNSZones0ScavengeChanging(value As String)
    End Sub
    Partial Private Sub OnDNSZones0ScavengeChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DNSZones0Update() As String
        Get
            Return _DNSZones0Update
        End Get
        Set
            OnDNSZones0UpdateChanging(value)
            ReportPropertyChanging("DNSZones0Update")
            _DNSZones0Update = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DNSZones0Update")
            OnDNSZones0UpdateChanged
        End Set
    End Property
    Private _DNSZones0Update As String
    Partial Private Sub OnDNSZones0UpdateChanging(value As String)
    End Sub
    Partial Private Sub OnDNSZones0UpdateChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DNSServerOptionDisableRecursion() As String
        Get
            Return _DNSServerOptionDisableRecursion
        End Get
        Set
            OnDNSServerOptionDisableRecursionChanging(value)
            ReportPropertyChanging("DNSServerOptionDisableRecursion")
            _DNSServerOptionDisableRecursion = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DNSServerOptionDisableRecursion")
            OnDNSServerOptionDisableRecursionChanged
        End Set
    End Property
    Private _DNSServerOptionDisableRecursion As String
    Partial Private Sub OnDNSServerOptionDisableRecursionChanging(value As String)
    End Sub
    Partial Private Sub OnDNSServerOptionDisableRecursionChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DNSServerOptionBINDSecondaries() As String
        Get
            Return _DNSServerOptionBINDSecondaries
        End Get
        Set
            OnDNSServerOptionBINDSecondariesChanging(value)
            ReportPropertyChanging("DNSServerOptionBINDSecondaries")
            _DNSServerOptionBINDSecondaries = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DNSServerOptionBINDSecondaries")
            OnDNSServerOptionBINDSecondariesChanged
        End Set
    End Property
    Private _DNSServerOptionBINDSecondaries As String
    Partial Private Sub OnDNSServerOptionBINDSecondariesChanging(value As String)
    End Sub
    Partial Private Sub OnDNSServerOptionBINDSecondariesChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DNSServerOptionFailOnLoad() As String
        Get
            Return _DNSServerOptionFailOnLoad
        End Get
        Set
            OnDNSServerOptionFailOnLoadChanging(value)
            ReportPropertyChanging("DNSServerOptionFailOnLoad")
            _DNSServerOptionFailOnLoad = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DNSServerOptionFailOnLoad")
            OnDNSServerOptionFailOnLoadChanged
        End Set
    End Property
    Private _DNSServerOptionFailOnLoad As String
    Partial Private Sub OnDNSServerOptionFailOnLoadChanging(value As String)
    End Sub
    Partial Private Sub OnDNSServerOptionFailOnLoadChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DNSServerOptionEnableRoundRobin() As String
        Get
            Return _DNSServerOptionEnableRoundRobin
        End Get
        Set
            OnDNSServerOptionEnableRoundRobinChanging(value)
            ReportPropertyChanging("DNSServerOptionEnableRoundRobin")
            _DNSServerOptionEnableRoundRobin = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DNSServerOptionEnableRoundRobin")
            OnDNSServerOptionEnableRoundRobinChanged
        End Set
    End Property
    Private _DNSServerOptionEnableRoundRobin As String
    Partial Private Sub OnDNSServerOptionEnableRoundRobinChanging(value As String)
    End Sub
    Partial Private Sub OnDNSServerOptionEnableRoundRobinChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DNSServerOptionEnableNetmaskOrdering() As String
        Get
            Return _DNSServerOptionEnableNetmaskOrdering
        End Get
        Set
            OnDNSServerOptionEnableNetmaskOrderingChanging(value)
            ReportPropertyChanging("DNSServerOptionEnableNetmaskOrdering")
            _DNSServerOptionEnableNetmaskOrdering = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DNSServerOptionEnableNetmaskOrdering")
            OnDNSServerOptionEnableNetmaskOrderingChanged
        End Set
    End Property
    Private _DNSServerOptionEnableNetmaskOrdering As String
    Partial Private Sub OnDNSServerOptionEnableNetmaskOrderingChanging(value As String)
    End Sub
    Partial Private Sub OnDNSServerOptionEnableNetmaskOrderingChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DNSServerOptionEnableSecureCache() As String
        Get
            Return _DNSServerOptionEnableSecureCache
        End Get
        Set
            OnDNSServerOptionEnableSecureCacheChanging(value)
            ReportPropertyChanging("DNSServerOptionEnableSecureCache")
            _DNSServerOptionEnableSecureCache = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DNSServerOptionEnableSecureCache")
            OnDNSServerOptionEnableSecureCacheChanged
        End Set
    End Property
    Private _DNSServerOptionEnableSecureCache As String
    Partial Private Sub OnDNSServerOptionEnableSecureCacheChanging(value As String)
    End Sub
    Partial Private Sub OnDNSServerOptionEnableSecureCacheChanged()
    End Sub
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DNSServerOptionNameCheckFlag() As String
        Get
            Return _DNSServerOptionNameCheckFlag
        End Get
        Set
            OnDNSServerOptionNameCheckFlagChanging(value)
            ReportPropertyChanging("DNSServerOptionNameCheckFlag")
            _DNSServerOptionNameCheckFlag = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("DNSServerOptionNameCheckFlag")
            OnDNSServerOptionNameCheckFlagChanged
        End Set
    End Property
    Private _DNSServerOptionNameCheckFlag As String
    Partial Private Sub OnDNSServerOptionNameCheckFlagChanging(value As String)
    End Sub
    Partial Private Sub OnDNSServerOptionNameCheckFlagChanged()
    End Sub

    #End Region

End Class
