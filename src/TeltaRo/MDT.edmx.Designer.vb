Option Strict On
Option Explicit On
Imports System
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="Location")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class Location
    Inherits EntityObject
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Location1() As String
        Get
            Return Me._Location1
        End Get
        Set
            Me.ReportPropertyChanging("Location1")
            Me._Location1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Location1")
        End Set
    End Property
    Private _Location1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property DefaultGateway() As String
        Get
            Return Me._DefaultGateway
        End Get
        Set
            If (Me._DefaultGateway <> value) Then
                Me.ReportPropertyChanging("DefaultGateway")
                Me._DefaultGateway = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("DefaultGateway")
            End If
        End Set
    End Property
    Private _DefaultGateway As String
    
    '''<summary>
    '''Create a new Location object.
    '''</summary>
    '''<param name="defaultGateway">Initial value of the DefaultGateway property.</param>
    Public Shared Function CreateLocation(ByVal defaultGateway As String) As Location
        Dim newLocation As Location = New Location()
        newLocation.DefaultGateway = defaultGateway
        Return newLocation
    End Function
End Class

<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="LocationAdministrator")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class LocationAdministrator
    Inherits EntityObject
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Location() As String
        Get
            Return Me._Location
        End Get
        Set
            Me.ReportPropertyChanging("Location")
            Me._Location = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Location")
        End Set
    End Property
    Private _Location As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property DefaultGateway() As String
        Get
            Return Me._DefaultGateway
        End Get
        Set
            If (Me._DefaultGateway <> value) Then
                Me.ReportPropertyChanging("DefaultGateway")
                Me._DefaultGateway = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("DefaultGateway")
            End If
        End Set
    End Property
    Private _DefaultGateway As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Sequence() As Integer
        Get
            Return Me._Sequence
        End Get
        Set
            If (Me._Sequence <> value) Then
                Me.ReportPropertyChanging("Sequence")
                Me._Sequence = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
            End If
        End Set
    End Property
    Private _Sequence As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Administrators() As String
        Get
            Return Me._Administrators
        End Get
        Set
            Me.ReportPropertyChanging("Administrators")
            Me._Administrators = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Administrators")
        End Set
    End Property
    Private _Administrators As String
    
    '''<summary>
    '''Create a new LocationAdministrator object.
    '''</summary>
    '''<param name="defaultGateway">Initial value of the DefaultGateway property.</param>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="sequence">Initial value of the Sequence property.</param>
    Public Shared Function CreateLocationAdministrator(ByVal defaultGateway As String, ByVal type As String, ByVal id As Integer, ByVal sequence As Integer) As LocationAdministrator
        Dim newLocationAdministrator As LocationAdministrator = New LocationAdministrator()
        newLocationAdministrator.DefaultGateway = defaultGateway
        newLocationAdministrator.Type = type
        newLocationAdministrator.ID = id
        newLocationAdministrator.Sequence = sequence
        Return newLocationAdministrator
    End Function
End Class

<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="LocationApplication")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class LocationApplication
    Inherits EntityObject
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Location() As String
        Get
            Return Me._Location
        End Get
        Set
            Me.ReportPropertyChanging("Location")
            Me._Location = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Location")
        End Set
    End Property
    Private _Location As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property DefaultGateway() As String
        Get
            Return Me._DefaultGateway
        End Get
        Set
            If (Me._DefaultGateway <> value) Then
                Me.ReportPropertyChanging("DefaultGateway")
                Me._DefaultGateway = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("DefaultGateway")
            End If
        End Set
    End Property
    Private _DefaultGateway As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Sequence() As Integer
        Get
            Return Me._Sequence
        End Get
        Set
            If (Me._Sequence <> value) Then
                Me.ReportPropertyChanging("Sequence")
                Me._Sequence = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
            End If
        End Set
    End Property
    Private _Sequence As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Applications() As String
        Get
            Return Me._Applications
        End Get
        Set
            Me.ReportPropertyChanging("Applications")
            Me._Applications = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Applications")
        End Set
    End Property
    Private _Applications As String
    
    '''<summary>
    '''Create a new LocationApplication object.
    '''</summary>
    '''<param name="defaultGateway">Initial value of the DefaultGateway property.</param>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="sequence">Initial value of the Sequence property.</param>
    Public Shared Function CreateLocationApplication(ByVal defaultGateway As String, ByVal type As String, ByVal id As Integer, ByVal sequence As Integer) As LocationApplication
        Dim newLocationApplication As LocationApplication = New LocationApplication()
        newLocationApplication.DefaultGateway = defaultGateway
        newLocationApplication.Type = type
        newLocationApplication.ID = id
        newLocationApplication.Sequence = sequence
        Return newLocationApplication
    End Function
End Class

