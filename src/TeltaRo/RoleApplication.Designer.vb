Option Strict On
Option Explicit On

Imports System
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="RoleApplication"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class RoleApplication
    Inherits EntityObject
    
    '''<summary>
    '''Create a new RoleApplication object.
    '''</summary>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="iD">Initial value of the ID property.</param>
    '''<param name="sequence">Initial value of the Sequence property.</param>
    Public Shared Function CreateRoleApplication(ByVal type As String, ByVal iD As Integer, ByVal sequence As Integer) As RoleApplication
        Dim roleApplication As RoleApplication = New RoleApplication()
        roleApplication.Type = type
        roleApplication.ID = iD
        roleApplication.Sequence = sequence
        Return roleApplication
    End Function
    
    '''<summary>
    '''There are no comments for Role in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Role() As String
        Get
            Return Me._Role
        End Get
        Set
            Me.OnRoleChanging(value)
            Me.ReportPropertyChanging("Role")
            Me._Role = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Role")
            Me.OnRoleChanged
        End Set
    End Property
    Private _Role As String
    Partial Private Sub OnRoleChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnRoleChanged
    End Sub
    
    '''<summary>
    '''There are no comments for Type in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set
            If (Me._Type <> value) Then
                Me.OnTypeChanging(value)
                Me.ReportPropertyChanging("Type")
                Me._Type = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("Type")
                Me.OnTypeChanged
            End If
        End Set
    End Property
    Private _Type As String
    Partial Private Sub OnTypeChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnTypeChanged
    End Sub
    
    '''<summary>
    '''There are no comments for ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.OnIDChanging(value)
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
                Me.OnIDChanged
            End If
        End Set
    End Property
    Private _ID As Integer
    Partial Private Sub OnIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIDChanged
    End Sub
    
    '''<summary>
    '''There are no comments for Sequence in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Sequence() As Integer
        Get
            Return Me._Sequence
        End Get
        Set
            If (Me._Sequence <> value) Then
                Me.OnSequenceChanging(value)
                Me.ReportPropertyChanging("Sequence")
                Me._Sequence = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
                Me.OnSequenceChanged
            End If
        End Set
    End Property
    Private _Sequence As Integer
    Partial Private Sub OnSequenceChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnSequenceChanged
    End Sub
    
    '''<summary>
    '''There are no comments for Applications in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Applications() As String
        Get
            Return Me._Applications
        End Get
        Set
            Me.OnApplicationsChanging(value)
            Me.ReportPropertyChanging("Applications")
            Me._Applications = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Applications")
            Me.OnApplicationsChanged
        End Set
    End Property
    Private _Applications As String
    Partial Private Sub OnApplicationsChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnApplicationsChanged
    End Sub
End Class
