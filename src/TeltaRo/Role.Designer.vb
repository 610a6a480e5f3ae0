<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="RoleAdministrator"), _
 Global.System.Serializable(), _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Partial Public Class RoleAdministrator
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    '''<summary>
    '''Create a new RoleAdministrator object.
    '''</summary>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="sequence">Initial value of the Sequence property.</param>
    Public Shared Function CreateRoleAdministrator(ByVal type As String, ByVal id As Integer, ByVal sequence As Integer) As RoleAdministrator
        Dim roleAdministrator As New RoleAdministrator()
        roleAdministrator.Type = type
        roleAdministrator.ID = id
        roleAdministrator.Sequence = sequence
        Return roleAdministrator
    End Function
    '''<summary>
    '''There are no comments for Role in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Role() As String
        Get
            Return Me._Role
        End Get
        Set(ByVal value As String)
            Me.OnRoleChanging(value)
            Me.ReportPropertyChanging("Role")
            Me._Role = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Role")
            Me.OnRoleChanged()
        End Set
    End Property
    Private _Role As String
    Partial Private Sub OnRoleChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnRoleChanged()
    End Sub
    '''<summary>
    '''There are no comments for Type in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set(ByVal value As String)
            If (Me._Type <> value) Then
                Me.OnTypeChanging(value)
                Me.ReportPropertyChanging("Type")
                Me._Type = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("Type")
                Me.OnTypeChanged()
            End If
        End Set
    End Property
    Private _Type As String
    Partial Private Sub OnTypeChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnTypeChanged()
    End Sub
    '''<summary>
    '''There are no comments for ID in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If (Me._ID <> value) Then
                Me.OnIDChanging(value)
                Me.ReportPropertyChanging("ID")
                Me._ID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
                Me.OnIDChanged()
            End If
        End Set
    End Property
    Private _ID As Integer
    Partial Private Sub OnIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub
    '''<summary>
    '''There are no comments for Sequence in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Sequence() As Integer
        Get
            Return Me._Sequence
        End Get
        Set(ByVal value As Integer)
            If (Me._Sequence <> value) Then
                Me.OnSequenceChanging(value)
                Me.ReportPropertyChanging("Sequence")
                Me._Sequence = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
                Me.OnSequenceChanged()
            End If
        End Set
    End Property
    Private _Sequence As Integer
    Partial Private Sub OnSequenceChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnSequenceChanged()
    End Sub
    '''<summary>
    '''There are no comments for Administrators in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Administrators() As String
        Get
            Return Me._Administrators
        End Get
        Set(ByVal value As String)
            Me.OnAdministratorsChanging(value)
            Me.ReportPropertyChanging("Administrators")
            Me._Administrators = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Administrators")
            Me.OnAdministratorsChanged()
        End Set
    End Property
    Private _Administrators As String
    Partial Private Sub OnAdministratorsChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAdministratorsChanged()
    End Sub

End Class
'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="RoleApplication"), _
 Global.System.Serializable(), _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Partial Public Class RoleApplication
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    '''<summary>
    '''Create a new RoleApplication object.
    '''</summary>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="sequence">Initial value of the Sequence property.</param>
    Public Shared Function CreateRoleApplication(ByVal type As String, ByVal id As Integer, ByVal sequence As Integer) As RoleApplication
        Dim roleApplication As New RoleApplication()
        roleApplication.Type = type
        roleApplication.ID = id
        roleApplication.Sequence = sequence
        Return roleApplication
    End Function
    '''<summary>
    '''There are no comments for Role in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Role() As String
        Get
            Return Me._Role
        End Get
        Set(ByVal value As String)
            Me.OnRoleChanging(value)
            Me.ReportPropertyChanging("Role")
            Me._Role = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Role")
            Me.OnRoleChanged()
        End Set
    End Property
    Private _Role As String
    Partial Private Sub OnRoleChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnRoleChanged()
    End Sub
    '''<summary>
    '''There are no comments for Type in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set(ByVal value As String)
            If (Me._Type <> value) Then
                Me.OnTypeChanging(value)
                Me.ReportPropertyChanging("Type")
                Me._Type = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("Type")
                Me.OnTypeChanged()
            End If
        End Set
    End Property
    Private _Type As String
    Partial Private Sub OnTypeChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnTypeChanged()
    End Sub
    '''<summary>
    '''There are no comments for ID in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If (Me._ID <> value) Then
                Me.OnIDChanging(value)
                Me.ReportPropertyChanging("ID")
                Me._ID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
                Me.OnIDChanged()
            End If
        End Set
    End Property
    Private _ID As Integer
    Partial Private Sub OnIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub
    '''<summary>
    '''There are no comments for Sequence in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Sequence() As Integer
        Get
            Return Me._Sequence
        End Get
        Set(ByVal value As Integer)
            If (Me._Sequence <> value) Then
                Me.OnSequenceChanging(value)
                Me.ReportPropertyChanging("Sequence")
                Me._Sequence = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
                Me.OnSequenceChanged()
            End If
        End Set
    End Property
    Private _Sequence As Integer
    Partial Private Sub OnSequenceChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnSequenceChanged()
    End Sub
    '''<summary>
    '''There are no comments for Applications in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Applications() As String
        Get
            Return Me._Applications
        End Get
        Set(ByVal value As String)
            Me.OnApplicationsChanging(value)
            Me.ReportPropertyChanging("Applications")
            Me._Applications = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Applications")
            Me.OnApplicationsChanged()
        End Set
    End Property
    Private _Applications As String
    Partial Private Sub OnApplicationsChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnApplicationsChanged()
    End Sub

