' Defines one Entity Framework entity mapped to the MDT2010U1Model conceptual model. It pairs a
' make and model with a nullable Role string under a composite key of Type, ID and Sequence. A
' shared factory sets the key members. Each setter reports a change before and after writing its
' field, so an ObjectContext tracking the object can record original and current values.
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
''' Serializable and DataContract with IsReference set let instances pass through both binary and
''' data contract serialization, and the latter preserves shared references.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="MakeModelRole"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class MakeModelRole
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new MakeModelRole object.
    ''' </summary>
    ''' <param name="type">Initial value of Type.</param>
    ''' <param name="id">Initial value of ID.</param>
    ''' <param name="sequence">Initial value of Sequence.</param>
    Public Shared Function CreateMakeModelRole(type As String, id As Integer, sequence As Integer) As MakeModelRole
        ' Role, Make and Model stay Nothing. For CreateMakeModelRole("R", 7, 2), all three key
        ' setters fire, because each value differs from its default of Nothing or 0.
        Dim makeModelRole As MakeModelRole = New MakeModelRole()
        makeModelRole.Type = type
        makeModelRole.ID = id
        makeModelRole.Sequence = sequence
        Return makeModelRole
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
            ' Reports on every assignment with no equality check, and accepts Nothing because
            ' SetValidValue is passed True.
            Me.ReportPropertyChanging("Make")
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

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set(value As String)
            ' The key setter skips notification when the value is unchanged, and VB compares
            ' Nothing and "" as equal. A non-null value is enforced by SetValidValue with False.
            If Me._Type <> value Then
                Me.ReportPropertyChanging("Type")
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
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Sequence() As Integer
        Get
            Return Me._Sequence
        End Get
        Set(value As Integer)
            ' Sequence defaults to 0, so a factory call with sequence 0 raises no change report
            ' here.
            If Me._Sequence <> value Then
                Me.ReportPropertyChanging("Sequence")
                Me._Sequence = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
            End If
        End Set
    End Property
    Private _Sequence As Integer

    ''' <summary>
    ''' Role is the only column that sets this entity apart from the other make-and-model entities.
    ''' It is nullable and always reported on assignment.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Role() As String
        Get
            Return Me._Role
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Role")
            Me._Role = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Role")
        End Set
    End Property
    Private _Role As String

#End Region

End Class
