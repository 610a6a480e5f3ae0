@Code
    ViewData("Title") = "About"
End Code
<h2>About</h2>
<p>
    Switches the maintenance mode of each deployment location, and the global one. Maintenance.asmx answers
    IsInMaintenanceMode for the default gateway of a location: YES when the location or the whole site is in maintenance.
</p>
