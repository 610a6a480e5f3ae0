' Defines four Entity Framework entity classes mapped to the MDT2010U1Model conceptual model, each
' holding a make and a model plus, in most cases, one more nullable string column. Three of them
' share a composite key of Type, ID and Sequence, while MakeModelIdentity is keyed by ID alone.
' Each class has a shared factory that sets only the key members and leaves every other column
' Nothing. Every setter wraps its field write between ReportPropertyChanging and
' ReportPropertyChanged, so an ObjectContext tracking the instance can record original and current
' values. Key setters skip both calls when the value is unchanged.
Option Strict On
Option Explicit On
Option Infer Off

Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

''' <summary>
''' The entity key is the triple Type, ID, Sequence. Serializable allows binary serialization, and
''' DataContract with IsReference set makes the data contract serializer keep shared references
''' instead of writing the object out twice.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="MakeModelAdministrator"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class MakeModelAdministrator
    Inherits EntityObject
#Region "Factory Method"

    '''<summary>
    ''' Create a new MakeModelAdministrator object.
    '''</summary>
    '''<param name="type">Initial value of Type.</param>
    '''<param name="id">Initial value of ID.</param>
    '''<param name="sequence">Initial value of Sequence.</param>
    Public Shared Function CreateMakeModelAdministrator(type As String, id As Integer, sequence As Integer) As MakeModelAdministrator
        ' Only the three key members are assigned, so Make, Model and Administrators stay Nothing,
        ' which their nullable mappings permit. For example, CreateMakeModelAdministrator("A", 3,
        ' 0) sets Type to "A" and ID to 3. Sequence already holds its default 0, so its setter
        ' makes no change report.
        Dim makeModelAdministrator As MakeModelAdministrator = New MakeModelAdministrator()
        makeModelAdministrator.Type = type
        makeModelAdministrator.ID = id
        makeModelAdministrator.Sequence = sequence
        Return makeModelAdministrator
    End Function

#End Region
#Region "Primitive Properties"

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Make() As String
        Get
            Return Me._Make
        End Get
        Set(value As String)
            ' Non-key setters report a change on every assignment, even when the new value equals
            ' the old one. The Changing call comes first so the tracker can capture the prior
            ' value before the field is overwritten.
            Me.ReportPropertyChanging("Make")
            ' Passing True to SetValidValue lets Nothing through, matching IsNullable:=True on the
            ' attribute.
            Me._Make = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Make")
        End Set
    End Property
    Private _Make As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Model() As String
        Get
            Return Me._Model
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Model")
            Me._Model = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Model")
        End Set
    End Property
    Private _Model As String

    ''' <summary>
    ''' Type is part of the key. Its setter therefore differs from Make and Model: it guards against
    ''' unchanged values and refuses Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set(value As String)
            ' VB string comparison treats Nothing and an empty string as equal. Assigning "" to a
            ' fresh instance, whose _Type is still Nothing, therefore leaves the field Nothing and
            ' reports nothing. The guard also keeps a same-value assignment from signalling a key
            ' change, which the change tracker does not accept on an entity it already tracks.
            If Me._Type <> value Then
                Me.ReportPropertyChanging("Type")
                ' With False, SetValidValue throws on Nothing, since the key column is declared
                ' non-nullable.
                Me._Type = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("Type")
            End If
        End Set
    End Property
    Private _Type As String

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' A new instance holds ID 0, so assigning 0 is skipped by this check and the field
            ' keeps the same 0.
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' Sequence is the third key part, so two rows may share Type and ID as long as their Sequence
    ''' values differ.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Sequence() As Integer
        Get
            Return Me._Sequence
        End Get
        Set(value As Integer)
            If Me._Sequence <> value Then
                Me.ReportPropertyChanging("Sequence")
                Me._Sequence = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
            End If
        End Set
    End Property
    Private _Sequence As Integer

    ''' <summary>
    ''' This is the class's own payload column, nullable and unguarded like Make and Model. Its
    ''' setter reports even when the same string is assigned again.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Administrators() As String
        Get
            Return Me._Administrators
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Administrators")
            Me._Administrators = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Administrators")
        End Set
    End Property
    Private _Administrators As String

#End Region

End Class

''' <summary>
''' Uses the same Type, ID, Sequence key and the same setter behaviour as MakeModelAdministrator,
''' with Applications as the extra nullable column.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="MakeModelApplication"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class MakeModelApplication
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new MakeModelApplication object.
    ''' </summary>
    ''' <param name="type">Initial value of Type.</param>
    ''' <param name="id">Initial value of ID.</param>
    ''' <param name="sequence">Initial value of Sequence.</param>
    Public Shared Function CreateMakeModelApplication(type As String, id As Integer, sequence As Integer) As MakeModelApplication
        ' As in the other factories, Make, Model and Applications are left Nothing and must be set
        ' separately when needed.
        Dim makeModelApplication As New MakeModelApplication
        makeModelApplication.Type = type
        makeModelApplication.ID = id
        makeModelApplication.Sequence = sequence
        Return makeModelApplication
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Make() As String
        Get
            Return Me._Make
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Make")
            Me._Make = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Make")
        End Set
    End Property
    Private _Make As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Model() As String
        Get
            Return Me._Model
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Model")
            Me._Model = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Model")
        End Set
    End Property
    Private _Model As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set(value As String)
            ' Same equality guard as the other key setters, so unchanged values produce no
            ' notifications, including Nothing against "" under VB comparison.
            If Me._Type <> value Then
                Me.ReportPropertyChanging("Type")
                Me._Type = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("Type")
            End If
        End Set
    End Property
    Private _Type As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property Sequence() As Integer
        Get
            Return Me._Sequence
        End Get
        Set(value As Integer)
            ' A sequence argument of 0 matches the default, so the factory leaves this setter
            ' silent for that value.
            If Me._Sequence <> value Then
                Me.ReportPropertyChanging("Sequence")
                Me._Sequence = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
            End If
        End Set
    End Property
    Private _Sequence As Integer

    ''' <summary>
    ''' Assigning Nothing is accepted and reported as a change, unlike the Type key setter, which
    ''' throws on Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Applications() As String
        Get
            Return Me._Applications
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Applications")
            Me._Applications = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Applications")
        End Set
    End Property
    Private _Applications As String

#End Region

End Class

''' <summary>
''' Keyed only by ID, with no Type or Sequence, so each ID identifies at most one row. Make and
''' Model are its only other columns.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="MakeModelIdentity"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class MakeModelIdentity
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new MakeModelIdentity object.
    ''' </summary>
    ''' <param name="id">Initial value of ID.</param>
    Public Shared Function CreateMakeModelIdentity(id As Integer) As MakeModelIdentity
        ' Sets the sole key member. Make and Model start as Nothing.
        Dim makeModelIdentity As New MakeModelIdentity
        makeModelIdentity.ID = id
        Return makeModelIdentity
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' Because the default is 0, CreateMakeModelIdentity(0) skips the notifications here,
            ' while CreateMakeModelIdentity(4) reports a change from 0 to 4.
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Make() As String
        Get
            Return Me._Make
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Make")
            Me._Make = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Make")
        End Set
    End Property
    Private _Make As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Model() As String
        Get
            Return Me._Model
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Model")
            Me._Model = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Model")
        End Set
    End Property
    Private _Model As String