<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="LocationIdentity")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class LocationIdentity
    Inherits EntityObject
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Location() As String
        Get
            Return Me._Location
        End Get
        Set
            Me.ReportPropertyChanging("Location")
            Me._Location = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Location")
        End Set
    End Property
    Private _Location As String
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("MDT2010U1Model", "FK_LocationIdentity", "LocationIdentity_DefaultGateway")>  _
    Public Property LocationIdentity_DefaultGateway() As EntityCollection(Of LocationIdentity_DefaultGateway)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LocationIdentity_DefaultGateway)("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity_DefaultGateway")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LocationIdentity_DefaultGateway)("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity_DefaultGateway", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''Create a new LocationIdentity object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateLocationIdentity(ByVal id As Integer) As LocationIdentity
        Dim newLocationIdentity As LocationIdentity = New LocationIdentity()
        newLocationIdentity.ID = id
        Return newLocationIdentity
    End Function
End Class

<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="LocationIdentity_DefaultGateway")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class LocationIdentity_DefaultGateway
    Inherits EntityObject
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property DefaultGateway() As String
        Get
            Return Me._DefaultGateway
        End Get
        Set
            If (Me._DefaultGateway <> value) Then
                Me.ReportPropertyChanging("DefaultGateway")
                Me._DefaultGateway = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("DefaultGateway")
            End If
        End Set
    End Property
    Private _DefaultGateway As String
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("MDT2010U1Model", "FK_LocationIdentity", "LocationIdentity")>  _
    Public Property LocationIdentity() As LocationIdentity
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LocationIdentity)("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LocationIdentity)("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property LocationIdentityReference() As EntityReference(Of LocationIdentity)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LocationIdentity)("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of LocationIdentity)("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''Create a new LocationIdentity_DefaultGateway object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="defaultGateway">Initial value of the DefaultGateway property.</param>
    Public Shared Function CreateLocationIdentity_DefaultGateway(ByVal id As Integer, ByVal defaultGateway As String) As LocationIdentity_DefaultGateway
        Dim newLocationIdentity_DefaultGateway As LocationIdentity_DefaultGateway = New LocationIdentity_DefaultGateway()
        newLocationIdentity_DefaultGateway.ID = id
        newLocationIdentity_DefaultGateway.DefaultGateway = defaultGateway
        Return newLocationIdentity_DefaultGateway
    End Function
End Class

<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="LocationPackage")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class LocationPackage
    Inherits EntityObject
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Location() As String
        Get
            Return Me._Location
        End Get
        Set
            Me.ReportPropertyChanging("Location")
            Me._Location = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Location")
        End Set
    End Property
    Private _Location As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property DefaultGateway() As String
        Get
            Return Me._DefaultGateway
        End Get
        Set
            If (Me._DefaultGateway <> value) Then
                Me.ReportPropertyChanging("DefaultGateway")
                Me._DefaultGateway = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("DefaultGateway")
            End If
        End Set
    End Property
    Private _DefaultGateway As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Sequence() As Integer
        Get
            Return Me._Sequence
        End Get
        Set
            If (Me._Sequence <> value) Then
                Me.ReportPropertyChanging("Sequence")
                Me._Sequence = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
            End If
        End Set
    End Property
    Private _Sequence As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Packages() As String
        Get
            Return Me._Packages
        End Get
        Set
            Me.ReportPropertyChanging("Packages")
            Me._Packages = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Packages")
        End Set
    End Property
    Private _Packages As String
    
    '''<summary>
    '''Create a new LocationPackage object.
    '''</summary>
    '''<param name="defaultGateway">Initial value of the DefaultGateway property.</param>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="sequence">Initial value of the Sequence property.</param>
    Public Shared Function CreateLocationPackage(ByVal defaultGateway As String, ByVal type As String, ByVal id As Integer, ByVal sequence As Integer) As LocationPackage
        Dim newLocationPackage As LocationPackage = New LocationPackage()
        newLocationPackage.DefaultGateway = defaultGateway
        newLocationPackage.Type = type
        newLocationPackage.ID = id
        newLocationPackage.Sequence = sequence
        Return newLocationPackage
    End Function
End Class

<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="LocationRole")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class LocationRole
    Inherits EntityObject
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Location() As String
        Get
            Return Me._Location
        End Get
        Set
            Me.ReportPropertyChanging("Location")
            Me._Location = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Location")
        End Set
    End Property
    Private _Location As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property DefaultGateway() As String
        Get
            Return Me._DefaultGateway
        End Get
        Set
            If (Me._DefaultGateway <> value) Then
                Me.ReportPropertyChanging("DefaultGateway")
                Me._DefaultGateway = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("DefaultGateway")
            End If
        End Set
    End Property
    Private _DefaultGateway As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Sequence() As Integer
        Get
            Return Me._Sequence
        End Get
        Set
            If (Me._Sequence <> value) Then
                Me.ReportPropertyChanging("Sequence")
                Me._Sequence = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
            End If
        End Set
    End Property
    Private _Sequence As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Role() As String
        Get
            Return Me._Role
        End Get
        Set
            Me.ReportPropertyChanging("Role")
            Me._Role = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Role")
        End Set
    End Property
    Private _Role As String
    
    '''<summary>
    '''Create a new LocationRole object.
    '''</summary>
    '''<param name="defaultGateway">Initial value of the DefaultGateway property.</param>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="sequence">Initial value of the Sequence property.</param>
    Public Shared Function CreateLocationRole(ByVal defaultGateway As String, ByVal type As String, ByVal id As Integer, ByVal sequence As Integer) As LocationRole
        Dim newLocationRole As LocationRole = New LocationRole()
        newLocationRole.DefaultGateway = defaultGateway
        newLocationRole.Type = type
        newLocationRole.ID = id
        newLocationRole.Sequence = sequence
        Return newLocationRole
    End Function
End Class
