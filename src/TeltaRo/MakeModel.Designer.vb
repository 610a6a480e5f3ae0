Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="MakeModelAdministrator"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class MakeModelAdministrator
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new MakeModelAdministrator object.
    '''</summary>
    '''<param name="type">Initial value of Type.</param>
    '''<param name="id">Initial value of ID.</param>
    '''<param name="sequence">Initial value of Sequence.</param>
    Public Shared Function CreateMakeModelAdministrator(ByVal type As String, ByVal id As Integer, ByVal sequence As Integer) As MakeModelAdministrator
        Dim makeModelAdministrator As MakeModelAdministrator = New MakeModelAdministrator()
        makeModelAdministrator.Type = type
        makeModelAdministrator.ID = id
        makeModelAdministrator.Sequence = sequence
        Return makeModelAdministrator
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    '''<summary>
    '''There are no comments for Make in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Make() As String
        Get
            Return _Make
        End Get
        Set
            Me.ReportPropertyChanging("Make")
            _Make = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Make")
        End Set
    End Property
    Private _Make As String
    
    '''<summary>
    '''There are no comments for Model in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Model() As String
        Get
            Return _Model
        End Get
        Set
            Me.ReportPropertyChanging("Model")
            _Model = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Model")
        End Set
    End Property
    Private _Model As String
    
    '''<summary>
    '''There are no comments for Type in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set
            If (_Type <> value) Then
                Me.ReportPropertyChanging("Type")
                _Type = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("Type")
            End If
        End Set
    End Property
    Private _Type As String
    
    '''<summary>
    '''There are no comments for ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set
            If (_ID <> value) Then
                Me.ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Sequence in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Sequence() As Integer
        Get
            Return _Sequence
        End Get
        Set
            If (_Sequence <> value) Then
                Me.ReportPropertyChanging("Sequence")
                _Sequence = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
            End If
        End Set
    End Property
    Private _Sequence As Integer
    
    '''<summary>
    '''There are no comments for Administrators in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Administrators() As String
        Get
            Return _Administrators
        End Get
        Set
            Me.ReportPropertyChanging("Administrators")
            _Administrators = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Administrators")
        End Set
    End Property
    Private _Administrators As String
    
    #End Region
End Class

<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="MakeModelApplication"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class MakeModelApplication
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new MakeModelApplication object.
    '''</summary>
    '''<param name="type">Initial value of Type.</param>
    '''<param name="id">Initial value of ID.</param>
    '''<param name="sequence">Initial value of Sequence.</param>
    Public Shared Function CreateMakeModelApplication(ByVal type As String, ByVal id As Integer, ByVal sequence As Integer) As MakeModelApplication
        Dim makeModelApplication As MakeModelApplication = New MakeModelApplication()
        makeModelApplication.Type = type
        makeModelApplication.ID = id
        makeModelApplication.Sequence = sequence
        Return makeModelApplication
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    '''<summary>
    '''There are no comments for Make in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Make() As String
        Get
            Return _Make
        End Get
        Set
            Me.ReportPropertyChanging("Make")
            _Make = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Make")
        End Set
    End Property
    Private _Make As String
    
    '''<summary>
    '''There are no comments for Model in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Model() As String
        Get
            Return _Model
        End Get
        Set
            Me.ReportPropertyChanging("Model")
            _Model = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Model")
        End Set
    End Property
    Private _Model As String
    
    '''<summary>
    '''There are no comments for Type in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set
            If (_Type <> value) Then
                Me.ReportPropertyChanging("Type")
                _Type = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("Type")
            End If
        End Set
    End Property
    Private _Type As String
    
    '''<summary>
    '''There are no comments for ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set
            If (_ID <> value) Then
                Me.ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Sequence in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Sequence() As Integer
        Get
            Return _Sequence
        End Get
        Set
            If (_Sequence <> value) Then
                Me.ReportPropertyChanging("Sequence")
                _Sequence = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
            End If
        End Set
    End Property
    Private _Sequence As Integer
    
    '''<summary>
    '''There are no comments for Applications in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Applications() As String
        Get
            Return _Applications
        End Get
        Set
            Me.ReportPropertyChanging("Applications")
            _Applications = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Applications")
        End Set
    End Property
    Private _Applications As String
    
    #End Region
End Class