End Class
'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="RoleIdentity"), _
 Global.System.Serializable(), _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Partial Public Class RoleIdentity
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    '''<summary>
    '''Create a new RoleIdentity object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateRoleIdentity(ByVal id As Integer) As RoleIdentity
        Dim roleIdentity As New RoleIdentity()
        roleIdentity.ID = id
        Return roleIdentity
    End Function
    '''<summary>
    '''There are no comments for ID in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If (Me._ID <> value) Then
                Me.OnIDChanging(value)
                Me.ReportPropertyChanging("ID")
                Me._ID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
                Me.OnIDChanged()
            End If
        End Set
    End Property
    Private _ID As Integer
    Partial Private Sub OnIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub
    '''<summary>
    '''There are no comments for Role in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Role() As String
        Get
            Return Me._Role
        End Get
        Set(ByVal value As String)
            Me.OnRoleChanging(value)
            Me.ReportPropertyChanging("Role")
            Me._Role = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Role")
            Me.OnRoleChanged()
        End Set
    End Property
    Private _Role As String
    Partial Private Sub OnRoleChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnRoleChanged()
    End Sub

End Class
'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="MDT2010U1Model", Name:="RolePackage"), _
 Global.System.Serializable(), _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Partial Public Class RolePackage
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    '''<summary>
    '''Create a new RolePackage object.
    '''</summary>
    '''<param name="type">Initial value of the Type property.</param>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="sequence">Initial value of the Sequence property.</param>
    Public Shared Function CreateRolePackage(ByVal type As String, ByVal id As Integer, ByVal sequence As Integer) As RolePackage
        Dim rolePackage As New RolePackage()
        rolePackage.Type = type
        rolePackage.ID = id
        rolePackage.Sequence = sequence
        Return rolePackage
    End Function
    '''<summary>
    '''There are no comments for Role in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Role() As String
        Get
            Return Me._Role
        End Get
        Set(ByVal value As String)
            Me.OnRoleChanging(value)
            Me.ReportPropertyChanging("Role")
            Me._Role = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Role")
            Me.OnRoleChanged()
        End Set
    End Property
    Private _Role As String
    Partial Private Sub OnRoleChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnRoleChanged()
    End Sub
    '''<summary>
    '''There are no comments for Type in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set(ByVal value As String)
            If (Me._Type <> value) Then
                Me.OnTypeChanging(value)
                Me.ReportPropertyChanging("Type")
                Me._Type = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("Type")
                Me.OnTypeChanged()
            End If
        End Set
    End Property
    Private _Type As String
    Partial Private Sub OnTypeChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnTypeChanged()
    End Sub
    '''<summary>
    '''There are no comments for ID in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If (Me._ID <> value) Then
                Me.OnIDChanging(value)
                Me.ReportPropertyChanging("ID")
                Me._ID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
                Me.OnIDChanged()
            End If
        End Set
    End Property
    Private _ID As Integer
    Partial Private Sub OnIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub
    '''<summary>
    '''There are no comments for Sequence in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Sequence() As Integer
        Get
            Return Me._Sequence
        End Get
        Set(ByVal value As Integer)
            If (Me._Sequence <> value) Then
                Me.OnSequenceChanging(value)
                Me.ReportPropertyChanging("Sequence")
                Me._Sequence = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Sequence")
                Me.OnSequenceChanged()
            End If
        End Set
    End Property
    Private _Sequence As Integer
    Partial Private Sub OnSequenceChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnSequenceChanged()
    End Sub
    '''<summary>
    '''There are no comments for Packages in the schema.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Packages() As String
        Get
            Return Me._Packages
        End Get
        Set(ByVal value As String)
            Me.OnPackagesChanging(value)
            Me.ReportPropertyChanging("Packages")
            Me._Packages = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Packages")
            Me.OnPackagesChanged()
        End Set
    End Property
    Private _Packages As String
    Partial Private Sub OnPackagesChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnPackagesChanged()
    End Sub

End Class
