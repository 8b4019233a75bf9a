' Stand-in for AjaxControlToolkit's ToolkitScriptManager: the page's script manager, nothing beyond ASP.NET's own.
Namespace AjaxControlToolkit
    Public Class ToolkitScriptManager
        Inherits System.Web.UI.ScriptManager
    End Class
End Namespace
