Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient

<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
<Global.System.Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="Location")> _
Partial Public Class Location
    Inherits EntityObject

    #Region "Factory Method"

    '''<summary>
    '''Create a new Location object.
    '''</summary>
    '''<param name="defaultGateway">Initial value of the DefaultGateway property.</param>
    Public Shared Function CreateLocation(ByVal defaultGateway As String) As Location
        Dim location As New Location()
        location.DefaultGateway = defaultGateway
        Return location
    End Function

    #End Region

    #Region "Primitive Properties"

    '''<summary>
    '''There are no comments for Location1 in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Location1() As String
        Get
            Return _Location1
        End Get
        Set
            OnLocation1Changing(value)
            ReportPropertyChanging("Location1")
            _Location1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Location1")
            OnLocation1Changed()
        End Set
    End Property
    Private _Location1 As String
    Private Partial Sub OnLocation1Changing(ByVal value As String)
    End Sub
    Private Partial Sub OnLocation1Changed()
    End Sub

    '''<summary>
    '''There are no comments for DefaultGateway in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property DefaultGateway() As String
        Get
            Return _DefaultGateway
        End Get
        Set
            If _DefaultGateway <> value Then
                OnDefaultGatewayChanging(value)
                ReportPropertyChanging("DefaultGateway")
                _DefaultGateway = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("DefaultGateway")
                OnDefaultGatewayChanged()
            End If
        End Set
    End Property
    Private _DefaultGateway As String
    Private Partial Sub OnDefaultGatewayChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnDefaultGatewayChanged()
    End Sub

    #End Region


End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="LocationAdministrator")> _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
<Global.System.Serializable()> _
Partial Public Class LocationAdministrator
    Inherits EntityObject

    #Region "Factory Method"

    '''<summary>
    '''Create a new LocationAdministrator object.
    '''</summary>
    '''<param name="defaultGateway">Initial value of the DefaultGateway property.</param>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="sequence">Initial value of the Sequence property.</param>
    Public Shared Function CreateLocationAdministrator(ByVal defaultGateway As String, ByVal type As String, ByVal id As Integer, ByVal sequence As Integer) As LocationAdministrator
        Dim locationAdministrator As New LocationAdministrator()
        locationAdministrator.DefaultGateway = defaultGateway
        locationAdministrator.Type = type
        locationAdministrator.ID = id
        locationAdministrator.Sequence = sequence
        Return locationAdministrator
    End Function

    #End Region

    #Region "Primitive Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Location() As String
        Get
            Return _Location
        End Get
        Set
            OnLocationChanging(value)
            ReportPropertyChanging("Location")
            _Location = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Location")
            OnLocationChanged()
        End Set
    End Property
    Private _Location As String
    Private Partial Sub OnLocationChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnLocationChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property DefaultGateway() As String
        Get
            Return _DefaultGateway
        End Get
        Set
            If _DefaultGateway <> value Then
                OnDefaultGatewayChanging(value)
                ReportPropertyChanging("DefaultGateway")
                _DefaultGateway = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("DefaultGateway")
                OnDefaultGatewayChanged()
            End If
        End Set
    End Property
    Private _DefaultGateway As String
    Private Partial Sub OnDefaultGatewayChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnDefaultGatewayChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set
            If _Type <> value Then
                OnTypeChanging(value)
                ReportPropertyChanging("Type")
                _Type = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("Type")
                OnTypeChanged()
            End If
        End Set
    End Property
    Private _Type As String
    Private Partial Sub OnTypeChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnTypeChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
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
                OnIDChanged()
            End If
        End Set
    End Property
    Private _ID As Integer
    Private Partial Sub OnIDChanging(ByVal value As Integer)
    End Sub
    Private Partial Sub OnIDChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Sequence() As Integer
        Get
            Return _Sequence
        End Get
        Set
            If _Sequence <> value Then
                OnSequenceChanging(value)
                ReportPropertyChanging("Sequence")
                _Sequence = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("Sequence")
                OnSequenceChanged()
            End If
        End Set
    End Property
    Private _Sequence As Integer
    Private Partial Sub OnSequenceChanging(ByVal value As Integer)
    End Sub
    Private Partial Sub OnSequenceChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Administrators() As String
        Get
            Return _Administrators
        End Get
        Set
            OnAdministratorsChanging(value)
            ReportPropertyChanging("Administrators")
            _Administrators = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Administrators")
            OnAdministratorsChanged()
        End Set
    End Property
    Private _Administrators As String
    Private Partial Sub OnAdministratorsChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnAdministratorsChanged()
    End Sub

    #End Region


