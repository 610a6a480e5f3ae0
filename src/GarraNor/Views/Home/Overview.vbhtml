@ModelType GarraNor.MaintenanceViewModel
@Code
    ViewData("Title") = "Maintenance overview"
End Code
<h2>Locations</h2>
<table>
    <tr>
        <th>Location</th>
        <th>Maintenance</th>
        <th></th>
    </tr>
    @For Each item As GarraNor.LocationIdentity In Model.Locations
        @<tr>
            <td>@item.Location</td>
            <td>@item.Maintenance</td>
            <td>@Html.ActionLink("Switch", "SwitchLocationMode", New With {.id = item.ID})</td>
        </tr>
    Next
</table>
<h2>Global maintenance</h2>
<p>
    Global maintenance mode: <b>@Model.GlobalMode</b>
    @Html.ActionLink("Switch", "SwitchGlobalMode")
</p>
