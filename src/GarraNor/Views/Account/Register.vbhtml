@ModelType GarraNor.RegisterModel
@Code
    ViewData("Title") = "Register"
End Code
<h2>Create a New Account</h2>
<p>
    Use the form below to create a new account.
    Passwords are required to be a minimum of @ViewData("PasswordLength") characters in length.
</p>
@Using Html.BeginForm()
    @Html.ValidationSummary(True, "Account creation was unsuccessful. Please correct the errors and try again.")
    @<fieldset>
        <legend>Account Information</legend>
        <div>@Html.LabelFor(Function(m) m.UserName)</div>
        <div>
            @Html.TextBoxFor(Function(m) m.UserName)
            @Html.ValidationMessageFor(Function(m) m.UserName)
        </div>
        <div>@Html.LabelFor(Function(m) m.Email)</div>
        <div>
            @Html.TextBoxFor(Function(m) m.Email)
            @Html.ValidationMessageFor(Function(m) m.Email)
        </div>
        <div>@Html.LabelFor(Function(m) m.Password)</div>
        <div>
            @Html.PasswordFor(Function(m) m.Password)
            @Html.ValidationMessageFor(Function(m) m.Password)
        </div>
        <div>@Html.LabelFor(Function(m) m.ConfirmPassword)</div>
        <div>
            @Html.PasswordFor(Function(m) m.ConfirmPassword)
            @Html.ValidationMessageFor(Function(m) m.ConfirmPassword)
        </div>
        <p><input type="submit" value="Register" /></p>
    </fieldset>
End Using