End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="LocationApplication")> _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
<Global.System.Serializable()> _
Partial Public Class LocationApplication
    Inherits EntityObject

    #Region "Factory Method"

    '''<summary>
    '''Create a new LocationApplication object.
    '''</summary>
    '''<param name="defaultGateway">Initial value of the DefaultGateway property.</param>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="sequence">Initial value of the Sequence property.</param>
    Public Shared Function CreateLocationApplication(ByVal defaultGateway As String, ByVal type As String, ByVal id As Integer, ByVal sequence As Integer) As LocationApplication
        Dim locationApplication As New LocationApplication()
        locationApplication.DefaultGateway = defaultGateway
        locationApplication.Type = type
        locationApplication.ID = id
        locationApplication.Sequence = sequence
        Return locationApplication
    End Function

    #End Region

    #Region "Primitive Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Location() As String
        Get
            Return _Location
        End Get
        Set
            OnLocationChanging(value)
            ReportPropertyChanging("Location")
            _Location = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Location")
            OnLocationChanged()
        End Set
    End Property
    Private _Location As String
    Private Partial Sub OnLocationChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnLocationChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property DefaultGateway() As String
        Get
            Return _DefaultGateway
        End Get
        Set
            If _DefaultGateway <> value Then
                OnDefaultGatewayChanging(value)
                ReportPropertyChanging("DefaultGateway")
                _DefaultGateway = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("DefaultGateway")
                OnDefaultGatewayChanged()
            End If
        End Set
    End Property
    Private _DefaultGateway As String
    Private Partial Sub OnDefaultGatewayChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnDefaultGatewayChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set
            If _Type <> value Then
                OnTypeChanging(value)
                ReportPropertyChanging("Type")
                _Type = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("Type")
                OnTypeChanged()
            End If
        End Set
    End Property
    Private _Type As String
    Private Partial Sub OnTypeChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnTypeChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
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
                OnIDChanged()
            End If
        End Set
    End Property
    Private _ID As Integer
    Private Partial Sub OnIDChanging(ByVal value As Integer)
    End Sub
    Private Partial Sub OnIDChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Sequence() As Integer
        Get
            Return _Sequence
        End Get
        Set
            If _Sequence <> value Then
                OnSequenceChanging(value)
                ReportPropertyChanging("Sequence")
                _Sequence = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("Sequence")
                OnSequenceChanged()
            End If
        End Set
    End Property
    Private _Sequence As Integer
    Private Partial Sub OnSequenceChanging(ByVal value As Integer)
    End Sub
    Private Partial Sub OnSequenceChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Applications() As String
        Get
            Return _Applications
        End Get
        Set
            OnApplicationsChanging(value)
            ReportPropertyChanging("Applications")
            _Applications = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Applications")
            OnApplicationsChanged()
        End Set
    End Property
    Private _Applications As String
    Private Partial Sub OnApplicationsChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnApplicationsChanged()
    End Sub

    #End Region


End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="LocationIdentity")> _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
<Global.System.Serializable()> _
Partial Public Class LocationIdentity
    Inherits EntityObject

    #Region "Factory Method"

    '''<summary>
    '''Create a new LocationIdentity object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateLocationIdentity(ByVal id As Integer) As LocationIdentity
        Dim locationIdentity As New LocationIdentity()
        locationIdentity.ID = id
        Return locationIdentity
    End Function

    #End Region

    #Region "Primitive Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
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
                OnIDChanged()
            End If
        End Set
    End Property
    Private _ID As Integer
    Private Partial Sub OnIDChanging(ByVal value As Integer)
    End Sub
    Private Partial Sub OnIDChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Location() As String
        Get
            Return _Location
        End Get
        Set
            OnLocationChanging(value)
            ReportPropertyChanging("Location")
            _Location = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Location")
            OnLocationChanged()
        End Set
    End Property
    Private _Location As String
    Private Partial Sub OnLocationChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnLocationChanged()
    End Sub

    #End Region

    #Region "Navigation Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("MDT2010U1Model", "FK_LocationIdentity", "LocationIdentity_DefaultGateway")> _
    Public Property LocationIdentity_DefaultGateway() As EntityCollection(Of LocationIdentity_DefaultGateway)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LocationIdentity_DefaultGateway)("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity_DefaultGateway")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LocationIdentity_DefaultGateway)("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity_DefaultGateway", value)
            End If
        End Set
    End Property

    #End Region

