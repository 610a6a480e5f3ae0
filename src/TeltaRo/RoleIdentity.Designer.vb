Option Strict On
Option Explicit On

Imports System
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="RoleIdentity"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class RoleIdentity
    Inherits EntityObject
    
    '''<summary>
    '''Create a new RoleIdentity object.
    '''</summary>
    '''<param name="iD">Initial value of the ID property.</param>
    Public Shared Function CreateRoleIdentity(ByVal iD As Integer) As RoleIdentity
        Dim roleIdentity As RoleIdentity = New RoleIdentity()
        roleIdentity.ID = iD
        Return roleIdentity
    End Function
    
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
End Class
