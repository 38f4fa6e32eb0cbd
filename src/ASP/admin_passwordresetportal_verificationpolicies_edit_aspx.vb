' Builds the control tree of the verification policy edit page on each request.
' FrameworkInitialize calls __BuildControlTree, which appends the page's top-level pieces in
' document order, and __BuildControlform1 appends the form's children, including a hidden
' PolicyName text box and an editor script block. Each builder creates a control, stores it in the
' matching inherited field where one exists, records trace data and returns it to its parent. The
' order of the AddParsedSubObject calls sets the order in which controls render.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class admin_passwordresetportal_verificationpolicies_edit_aspx
        Inherits Global.admin_passwordresetportal_verificationpolicies_edit

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPolicyName() As TextBox
            Dim ctrl As New TextBox()
            ' The control goes into the inherited PolicyName field so the base page's code works
            ' with this same instance.
            Me.PolicyName = ctrl
            ' The skin is applied before ID and the style attribute are set, so the explicit
            ' settings below win over the skin.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PolicyName"
            ' An inline style hides the box instead of Visible = False, so it still renders and
            ' its value is posted back with the form.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36444, 81, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control149() As LiteralControl
            ' OnClientCommandExecuting handles the "Insert Variable" command by pasting the
            ' initiating tool's value into the editor and cancelling the default handling. Any
            ' other command name passes through untouched.
            Dim ctrl As New LiteralControl(vbCrLf & "        " & vbCrLf & vbCrLf &
                "         <script type=""text/javascript"">" & vbCrLf &
                "            //<![CDATA[" & vbCrLf & vbCrLf & vbCrLf &
                "             function OnClientCommandExecuting(editor, args) {" & vbCrLf &
                "                 var name = args.get_name(); //The command name" & vbCrLf &
                "                 var val = args.get_value(); //The tool that initiated the command" & vbCrLf & vbCrLf &
                "                 if (name == ""Insert Variable"") {" & vbCrLf &
                "                     editor.pasteHtml(val);" & vbCrLf &
                "                     //Cancel the further execution of the command" & vbCrLf &
                "                     args.set_cancel(true);" & vbCrLf &
                "                 }" & vbCrLf &
                "             }" & vbCrLf &
                "            //]]>" & vbCrLf &
                "    </script>" & vbCrLf &
                "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 36525, 583, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As New HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim parser As IParserAccessor = ctrl
            ' Children are appended in rendering order, so PolicyName and the script block come
            ' after the main panel at the end of the form.
            parser.AddParsedSubObject(Me.__BuildControl__control8())
            parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
            parser.AddParsedSubObject(Me.__BuildControl__control9())
            parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
            parser.AddParsedSubObject(Me.__BuildControl__control15())
            parser.AddParsedSubObject(Me.__BuildControlMainPanel())
            parser.AddParsedSubObject(Me.__BuildControl__control148())
            parser.AddParsedSubObject(Me.__BuildControlPolicyName())
            parser.AddParsedSubObject(Me.__BuildControl__control149())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2207, 34908, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control150() As LiteralControl
            ' Closes body and html after the form, as the last top-level piece added by
            ' __BuildControlTree.
            Dim ctrl As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 37115, 18, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_passwordresetportal_verificationpolicies_edit_aspx)
            ' Set before any child is built, so view state is encrypted on every response whether
            ' or not a control asks for it.
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            ' Culture is initialized before child controls are created, so controls built below
            ' see the request's culture.
            Me.InitializeCulture()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control2())
            parser.AddParsedSubObject(Me.__BuildControlHead1())
            parser.AddParsedSubObject(Me.__BuildControl__control7())
            parser.AddParsedSubObject(Me.__BuildControlform1())
            parser.AddParsedSubObject(Me.__BuildControl__control150())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base setup runs first, then the tree is built on this page instance.
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Request validation is off for this page, so posted values that contain markup reach
            ' the page without being rejected.
            Me.ValidateRequestMode = Global.System.Web.UI.ValidateRequestMode.Disabled
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 906696110
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
