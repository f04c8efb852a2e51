' Stand-in for the Telerik.Web.UI controls the page uses (a commercial library no registry here serves).
' Each control is the plain System.Web control it stands closest to.
Namespace Telerik.Web.UI

    ' Stands in for RadScriptManager: the ASP.NET AJAX script manager.
    Public Class RadScriptManager
        Inherits System.Web.UI.ScriptManager
    End Class

    ' Stands in for RadAjaxManager: renders nothing of its own.
    Public Class RadAjaxManager
        Inherits System.Web.UI.Control
    End Class

    ' Stands in for RadCodeBlock: renders its children (client script) as they are.
    Public Class RadCodeBlock
        Inherits System.Web.UI.Control
    End Class

    ' Stands in for RadAjaxPanel: a plain panel, posting back in full.
    Public Class RadAjaxPanel
        Inherits System.Web.UI.WebControls.Panel
    End Class

    ' Stands in for RadComboBox: a drop-down list (SelectedValue, Items).
    Public Class RadComboBox
        Inherits System.Web.UI.WebControls.DropDownList
    End Class

End Namespace
