Option Strict On
Option Explicit On

Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="Settings_Administrators")>
<DataContractAttribute(IsReference:=True)>
<Serializable()>
Public Class Settings_Administrators
    Inherits EntityObject
    '''<summary>
    ''' Create a new Settings_Administrators object.
    '''</summary>
    '''<param name="type">Initial value of Type.</param>
    '''<param name="iD">Initial value of ID.</param>
    '''<param name="sequence">Initial value of Sequence.</param>
    Public Shared Function CreateSettings_Administrators(type As String, iD As Integer, sequence As Integer) As Settings_Administrators
        Dim newSettings As New Settings_Administrators()
        newSettings.Type = type
        newSettings.ID = iD
        newSettings.Sequence = sequence
        Return newSettings
    End Function
    '''<summary>
    ''' There are no comments for Property Type in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Type As String
        Get
            Return Me._Type
        End Get
        Set
            If (Me._Type <> value) Then
                Me.ReportPropertyChanging("Type")
                Me._Type = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("Type")
            End If
        End Set
    End Property
    Private _Type As String

    '''<summary>
    ''' There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Integer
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
    ''' There are no comments for Property Sequence in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Sequence As Integer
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
    ''' There are no comments for Property Administrators in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Administrators As String
        Get
            Return Me._Administrators
        End Get
        Set
            Me.ReportPropertyChanging("Administrators")
            Me._Administrators = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Administrators")
        End Set
    End Property
    Private _Administrators As String

End Class

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="Settings_Applications")>
<DataContractAttribute(IsReference:=True)>
<Serializable()>
Public Class Settings_Applications
    Inherits EntityObject
    '''<summary>
    ''' Create a new Settings_Applications object.
    '''</summary>
    '''<param name="type">Initial value of Type.</param>
    '''<param name="iD">Initial value of ID.</param>
    '''<param name="sequence">Initial value of Sequence.</param>
    Public Shared Function CreateSettings_Applications(type As String, iD As Integer, sequence As Integer) As Settings_Applications
        Dim newSettings As New Settings_Applications()
        newSettings.Type = type
        newSettings.ID = iD
        newSettings.Sequence = sequence
        Return newSettings
    End Function
    '''<summary>
    ''' There are no comments for Property Type in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Type As String
        Get
            Return Me._Type
        End Get
        Set
            If (Me._Type <> value) Then
                Me.ReportPropertyChanging("Type")
                Me._Type = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("Type")
            End If
        End Set
    End Property
    Private _Type As String

    '''<summary>
    ''' There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Integer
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
    ''' There are no comments for Property Sequence in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Sequence As Integer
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
    ''' There are no comments for Property Applications in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Applications As String
        Get
            Return Me._Applications
        End Get
        Set
            Me.ReportPropertyChanging("Applications")
            Me._Applications = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Applications")
        End Set
    End Property
    Private _Applications As String

End Class

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="Settings_Packages")>
<DataContractAttribute(IsReference:=True)>
<Serializable()>
Public Class Settings_Packages
    Inherits EntityObject
    '''<summary>
    ''' Create a new Settings_Packages object.
    '''</summary>
    '''<param name="type">Initial value of Type.</param>
    '''<param name="iD">Initial value of ID.</param>
    '''<param name="sequence">Initial value of Sequence.</param>
    Public Shared Function CreateSettings_Packages(type As String, iD As Integer, sequence As Integer) As Settings_Packages
        Dim newSettings As New Settings_Packages()
        newSettings.Type = type
        newSettings.ID = iD
        newSettings.Sequence = sequence
        Return newSettings
    End Function
    '''<summary>
    ''' There are no comments for Property Type in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Type As String
        Get
            Return Me._Type
        End Get
        Set
            If (Me._Type <> value) Then
                Me.ReportPropertyChanging("Type")
                Me._Type = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("Type")
            End If
        End Set
    End Property
    Private _Type As String

    '''<summary>
    ''' There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Integer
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
    ''' There are no comments for Property Sequence in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Sequence As Integer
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
    ''' There are no comments for Property Packages in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Packages As String
        Get
            Return Me._Packages
        End Get
        Set
            Me.ReportPropertyChanging("Packages")
            Me._Packages = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Packages")
        End Set
    End Property
    Private _Packages As String

End Class

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="Settings_Roles")>
<DataContractAttribute(IsReference:=True)>
<Serializable()>
Public Class Settings_Roles
    Inherits EntityObject
    '''<summary>
    ''' Create a new Settings_Roles object.
    '''</summary>
    '''<param name="type">Initial value of Type.</param>
    '''<param name="iD">Initial value of ID.</param>
    '''<param name="sequence">Initial value of Sequence.</param>
    Public Shared Function CreateSettings_Roles(type As String, iD As Integer, sequence As Integer) As Settings_Roles
        Dim newSettings As New Settings_Roles()
        newSettings.Type = type
        newSettings.ID = iD
        newSettings.Sequence = sequence
        Return newSettings
    End Function
    '''<summary>
    ''' There are no comments for Property Type in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Type As String
        Get
            Return Me._Type
        End Get
        Set
            If (Me._Type <> value) Then
                Me.ReportPropertyChanging("Type")
                Me._Type = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("Type")
            End If
        End Set
    End Property
    Private _Type As String

    '''<summary>
    ''' There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Integer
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
    ''' There are no comments for Property Sequence in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Sequence As Integer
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
    ''' There are no comments for Property Role in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Role As String
        Get
            Return Me._Role
        End Get
        Set
            Me.ReportPropertyChanging("Role")
            Me._Role = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Role")
        End Set
    End Property
    Private _Role As String

End Class

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmComplexTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="PackageMapping")>
<DataContractAttribute(IsReference:=True)>
<Serializable()>
Public Class PackageMapping
    Inherits ComplexObject
    '''<summary>
    ''' There are no comments for Property ARPName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ARPName As String
        Get
            Return Me._ARPName
        End Get
        Set
            Me.ReportPropertyChanging("ARPName")
            Me._ARPName = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("ARPName")
        End Set
    End Property
    Private _ARPName As String

    '''<summary>
    ''' There are no comments for Property Packages in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Packages As String
        Get
            Return Me._Packages
        End Get
        Set
            Me.ReportPropertyChanging("Packages")
            Me._Packages = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("Packages")
        End Set
    End Property
    Private _Packages As String

End Class