<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="MakeModelIdentity"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class MakeModelIdentity
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new MakeModelIdentity object.
    '''</summary>
    '''<param name="id">Initial value of ID.</param>
    Public Shared Function CreateMakeModelIdentity(ByVal id As Integer) As MakeModelIdentity
        Dim makeModelIdentity As MakeModelIdentity = New MakeModelIdentity()
        makeModelIdentity.ID = id
        Return makeModelIdentity
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    '''<summary>
    '''There are no comments for ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set
            If (_ID <> value) Then
                Me.ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Make in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Make() As String
        Get
            Return _Make
        End Get
        Set
            Me.ReportPropertyChanging("Make")
            _Make = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Make")
        End Set
    End Property
    Private _Make As String
    
    '''<summary>
    '''There are no comments for Model in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Model() As String
        Get
            Return _Model
        End Get
        Set
            Me.ReportPropertyChanging("Model")
            _Model = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Model")
        End Set
    End Property
    Private _Model As String
    
    #End Region
End Class

<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="MakeModelPackage"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class MakeModelPackage
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new MakeModelPackage object.
    '''</summary>
    '''<param name="type">Initial value of Type.</param>
    '''<param name="id">Initial value of ID.</param>
    '''<param name="sequence">Initial value of Sequence.</param>
    Public Shared Function CreateMakeModelPackage(ByVal type As String, ByVal id As Integer, ByVal sequence As Integer) As MakeModelPackage
        Dim makeModelPackage As MakeModelPackage = New MakeModelPackage()
        makeModelPackage.Type = type
        makeModelPackage.ID = id
        makeModelPackage.Sequence = sequence
        Return makeModelPackage
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    '''<summary>
    '''There are no comments for Make in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Make() As String
        Get
            Return _Make
        End Get
        Set
            Me.ReportPropertyChanging("Make")
            _Make = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Make")
        End Set
    End Property
    Private _Make As String
    
    '''<summary>
    '''There are no comments for Model in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Model() As String
        Get
            Return _Model
        End Get
        Set
            Me.ReportPropertyChanging("Model")
            _Model = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Model")
        End Set
    End Property
    Private _Model As String
    
    '''<summary>
    '''There are no comments for Type in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set
            If (_Type <> value) Then
                Me.ReportPropertyChanging("Type")
                _Type = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("Type")
            End If
        End Set
    End Property
    Private _Type As String
    
    '''<summary>
    '''There are no comments for ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set
            If (_ID <> value) Then
                Me.ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Sequence in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Sequence() As Integer
        Get
            Return _Sequence
        End Get
        Set
            If (_Sequence <> value) Then
                Me.ReportPropertyChanging("Sequence")
                _Sequence = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
            End If
        End Set
    End Property
    Private _Sequence As Integer
    
    '''<summary>
    '''There are no comments for Packages in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Packages() As String
        Get
            Return _Packages
        End Get
        Set
            Me.ReportPropertyChanging("Packages")
            _Packages = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Packages")
        End Set
    End Property
    Private _Packages As String
    
    #End Region
End Class

<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="MakeModelRole"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class MakeModelRole
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new MakeModelRole object.
    '''</summary>
    '''<param name="type">Initial value of Type.</param>
    '''<param name="id">Initial value of ID.</param>
    '''<param name="sequence">Initial value of Sequence.</param>
    Public Shared Function CreateMakeModelRole(ByVal type As String, ByVal id As Integer, ByVal sequence As Integer) As MakeModelRole
        Dim makeModelRole As MakeModelRole = New MakeModelRole()
        makeModelRole.Type = type
        makeModelRole.ID = id
        makeModelRole.Sequence = sequence
        Return makeModelRole
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    '''<summary>
    '''There are no comments for Make in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Make() As String
        Get
            Return _Make
        End Get
        Set
            Me.ReportPropertyChanging("Make")
            _Make = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Make")
        End Set
    End Property
    Private _Make As String
    
    '''<summary>
    '''There are no comments for Model in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Model() As String
        Get
            Return _Model
        End Get
        Set
            Me.ReportPropertyChanging("Model")
            _Model = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Model")
        End Set
    End Property
    Private _Model As String
    
    '''<summary>
    '''There are no comments for Type in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set
            If (_Type <> value) Then
                Me.ReportPropertyChanging("Type")
                _Type = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("Type")
            End If
        End Set
    End Property
    Private _Type As String
    
    '''<summary>
    '''There are no comments for ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set
            If (_ID <> value) Then
                Me.ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Sequence in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Sequence() As Integer
        Get
            Return _Sequence
        End Get
        Set
            If (_Sequence <> value) Then
                Me.ReportPropertyChanging("Sequence")
                _Sequence = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
            End If
        End Set
    End Property
    Private _Sequence As Integer
    
    '''<summary>
    '''There are no comments for Role in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Role() As String
        Get
            Return _Role
        End Get
        Set
            Me.ReportPropertyChanging("Role")
            _Role = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Role")
        End Set
    End Property
    Private _Role As String
    
    #End Region
End Class
