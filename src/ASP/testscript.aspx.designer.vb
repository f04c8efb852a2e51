Namespace ASP
Partial Public Class admin_powershellscripts_validation_testscript_aspx
    Inherits Global.admin_powershellscripts_validation_testscript

    '''<summary>
    '''__BuildControlGenericField1Div builds the control GenericField1Div.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField1Div = __ctrl
        __ctrl.ID = "GenericField1Div"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control50)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField1Label)
        __parser.AddParsedSubObject(Me.__BuildControl__control51)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField1)
        __parser.AddParsedSubObject(Me.__BuildControl__control52)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 16650, 1060, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control53 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control53() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 17710, 64, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control54 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control54() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <table style=""width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <td style=""vertical-align: top; width: 180px; display: block;"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 17816, 305, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField2Label builds the control GenericField2Label.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField2Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2Label"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 18121, 62, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control55 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control55() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <td style=""vertical-align: top; width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 18183, 203, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField2 builds the control GenericField2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 18386, 74, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control56 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control56() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 18460, 216, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField2Div builds the control GenericField2Div.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField2Div = __ctrl
        __ctrl.ID = "GenericField2Div"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control54)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField2Label)
        __parser.AddParsedSubObject(Me.__BuildControl__control55)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField2)
        __parser.AddParsedSubObject(Me.__BuildControl__control56)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 17774, 908, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control57 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control57() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 18682, 64, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control58 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control58() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <table style=""width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <td style=""vertical-align: top; width: 180px; display: block;"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 18788, 305, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField3Label builds the control GenericField3Label.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField3Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField3Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField3Label"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19093, 62, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control59 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control59() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <td style=""vertical-align: top; width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19155, 203, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField3 builds the control GenericField3.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField3() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField3"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19358, 74, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control60 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control60() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19432, 216, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField3Div builds the control GenericField3Div.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField3Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField3Div = __ctrl
        __ctrl.ID = "GenericField3Div"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control58)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField3Label)
        __parser.AddParsedSubObject(Me.__BuildControl__control59)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField3)
        __parser.AddParsedSubObject(Me.__BuildControl__control60)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 18746, 908, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control61 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control61() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19654, 64, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control62 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control62() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <table style=""width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <td style=""vertical-align: top; width: 180px; display: block;"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19760, 305, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField4Label builds the control GenericField4Label.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField4Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField4Label"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20065, 62, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control63 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control63() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <td style=""vertical-align: top; width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20127, 203, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField4 builds the control GenericField4.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField4"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20330, 74, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control64 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control64() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20404, 216, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField4Div builds the control GenericField4Div.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField4Div = __ctrl
        __ctrl.ID = "GenericField4Div"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control62)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField4Label)
        __parser.AddParsedSubObject(Me.__BuildControl__control63)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField4)
        __parser.AddParsedSubObject(Me.__BuildControl__control64)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19718, 908, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control65 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control65() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20626, 64, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control66 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control66() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <table style=""width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <td style=""vertical-align: top; width: 180px; display: block;"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20732, 305, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField5Label builds the control GenericField5Label.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField5Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5Label"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21037, 62, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control67 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control67() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <td style=""vertical-align: top; width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21099, 203, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField5 builds the control GenericField5.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21302, 74, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control68 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control68() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21376, 216, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField5Div builds the control GenericField5Div.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField5Div = __ctrl
        __ctrl.ID = "GenericField5Div"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control66)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField5Label)
        __parser.AddParsedSubObject(Me.__BuildControl__control67)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField5)
        __parser.AddParsedSubObject(Me.__BuildControl__control68)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 20690, 908, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control69 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control69() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21598, 64, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control70 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control70() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <table style=""width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <td style=""vertical-align: top; width: 180px; display: block;"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21704, 305, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField6Label builds the control GenericField6Label.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField6Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField6Label"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22009, 62, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control71 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control71() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <td style=""vertical-align: top; width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22071, 203, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField6 builds the control GenericField6.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField6"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22274, 74, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control72 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control72() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22348, 216, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField6Div builds the control GenericField6Div.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField6Div = __ctrl
        __ctrl.ID = "GenericField6Div"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control70)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField6Label)
        __parser.AddParsedSubObject(Me.__BuildControl__control71)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField6)
        __parser.AddParsedSubObject(Me.__BuildControl__control72)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 21662, 908, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control73 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control73() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22570, 64, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control74 builds the control .
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control74() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <table style=""width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <td style=""vertical-align: top; width: 180px; display: block;"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22676, 305, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField7Label builds the control GenericField7Label.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField7Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField7Label"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22981, 62, False)
        Return __ctrl
    End Function

End Class
End Namespace
