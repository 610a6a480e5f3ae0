Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Web.Security

#Region "Models"

''' <summary>
''' The change-password form binds to this model, and its data annotations drive MVC validation
''' before the action runs.
''' </summary>
Public Class ChangePasswordModel
    <Required()>
    <DataType(DataType.Password)>
    <DisplayName("Current password")>
    Public Property OldPassword As String

    ''' <summary>
    ''' The minimum length is read from the membership provider when validation runs, so it follows
    ''' the configuration without being repeated here.
    ''' </summary>
    <Required()>
    <ValidatePasswordLength()>
    <DataType(DataType.Password)>
    <DisplayName("New password")>
    Public Property NewPassword As String

    ''' <summary>
    ''' Validation fails unless ConfirmPassword equals NewPassword exactly.
    ''' </summary>
    <Required()>
    <DataType(DataType.Password)>
    <DisplayName("Confirm new password")>
    <System.Web.Mvc.Compare("NewPassword", ErrorMessage:="The new password and confirmation password do not match.")>
    Public Property ConfirmPassword As String
End Class

Public Class LogOnModel
    <Required()>
    <DisplayName("User name")>
    Public Property UserName As String

    <Required()>
    <DataType(DataType.Password)>
    <DisplayName("Password")>
    Public Property Password As String

    ''' <summary>
    ''' This is the only property here without Required, so an unchecked box binds as False and
    ''' validation still passes.
    ''' </summary>
    <DisplayName("Remember me?")>
    Public Property RememberMe As Boolean
End Class

Public Class RegisterModel
    <Required()>
    <DisplayName("User name")>
    Public Property UserName As String

    <Required()>
    <DataType(DataType.EmailAddress)>
    <DisplayName("Email address")>
    Public Property Email As String

    <Required()>
    <ValidatePasswordLength()>
    <DataType(DataType.Password)>
    <DisplayName("Password")>
    Public Property Password As String

    <Required()>
    <DataType(DataType.Password)>
    <DisplayName("Confirm password")>
    <System.Web.Mvc.Compare("Password", ErrorMessage:="The password and confirmation password do not match.")>
    Public Property ConfirmPassword As String
End Class

#End Region

#Region "Services"

''' <summary>
''' AccountController receives this interface, and its Initialize creates AccountMembershipService
''' only when nothing was assigned beforehand.
''' </summary>
Public Interface IMembershipService
    ReadOnly Property MinPasswordLength As Integer

    Function ValidateUser(ByVal userName As String, ByVal password As String) As Boolean
    Function CreateUser(ByVal userName As String, ByVal password As String, ByVal email As String) As MembershipCreateStatus
    Function ChangePassword(ByVal userName As String, ByVal oldPassword As String, ByVal newPassword As String) As Boolean
End Interface

''' <summary>
''' IMembershipService over ASP.NET's membership provider (web.config).
''' </summary>
Public Class AccountMembershipService
    Implements IMembershipService

    Public ReadOnly Property MinPasswordLength As Integer Implements IMembershipService.MinPasswordLength
        Get
            ' The value is read from the configured provider on each call.
            Return Membership.MinRequiredPasswordLength
        End Get
    End Property

    Public Function ValidateUser(ByVal userName As String, ByVal password As String) As Boolean Implements IMembershipService.ValidateUser
        Return Membership.ValidateUser(userName, password)
    End Function

    Public Function CreateUser(ByVal userName As String, ByVal password As String, ByVal email As String) As MembershipCreateStatus Implements IMembershipService.CreateUser
        Dim status As MembershipCreateStatus
        ' The question, answer and provider key are passed as Nothing, and isApproved is True so
        ' the new user can log on at once. The outcome arrives through the ByRef status, which
        ' callers turn into text with ErrorCodeToString.
        Membership.CreateUser(userName, password, email, Nothing, Nothing, True, Nothing, status)
        Return status
    End Function

    Public Function ChangePassword(ByVal userName As String, ByVal oldPassword As String, ByVal newPassword As String) As Boolean Implements IMembershipService.ChangePassword
        ' The call goes to the provider directly, and its Boolean result is returned unchanged.
        Return Membership.Provider.ChangePassword(userName, oldPassword, newPassword)
    End Function