#End Region

End Class

''' <summary>
''' Follows the same Type, ID, Sequence keyed layout as the two classes above, with Packages as the
''' extra nullable column.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="MakeModelPackage"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class MakeModelPackage
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new MakeModelPackage object.
    ''' </summary>
    ''' <param name="type">Initial value of Type.</param>
    ''' <param name="id">Initial value of ID.</param>
    ''' <param name="sequence">Initial value of Sequence.</param>
    Public Shared Function CreateMakeModelPackage(type As String, id As Integer, sequence As Integer) As MakeModelPackage
        ' Leaves Make, Model and Packages as Nothing. Only Type, ID and Sequence go through their
        ' guarded key setters.
        Dim makeModelPackage As New MakeModelPackage
        makeModelPackage.Type = type
        makeModelPackage.ID = id
        makeModelPackage.Sequence = sequence
        Return makeModelPackage
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Make() As String
        Get
            Return Me._Make
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Make")
            Me._Make = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Make")
        End Set
    End Property
    Private _Make As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Model() As String
        Get
            Return Me._Model
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Model")
            Me._Model = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Model")
        End Set
    End Property
    Private _Model As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set(value As String)
            ' Unchanged key values, including "" assigned over Nothing, skip both notifications. A
            ' real change to Nothing throws in SetValidValue below.
            If Me._Type <> value Then
                Me.ReportPropertyChanging("Type")
                Me._Type = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("Type")
            End If
        End Set
    End Property
    Private _Type As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property Sequence() As Integer
        Get
            Return Me._Sequence
        End Get
        Set(value As Integer)
            ' For CreateMakeModelPackage("P", 1, 5), this check passes because 5 differs from the
            ' default 0, so both notifications fire and the field becomes 5.
            If Me._Sequence <> value Then
                Me.ReportPropertyChanging("Sequence")
                Me._Sequence = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
            End If
        End Set
    End Property
    Private _Sequence As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Packages() As String
        Get
            Return Me._Packages
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Packages")
            ' Nothing is stored as-is, since the column is declared nullable.
            Me._Packages = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Packages")
        End Set
    End Property
    Private _Packages As String

#End Region

End Class
