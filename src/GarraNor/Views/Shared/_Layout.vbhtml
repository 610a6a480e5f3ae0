<!DOCTYPE html>
<html>
<head>
    <meta charset="utf-8" />
    <title>@ViewData("Title")</title>
</head>
<body>
    <div id="header">
        <h1>Maintenance</h1>
        <div id="logindisplay">
            @If Request.IsAuthenticated Then
                @<text>Welcome <b>@User.Identity.Name</b>! [ @Html.ActionLink("Log Off", "LogOff", "Account") ]</text>
            Else
                @<text>[ @Html.ActionLink("Log On", "LogOn", "Account") ]</text>
            End If
        </div>
        <div id="menu">
            @Html.ActionLink("Home", "Index", "Home") | @Html.ActionLink("About", "About", "Home")
        </div>
    </div>
    <div id="main">
        @RenderBody()
    </div>
</body>
</html>
