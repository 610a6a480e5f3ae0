Option Strict On
Option Explicit On


Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="ComputerSetting"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class ComputerSetting
    Inherits EntityObject
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new ComputerSetting object.
    '''</summary>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="oSInstall">Initial value of the OSInstall property.</param>
    Public Shared Function CreateComputerSetting(type As String, id As Integer, oSInstall As String) As ComputerSetting
        Dim computerSetting As New ComputerSetting()
        computerSetting.Type = type
        computerSetting.ID = id
        computerSetting.OSInstall = oSInstall
        Return computerSetting
    End Function
    #End Region
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssetTag() As String
        Get
            Return Me._AssetTag
        End Get
        Set
            Me.ReportPropertyChanging("AssetTag")
            Me._AssetTag = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssetTag")
        End Set
    End Property
    Private _AssetTag As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UUID() As String
        Get
            Return Me._UUID
        End Get
        Set
            Me.ReportPropertyChanging("UUID")
            Me._UUID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UUID")
        End Set
    End Property
    Private _UUID As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SerialNumber() As String
        Get
            Return Me._SerialNumber
        End Get
        Set
            Me.ReportPropertyChanging("SerialNumber")
            Me._SerialNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SerialNumber")
        End Set
    End Property
    Private _SerialNumber As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MacAddress() As String
        Get
            Return Me._MacAddress
        End Get
        Set
            Me.ReportPropertyChanging("MacAddress")
            Me._MacAddress = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MacAddress")
        End Set
    End Property
    Private _MacAddress As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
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
    Private _Type As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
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
    Private _ID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _UserID As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _UserDomain As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _UserPassword As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _UDShare As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _UDDir As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _UDProfiles As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SLShare As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SLShareDynamicLogging As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _EventShare As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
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
    Private _OSInstall As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ComputerName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDComputerName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _Home_Page As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _JoinDomain As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _JoinWorkGroup As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DomainAdmin As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DomainAdminDomain As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DomainAdminPassword As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _MachineObjectOU As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDINSTALLSILENT As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDINSTALLPACKAGE As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDINSTALLPROGRAM As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDNEWMACHINENAME As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ScanStateArgs As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _LoadStateArgs As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ComputerBackupLocation As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _BackupShare As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _BackupDir As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _UserDataLocation As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DoCapture As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ProductKey As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OverrideProductKey As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _WDSServer As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _CaptureGroups As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _AdminPassword As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OrgName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _FullName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _TimeZone As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _TimeZoneName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _TaskSequenceID As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _BuildID As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _KeyboardLocale As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _InputLocale As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _UserLocale As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SystemLocale As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _UILanguage As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _Xresolution As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _Yresolution As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _BitsPerPel As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _Vrefresh As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _AreaCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _CountryCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _LongDistanceAccess As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _Dialing As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDBitlockerMode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _BdeInstallSuppress As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _BdeInstall As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDBitLockerStartupKeyDrive As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDBitLockerCreateRecoveryPassword As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDBitLockerWaitForEncryption As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _BDEWaitForEncryption As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _BdeDriveLetter As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _BdeDriveSize As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _BdePin As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _BdeRecoveryKey As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _BdeKeyLocation As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _TpmOwnerPassword As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDBitLockerRecoveryPassword As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDBitLockerStartupKey As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDMP As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDSITECODE As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DriverGroup As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ServerA As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ServerB As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ServerC As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ResourceRoot As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _FinishAction As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SMSTSRunCommandLineUserName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SMSTSRunCommandLineUserPassword As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _USMTConfigFile As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _WipeDisk As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _C_SMSTSORGNAME As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _WsusServer As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _USMT3 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DriverSelectionProfile As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _PackageSelectionProfile As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _WizardSelectionProfile As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _AutoMode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _AutoUsers As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ApplicationSuccessCodes As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _BackupFile As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipWizard As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipCapture As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipAdminPassword As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipApplications As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipAppsOnUpgrade As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipComputerBackup As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipDomainMembership As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipComputerName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipDeploymentType As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipUserData As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipPackageDisplay As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipLocaleSelection As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipProductKey As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipSummary As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipFinalSummary As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipBDDWelcome As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipTimeZone As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipBuild As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipTaskSequence As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipBitLocker As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipBitLockerDetails As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SkipDestinationDisk As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DestinationDisk As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DestinationPartition As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapterCount As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0Name As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0MacAddress As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0EnableDHCP As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0IPAddressList As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0SubnetMask As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0Gateways As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0GatewayCostMetric As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0DNSServerList As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0DNSSuffix As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0EnableDNSRegistration As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0EnableFullDNSRegistration As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0EnableLMHOSTS As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0EnableWINS As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0TcpipNetbiosOptions As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0WINSServerList As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0EnableTCPIPFiltering As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0TCPFilterPortList As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0UDPFilterPortList As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDAdapter0IPProtocolFilterList As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDDiskIndex As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions0TYPE As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions0FILESYSTEM As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions0BOOTABLE As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions0QUICKFORMAT As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions0VOLUMENAME As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions0SIZE As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions0SIZEUNITS As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions0VOLUMELETTERVARIABLE As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions1TYPE As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions1FILESYSTEM As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions1BOOTABLE As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions1QUICKFORMAT As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions1VOLUMENAME As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions1SIZE As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions1SIZEUNITS As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSDPartitions1VOLUMELETTERVARIABLE As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DoNotCreateExtraPartition As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSRoles As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSRoleServices As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _OSFeatures As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ReplicaOrNewDomain As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _NewDomain As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _NewDomainDNSName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ParentDomainDNSName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ReplicaDomainDNSName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ChildName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DomainNetBiosName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ForestLevel As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DomainLevel As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _AutoConfigDNS As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ConfirmGC As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _CriticalReplicationOnly As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ADDSUserName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ADDSUserDomain As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ADDSPassword As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ReplicationSourceDC As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DatabasePath As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _ADDSLogPath As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SysVolPath As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SafeModeAdminPassword As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _SiteName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPServerOptionRouter As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPServerOptionDNSServer As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPServerOptionWINSServer As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPServerOptionDNSDomain As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPServerOptionNBTNodeType As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPServerOptionPXEClient As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPScopes As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPScopes0SubnetMask As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPScopes0IP As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPScopes0Name As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPScopes0Description As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPScopes0StartIP As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPScopes0EndIP As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPScopes0ExcludeStartIP As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPScopes0ExcludeEndIP As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPScopes0OptionRouter As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPScopes0OptionDNSServer As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPScopes0OptionWINSServer As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPScopes0OptionDNSDomainName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPScopes0OptionNBTNodeType As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPScopes0OptionLease As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DHCPScopes0OptionPXEClient As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DNSZones As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DNSZones0Name As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DNSZones0Type As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DNSZones0MasterIP As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DNSZones0DirectoryPartition As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DNSZones0FileName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DNSZones0Scavenge As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DNSZones0Update As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DNSServerOptionDisableRecursion As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DNSServerOptionBINDSecondaries As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DNSServerOptionFailOnLoad As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DNSServerOptionEnableRoundRobin As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DNSServerOptionEnableNetmaskOrdering As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DNSServerOptionEnableSecureCache As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    Private _DNSServerOptionNameCheckFlag As String
    
    #End Region
End Class