End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="LocationIdentity_DefaultGateway")> _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
<Global.System.Serializable()> _
Partial Public Class LocationIdentity_DefaultGateway
    Inherits EntityObject

    #Region "Factory Method"

    '''<summary>
    '''Create a new LocationIdentity_DefaultGateway object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="defaultGateway">Initial value of the DefaultGateway property.</param>
    Public Shared Function CreateLocationIdentity_DefaultGateway(ByVal id As Integer, ByVal defaultGateway As String) As LocationIdentity_DefaultGateway
        Dim locationIdentity_DefaultGateway As New LocationIdentity_DefaultGateway()
        locationIdentity_DefaultGateway.ID = id
        locationIdentity_DefaultGateway.DefaultGateway = defaultGateway
        Return locationIdentity_DefaultGateway
    End Function

    #End Region

    #Region "Primitive Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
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
                OnIDChanged()
            End If
        End Set
    End Property
    Private _ID As Integer
    Private Partial Sub OnIDChanging(ByVal value As Integer)
    End Sub
    Private Partial Sub OnIDChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property DefaultGateway() As String
        Get
            Return _DefaultGateway
        End Get
        Set
            If _DefaultGateway <> value Then
                OnDefaultGatewayChanging(value)
                ReportPropertyChanging("DefaultGateway")
                _DefaultGateway = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("DefaultGateway")
                OnDefaultGatewayChanged()
            End If
        End Set
    End Property
    Private _DefaultGateway As String
    Private Partial Sub OnDefaultGatewayChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnDefaultGatewayChanged()
    End Sub

    #End Region

    #Region "Navigation Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("MDT2010U1Model", "FK_LocationIdentity", "LocationIdentity")> _
    Public Property LocationIdentity() As LocationIdentity
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LocationIdentity)("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LocationIdentity)("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity").Value = value
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property LocationIdentityReference() As EntityReference(Of LocationIdentity)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LocationIdentity)("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of LocationIdentity)("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity", value)
            End If
        End Set
    End Property

    #End Region

End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="LocationPackage")> _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
<Global.System.Serializable()> _
Partial Public Class LocationPackage
    Inherits EntityObject

    #Region "Factory Method"

    '''<summary>
    '''Create a new LocationPackage object.
    '''</summary>
    '''<param name="defaultGateway">Initial value of the DefaultGateway property.</param>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="sequence">Initial value of the Sequence property.</param>
    Public Shared Function CreateLocationPackage(ByVal defaultGateway As String, ByVal type As String, ByVal id As Integer, ByVal sequence As Integer) As LocationPackage
        Dim locationPackage As New LocationPackage()
        locationPackage.DefaultGateway = defaultGateway
        locationPackage.Type = type
        locationPackage.ID = id
        locationPackage.Sequence = sequence
        Return locationPackage
    End Function

    #End Region

    #Region "Primitive Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Location() As String
        Get
            Return _Location
        End Get
        Set
            OnLocationChanging(value)
            ReportPropertyChanging("Location")
            _Location = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Location")
            OnLocationChanged()
        End Set
    End Property
    Private _Location As String
    Private Partial Sub OnLocationChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnLocationChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property DefaultGateway() As String
        Get
            Return _DefaultGateway
        End Get
        Set
            If _DefaultGateway <> value Then
                OnDefaultGatewayChanging(value)
                ReportPropertyChanging("DefaultGateway")
                _DefaultGateway = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("DefaultGateway")
                OnDefaultGatewayChanged()
            End If
        End Set
    End Property
    Private _DefaultGateway As String
    Private Partial Sub OnDefaultGatewayChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnDefaultGatewayChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set
            If _Type <> value Then
                OnTypeChanging(value)
                ReportPropertyChanging("Type")
                _Type = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("Type")
                OnTypeChanged()
            End If
        End Set
    End Property
    Private _Type As String
    Private Partial Sub OnTypeChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnTypeChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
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
                OnIDChanged()
            End If
        End Set
    End Property
    Private _ID As Integer
    Private Partial Sub OnIDChanging(ByVal value As Integer)
    End Sub
    Private Partial Sub OnIDChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Sequence() As Integer
        Get
            Return _Sequence
        End Get
        Set
            If _Sequence <> value Then
                OnSequenceChanging(value)
                ReportPropertyChanging("Sequence")
                _Sequence = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("Sequence")
                OnSequenceChanged()
            End If
        End Set
    End Property
    Private _Sequence As Integer
    Private Partial Sub OnSequenceChanging(ByVal value As Integer)
    End Sub
    Private Partial Sub OnSequenceChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Packages() As String
        Get
            Return _Packages
        End Get
        Set
            OnPackagesChanging(value)
            ReportPropertyChanging("Packages")
            _Packages = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Packages")
            OnPackagesChanged()
        End Set
    End Property
    Private _Packages As String
    Private Partial Sub OnPackagesChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnPackagesChanged()
    End Sub

    #End Region


