Option Strict Off
Option Explicit On

Imports TeltaRo
Imports System
Imports System.ComponentModel
Imports System.Data.EntityClient
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Assembly: EdmRelationshipAttribute("MDT2010_ProdModel", "FK_LocationIdentity", "LocationIdentity", System.Data.Metadata.Edm.RelationshipMultiplicity.One, GetType(Global.GarraNor.LocationIdentity), "LocationIdentity_DefaultGateway", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.GarraNor.LocationIdentity_DefaultGateway), True)>


Namespace Global.GarraNor
    Public Partial Class MDT2010_ProdEntities
        Inherits System.Data.Objects.ObjectContext
        Public Sub New()
            MyBase.New("name=MDT2010_ProdEntities", "MDT2010_ProdEntities")
            Me.ContextOptions.LazyLoadingEnabled = true
        End Sub
        Public Sub New(ByVal connectionString As String)
            MyBase.New(connectionString, "MDT2010_ProdEntities")
            Me.ContextOptions.LazyLoadingEnabled = true
        End Sub
        Public Sub New(ByVal connection As EntityConnection)
            MyBase.New(connection, "MDT2010_ProdEntities")
            Me.ContextOptions.LazyLoadingEnabled = true
        End Sub
        Public ReadOnly Property LocationIdentities() As ObjectSet(Of LocationIdentity)
            Get
                If (Me._LocationIdentities Is Nothing) Then
                    Me._LocationIdentities = MyBase.CreateObjectSet(Of LocationIdentity)("LocationIdentities")
                End If
                Return Me._LocationIdentities
            End Get
        End Property
        Private _LocationIdentities As ObjectSet(Of LocationIdentity)
        Public ReadOnly Property LocationIdentity_DefaultGateway() As ObjectSet(Of LocationIdentity_DefaultGateway)
            Get
                If (Me._LocationIdentity_DefaultGateway Is Nothing) Then
                    Me._LocationIdentity_DefaultGateway = MyBase.CreateObjectSet(Of LocationIdentity_DefaultGateway)("LocationIdentity_DefaultGateway")
                End If
                Return Me._LocationIdentity_DefaultGateway
            End Get
        End Property
        Private _LocationIdentity_DefaultGateway As ObjectSet(Of LocationIdentity_DefaultGateway)
        Public Sub AddToLocationIdentities(ByVal locationIdentity As LocationIdentity)
            MyBase.AddObject("LocationIdentities", locationIdentity)
        End Sub
        Public Sub AddToLocationIdentity_DefaultGateway(ByVal locationIdentity_DefaultGateway As LocationIdentity_DefaultGateway)
            MyBase.AddObject("LocationIdentity_DefaultGateway", locationIdentity_DefaultGateway)
        End Sub
    End Class
    <EdmEntityTypeAttribute(NamespaceName:="MDT2010_ProdModel", Name:="LocationIdentity")>  _
    <Serializable()>  _
    <DataContractAttribute(IsReference:=true)>  _
    Partial Public Class LocationIdentity
        Inherits EntityObject
        Public Shared Function CreateLocationIdentity(ByVal id As Integer) As LocationIdentity
            Dim newLocationIdentity As LocationIdentity = New LocationIdentity()
            newLocationIdentity.ID = id
            Return newLocationIdentity
        End Function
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
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
        <DataMemberAttribute()>  _
        Public Property Maintenance() As String
            Get
                Return Me._Maintenance
            End Get
            Set
                Me.ReportPropertyChanging("Maintenance")
                Me._Maintenance = StructuralObject.SetValidValue(value, true)
                Me.ReportPropertyChanged("Maintenance")
            End Set
        End Property
        Private _Maintenance As String
        <XmlIgnoreAttribute(),  _
         SoapIgnoreAttribute(),  _
         DataMemberAttribute(),  _
         EdmRelationshipNavigationPropertyAttribute("MDT2010_ProdModel", "FK_LocationIdentity", "LocationIdentity_DefaultGateway")> _
        Public Property LocationIdentity_DefaultGateway() As EntityCollection(Of LocationIdentity_DefaultGateway)
            Get
                Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LocationIdentity_DefaultGateway)("MDT2010_ProdModel.FK_LocationIdentity", "LocationIdentity_DefaultGateway")
            End Get
            Set
                If (Not (value) Is Nothing) Then
                    CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LocationIdentity_DefaultGateway)("MDT2010_ProdModel.FK_LocationIdentity", "LocationIdentity_DefaultGateway", value)
                End If
            End Set
        End Property
    End Class
    <EdmEntityTypeAttribute(NamespaceName:="MDT2010_ProdModel", Name:="LocationIdentity_DefaultGateway")>  _
    <Serializable()>  _
    <DataContractAttribute(IsReference:=true)>  _
    Partial Public Class LocationIdentity_DefaultGateway
        Inherits EntityObject
        Public Shared Function CreateLocationIdentity_DefaultGateway(ByVal id As Integer, ByVal defaultGateway As String) As LocationIdentity_DefaultGateway
            Dim newDefaultGateway As LocationIdentity_DefaultGateway = New LocationIdentity_DefaultGateway()
            newDefaultGateway.ID = id
            newDefaultGateway.DefaultGateway = defaultGateway
            Return newDefaultGateway
        End Function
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
        <DataMemberAttribute(),  _
         XmlIgnoreAttribute(),  _
         EdmRelationshipNavigationPropertyAttribute("MDT2010_ProdModel", "FK_LocationIdentity", "LocationIdentity"),  _
         SoapIgnoreAttribute()>  _
        Public Property LocationIdentity() As LocationIdentity
            Get
                Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LocationIdentity)("MDT2010_ProdModel.FK_LocationIdentity", "LocationIdentity").Value
            End Get
            Set
                CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LocationIdentity)("MDT2010_ProdModel.FK_LocationIdentity", "LocationIdentity").Value = value
            End Set
        End Property
        <BrowsableAttribute(false),  _
         DataMemberAttribute()>  _
        Public Property LocationIdentityReference() As EntityReference(Of LocationIdentity)
            Get
                Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LocationIdentity)("MDT2010_ProdModel.FK_LocationIdentity", "LocationIdentity")
            End Get
            Set
                If (Not (value) Is Nothing) Then
                    CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of LocationIdentity)("MDT2010_ProdModel.FK_LocationIdentity", "LocationIdentity", value)
                End If
            End Set
        End Property
    End Class
End Namespace