End Class

Public Interface IFormsAuthenticationService
    Sub SignIn(ByVal userName As String, ByVal createPersistentCookie As Boolean)
    Sub SignOut()
End Interface

''' <summary>
''' IFormsAuthenticationService over ASP.NET's forms authentication (web.config).
''' </summary>
Public Class FormsAuthenticationService
    Implements IFormsAuthenticationService

    Public Sub SignIn(ByVal userName As String, ByVal createPersistentCookie As Boolean) Implements IFormsAuthenticationService.SignIn
        ' SetAuthCookie issues the forms authentication ticket; with createPersistentCookie the
        ' cookie outlives the browser session, which is what RememberMe selects.
        FormsAuthentication.SetAuthCookie(userName, createPersistentCookie)
    End Sub

    Public Sub SignOut() Implements IFormsAuthenticationService.SignOut
        FormsAuthentication.SignOut()
    End Sub
End Class

#End Region

#Region "Validation"

Public Module AccountValidation
    ''' <summary>
    ''' Turns a CreateUser status into the message shown to the user. ProviderError and UserRejected
    ''' share one generic message, while Success and any status not listed fall to Case Else.
    ''' </summary>
    Public Function ErrorCodeToString(ByVal createStatus As MembershipCreateStatus) As String
        Select Case createStatus
            Case MembershipCreateStatus.DuplicateUserName
                Return "That user name is taken. Please choose another one."
            Case MembershipCreateStatus.DuplicateEmail
                Return "A user with that e-mail address exists already. Please enter another e-mail address."
            Case MembershipCreateStatus.InvalidPassword
                Return "The password is not valid. Please enter a valid password."
            Case MembershipCreateStatus.InvalidEmail
                Return "The e-mail address is not valid. Please check it and try again."
            Case MembershipCreateStatus.InvalidUserName
                Return "The user name is not valid. Please check it and try again."
            Case MembershipCreateStatus.InvalidQuestion
                Return "The password retrieval question is not valid. Please check it and try again."
            Case MembershipCreateStatus.InvalidAnswer
                Return "The password retrieval answer is not valid. Please check it and try again."
            Case MembershipCreateStatus.ProviderError, MembershipCreateStatus.UserRejected
                Return "The user account could not be created. Please check what you entered and try again."
            Case Else
                Return "An unknown error occurred. Please check what you entered and try again."
        End Select
    End Function
End Module

''' <summary>
''' A password at least as long as the membership provider's MinRequiredPasswordLength.
''' </summary>
<AttributeUsage(AttributeTargets.Field Or AttributeTargets.Property, AllowMultiple:=False, Inherited:=True)>
Public NotInheritable Class ValidatePasswordLengthAttribute
    Inherits ValidationAttribute

    Public Sub New()
        ' The message has two placeholders: {0} takes the field's display name and {1} the minimum
        ' length, both filled in by FormatErrorMessage.
        MyBase.New("'{0}' must be at least {1} characters long.")
    End Sub

    Public Overrides Function FormatErrorMessage(ByVal name As String) As String
        ' With a minimum of 6 and the display name "Password", the result is "'Password' must be
        ' at least 6 characters long."
        Return String.Format(ErrorMessageString, name, Membership.MinRequiredPasswordLength)
    End Function

    Public Overrides Function IsValid(ByVal value As Object) As Boolean
        Dim valueAsString As String = TryCast(value, String)
        ' Nothing and non-string values fail. With a minimum of 6, "secret1" (7 characters) passes
        ' and "abc" fails.
        Return valueAsString IsNot Nothing AndAlso valueAsString.Length >= Membership.MinRequiredPasswordLength
    End Function
End Class

#End Region
