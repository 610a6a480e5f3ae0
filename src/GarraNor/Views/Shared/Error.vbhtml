@ModelType System.Web.Mvc.HandleErrorInfo
@Code
    ViewData("Title") = "Error"
End Code
<h2>Sorry, an error occurred while processing your request.</h2>
