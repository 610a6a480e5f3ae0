Option Strict On
Option Explicit On

Imports System.Data.Objects.DataClasses


<System.Serializable(),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="ComputerApplication")>  _
Partial Public Class ComputerApplication
    Inherits System.Data.Objects.DataClasses.EntityObject

    #Region "Factory Method"

    '''<summary>
    '''Create a new ComputerApplication object.
    '''</summary>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="sequence">Initial value of the Sequence property.</param>
    Public Shared Function CreateComputerApplication(type As String, id As Integer, sequence As Integer) As ComputerApplication
        Dim computerApplication As New ComputerApplication()
        computerApplication.Type = type
        computerApplication.ID = id
        computerApplication.Sequence = sequence
        Return computerApplication
    End Function

    #End Region

    #Region "Primitive Properties"

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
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

    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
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

    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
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

    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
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

    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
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

    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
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

    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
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

    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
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

    #End Region

End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<System.Serializable(),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="ComputerIdentity")>  _
Partial Public Class ComputerIdentity
    Inherits System.Data.Objects.DataClasses.EntityObject

    #Region "Factory Method"

    '''<summary>
    '''Create a new ComputerIdentity object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateComputerIdentity(id As Integer) As ComputerIdentity
        Dim computerIdentity As New ComputerIdentity()
        computerIdentity.ID = id
        Return computerIdentity
    End Function

    #End Region

    #Region "Primitive Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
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

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            Me.ReportPropertyChanging("Description")
            Me._Description = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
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

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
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

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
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

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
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

    #End Region

End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<System.Serializable(),  _
 System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="ComputerPackage"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Partial Public Class ComputerPackage
    Inherits System.Data.Objects.DataClasses.EntityObject

    #Region "Factory Method"

    '''<summary>
    '''Create a new ComputerPackage object.
    '''</summary>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="sequence">Initial value of the Sequence property.</param>
    Public Shared Function CreateComputerPackage(type As String, id As Integer, sequence As Integer) As ComputerPackage
        Dim computerPackage As New ComputerPackage()
        computerPackage.Type = type
        computerPackage.ID = id
        computerPackage.Sequence = sequence
        Return computerPackage
    End Function

    #End Region

    #Region "Primitive Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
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

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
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

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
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

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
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

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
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

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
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

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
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

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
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

    #End Region

End Class

<System.Serializable(),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="ComputerRole")>  _
Partial Public Class ComputerRole
    Inherits System.Data.Objects.DataClasses.EntityObject

    #Region "Factory Method"

    '''<summary>
    '''Create a new ComputerRole object.
    '''</summary>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="sequence">Initial value of the Sequence property.</param>
    Public Shared Function CreateComputerRole(type As String, id As Integer, sequence As Integer) As ComputerRole
        Dim computerRole As New ComputerRole()
        computerRole.Type = type
        computerRole.ID = id
        computerRole.Sequence = sequence
        Return computerRole
    End Function

    #End Region

    #Region "Primitive Properties"

    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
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

    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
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

    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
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

    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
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

    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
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

    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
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

    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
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

    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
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

    #End Region

End Class
