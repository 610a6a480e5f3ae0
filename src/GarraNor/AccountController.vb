Imports System.Web.Mvc
Imports System.Web.Security

<HandleError()>
Public Class AccountController
    Inherits System.Web.Mvc.Controller

    Private formsServiceValue As IFormsAuthenticationService
    Private membershipServiceValue As IMembershipService

    ''' <summary>
    ''' Authentication-cookie service used by LogOn, LogOff and Register. It must be assigned before
    ''' those actions run, because they call it without a null check.
    ''' </summary>
    Public Property FormsService As IFormsAuthenticationService
        Get
            Return formsServiceValue
        End Get
        Set(value As IFormsAuthenticationService)
            formsServiceValue = value
        End Set
    End Property

    ''' <summary>
    ''' Membership store used for credential checks, user creation, password changes and the minimum
    ''' password length shown on the forms. Like FormsService, it must be set before any action
    ''' runs.
    ''' </summary>
    Public Property MembershipService As IMembershipService
        Get
            Return membershipServiceValue
        End Get
        Set(value As IMembershipService)
            membershipServiceValue = value
        End Set
    End Property

    Function LogOn() As ActionResult
        Return View()
    End Function

    ''' <summary>
    ''' Handles the submitted log-on form. It signs in only when model validation passes and the
    ''' membership store accepts the credentials. Otherwise the same form is shown again with the
    ''' entered model.
    ''' </summary>
    <HttpPost()>
    Function LogOn(model As LogOnModel, returnUrl As String) As ActionResult
        If ModelState.IsValid Then
            If MembershipService.ValidateUser(model.UserName, model.Password) Then
                FormsService.SignIn(model.UserName, model.RememberMe)
                ' Only a site-relative path is followed. It must start with a single "/" and not
                ' with "//" or "/\", which browsers read as a path to another host. For example,
                ' "/Home/About" redirects there, while "//other.example", a full URL or a missing
                ' value falls back to Home/Index.
                If Not String.IsNullOrEmpty(returnUrl) AndAlso returnUrl.StartsWith("/", StringComparison.Ordinal) AndAlso Not returnUrl.StartsWith("//", StringComparison.Ordinal) AndAlso Not returnUrl.StartsWith("/\", StringComparison.Ordinal) Then
                    Return Redirect(returnUrl)
                Else
                    Return RedirectToAction("Index", "Home")
                End If
            Else
                ModelState.AddModelError("", "The user name or password provided is incorrect.")
            End If
        End If

        ' If we got this far, something failed, redisplay form
        Return View(model)
    End Function

    Function LogOff() As ActionResult
        FormsService.SignOut()
        Return RedirectToAction("Index", "Home")
    End Function

    Function Register() As ActionResult
        ' The view shows the minimum password length. Every path that renders this form, including
        ' a failed post, sets it again because ViewData does not carry over between requests.
        ViewData("PasswordLength") = MembershipService.MinPasswordLength
        Return View()
    End Function

    <HttpPost()>
    Function Register(model As RegisterModel) As ActionResult
        If ModelState.IsValid Then
            ' Attempt to register the user
            Dim createStatus As MembershipCreateStatus = MembershipService.CreateUser(model.UserName, model.Password, model.Email)

            If createStatus = MembershipCreateStatus.Success Then
                ' A newly created user is signed in with a non-persistent cookie, unlike LogOn,
                ' which passes RememberMe through.
                FormsService.SignIn(model.UserName, False)
                Return RedirectToAction("Index", "Home")
            Else
                ' Any status other than Success becomes a form-level message, with the text
                ' supplied by AccountValidation.ErrorCodeToString.
                ModelState.AddModelError("", AccountValidation.ErrorCodeToString(createStatus))
            End If
        End If

        ' If we got this far, something failed, redisplay form
        ViewData("PasswordLength") = MembershipService.MinPasswordLength
        Return View(model)
    End Function

    <Authorize()>
    Function ChangePassword() As ActionResult
        ViewData("PasswordLength") = MembershipService.MinPasswordLength
        Return View()
    End Function

    <Authorize(), HttpPost()>
    Function ChangePassword(model As ChangePasswordModel) As ActionResult
        If ModelState.IsValid Then
            ' The password is changed for the signed-in identity's name, never a name taken from
            ' the form. Authorize ensures an authenticated user reaches this point.
            If MembershipService.ChangePassword(User.Identity.Name, model.OldPassword, model.NewPassword) Then
                Return RedirectToAction("ChangePasswordSuccess")
            Else
                ModelState.AddModelError("", "The current password is incorrect or the new password is invalid.")
            End If
        End If

        ' If we got this far, something failed, redisplay form
        ViewData("PasswordLength") = MembershipService.MinPasswordLength
        Return View(model)
    End Function

    ''' <summary>
    ''' This action has no Authorize attribute, so the confirmation page can be opened without
    ''' signing in.
    ''' </summary>
    Function ChangePasswordSuccess() As ActionResult
        Return View()
    End Function
End Class
