Option Strict On
Option Explicit On


Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class admin_passwordresetportal_verificationpolicies_edit_aspx
        Inherits Global.admin_passwordresetportal_verificationpolicies_edit

        ''' <summary>
        ''' Shared by every instance of this page class, so the dependency list below is built only
        ''' by the first instance that reaches the check, and later instances skip that block.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the wrapped dependency list for the markup file and its code file; being shared,
        ''' it is filled once and reused rather than rebuilt per request.
        ''' </summary>
        Private Shared __fileDependencies As Object
        ''' <summary>
        ''' Resolved once, when the class's shared fields are initialized. It stays Nothing when the
        ''' tracing helper type cannot be found, and then every trace call in this class does
        ''' nothing.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

        ''' <summary>
        ''' Sets up the page instance for a request: it fixes the app-relative path, registers the
        ''' two dependency files on first use, and raises the script timeout.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/passwordresetportal/verificationpolicies/edit.aspx"
            If Not __initialized Then
                ' New String(1) has an upper bound of 1, so the array holds exactly two entries,
                ' indexes 0 and 1, matching the markup path and the code file path assigned below.
                Dim dependencies As String() = New String(1) {}
                dependencies(0) = "~/admin/passwordresetportal/verificationpolicies/edit.aspx"
                dependencies(1) = "~/admin/passwordresetportal/verificationpolicies/edit.aspx.vb"
                ' The list is stored before the flag is set, so within this block the shared field
                ' is never left empty once the flag reads True.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds, so 30000000 allows about 347 days (30000000 /
            ' 86400 ≈ 347.2); requests to this page are effectively not cut short by the script
            ' timeout.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops the page from binding handlers such as Page_Load by method name,
        ''' so this page's events run only through handlers wired explicitly, for example with
        ''' Handles clauses.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Emits two blank lines, the HTML5 doctype and the opening html tag as static text, which
        ''' goes out before the head element.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            ' Each builder passes the new control and four fixed values to the trace helper; if
            ' the helper was not resolved the call is skipped, and the control is returned either
            ' way.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 252, 68, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Looks up the tracing helper type by its assembly-qualified name with throwOnError and
        ''' ignoreCase both False, so a missing assembly or type yields Nothing instead of an
        ''' exception, and this method then returns Nothing. If the type exists but has no public
        ''' method of that name, GetMethod also returns Nothing.
        ''' </summary>
        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
            Dim helperType As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=15.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Invokes the resolved helper as a shared method and passes the caller's array as its
        ''' argument list, so each array must match that method's parameters. When nothing was
        ''' resolved, the call is skipped silently.
        ''' </summary>
        Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Builds the stylesheet link for the head. The tilde path is resolved against the
        ''' application root at render time, and rel and type are written as plain attributes on the
        ''' link tag.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
            __ctrl.Href = "~/App_Themes/stylesheet-8000.css"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 356, 81, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Emits the two script includes as static text after the stylesheet link; browsers run
        ''' them in this order, so the jQuery file loads before the second library. Both paths are
        ''' site-absolute and are not tilde-resolved.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-3.3.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8397.min.js""></script>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 437, 171, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Creates the head's title element without setting any text on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTitle
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTitle = New System.Web.UI.HtmlControls.HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 608, 15, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Creates the litHead literal and stores it in the page's litHead field, which is how
        ''' other page code reaches it. It renders after the title and before the script block.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
            Dim __ctrl As System.Web.UI.WebControls.Literal = New System.Web.UI.WebControls.Literal()
            Me.litHead = __ctrl
            __ctrl.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 625, 43, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Static script and style text placed inside RadCodeBlock1. The onGridMenuClicked handler
        ''' acts only when the clicked item's text is exactly 'Delete'. It asks for confirmation; on
        ''' refusal it cancels the menu event and closes the item whose value is RootMenu, and on
        ''' acceptance it shows the 'Question Deleted' popup at once, before any server response.
        ''' The styles define the mystyle table borders, the alternateRow background and the
        ''' SettingDescription font.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
                "<script type=""text/javascript"">" & vbCrLf &
                "         " & vbCrLf &
                "    function onGridMenuClicked(sender, eventArgs) {" & vbCrLf &
                "        var item = eventArgs.get_item();" & vbCrLf &
                vbCrLf &
                "        // ¿ is used so we can extract multiple values" & vbCrLf &
                "        // Arg(0) = OUID " & vbCrLf &
                vbCrLf &
                "        if (item.get_text() == 'Delete') {" & vbCrLf &
                "            var alertMessage = ""Are you sure you want to delete the selected Question? If any users have provided answers to this question, they will need to re-enroll to use the Reset Portal again - you can run the report 'Show users who are yet to enroll' to see who needs to enroll again."";" & vbCrLf &
                "            var proceed = confirm(alertMessage);" & vbCrLf &
                "            if (!proceed) {" & vbCrLf &
                "                eventArgs.set_cancel(true);" & vbCrLf &
                "                sender.findItemByValue(""RootMenu"").close();" & vbCrLf &
                "            }" & vbCrLf &
                "            else" & vbCrLf &
                "                displayPopupMessage('Question Deleted');" & vbCrLf &
                "        }" & vbCrLf &
                "    }" & vbCrLf &
                "</script> " & vbCrLf &
                vbCrLf &
                "<style type=""text/css"">" & vbCrLf &
                " table.mystyle" & vbCrLf &
                "{" & vbCrLf &
                "    border-width: 0 0 1px 1px;" & vbCrLf &
                "    border-spacing: 0;" & vbCrLf &
                "    border-collapse: collapse;" & vbCrLf &
                "    border-style: solid;" & vbCrLf &
                "    border-color: #ebebeb;" & vbCrLf &
                "}" & vbCrLf &
                vbCrLf &
                ".mystyle td, .mystyle th" & vbCrLf &
                "{" & vbCrLf &
                "    margin: 0;" & vbCrLf &
                "    padding: 4px;" & vbCrLf &
                "    border-width: 1px 1px 0 0;" & vbCrLf &
                "    border-style: solid;" & vbCrLf &
                "    vertical-align: top;" & vbCrLf &
                "    border-color: #ebebeb;" & vbCrLf &
                "}" & vbCrLf &
                vbCrLf &
                ".alternateRow {" & vbCrLf &
                "    background-color: #ebebeb;" & vbCrLf &
                "}" & vbCrLf &
                vbCrLf &
                ".SettingDescription {" & vbCrLf &
                "    color: #000000;" & vbCrLf &
                "    font-size: 14px;" & vbCrLf &
                "    font-family: ""Segoe UI"",Tahoma,arial,sans-serif; " & vbCrLf &
                "}" & vbCrLf &
                "</style>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 726, 1435, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Wraps the script-and-style literal in a RadCodeBlock kept in RadCodeBlock1. The literal
        ''' is attached through IParserAccessor, the same route the parser uses for markup children,
        ''' so it becomes the block's only child here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = __ctrl
            __ctrl.ID = "RadCodeBlock1"
            Dim __literal As System.Web.UI.LiteralControl = Me.__BuildControl__control6()
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__literal)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 670, 1514, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Assembles the head element and keeps it in Head1. Children are appended in markup order:
        ''' link, script includes, title, litHead, then the code block. They render in that same
        ''' order, so the stylesheet precedes the scripts and the inline script comes last.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            ' The "head" tag name passed to the constructor is the tag the element renders as.
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlHead = New System.Web.UI.HtmlControls.HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim __link As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control3()
            Dim __literal As System.Web.UI.LiteralControl
            Dim __title As System.Web.UI.HtmlControls.HtmlTitle
            Dim __headLiteral As System.Web.UI.WebControls.Literal
            Dim __codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__link)
            __literal = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(__literal)
            __title = Me.__BuildControl__control5()
            __parser.AddParsedSubObject(__title)
            __headLiteral = Me.__BuildControllitHead()
            __parser.AddParsedSubObject(__headLiteral)
            __codeBlock = Me.__BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(__codeBlock)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 320, 1873, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Static text that opens the body tag once the head has been emitted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2193, 14, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Whitespace only, a line break and indentation between the body tag and the script
        ''' manager.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "     ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2239, 7, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Creates the Telerik script manager and keeps it in RadScriptManager1; it is built right
        ''' after the body tag, ahead of the Ajax-enabled controls.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim __ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            ' AsyncPostBackTimeout is in seconds, so a partial postback may run for up to 3600
            ' seconds, one hour, before the client stops waiting for it.
            __ctrl.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2246, 119, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2365, 10, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Lists the button itself as a control to refresh. Inline render mode wraps the updated
        ''' region in a span rather than a div, so the refresh does not break the surrounding inline
        ''' layout.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "ToggleDuoSecretKeyButton"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        ''' <summary>
        ''' Lists DuoSecretKey as a control to refresh, also inline, whenever the button's Ajax
        ''' request returns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "DuoSecretKey"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the given updated-controls collection in place, button first and key second. It
        ''' returns nothing because the collection belongs to the setting built in the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __updated1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control13()
            __ctrl.Add(__updated1)
            Dim __updated2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control14()
            __ctrl.Add(__updated2)
        End Sub

        ''' <summary>
        ''' Declares one Ajax rule: when ToggleDuoSecretKeyButton posts back through the Ajax
        ''' manager, both the button and DuoSecretKey are re-rendered by this rule.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "ToggleDuoSecretKeyButton"
            Me.__BuildControl__control12(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the single setting to the manager's AjaxSettings collection, which the caller
        ''' passes in.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim __setting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control11()
            __ctrl.Add(__setting)
        End Sub

        ''' <summary>
        ''' Builds the Ajax manager, keeps it in RadAjaxManager1 and attaches the one Ajax rule
        ''' built above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim __ctrl As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = __ctrl
            ' The theme skin is applied before the ID and the other properties are set, so any
            ' value assigned afterwards overrides the skin's value for that property. The other
            ' skinned controls below follow the same order.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxManager1"
            ' Unlike the script manager, where the timeout is an integer property, here the
            ' timeout is passed through the attribute accessor as the string "3600".
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Me.__BuildControl__control10(__ctrl.AjaxSettings)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2375, 625, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Opens the outer page container div, which is left open in the text built here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3000, 72, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Opens the inner, padding and title divs. The title div is closed by the literal that
        ''' follows Image2, so the icon and the heading text share one title div.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "        <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3172, 185, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Icon at the start of the title, kept in Image2. Baseline alignment puts it on the text
        ''' baseline, and the inline style leaves 7 pixels between it and the heading text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim __ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            Me.Image2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image2"
            __ctrl.ImageUrl = "~/images/black-user-account-policies-16.png"
            __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 7px;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3357, 144, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Closes the title div, draws a 250-pixel line and starts the instruction sentence, ending
        ''' inside a strong tag and an opening quote. PolicyNameLabel and the next literal close
        ''' these, so the three must stay in this order; for a policy named Sample the output reads
        ''' &lt;strong&gt;'Sample'&lt;/strong&gt;.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Edit Verification Policy</div> " & vbCrLf & "         <div class=""line"" style=""width: 250px;""></div>  " & vbCrLf & vbCrLf & "          Please update the settings for policy <strong>'")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3501, 151, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Label kept in PolicyNameLabel. It renders between the quotes opened and closed by the
        ''' surrounding literals and stays empty unless its Text is set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPolicyNameLabel() As System.Web.UI.WebControls.Label
            Dim __ctrl As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
            Me.PolicyNameLabel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PolicyNameLabel"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3652, 59, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Closes the quote and strong tag, finishes the instruction and adds two line breaks
        ''' before the tab strip.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("'</strong> on each of the Tabs below as appropriate, then click on the 'Save' button." & vbCrLf & "            <br /><br />" & vbCrLf & "          " & vbCrLf & "                 ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3711, 142, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' First tab, index 0. Through the strip's MultiPageID it is paired with the first page
        ''' view of the multipage.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Verification Method"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4085, 60, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Second tab, index 1, paired with the second page view.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Enrollment Email 1"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4171, 59, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Third tab, index 2, paired with the third page view.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Enrollment Email 2"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4256, 59, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fourth tab, index 3, paired with the fourth page view.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Enrollment Email 3"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4341, 59, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the four tabs in display order. A tab's position here is its index, which decides
        ''' both its place in the strip and which page view of RadMultiPage1 it shows, so reordering
        ''' these calls changes that pairing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control19(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
            Dim __tab1 As Telerik.Web.UI.RadTab = Me.__BuildControl__control20()
            __ctrl.Add(__tab1)
            Dim __tab2 As Telerik.Web.UI.RadTab = Me.__BuildControl__control21()
            __ctrl.Add(__tab2)
            Dim __tab3 As Telerik.Web.UI.RadTab = Me.__BuildControl__control22()
            __ctrl.Add(__tab3)
            Dim __tab4 As Telerik.Web.UI.RadTab = Me.__BuildControl__control23()
            __ctrl.Add(__tab4)
        End Sub

        ''' <summary>
        ''' Builds the tab strip, keeps it in RadTabStrip1 and fills it with the four tabs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim __ctrl As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
            Me.RadTabStrip1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadTabStrip1"
            __ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            ' 897.0 with UnitType.Pixel renders as a width of 897px.
            __ctrl.Width = New System.Web.UI.WebControls.Unit(897.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ' Index 0 selects the 'Verification Method' tab, the first one added, when the page
            ' first loads.
            __ctrl.SelectedIndex = 0
            ' Links the strip by ID to RadMultiPage1, so selecting tab i switches that multipage
            ' to page view i without any separate handler.
            __ctrl.MultiPageID = "RadMultiPage1"
            __ctrl.Skin = "Metro"
            ' Switching tabs does not run the page's validators, so invalid fields on one tab do
            ' not block moving to another.
            __ctrl.CausesValidation = False
            Me.__BuildControl__control19(__ctrl.Tabs)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3853, 616, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Static text holding an HTML comment that is sent to the browser; it sits directly after
        ''' the tab strip.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4469, 132, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Marks the start of the Verification Method tab's content with an HTML comment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                <!-- Beginning of Verification Method"" Tab -->" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4708, 84, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Opens a div with 15 pixels of padding around the tab content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 15px;"">" & vbCrLf & "                        " & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4846, 102, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Opens the 840-pixel TOTP fieldset with its legend and explanation, and ends with the
        ''' clock drift prompt so that the TOTPMaxClockDrift box renders right after it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
                "                             <fieldset style=""width: 840px; height: 100%;"">" & vbCrLf &
                "                                <legend class=""title"">Time-Based One-Time Password Settings</legend>" & vbCrLf &
                "                                    <div style=""padding: 10px;"">" & vbCrLf &
                "                                        Please specify settings for TOTP (Time-Based) One-Time Password Authentication below - TOTP can be hardware token or software based.<br /><br />" & vbCrLf &
                vbCrLf &
                "                                        <strong>Allow hardware tokens to have a maximum Clock Drift of:</strong>" & vbCrLf &
                "                                        <br />" & vbCrLf &
                "                                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4984, 643, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Text box kept in TOTPMaxClockDrift. The literal after it tells the user that the value
        ''' is in seconds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTOTPMaxClockDrift() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
            Me.TOTPMaxClockDrift = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "TOTPMaxClockDrift"
            ' MaxLength 100 makes the browser stop input after 100 characters; it does not check
            ' that the text is a number.
            __ctrl.MaxLength = 100
            __ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ' Starts empty, so any value it shows must be assigned after construction.
            __ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5627, 103, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Finishes the clock drift prompt with its unit hint, then opens the prompt for the
        ''' default time step that applies to new user accounts, so that TOTPDefaultTimeStep follows
        ''' it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As System.Web.UI.LiteralControl
            Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" specify in seconds" & vbCrLf &
                vbCrLf &
                "                                        <br /><br />" & vbCrLf &
                "                                        <strong>Specify the default Time Step setting (seconds) which will apply to new user accounts added to Passwordstate:</strong>" & vbCrLf &
                "                                        <br />" & vbCrLf &
                "                                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5730, 337, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Text box kept in TOTPDefaultTimeStep and built the same way as the clock drift box: 300
        ''' pixels wide, at most 100 characters, initially empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTOTPDefaultTimeStep() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
            Me.TOTPDefaultTimeStep = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "TOTPDefaultTimeStep"
            __ctrl.MaxLength = 100
            __ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6067, 105, False})
            Return __ctrl
        End Function
    End Class
End Namespace
