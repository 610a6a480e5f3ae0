@Code
    ViewData("Title") = "Change Password"
End Code
<h2>Change Password</h2>
<p>Your password has been changed successfully.</p>
