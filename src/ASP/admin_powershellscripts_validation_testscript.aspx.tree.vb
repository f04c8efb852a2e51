' Builds the control tree for a script test form. The form has a script editor, host and
' connection fields, Run/Clear/Save/Cancel links and a read-only results box, all inside one AJAX
' panel in the server form. FrameworkInitialize calls __BuildControlTree, which works top-down:
' each __BuildControl function creates one control, stores it in the matching page field when it
' has an ID, and returns it so its parent can attach it with AddParsedSubObject. The attach order
' is the render order. Paired literals open and close raw HTML tags around server controls. Client
' script at the end of the form copies the editor's text into a hidden textarea so it reaches the
' server.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_powershellscripts_validation_testscript_aspx
    Inherits Global.admin_powershellscripts_validation_testscript

    ''' <summary>
    ''' Records the page's location relative to the application root before anything else runs. The
    ''' page's virtual directory, which relative URLs resolve against, is derived from this path, so
    ''' it must match where the page is served from.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/admin/powershellscripts/validation/testscript.aspx"
    End Sub

    ''' <summary>
    ''' Builds every child control during framework initialization, after the base class has done
    ''' its own setup. As a result, each field such as ScriptName, HiddenScript or Results already
    ''' points at a live control before any Init or Load handler runs. Running __BuildControlTree a
    ''' second time would attach a second copy of every child.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
    End Sub

    'Mono's writer indents multi-line text box contents with tabs, which a browser posts back as text.
    Protected Overrides Function CreateHtmlTextWriter(ByVal tw As Global.System.IO.TextWriter) As Global.System.Web.UI.HtmlTextWriter
        ' The second argument is the string written once per indent level. Passing an empty string
        ' means nesting depth adds no characters, so a textarea's contents are written exactly as
        ' stored.
        Return New Global.System.Web.UI.HtmlTextWriter(tw, "")
    End Function

    ''' <summary>
    ''' Opens the document with the doctype and the html start tag. __BuildControl__control135
    ''' writes the matching body and html end tags, so the two literals must be changed together.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Return ctrl

    End Function

    ''' <summary>
    ''' Whitespace literals like this one only copy the source layout between tags. They carry no
    ''' behaviour, and removing them changes nothing but the spacing of the emitted markup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control2() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(4))
        Return ctrl

    End Function

    ''' <summary>
    ''' Text child for the page title. It is handed to the HtmlTitle built in
    ''' __BuildControl__control4 rather than to the head, so the title element renders as "Test
    ''' Script".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control3() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("Test Script")
        Return ctrl

    End Function

    ''' <summary>
    ''' Wraps the title text in an HtmlTitle server control, which renders the title tags around its
    ''' literal child. Because it sits in a server head, the page's own title handling can still
    ''' find and replace it at run time.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control4() As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTitle
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTitle

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control3
        ' AddParsedSubObject lets each container decide how to accept a parsed child; ordinary
        ' controls append it to their Controls collection. Every builder in this class attaches
        ' children this way, so the sequence of calls fixes the sequence of rendered output.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control5() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(4))
        Return ctrl

    End Function

    ''' <summary>
    ''' An empty Literal inside the head; no text is set here. Whatever text litHead is given later
    ''' renders in the head after the title and before the RadCodeBlock2 contents.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControllitHead() As Global.System.Web.UI.WebControls.Literal
        Dim ctrl As Global.System.Web.UI.WebControls.Literal
        ctrl = New Global.System.Web.UI.WebControls.Literal
        Me.litHead = ctrl
        ctrl.ID = "litHead"
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control6() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(4))
        Return ctrl

    End Function

    ''' <summary>
    ''' A second empty Literal. It is reached through the field Literal1, but it renders inside
    ''' RadCodeBlock2 at the end of the head, not next to litHead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLiteral1() As Global.System.Web.UI.WebControls.Literal
        Dim ctrl As Global.System.Web.UI.WebControls.Literal
        ctrl = New Global.System.Web.UI.WebControls.Literal
        Me.Literal1 = ctrl
        ctrl.ID = "Literal1"
        Return ctrl

    End Function

    ''' <summary>
    ''' Container in the head whose only child is Literal1. Literal1's output therefore appears
    ''' wherever this block renders, after litHead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock
        Dim ctrl As Global.Telerik.Web.UI.RadCodeBlock
        ctrl = New Global.Telerik.Web.UI.RadCodeBlock
        Me.RadCodeBlock2 = ctrl
        ctrl.ID = "RadCodeBlock2"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControlLiteral1
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control7() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf)
        Return ctrl

    End Function

    ''' <summary>
    ''' Server-side head created with the tag name "head". Its children render in the attach order
    ''' below: whitespace, title, whitespace, litHead, whitespace, RadCodeBlock2 and a closing
    ''' newline. Being a server control, it is what the page exposes as its Header.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlHead
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = ctrl
        ctrl.ID = "Head1"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control2
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        ' The title is attached second, right after the indentation literal, so the rendered head
        ' starts with the title element.
        __ctrl = Me.__BuildControl__control4
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control5
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControllitHead
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control6
        __parser.AddParsedSubObject(__ctrl)

        ' RadCodeBlock2 goes in after litHead, so Literal1's text always follows litHead's in the
        ' emitted head.
        __ctrl = Me.__BuildControlRadCodeBlock2
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control7
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    ''' <summary>
    ''' Closes the head markup and opens the body tag. The body itself is plain text, so form1 and
    ''' its descendants are the only server controls inside it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control8() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & Space(4))
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control9() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(4))
        Return ctrl

    End Function

    ''' <summary>
    ''' The script manager is attached to form1 ahead of RadAjaxManager1 and MainPanel. The AJAX
    ''' controls need a script manager that is inside the server form and appears before them in the
    ''' control tree. Moving this after MainPanel breaks that order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim ctrl As Global.Telerik.Web.UI.RadScriptManager
        ctrl = New Global.Telerik.Web.UI.RadScriptManager
        Me.RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control10() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(4))
        Return ctrl

    End Function

    ''' <summary>
    ''' RadAjaxManager1 gets only an ID here. No AJAX settings are declared in this builder, so it
    ''' starts with an empty configuration.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxManager
        ctrl = New Global.Telerik.Web.UI.RadAjaxManager
        Me.RadAjaxManager1 = ctrl
        ctrl.ID = "RadAjaxManager1"
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control11() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(4))
        Return ctrl

    End Function

    ''' <summary>
    ''' Heading at the top of MainPanel. The leading newline and eight spaces only indent the
    ''' markup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control12() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(8) & "<h3>Test Script</h3>" & vbCrLf & Space(8))
        Return ctrl

    End Function

    ''' <summary>
    ''' Starts with Visible set to False, so the label renders nothing until server code sets
    ''' Visible to True. Unlike a display:none style, an invisible server control leaves no element
    ''' that client script could reveal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPermissionLabel() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.PermissionLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PermissionLabel"
        ctrl.Visible = False
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens a full-width table whose first cell holds the "Script Name:" label, and leaves the
    ''' second cell open. __BuildControl__control14 closes the cell, row and table. ScriptName sits
    ''' between them directly under MainPanel, with no named wrapper div, so this row cannot be
    ''' hidden as a unit the way the later field rows can.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control13() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(8) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">Script Name:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' ApplyStyleSheetSkin runs before any property is assigned, so the theme skin supplies
    ''' defaults and the explicit ID, Width and other settings that follow override them. Every
    ''' skinnable builder below keeps the same order. Calling it after the assignments would let the
    ''' skin overwrite them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlScriptName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.ScriptName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ScriptName"
        ' Width is a percentage Unit, so the box fills the 100%-wide second cell of its table
        ' rather than a fixed pixel width.
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    ''' <summary>
    ''' Closes the Script Name table and adds the plain "Script:" caption that sits directly above
    ''' the editor textarea.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control14() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60) & "<div>Script:</div>" & vbCrLf & Space(8))
        Return ctrl

    End Function

    ''' <summary>
    ''' The editor is a plain textarea created as an HtmlGenericControl. A generic control does not
    ''' load posted form data, so typed text never reaches the server through this control.
    ''' CopyScript copies it into HiddenScript, which does load it. The inline script calls
    ''' getElementById('editor'), so the rendered id must stay "editor".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControleditor() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("textarea")
        Me.editor = ctrl
        ctrl.ID = "editor"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("rows", "15")
        ' Turning off spellcheck stops the browser from underlining cmdlet names and variables as
        ' misspellings while the script is edited.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("spellcheck", "false")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control15() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(8))
        Return ctrl

    End Function

    ''' <summary>
    ''' HiddenScript is an HtmlTextArea, which reads its posted value on postback, so its server
    ''' Value holds whatever CopyScript last copied from the editor. For example, typing Get-Date
    ''' and clicking Run Script posts Get-Date in this field. The textarea then renders Get-Date
    ''' back, and the inline script restores it into the editor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHiddenScript() As Global.System.Web.UI.HtmlControls.HtmlTextArea
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea
        Me.HiddenScript = ctrl
        ctrl.ID = "HiddenScript"
        ' Hidden with a style rather than Visible set to False. An invisible server control is not
        ' rendered into the form at all, so it would post nothing and
        ' getElementById('HiddenScript') would find no element.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens the Hosts row in the same table-and-open-cell shape as the Script Name row.
    ''' __BuildControl__control17 closes it. Like Script Name, this row has no wrapper div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control16() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(8) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">Hosts:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' MultiLine mode renders a textarea, so the user can enter several lines and the line breaks
    ''' are posted back as part of Text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHosts() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.Hosts = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Hosts"
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    ''' <summary>
    ''' Closes the Hosts table. The trailing sixty spaces only indent the next element in the
    ''' emitted markup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control17() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' Opening half of the Title row. Every field row from here on has the same shape: a named div
    ''' holding this opening literal with the label cell, the input, and a closing literal. Hiding
    ''' the div therefore hides label and input together.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control18() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">Title:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' Under Option Strict this stores a TextBox, so Title here is the form field and not the
    ''' page's title text. The browser title comes only from the HtmlTitle in the head.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTitle() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.Title = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Title"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    ''' <summary>
    ''' Closes the cell, row and table opened by __BuildControl__control18. Both must stay inside
    ''' TitleDiv, or the div's markup would be unbalanced.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control19() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' TitleDiv gets an ID and a field, so server code can show or hide the whole labelled Title
    ''' row through one control. Its three children are attached in the order opening literal,
    ''' textbox, closing literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTitleDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.TitleDiv = ctrl
        ctrl.ID = "TitleDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control18
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlTitle
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control19
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    ''' <summary>
    ''' Blank-line spacer placed after TitleDiv in MainPanel. Each field div that follows is
    ''' followed by a spacer like it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control20() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens the URL row, following the same label-cell and open-input-cell shape as the Title row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control21() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">URL:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' Plain single-line TextBox for the URL. No URL format check is attached to it in this
    ''' builder, so Text may hold any string, including an empty one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlURL() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.URL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URL"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control22() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' URLDiv wraps the URL row so it can be shown or hidden as a single unit, label included.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlURLDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.URLDiv = ctrl
        ctrl.ID = "URLDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control21
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlURL
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control22
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control23() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens the SQL Instance Name row; the label text is the only difference from the other
    ''' openers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control24() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">SQL Instance Name:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' InstanceName is a plain single-line TextBox with the theme skin applied first and full width
    ''' set after.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlInstanceName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.InstanceName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "InstanceName"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control25() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' InstanceNameDiv wraps the opener, InstanceName and closer, attached in that order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlInstanceNameDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.InstanceNameDiv = ctrl
        ctrl.ID = "InstanceNameDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control24
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlInstanceName
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control25
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control26() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens the Remote Connection Port row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control27() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">Remote Connection Port:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' Port is an ordinary TextBox with no numeric mode or validator attached here. Its Text can
    ''' hold any string, for example "abc" or an empty string, and reading it as a number has to
    ''' allow for that.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPort() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.Port = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Port"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control28() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' PortDiv groups the Remote Connection Port label and box, so both disappear together when the
    ''' div is hidden.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPortDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PortDiv = ctrl
        ctrl.ID = "PortDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control27
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlPort
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control28
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control29() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens the FQDN row with the same shape as the others.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control30() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">FQDN:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' FQDN is a plain full-width single-line TextBox.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlFQDN() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.FQDN = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FQDN"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control31() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' FQDNDiv holds the FQDN row's opener, box and closer in attach order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlFQDNDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.FQDNDiv = ctrl
        ctrl.ID = "FQDNDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control30
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlFQDN
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control31
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control32() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens the Database Port row. This is a separate field from the Remote Connection Port row
    ''' above.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control33() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">Database Port:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' SQLPort is, like Port, a plain TextBox with no numeric constraint set here, so an empty or
    ''' non-numeric Text is possible.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSQLPort() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.SQLPort = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SQLPort"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control34() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' SQLPortDiv wraps the Database Port row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSQLPortDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SQLPortDiv = ctrl
        ctrl.ID = "SQLPortDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control33
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlSQLPort
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control34
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control35() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens the UserName row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control36() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">UserName:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' Username is a plain single-line TextBox. It is not in password mode, so its value renders
    ''' back into the page after a postback.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlUsername() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.Username = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Username"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control37() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' UsernameDiv wraps the UserName row and is followed in MainPanel by the generic field divs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlUsernameDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.UsernameDiv = ctrl
        ctrl.ID = "UsernameDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control36
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlUsername
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control37
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control38() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' ApplicationPoolNameDiv follows the same three-call pattern as the other field divs: an
    ''' opener literal from __BuildControl__control96, the input from
    ''' __BuildControlApplicationPoolName, and a closer from __BuildControl__control97.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlApplicationPoolNameDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ApplicationPoolNameDiv = ctrl
        ctrl.ID = "ApplicationPoolNameDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control96
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlApplicationPoolName
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control97
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    ''' <summary>
    ''' Spacer after ApplicationPoolNameDiv, before ServiceNameDiv.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control98() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens the Service Name row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control99() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">Service Name:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' ServiceName is a full-width single-line TextBox.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlServiceName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.ServiceName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ServiceName"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control100() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' ServiceNameDiv wraps the Service Name row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlServiceNameDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ServiceNameDiv = ctrl
        ctrl.ID = "ServiceNameDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control99
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlServiceName
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control100
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control101() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens the Task Name row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control102() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">Task Name:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' TaskName is a full-width single-line TextBox.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTaskName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.TaskName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TaskName"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control103() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' TaskNameDiv wraps the Task Name row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTaskNameDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.TaskNameDiv = ctrl
        ctrl.ID = "TaskNameDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control102
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlTaskName
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control103
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control104() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens the Operating System row, whose input is a combo box rather than a text box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control105() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">Operating System:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' A RadComboBox with two entries, "Windows" then "Linux", added in that order. No selected
    ''' item is set in this builder, so the initial selection is left to the control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlOperatingSystems() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.OperatingSystems = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OperatingSystems"
        ctrl.Items.Add(New Global.System.Web.UI.WebControls.ListItem("Windows"))
        ctrl.Items.Add(New Global.System.Web.UI.WebControls.ListItem("Linux"))
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control106() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' OperatingSystemDiv wraps the Operating System row. The div ID uses the singular name while
    ''' the combo box field is OperatingSystems, and code has to use each exactly as spelled.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlOperatingSystemDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.OperatingSystemDiv = ctrl
        ctrl.ID = "OperatingSystemDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control105
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlOperatingSystems
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control106
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control107() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens the Dependencies row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control108() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">Dependencies:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' Dependencies is a single-line TextBox, so any list typed into it arrives as one string.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDependencies() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.Dependencies = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Dependencies"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control109() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' DependenciesDiv wraps the Dependencies row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDependenciesDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.DependenciesDiv = ctrl
        ctrl.ID = "DependenciesDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control108
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlDependencies
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control109
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control110() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens the Privileged Account UserName row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control111() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">Privileged Account UserName:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' PrivilegedAccountUserName is a plain single-line TextBox.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPrivilegedAccountUserName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.PrivilegedAccountUserName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PrivilegedAccountUserName"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control112() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' PrivilegedAccountUserNameDiv wraps that row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPrivilegedAccountUserNameDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PrivilegedAccountUserNameDiv = ctrl
        ctrl.ID = "PrivilegedAccountUserNameDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control111
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlPrivilegedAccountUserName
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control112
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control113() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens the Privileged Account Password row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control114() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">Privileged Account Password:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' In Password mode the box renders as a masked input and does not write its Text back into the
    ''' page. The value typed is read on the postback that submits it, but after the response the
    ''' box shows empty and must be filled in again.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPrivilegedAccountPassword() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.PrivilegedAccountPassword = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PrivilegedAccountPassword"
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control115() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' PrivilegedAccountPasswordDiv wraps the password row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPrivilegedAccountPasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PrivilegedAccountPasswordDiv = ctrl
        ctrl.ID = "PrivilegedAccountPasswordDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control114
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlPrivilegedAccountPassword
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control115
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control116() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens the Key Type row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control117() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">Key Type:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' Two radio options in one horizontal row. The first is built from text alone, so its value is
    ''' also "Password". The second has text "Private Key" and value "PrivateKey", without a space.
    ''' Items are added before SelectedValue is set, so "Password" matches the first item and starts
    ''' selected. Choosing the second option makes SelectedValue return "PrivateKey".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlKeyType() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.KeyType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "KeyType"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.Items.Add(New Global.System.Web.UI.WebControls.ListItem("Password"))
        ctrl.Items.Add(New Global.System.Web.UI.WebControls.ListItem("Private Key", "PrivateKey"))
        ctrl.SelectedValue = "Password"
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control118() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' KeyTypeDiv wraps the Key Type row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlKeyTypeDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.KeyTypeDiv = ctrl
        ctrl.ID = "KeyTypeDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control117
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlKeyType
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control118
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control119() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens the Private Key Pass Phrase row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control120() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">Private Key Pass Phrase:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' PassPhrase is a single-line TextBox without password mode, so its text is rendered back into
    ''' the page after a postback.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPassPhrase() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.PassPhrase = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PassPhrase"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control121() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' The row div is named PrivilegedAccountPassPhraseDiv while the textbox inside it is
    ''' PassPhrase. Code reads the value from PassPhrase and toggles the row through the div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPrivilegedAccountPassPhraseDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PrivilegedAccountPassPhraseDiv = ctrl
        ctrl.ID = "PrivilegedAccountPassPhraseDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control120
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlPassPhrase
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control121
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control122() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens the Private Key row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control123() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(64) & "<table style=""width: 100%;"">" & vbCrLf & Space(68) & "<tr>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 180px; display: block;"">Private Key:</td>" & vbCrLf & Space(72) & "<td style=""vertical-align: top; width: 100%;"">" & vbCrLf & Space(76))
        Return ctrl

    End Function

    ''' <summary>
    ''' A five-row multi-line TextBox, so a key pasted over several lines keeps its line breaks when
    ''' posted.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPrivateKey() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.PrivateKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PrivateKey"
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Rows = 5
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control124() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & Space(68) & "</tr>" & vbCrLf & Space(64) & "</table>" & vbCrLf & Space(60))
        Return ctrl

    End Function

    ''' <summary>
    ''' PrivilegedAccountPrivKeyDiv wraps the PrivateKey box. The names differ, and each must be
    ''' used as spelled.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPrivilegedAccountPrivKeyDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PrivilegedAccountPrivKeyDiv = ctrl
        ctrl.ID = "PrivilegedAccountPrivKeyDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control123
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlPrivateKey
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control124
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    ''' <summary>
    ''' Opens a padded div for the four action links. __BuildControl__control129 closes it after the
    ''' Cancel link.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control125() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(8) & "<div style=""padding: 10px 0;"">" & vbCrLf & Space(12))
        Return ctrl

    End Function

    ''' <summary>
    ''' On click the browser runs CopyScript first and showLoadingImage second, then the
    ''' LinkButton's postback proceeds because neither returns false. Copying first means the posted
    ''' HiddenScript matches the editor; with the order reversed the spinner still shows, but the
    ''' copy must still happen before submit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRunScriptButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.RunScriptButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RunScriptButton"
        ctrl.CssClass = "stLink2"
        ctrl.OnClientClick = "CopyScript(); showLoadingImage();"
        ctrl.Text = "Run Script"
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control126() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(12))
        Return ctrl

    End Function

    ''' <summary>
    ''' No client-side handler is set, so a click posts back straight away without running
    ''' CopyScript or showing the loading image.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlClearResultsButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.ClearResultsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ClearResultsButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Clear Results"
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control127() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(12))
        Return ctrl

    End Function

    ''' <summary>
    ''' Runs only CopyScript before posting back, so the current editor text is submitted in
    ''' HiddenScript but the loading image stays hidden.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSaveButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.SaveButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton"
        ctrl.CssClass = "stLink2"
        ctrl.OnClientClick = "CopyScript();"
        ctrl.Text = "Save"
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control128() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(12))
        Return ctrl

    End Function

    ''' <summary>
    ''' Calls CloseWindow with an empty message, which skips the alert and calls window.close. The
    ''' trailing "return false" stops the LinkButton's postback, so clicking Cancel never reaches
    ''' the server. Browsers generally let script close only windows that script opened.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCancelButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.CancelButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CancelButton"
        ctrl.CssClass = "stLink2"
        ctrl.OnClientClick = "CloseWindow(''); return false;"
        ctrl.Text = "Cancel"
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control129() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the padded link bar, then starts the Output line on the next indentation level.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(8) & "</div>" & vbCrLf & Space(8))
        Return ctrl

    End Function

    ''' <summary>
    ''' Plain caption text rendered just before the loading image inside OutputDiv.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control130() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("Output: ")
        Return ctrl

    End Function

    ''' <summary>
    ''' The loading image is rendered but hidden by display:none, so showLoadingImage can reveal it
    ''' by clearing display and hideLoadingImage can hide it again. Visible set to False would drop
    ''' the element. The "~/" URL is resolved against the application root when rendered.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image
        Me.Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/loading.gif"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl

    End Function

    ''' <summary>
    ''' OutputDiv holds only the "Output: " caption and the loading image. The results box sits in
    ''' its own ResultsDiv after it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlOutputDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.OutputDiv = ctrl
        ctrl.ID = "OutputDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control130
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlImage2
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control131() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(8))
        Return ctrl

    End Function

    ''' <summary>
    ''' ReadOnly keeps the user from editing, and a read-only TextBox also ignores its posted value.
    ''' Results.Text therefore changes only when server code sets it, and keeps that value across
    ''' postbacks through view state. Until then it shows the waiting message.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlResults() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.Results = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Results"
        ctrl.ReadOnly = True
        ctrl.Rows = 15
        ctrl.Text = "Waiting for script to be run..."
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        Return ctrl

    End Function

    ''' <summary>
    ''' ResultsDiv's only child is the Results box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlResultsDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ResultsDiv = ctrl
        ctrl.ID = "ResultsDiv"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControlResults
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control132() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(4))
        Return ctrl

    End Function

    ''' <summary>
    ''' Every input, link and the results box live inside this one RadAjaxPanel. The children below
    ''' render in attach order: heading, permission label, Script Name row, Script caption, editor,
    ''' HiddenScript, Hosts row, then each field div with a spacer, then links, output line and
    ''' results.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        ctrl = New Global.Telerik.Web.UI.RadAjaxPanel
        Me.MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control12
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlPermissionLabel
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control13
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlScriptName
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control14
        __parser.AddParsedSubObject(__ctrl)

        ' The editor goes before HiddenScript, and both precede the inline script block outside
        ' the panel, which needs both elements to exist when it runs.
        __ctrl = Me.__BuildControleditor
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control15
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlHiddenScript
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control16
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlHosts
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control17
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlTitleDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control20
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlURLDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control23
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlInstanceNameDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control26
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlPortDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control29
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlFQDNDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control32
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlSQLPortDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control35
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlUsernameDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control38
        __parser.AddParsedSubObject(__ctrl)

        ' The ten GenericField divs follow UsernameDiv in numeric order, each followed by its own
        ' spacer literal.
        __ctrl = Me.__BuildControlGenericField1Div
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control53
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField2Div
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control57
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField3Div
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control61
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField4Div
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control65
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField5Div
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control69
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField6Div
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control73
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField7Div
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control77
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField8Div
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control81
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField9Div
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control85
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField10Div
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control89
        __parser.AddParsedSubObject(__ctrl)

        ' CurrentPasswordDiv and COMPlusNameDiv come next, ahead of the application pool, service
        ' and task rows.
        __ctrl = Me.__BuildControlCurrentPasswordDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control92
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlCOMPlusNameDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control95
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlApplicationPoolNameDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control98
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlServiceNameDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control101
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlTaskNameDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control104
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlOperatingSystemDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control107
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlDependenciesDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control110
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlPrivilegedAccountUserNameDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control113
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlPrivilegedAccountPasswordDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control116
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlKeyTypeDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control119
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlPrivilegedAccountPassPhraseDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control122
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlPrivilegedAccountPrivKeyDiv
        __parser.AddParsedSubObject(__ctrl)

        ' The padded link bar starts here: Run Script, Clear Results, Save and Cancel, each
        ' separated by an indentation literal.
        __ctrl = Me.__BuildControl__control125
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlRunScriptButton
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control126
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlClearResultsButton
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control127
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlSaveButton
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control128
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlCancelButton
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control129
        __parser.AddParsedSubObject(__ctrl)

        ' The Output line, a spacer and then ResultsDiv close out the panel, so the results box
        ' always renders below the action links.
        __ctrl = Me.__BuildControlOutputDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control131
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlResultsDiv
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control132
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control133() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(4))
        Return ctrl

    End Function

    ''' <summary>
    ''' Its top-level statements run once, as the browser parses this block. They capture
    ''' HiddenScript in a global and, when it is non-empty, copy its value into the editor. On first
    ''' load HiddenScript is empty and the editor keeps what it rendered with. After a postback that
    ''' submitted Get-Date, the editor is refilled with Get-Date. The helper functions find elements
    ''' by the literal ids 'editor', 'HiddenScript' and 'Image2'.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control134() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(8) & "<script type=""text/javascript"">" & vbCrLf & "var hiddenScript = document.getElementById('HiddenScript');" & vbCrLf & "if (hiddenScript.value != '') document.getElementById('editor').value = hiddenScript.value;" & vbCrLf & "function CopyScript() { hiddenScript.value = document.getElementById('editor').value; }" & vbCrLf & "function DisableEditor(message) { document.getElementById('editor').readOnly = true; }" & vbCrLf & "function CloseWindow(message) { if (message != '') alert(message); window.close(); }" & vbCrLf & "function showLoadingImage() { document.getElementById('Image2').style.display = ''; }" & vbCrLf & "function hideLoadingImage() { document.getElementById('Image2').style.display = 'none'; }" & vbCrLf & Space(8) & "</script>" & vbCrLf & Space(4))
        Return ctrl

    End Function

    ''' <summary>
    ''' RadCodeBlock1's only child is the inline script literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
        Dim ctrl As Global.Telerik.Web.UI.RadCodeBlock
        ctrl = New Global.Telerik.Web.UI.RadCodeBlock
        Me.RadCodeBlock1 = ctrl
        ctrl.ID = "RadCodeBlock1"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control134
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    ''' <summary>
    ''' The form's children render in attach order: script manager, AJAX manager, MainPanel, then
    ''' the script block. The script manager must come before the AJAX controls, and the script must
    ''' come after MainPanel.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlForm
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlForm
        Me.form1 = ctrl
        ctrl.ID = "form1"

        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control9
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlRadScriptManager1
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control10
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlRadAjaxManager1
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control11
        __parser.AddParsedSubObject(__ctrl)

        ' MainPanel is attached before RadCodeBlock1. The inline script reads HiddenScript and the
        ' editor as it is parsed, so if the block came first both lookups would return null and
        ' the first statement would fail.
        __ctrl = Me.__BuildControlMainPanel
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control133
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlRadCodeBlock1
        __parser.AddParsedSubObject(__ctrl)
        Return ctrl

    End Function

    ''' <summary>
    ''' Closes body and html, matching the opening literal from __BuildControl__control1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control135() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        Return ctrl

    End Function

    ''' <summary>
    ''' Top level of the page. The ctrl argument is this page, and its five children are the doctype
    ''' and html opener, Head1, the body opener, form1, and the closing tags.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControlTree(ByVal ctrl As admin_powershellscripts_validation_testscript_aspx)
        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control1
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)

        ' Head1 is attached right after the html start tag so the head precedes the body in the
        ' output.
        __ctrl = Me.__BuildControlHead1
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control8
        __parser.AddParsedSubObject(__ctrl)

        ' form1 carries every interactive control. Only controls inside it post their values back,
        ' which is why all inputs and HiddenScript are nested under it.
        __ctrl = Me.__BuildControlform1
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control135
        __parser.AddParsedSubObject(__ctrl)

    End Sub

End Class
End Namespace
