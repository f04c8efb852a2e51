' Builds one form row for the page: a two-column table with the GenericField1 label in the left
' cell and the GenericField1 text box in the right. The label and text-box builders store their
' control in the page's field so page code can reach it, apply the page's stylesheet skin, then
' set the ID. The three literal pieces only make a balanced table when rendered in the order
' control50, label, control51, text box, control52.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_powershellscripts_validation_testscript_aspx
    Inherits Global.admin_powershellscripts_validation_testscript

    ' Page Inspector tracing is a Visual Studio design-time aid: nothing records it here.
    Private Sub __PageInspector_SetTraceData(ByVal ParamArray traceData As Object())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control50() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Opens the table, its row and the 180-pixel left cell; the indent spaces only shape the
        ' HTML source.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">")
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField1Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.GenericField1Label = ctrl
        ' The skin is applied before the ID and other properties, so the skin gives defaults and
        ' anything set afterwards wins.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1Label"
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control51() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField1() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1"
        ' Set after the skin, so this 100% width overrides any skin width and the box fills its
        ' cell.
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control52() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

End Class
End Namespace
