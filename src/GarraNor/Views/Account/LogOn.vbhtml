@ModelType GarraNor.LogOnModel
@Code
    ViewData("Title") = "Log On"
End Code
<h2>Log On</h2>
<p>
    Please enter your user name and password. @Html.ActionLink("Register", "Register") if you don't have an account.
</p>
@Using Html.BeginForm()
    @Html.ValidationSummary(True, "Login was unsuccessful. Please correct the errors and try again.")
    @<fieldset>
        <legend>Account Information</legend>
        <div>@Html.LabelFor(Function(m) m.UserName)</div>
        <div>
            @Html.TextBoxFor(Function(m) m.UserName)
            @Html.ValidationMessageFor(Function(m) m.UserName)
        </div>
        <div>@Html.LabelFor(Function(m) m.Password)</div>
        <div>
            @Html.PasswordFor(Function(m) m.Password)
            @Html.ValidationMessageFor(Function(m) m.Password)
        </div>
        <div>
            @Html.CheckBoxFor(Function(m) m.RememberMe)
            @Html.LabelFor(Function(m) m.RememberMe)
        </div>
        <p><input type="submit" value="Log On" /></p>
    </fieldset>
End Using
