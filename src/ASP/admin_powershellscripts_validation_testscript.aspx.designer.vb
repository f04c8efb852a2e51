Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_powershellscripts_validation_testscript_aspx
    Inherits Global.admin_powershellscripts_validation_testscript

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control75() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23043, 203, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23246, 74, False})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control76() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23320, 216, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7Div = ctrl
        ctrl.ID = "GenericField7Div"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control74
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField7Label
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control75
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField7
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control76
        __parser.AddParsedSubObject(__ctrl)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22634, 908, False})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control77() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23542, 64, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control78() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23648, 305, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField8Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.GenericField8Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8Label"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23953, 62, False})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control79() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24015, 203, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField8() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24218, 74, False})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control80() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24292, 216, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField8Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField8Div = ctrl
        ctrl.ID = "GenericField8Div"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control78
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField8Label
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control79
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField8
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control80
        __parser.AddParsedSubObject(__ctrl)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23606, 908, False})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control81() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24514, 64, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control82() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24620, 305, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField9Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.GenericField9Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9Label"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24925, 62, False})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control83() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24987, 203, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField9() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25190, 74, False})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control84() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25264, 216, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField9Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9Div = ctrl
        ctrl.ID = "GenericField9Div"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control82
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField9Label
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control83
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField9
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control84
        __parser.AddParsedSubObject(__ctrl)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24578, 908, False})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control85() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25486, 64, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control86() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25593, 305, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField10Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.GenericField10Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10Label"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25898, 63, False})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control87() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25961, 203, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField10() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26164, 75, False})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control88() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26239, 216, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField10Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField10Div = ctrl
        ctrl.ID = "GenericField10Div"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control86
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField10Label
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control87
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField10
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control88
        __parser.AddParsedSubObject(__ctrl)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25550, 911, False})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control89() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26461, 64, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control90() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">Current Password:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26569, 525, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCurrentPassword() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.CurrentPassword = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CurrentPassword"
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27094, 96, False})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control91() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27190, 216, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCurrentPasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CurrentPasswordDiv = ctrl
        ctrl.ID = "CurrentPasswordDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control90
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlCurrentPassword
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control91
        __parser.AddParsedSubObject(__ctrl)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26525, 887, False})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control92() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(Space(117) & vbCrLf & vbCrLf & Space(60))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27412, 181, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control93() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">COMPlus Name:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27633, 521, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCOMPlusName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.COMPlusName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "COMPlusName"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 28154, 72, False})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control94() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 28226, 216, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCOMPlusNameDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.COMPlusNameDiv = ctrl
        ctrl.ID = "COMPlusNameDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control93
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlCOMPlusName
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control94
        __parser.AddParsedSubObject(__ctrl)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27593, 855, False})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control95() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 28448, 64, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control96() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">Application Pool Name:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 28560, 530, True})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlApplicationPoolName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.ApplicationPoolName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ApplicationPoolName"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 29090, 80, False})
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control97() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 29170, 216, True})
        Return ctrl

    End Function

End Class
End Namespace
