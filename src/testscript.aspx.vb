' Lets an administrator load a stored validation PowerShell script, fill in the values it refers
' to, run it on the server against one or more hosts, and save edits back. On first load,
' Page_Load checks the role, PopulateFields copies the script row into the editor and the
' ScriptContents field, and ShowHideFields scans that text to show only the input blocks whose
' parameters or tokens appear in it. On a run, RunScriptButton_Click reads the script from
' HiddenScript and ReplaceScriptVariables swaps bracketed tokens for the entered values once per
' host. RunPowerShellScript then executes each result in a new runspace, but only after
' CheckForReservedWords accepts it. Saving repeats the access checks on the server before the
' script is written back.
Imports System.Text.RegularExpressions
Imports System.Web
Imports System.Web.UI
Imports Passwordstate

Public Class admin_powershellscripts_validation_testscript
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Page controls bound from the markup. Each field TextBox or list has a matching *Div wrapper,
    ''' and ShowHideFields toggles the wrapper, not the field. ReplaceScriptVariables later reads
    ''' the visibility of some of these wrappers.
    ''' </summary>
    Protected WithEvents Literal1 As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    ''' <summary>
    ''' Receives the stored script text on first load. Running and saving read HiddenScript instead,
    ''' so the text that is run or saved is whatever reaches that textarea on postback.
    ''' </summary>
    Protected WithEvents editor As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Hosts As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents InstanceName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents InstanceNameDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Title As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents TitleDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents URL As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents URLDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Port As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PortDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents SQLPort As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents SQLPortDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents FQDN As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents FQDNDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Username As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents UsernameDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField1Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField1 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField1Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField2 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField2Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField3 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField3Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField4Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField4 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField4Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField5Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField5 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField5Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField6Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField6 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField6Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField7Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField7 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField7Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField8Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField8 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField8Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField9Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField9 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField9Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField10Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField10 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField10Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents CurrentPassword As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents CurrentPasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents COMPlusName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents COMPlusNameDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ApplicationPoolName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ApplicationPoolNameDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ServiceName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ServiceNameDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents TaskName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents TaskNameDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Its SelectedValue fills the [OperatingSystem] token, just as KeyType's SelectedValue fills
    ''' [KeyType].
    ''' </summary>
    Protected WithEvents OperatingSystems As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents OperatingSystemDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Dependencies As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents DependenciesDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PrivilegedAccountUserName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PrivilegedAccountUserNameDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PrivilegedAccountPassword As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PrivilegedAccountPasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents KeyType As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents KeyTypeDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PassPhrase As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PrivilegedAccountPassPhraseDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PrivateKey As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents PrivilegedAccountPrivKeyDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Results As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ResultsDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents OutputDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PermissionLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RunScriptButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ClearResultsButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    ''' <summary>
    ''' Source of the script text for both RunScriptButton_Click and SaveButton_Click.
    ''' </summary>
    Protected WithEvents HiddenScript As Global.System.Web.UI.HtmlControls.HtmlTextArea
    Protected WithEvents ScriptName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' Set only by PopulateFields during the first-load request and read by ShowHideFields in that
    ''' same request. It is not kept across postbacks, so it is empty when any button handler runs.
    ''' </summary>
    Dim ScriptContents As String = ""

    ''' <summary>
    ''' Casts the request's profile to the default profile type. DirectCast throws if the runtime
    ''' object is of another type.
    ''' </summary>
    Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return DirectCast(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Casts the running application object to the site's global application class. It throws
    ''' InvalidCastException on a mismatch.
    ''' </summary>
    Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return DirectCast(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

    ''' <summary>
    ''' All setup runs only on the first GET, and postbacks rely on the control state it leaves
    ''' behind. The role check redirects with endResponse True, which ends the request, so nothing
    ''' after it runs for users without the role.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' Injects the shared CSS into the head literal, preceded by a newline.
            litHead.Text = System.Environment.NewLine + Common.ReturnCSSStyling()

            If SecurityAdmin.QueryIfSecurityAdminRole("PS PowerShell Scripts") = False Then
                Response.Redirect("/error/nonsecurityadmin.aspx", True)
            End If

            ' Order matters: PopulateFields fills ScriptContents, which ShowHideFields then scans.
            ' Reversing the two calls would leave every optional field hidden.
            PopulateFields()
            ShowHideFields()

            Hosts.Focus()

            ' A restricted-feature setting disables saving in the page and also registers client
            ' script that calls DisableEditor on load.
            If RestrictedFeatures.QueryRestrictedFeature("ScriptModifications") Then
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.ToolTip = "A Restricted Feature setting is preventing access to this menu, which can be found on the Administration -> Feature Access screen."
                SaveButton.CssClass = "stLink2_Disabled"

                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "DisableScript", "DisableEditor('');", True)
            End If

            ' The session flag is compared to True through late binding, so a missing value counts
            ' as not passive and Save stays enabled.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the script chosen by the ScriptID query value. If there are no rows, it stores the
    ''' page path and method name in session as FunctionCall and redirects without ending the
    ''' response.
    ''' </summary>
    Sub PopulateFields()
        Dim dt As DataTable = Script.QueryValidationScripts(Request.QueryString("ScriptID"), False, False, False)
        If dt.Rows.Count = 0 Then
            ' The stored text reads "Page = <path>, Method = PopulateFields", because
            ' GetCurrentMethod names the running method.
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name
            ' endResponse is False, so execution continues to Dispose and back into Page_Load.
            ' ShowHideFields then sees an empty ScriptContents and hides every optional block.
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            ' If more than one row came back, the last row's name and script win. Any row marked
            ' Inbuilt still disables Save.
            For Each dr As DataRow In dt.Rows
                Me.ScriptName.Text = dr("ScriptName").ToString()
                editor.InnerText = dr("Script").ToString()
                ScriptContents = dr("Script").ToString()

                ' For the script with this exact name, the hosts box is disabled, and
                ' RunScriptButton_Click also ignores host entries for it.
                If dr("ScriptName").ToString() = "Validate Password for Active Directory Account" Then
                    Hosts.Enabled = False
                End If

                ' The Inbuilt column is compared as the string "True", so the value must convert
                ' to exactly that text. Save is then disabled and the reason is shown in
                ' PermissionLabel.
                If dr("Inbuilt").ToString() = "True" Then
                    PermissionLabel.Text = "You cannot make changes to Inbuilt scripts"
                    PermissionLabel.Visible = True
                    SaveButton.Enabled = False
                    SaveButton.OnClientClick = Nothing
                    SaveButton.CssClass = "stLink2_Disabled"
                End If
            Next
        End If
        dt.Dispose()
    End Sub

    ''' <summary>
    ''' Shows each input block only when the script mentions its parameter, using a case-insensitive
    ''' substring search. Counter starts at 1 and gains one per block shown, and the total then
    ''' sizes the hosts box.
    ''' </summary>
    Sub ShowHideFields()
        Dim Counter As Integer = 1
        If ScriptContents.ToLower().Contains("-title") Then
            TitleDiv.Visible = True
            Counter = Counter + 1
        Else
            TitleDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-url") Then
            URLDiv.Visible = True
            Counter = Counter + 1
        Else
            URLDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-instancename") Then
            InstanceNameDiv.Visible = True
            Counter = Counter + 1
        Else
            InstanceNameDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-port") Then
            PortDiv.Visible = True
            Counter = Counter + 1
        Else
            PortDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-fqdn") Then
            FQDNDiv.Visible = True
            Counter = Counter + 1
        Else
            FQDNDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-sqlport") Then
            SQLPortDiv.Visible = True
            Counter = Counter + 1
        Else
            SQLPortDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-username") Then
            UsernameDiv.Visible = True
            Counter = Counter + 1
        Else
            UsernameDiv.Visible = False
        End If

        ' A script with a -loginid parameter reuses GenericField1 and labels it LoginID. The
        ' [GenericField1] token check runs only when -loginid is absent.
        If ScriptContents.ToLower().Contains("-loginid") Then
            GenericField1Div.Visible = True
            GenericField1Label.Text = "LoginID"
            Counter = Counter + 1
        Else
            ' Visibility uses the lowercase token, but the label lookup searches for the exact
            ' text " '[GenericField1]'", case-sensitively and including the leading space and
            ' quotes. A token written any other way still shows the field, under the default
            ' label.
            If ScriptContents.ToLower().Contains("[genericfield1]") Then
                GenericField1Div.Visible = True
                ' The label becomes the parameter name written just before the quoted token. For
                ' example, "-ServerName '[GenericField1]'" gives the label "ServerName:".
                Dim TextAreaLabel As String = Get_Parameter_Field_Name_From_PowerShell_Script(ScriptContents, " '[GenericField1]'")
                If TextAreaLabel <> "" Then
                    GenericField1Label.Text = TextAreaLabel
                Else
                    GenericField1Label.Text = "Generic Field 1:"
                End If
                Counter = Counter + 1
            Else
                GenericField1Div.Visible = False
            End If
        End If

        ' GenericField2 through GenericField10 follow the same pattern as GenericField1: the token
        ' shows the block, the label comes from the preceding parameter name, and a numbered
        ' default is used when none is found.
        If ScriptContents.ToLower().Contains("[genericfield2]") Then
            GenericField2Div.Visible = True
            Dim TextAreaLabel As String = Get_Parameter_Field_Name_From_PowerShell_Script(ScriptContents, " '[GenericField2]'")
            If TextAreaLabel <> "" Then
                GenericField2Label.Text = TextAreaLabel
            Else
                GenericField2Label.Text = "Generic Field 2:"
            End If
            Counter = Counter + 1
        Else
            GenericField2Div.Visible = False
        End If

        If ScriptContents.ToLower().Contains("[genericfield3]") Then
            GenericField3Div.Visible = True
            Dim TextAreaLabel As String = Get_Parameter_Field_Name_From_PowerShell_Script(ScriptContents, " '[GenericField3]'")
            If TextAreaLabel <> "" Then
                GenericField3Label.Text = TextAreaLabel
            Else
                GenericField3Label.Text = "Generic Field 3:"
            End If
            Counter = Counter + 1
        Else
            GenericField3Div.Visible = False
        End If

        If ScriptContents.ToLower().Contains("[genericfield4]") Then
            GenericField4Div.Visible = True
            Dim TextAreaLabel As String = Get_Parameter_Field_Name_From_PowerShell_Script(ScriptContents, " '[GenericField4]'")
            If TextAreaLabel <> "" Then
                GenericField4Label.Text = TextAreaLabel
            Else
                GenericField4Label.Text = "Generic Field 4:"
            End If
            Counter = Counter + 1
        Else
            GenericField4Div.Visible = False
        End If

        If ScriptContents.ToLower().Contains("[genericfield5]") Then
            GenericField5Div.Visible = True
            Dim TextAreaLabel As String = Get_Parameter_Field_Name_From_PowerShell_Script(ScriptContents, " '[GenericField5]'")
            If TextAreaLabel <> "" Then
                GenericField5Label.Text = TextAreaLabel
            Else
                GenericField5Label.Text = "Generic Field 5:"
            End If
            Counter = Counter + 1
        Else
            GenericField5Div.Visible = False
        End If

        If ScriptContents.ToLower().Contains("[genericfield6]") Then
            GenericField6Div.Visible = True
            Dim TextAreaLabel As String = Get_Parameter_Field_Name_From_PowerShell_Script(ScriptContents, " '[GenericField6]'")
            If TextAreaLabel <> "" Then
                GenericField6Label.Text = TextAreaLabel
            Else
                GenericField6Label.Text = "Generic Field 6:"
            End If
            Counter = Counter + 1
        Else
            GenericField6Div.Visible = False
        End If

        If ScriptContents.ToLower().Contains("[genericfield7]") Then
            GenericField7Div.Visible = True
            Dim TextAreaLabel As String = Get_Parameter_Field_Name_From_PowerShell_Script(ScriptContents, " '[GenericField7]'")
            If TextAreaLabel <> "" Then
                GenericField7Label.Text = TextAreaLabel
            Else
                GenericField7Label.Text = "Generic Field 7:"
            End If
            Counter = Counter + 1
        Else
            GenericField7Div.Visible = False
        End If

        If ScriptContents.ToLower().Contains("[genericfield8]") Then
            GenericField8Div.Visible = True
            Dim TextAreaLabel As String = Get_Parameter_Field_Name_From_PowerShell_Script(ScriptContents, " '[GenericField8]'")
            If TextAreaLabel <> "" Then
                GenericField8Label.Text = TextAreaLabel
            Else
                GenericField8Label.Text = "Generic Field 8:"
            End If
            Counter = Counter + 1
        Else
            GenericField8Div.Visible = False
        End If

        If ScriptContents.ToLower().Contains("[genericfield9]") Then
            GenericField9Div.Visible = True
            Dim TextAreaLabel As String = Get_Parameter_Field_Name_From_PowerShell_Script(ScriptContents, " '[GenericField9]'")
            If TextAreaLabel <> "" Then
                GenericField9Label.Text = TextAreaLabel
            Else
                GenericField9Label.Text = "Generic Field 9:"
            End If
            Counter = Counter + 1
        Else
            GenericField9Div.Visible = False
        End If

        ' The lowercase "[genericfield10]" includes its closing bracket, so it is not matched by
        ' the GenericField1 check, which searches for "[genericfield1]" with its own closing
        ' bracket.
        If ScriptContents.ToLower().Contains("[genericfield10]") Then
            GenericField10Div.Visible = True
            Dim TextAreaLabel As String = Get_Parameter_Field_Name_From_PowerShell_Script(ScriptContents, " '[GenericField10]'")
            If TextAreaLabel <> "" Then
                GenericField10Label.Text = TextAreaLabel
            Else
                GenericField10Label.Text = "Generic Field 10:"
            End If
            Counter = Counter + 1
        Else
            GenericField10Div.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-currentpassword") Then
            CurrentPasswordDiv.Visible = True
            Counter = Counter + 1
        Else
            CurrentPasswordDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-complusname") Then
            COMPlusNameDiv.Visible = True
            Counter = Counter + 1
        Else
            COMPlusNameDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-applicationpoolname") Then
            ApplicationPoolNameDiv.Visible = True
            Counter = Counter + 1
        Else
            ApplicationPoolNameDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-servicename") Then
            ServiceNameDiv.Visible = True
            Counter = Counter + 1
        Else
            ServiceNameDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-taskname") Then
            TaskNameDiv.Visible = True
            Counter = Counter + 1
        Else
            TaskNameDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-operatingsystem") Then
            OperatingSystemDiv.Visible = True
            Counter = Counter + 1
        Else
            OperatingSystemDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-dependencies") Then
            DependenciesDiv.Visible = True
            Counter = Counter + 1
        Else
            DependenciesDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-privilegedaccountusername") Then
            PrivilegedAccountUserNameDiv.Visible = True
            Counter = Counter + 1
        Else
            PrivilegedAccountUserNameDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-privilegedaccountpassword") Then
            PrivilegedAccountPasswordDiv.Visible = True
            Counter = Counter + 1
        Else
            PrivilegedAccountPasswordDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-keytype") Then
            KeyTypeDiv.Visible = True
            Counter = Counter + 1
        Else
            KeyTypeDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-privilegedaccountpassphrase") Then
            PrivilegedAccountPassPhraseDiv.Visible = True
            Counter = Counter + 1
        Else
            PrivilegedAccountPassPhraseDiv.Visible = False
        End If

        If ScriptContents.ToLower().Contains("-privilegedaccountprivatekey") Then
            PrivilegedAccountPrivKeyDiv.Visible = True
            Counter = Counter + 1
        Else
            PrivilegedAccountPrivKeyDiv.Visible = False
        End If

        ' For example, with Title, FQDN and one generic field shown, Counter is 4 and the hosts
        ' box gets 6 rows.
        Hosts.Rows = Counter + 2
    End Sub

    ''' <summary>
    ''' InStr gives the 1-based position of the first exact match, or 0 if none. Left then keeps the
    ''' text up to and including the parameter's leading space, and the text after the last dash,
    ''' with all dashes and spaces removed, becomes the label. HTML encoding is applied because the
    ''' result is assigned to a Label's Text.
    ''' </summary>
    Function Get_Parameter_Field_Name_From_PowerShell_Script(ByVal Script As String, ByVal Parameter As String) As String
        Dim ParameterPosition As Int32 = InStr(Script, Parameter)
        ' If the parameter is missing, the position is 0, so this is empty and no dash is found.
        ' The function then returns "" and the caller falls back to its default label.
        Dim ScriptUpToParameter As String = Left(Script, ParameterPosition)
        ' Only the last dash counts. "-Some-Name '[GenericField3]'" gives "Name", and any
        ' non-space characters between the parameter name and the token stay in the label.
        Dim DashPosition As Int32 = ScriptUpToParameter.LastIndexOf("-"c)

        Dim TextAreaLabel As String = ""
        If DashPosition <> -1 Then
            TextAreaLabel = ScriptUpToParameter.Substring(DashPosition).Replace("-", "").Replace(" ", "")
        End If

        If TextAreaLabel = "" Then Return ""
        Return System.Web.HttpUtility.HtmlEncode(TextAreaLabel & ":")
    End Function

    ''' <summary>
    ''' Repeats the role check and re-reads the row on the server, then returns silently if the
    ''' script is missing, is inbuilt, or script changes are restricted. Only after that does it
    ''' write the name and the HiddenScript text back.
    ''' </summary>
    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        If SecurityAdmin.QueryIfSecurityAdminRole("PS PowerShell Scripts") = False Then
            Response.Redirect("/error/nonsecurityadmin.aspx", True)
        End If

        Dim dt As DataTable = Passwordstate.Script.QueryValidationScripts(Request.QueryString("ScriptID"), False, False, False)
        If dt.Rows.Count = 0 OrElse dt.Rows(0)("Inbuilt").ToString() = "True" OrElse RestrictedFeatures.QueryRestrictedFeature("ScriptModifications") Then
            Exit Sub
        End If

        ' CInt throws if ScriptID is not numeric. The empty third argument and the True flag are
        ' passed to the update call unchanged.
        Passwordstate.Script.UpdatePasswordValidationScript(CInt(Request.QueryString("ScriptID")), ScriptName.Text, "", HiddenScript.InnerText, True)

        ' Asks the client to close the window and passes it the confirmation message.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", "CloseWindow('Reset Script Successfully Saved');", True)
    End Sub

    ''' <summary>
    ''' Clears earlier output, then appends a timestamped header line and the script output for each
    ''' run. It ends with client script that hides the loading indicator.
    ''' </summary>
    Protected Sub RunScriptButton_Click(sender As Object, e As EventArgs) Handles RunScriptButton.Click
        Results.Text = ""

        If SecurityAdmin.QueryIfSecurityAdminRole("PS PowerShell Scripts") = False Then
            Response.Redirect("/error/nonsecurityadmin.aspx", True)
        End If

        ' The named script always runs once, with an empty host name, whatever the hosts box
        ' holds.
        If ScriptName.Text = "Validate Password for Active Directory Account" Then
            Dim ModifiedScript As String = ReplaceScriptVariables(HiddenScript.InnerText, "")

            Results.Text += "Executing for 'Active Directory Account' validation at " & Common.GetCurrentDateTime().ToString() & "." & vbCr

            Results.Text += RunPowerShellScript(ModifiedScript)
        Else
            If Hosts.Text <> "" Then
                ' The text is split on CR and LF separately, so a CRLF line break yields an empty
                ' entry between hosts. For example, "a\r\nb" gives "a", "", "b", and the check
                ' below skips the empty one.
                Dim Hosts As String() = Me.Hosts.Text.Split(New Char() {ControlChars.Cr, ControlChars.Lf})

                For Each Host As String In Hosts

                    If Host <> "" Then
                        ' Each host gets its own substitution of the original HiddenScript text,
                        ' so no host's values carry over to the next.
                        Dim ModifiedScript As String = ReplaceScriptVariables(HiddenScript.InnerText, Host)

                        Results.Text += "Executing for Host '" & Host + "' at " & Common.GetCurrentDateTime().ToString() + "." & vbCr

                        Results.Text += RunPowerShellScript(ModifiedScript)
                    End If

                Next
            Else
                ' With no hosts entered, the script still runs once with an empty host name.
                Dim ModifiedScript As String = ReplaceScriptVariables(HiddenScript.InnerText, "")

                Results.Text += "Executing script at " & Common.GetCurrentDateTime().ToString() & "." & vbCr

                Results.Text += RunPowerShellScript(ModifiedScript)
            End If
        End If

        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavaScript", "hideLoadingImage();", True)
    End Sub

    ''' <summary>
    ''' Returns the script's text output, or a fixed failure line if CheckForReservedWords rejects
    ''' it. On any exception it returns only the exception message, and output gathered earlier in
    ''' this call is dropped.
    ''' </summary>
    Function RunPowerShellScript(ByVal scriptText As String) As String
        Dim sb As New System.Text.StringBuilder()
        Dim RunScriptVar As Boolean = CheckForReservedWords(scriptText)

        Try
            If RunScriptVar Then
                ' Use of Runspaces like this is going to be obsolete in future releases and we will
                ' need to use PowerShell.Create()
                Using runSpace As System.Management.Automation.Runspaces.Runspace = System.Management.Automation.Runspaces.RunspaceFactory.CreateRunspace()
                    runSpace.Open()

                    Dim sPipeline As System.Management.Automation.Runspaces.Pipeline = runSpace.CreatePipeline()
                    sPipeline.Commands.AddScript(scriptText)
                    ' Appending Out-String makes the pipeline return formatted text, so each
                    ' result's BaseObject is a string that can be appended directly.
                    sPipeline.Commands.Add("Out-String")
                    Dim cResults As System.Collections.ObjectModel.Collection(Of System.Management.Automation.PSObject) = sPipeline.Invoke()

                    runSpace.Close()
                    runSpace.Dispose()

                    For Each result As System.Management.Automation.PSObject In cResults
                        ' AppendLine adds its own line break after the one already concatenated,
                        ' so each result is followed by a blank line.
                        sb.AppendLine(result.BaseObject.ToString() + vbCrLf)
                    Next
                End Using
            Else
                sb.AppendLine("Failure: Reserved word detected - script execution not allowed." & vbCrLf)
            End If
        Catch ex As Exception
            Return ex.Message
        End Try

        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Returns False if the lowercased script contains either listed file name anywhere, including
    ''' in comments or inside longer names. Otherwise it returns True.
    ''' </summary>
    Function CheckForReservedWords(ByVal scriptText As String) As Boolean
        Dim ReturnValue As Boolean = True

        ' This may seem silly, but we don't want the Validation scripts checking the Passwordstate web.config file, or possibly attempting to modify it with ASPNet_RegIIS.exe
        If scriptText.ToLower().Contains("web.config") Then
            ReturnValue = False
        End If

        If scriptText.ToLower().Contains("aspnet_regiis.exe") Then
            ReturnValue = False
        End If

        Return ReturnValue
    End Function

    ''' <summary>
    ''' Counts LF characters and adds one. For example, "a\nb" gives 2 and an empty string gives 1.
    ''' </summary>
    Private Function LineCount(ByVal strInput As String) As Long
        Dim r As New Regex(vbLf, RegexOptions.Multiline)
        Dim m As MatchCollection = r.Matches(strInput)
        LineCount = m.Count + 1
    End Function

    ''' <summary>
    ''' Replaces each bracketed token with the matching entered value, passed through
    ''' Common.EscapeSingleQuotes. Replace is case-sensitive here, so tokens must match the exact
    ''' casing shown. Replacements run in sequence, so a value inserted earlier is part of the text
    ''' searched by later replacements.
    ''' </summary>
    Function ReplaceScriptVariables(ByVal Script As String, ByVal HostName As String) As String
        Dim ModifiedScript As String = Script
        ' The physical application path is used with "bin" appended directly. Unlike the user
        ' values, it is inserted without EscapeSingleQuotes.
        Dim PasswordStateBinFolder As String = Request.PhysicalApplicationPath() & "bin"

        ModifiedScript = Replace(ModifiedScript, "[HostName]", Common.EscapeSingleQuotes(HostName))
        ModifiedScript = Replace(ModifiedScript, "[SQLInstanceName]", Common.EscapeSingleQuotes(InstanceName.Text))
        ModifiedScript = Replace(ModifiedScript, "[ServiceName]", Common.EscapeSingleQuotes(ServiceName.Text))
        ModifiedScript = Replace(ModifiedScript, "[DatabasePort]", Common.EscapeSingleQuotes(SQLPort.Text))
        ModifiedScript = Replace(ModifiedScript, "[RemoteConnectionPort]", Common.EscapeSingleQuotes(Port.Text))
        ModifiedScript = Replace(ModifiedScript, "[Title]", Common.EscapeSingleQuotes(Title.Text))
        ModifiedScript = Replace(ModifiedScript, "[URL]", Common.EscapeSingleQuotes(URL.Text))
        ModifiedScript = Replace(ModifiedScript, "[FQDN]", Common.EscapeSingleQuotes(FQDN.Text))
        ModifiedScript = Replace(ModifiedScript, "[GenericField1]", Common.EscapeSingleQuotes(GenericField1.Text))
        ModifiedScript = Replace(ModifiedScript, "[GenericField2]", Common.EscapeSingleQuotes(GenericField2.Text))
        ModifiedScript = Replace(ModifiedScript, "[GenericField3]", Common.EscapeSingleQuotes(GenericField3.Text))
        ModifiedScript = Replace(ModifiedScript, "[GenericField4]", Common.EscapeSingleQuotes(GenericField4.Text))
        ModifiedScript = Replace(ModifiedScript, "[GenericField5]", Common.EscapeSingleQuotes(GenericField5.Text))
        ModifiedScript = Replace(ModifiedScript, "[GenericField6]", Common.EscapeSingleQuotes(GenericField6.Text))
        ModifiedScript = Replace(ModifiedScript, "[GenericField7]", Common.EscapeSingleQuotes(GenericField7.Text))
        ModifiedScript = Replace(ModifiedScript, "[GenericField8]", Common.EscapeSingleQuotes(GenericField8.Text))
        ModifiedScript = Replace(ModifiedScript, "[GenericField9]", Common.EscapeSingleQuotes(GenericField9.Text))
        ModifiedScript = Replace(ModifiedScript, "[GenericField10]", Common.EscapeSingleQuotes(GenericField10.Text))

        ' For Windows Services and IIS Application - specific variables
        If ServiceNameDiv.Visible Then
            ModifiedScript = Replace(ModifiedScript, "[DependencyName]", Common.EscapeSingleQuotes(ServiceName.Text))
        End If

        If ApplicationPoolNameDiv.Visible Then
            ModifiedScript = Replace(ModifiedScript, "[DependencyName]", Common.EscapeSingleQuotes(ApplicationPoolName.Text))
        End If

        If TaskNameDiv.Visible Then
            ModifiedScript = Replace(ModifiedScript, "[DependencyName]", Common.EscapeSingleQuotes(TaskName.Text))
        End If

        If COMPlusNameDiv.Visible Then
            ModifiedScript = Replace(ModifiedScript, "[DependencyName]", Common.EscapeSingleQuotes(COMPlusName.Text))
        End If

        ModifiedScript = Replace(ModifiedScript, "[PasswordstateBinFolderPath]", PasswordStateBinFolder)
        ModifiedScript = Replace(ModifiedScript, "[OperatingSystem]", Common.EscapeSingleQuotes(OperatingSystems.SelectedValue))

        ModifiedScript = Replace(ModifiedScript, "[PrivilegedAccountUserName]", Common.EscapeSingleQuotes(PrivilegedAccountUserName.Text))
        ModifiedScript = Replace(ModifiedScript, "[PrivilegedAccountPassword]", Common.EscapeSingleQuotes(PrivilegedAccountPassword.Text))
        ModifiedScript = Replace(ModifiedScript, "[KeyType]", Common.EscapeSingleQuotes(KeyType.SelectedValue))
        ModifiedScript = Replace(ModifiedScript, "[PrivilegedAccountPassPhrase]", Common.EscapeSingleQuotes(PassPhrase.Text))
        ModifiedScript = Replace(ModifiedScript, "[PrivilegedAccountPrivateKey]", Common.EscapeSingleQuotes(PrivateKey.Text))

        ModifiedScript = Replace(ModifiedScript, "[UserName]", Common.EscapeSingleQuotes(Username.Text))
        ModifiedScript = Replace(ModifiedScript, "[CurrentPassword]", Common.EscapeSingleQuotes(CurrentPassword.Text))

        ' The license-key token is replaced with a fixed placeholder string, not a configured
        ' value.
        ModifiedScript = Replace(ModifiedScript, "[ChilkatLicenseKey]", "YOUR_CHILKAT_LICENSE_KEY")
        ' The timeout and folder values come from session, are converted with CStr, and are
        ' inserted like the form values.
        ModifiedScript = Replace(ModifiedScript, "[OpenTimeout]", Common.EscapeSingleQuotes(CStr(HttpContext.Current.Session("OpenTimeout"))))
        ModifiedScript = Replace(ModifiedScript, "[OperationTimeout]", Common.EscapeSingleQuotes(CStr(HttpContext.Current.Session("OperationTimeout"))))
        ModifiedScript = Replace(ModifiedScript, "[ODPNETFolder]", Common.EscapeSingleQuotes(CStr(HttpContext.Current.Session("ODPNETFolder"))))

        Return ModifiedScript
    End Function

    ''' <summary>
    ''' Clearing only resets the output box to its waiting text and runs nothing.
    ''' </summary>
    Protected Sub ClearResultsButton_Click(sender As Object, e As EventArgs) Handles ClearResultsButton.Click
        Results.Text = "Waiting for script to be run..."
    End Sub

End Class
