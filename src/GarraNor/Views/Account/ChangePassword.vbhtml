@ModelType GarraNor.ChangePasswordModel
@Code
    ViewData("Title") = "Change Password"
End Code
<h2>Change Password</h2>
<p>
    Use the form below to change your password.
    New passwords are required to be a minimum of @ViewData("PasswordLength") characters in length.
</p>
@Using Html.BeginForm()
    @Html.ValidationSummary(True, "Password change was unsuccessful. Please correct the errors and try again.")
    @<fieldset>
        <legend>Account Information</legend>
        <div>@Html.LabelFor(Function(m) m.OldPassword)</div>
        <div>
            @Html.PasswordFor(Function(m) m.OldPassword)
            @Html.ValidationMessageFor(Function(m) m.OldPassword)
        </div>
        <div>@Html.LabelFor(Function(m) m.NewPassword)</div>
        <div>
            @Html.PasswordFor(Function(m) m.NewPassword)
            @Html.ValidationMessageFor(Function(m) m.NewPassword)
        </div>
        <div>@Html.LabelFor(Function(m) m.ConfirmPassword)</div>
        <div>
            @Html.PasswordFor(Function(m) m.ConfirmPassword)
            @Html.ValidationMessageFor(Function(m) m.ConfirmPassword)
        </div>
        <p><input type="submit" value="Change Password" /></p>
    </fieldset>
End Using
