' Stand-ins for the three Telerik.Web.UI controls that the page uses; no package registry serves that library.
' They carry no members of their own: each renders as the ASP.NET control it derives from.
Namespace Telerik.Web.UI

    ' Stand-in: the page's script manager, here the plain ASP.NET ScriptManager.
    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    ' Stand-in: the AJAX panel, here a plain Panel; its content posts back in full.
    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    ' Stand-in: the AJAX manager, a plain control that renders nothing.
    Public Class RadAjaxManager
        Inherits Control
    End Class

End Namespace