End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="LocationRole")> _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
<Global.System.Serializable()> _
Partial Public Class LocationRole
    Inherits EntityObject

    #Region "Factory Method"

    '''<summary>
    '''Create a new LocationRole object.
    '''</summary>
    '''<param name="defaultGateway">Initial value of the DefaultGateway property.</param>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="sequence">Initial value of the Sequence property.</param>
    Public Shared Function CreateLocationRole(ByVal defaultGateway As String, ByVal type As String, ByVal id As Integer, ByVal sequence As Integer) As LocationRole
        Dim locationRole As New LocationRole()
        locationRole.DefaultGateway = defaultGateway
        locationRole.Type = type
        locationRole.ID = id
        locationRole.Sequence = sequence
        Return locationRole
    End Function

    #End Region

    #Region "Primitive Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Location() As String
        Get
            Return _Location
        End Get
        Set
            OnLocationChanging(value)
            ReportPropertyChanging("Location")
            _Location = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Location")
            OnLocationChanged()
        End Set
    End Property
    Private _Location As String
    Private Partial Sub OnLocationChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnLocationChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property DefaultGateway() As String
        Get
            Return _DefaultGateway
        End Get
        Set
            If _DefaultGateway <> value Then
                OnDefaultGatewayChanging(value)
                ReportPropertyChanging("DefaultGateway")
                _DefaultGateway = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("DefaultGateway")
                OnDefaultGatewayChanged()
            End If
        End Set
    End Property
    Private _DefaultGateway As String
    Private Partial Sub OnDefaultGatewayChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnDefaultGatewayChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set
            If _Type <> value Then
                OnTypeChanging(value)
                ReportPropertyChanging("Type")
                _Type = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("Type")
                OnTypeChanged()
            End If
        End Set
    End Property
    Private _Type As String
    Private Partial Sub OnTypeChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnTypeChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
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
                OnIDChanged()
            End If
        End Set
    End Property
    Private _ID As Integer
    Private Partial Sub OnIDChanging(ByVal value As Integer)
    End Sub
    Private Partial Sub OnIDChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Sequence() As Integer
        Get
            Return _Sequence
        End Get
        Set
            If _Sequence <> value Then
                OnSequenceChanging(value)
                ReportPropertyChanging("Sequence")
                _Sequence = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("Sequence")
                OnSequenceChanged()
            End If
        End Set
    End Property
    Private _Sequence As Integer
    Private Partial Sub OnSequenceChanging(ByVal value As Integer)
    End Sub
    Private Partial Sub OnSequenceChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Role() As String
        Get
            Return _Role
        End Get
        Set
            OnRoleChanging(value)
            ReportPropertyChanging("Role")
            _Role = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Role")
            OnRoleChanged()
        End Set
    End Property
    Private _Role As String
    Private Partial Sub OnRoleChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnRoleChanged()
    End Sub

    #End Region


End Class
