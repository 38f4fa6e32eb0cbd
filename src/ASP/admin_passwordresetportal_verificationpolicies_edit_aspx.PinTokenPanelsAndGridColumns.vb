Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_passwordresetportal_verificationpolicies_edit_aspx
    Inherits Global.admin_passwordresetportal_verificationpolicies_edit

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEmailPinDIV() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the email PIN panel as a server-side div whose children are added in a fixed
        ' order: an opening literal, the length combo, a middle literal, the expiry combo and a
        ' closing literal. The literals carry the surrounding markup, so the order of the
        ' AddParsedSubObject calls is the order of the rendered HTML.
        Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The page field is assigned before the div is filled, so other page code can reach this
        ' panel through EmailPinDIV once the build has run.
        EmailPinDIV = div
        div.ID = "EmailPinDIV"
        Dim openingLiteral As System.Web.UI.LiteralControl = __BuildControl__control52()
        Dim lengthCombo As Telerik.Web.UI.RadComboBox
        Dim middleLiteral As System.Web.UI.LiteralControl
        Dim expiresCombo As Telerik.Web.UI.RadComboBox
        Dim closingLiteral As System.Web.UI.LiteralControl
        ' Children are added through IParserAccessor, the same path the page parser uses for
        ' markup content, so each child joins the div's Controls collection in the order added.
        Dim parser As System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(openingLiteral)
        lengthCombo = __BuildControlTempPinCodeLength()
        parser.AddParsedSubObject(lengthCombo)
        middleLiteral = __BuildControl__control61()
        parser.AddParsedSubObject(middleLiteral)
        expiresCombo = __BuildControlTempPinCodeExpires()
        parser.AddParsedSubObject(expiresCombo)
        closingLiteral = __BuildControl__control73()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 15866, 2826, False})
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As System.Web.UI.LiteralControl
        ' Only two line breaks and indentation, with no markup, so this literal adds spacing to
        ' the rendered HTML without changing the page's structure.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 18692, 28, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As System.Web.UI.LiteralControl
        ' Opens a fieldset and an inner padded div and leaves both open. The PIN length combo is
        ' added after this literal and renders inside them, and control84 later closes them, so
        ' the two literals must stay paired.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
            "                            <fieldset style=""width: 840px; height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">PIN Number</legend>" & vbCrLf &
            "                            <div style=""padding: 10px;"">" & vbCrLf &
            "                                Please select the minimum length of the PIN Number to be used with this Verification Method." & vbCrLf &
            "                                <br /><br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 18758, 411, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        ' Applies any skin from the page's stylesheet theme before the explicit Text and Value
        ' below, so those assignments win over skin values.
        item.ApplyStyleSheetSkin(Me)
        ' Text and Value are the same digit string, so code reading the selected value gets the
        ' PIN length directly, for example "6" for six digits.
        item.Text = "4"
        item.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 19329, 46, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "5"
        item.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 19413, 46, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "6"
        item.Value = "6"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 19497, 46, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "7"
        item.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 19581, 46, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "8"
        item.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 19665, 46, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "9"
        item.Value = "9"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 19749, 46, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        ' "10" is the only two-digit option. Its wider text is why this trace entry is 48 rather
        ' than the 46 of the single-digit items.
        item.Text = "10"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 19833, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control76(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item4 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control77()
        __ctrl.Add(item4)
        Dim item5 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control78()
        __ctrl.Add(item5)
        Dim item6 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control79()
        __ctrl.Add(item6)
        Dim item7 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control80()
        __ctrl.Add(item7)
        Dim item8 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control81()
        __ctrl.Add(item8)
        Dim item9 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control82()
        __ctrl.Add(item9)
        Dim item10 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control83()
        __ctrl.Add(item10)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPinCodeLength() As Telerik.Web.UI.RadComboBox
        ' Builds the PIN length dropdown used inside PINNumberDiv.
        Dim combo As New Telerik.Web.UI.RadComboBox()
        ' Stored in the PinCodeLength page field before configuration, so page code can read the
        ' chosen length from the same instance that renders.
        PinCodeLength = combo
        ' The theme skin is applied before the explicit Skin and Width below, so those explicit
        ' settings override any skin-supplied values.
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "PinCodeLength"
        combo.Skin = "Metro"
        ' A fixed 45-pixel width, enough for one- and two-digit values such as "4" or "10".
        combo.Width = New System.Web.UI.WebControls.Unit(45.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Items are filled after the combo's own properties are set. control76 only appends to
        ' combo.Items and touches nothing else on the combo.
        __BuildControl__control76(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 19169, 850, False})
        Return combo
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As System.Web.UI.LiteralControl
        ' Closes the inner padded div and the fieldset opened by control75. The PIN length combo
        ' sits between the two literals.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                            </div>" & vbCrLf & vbCrLf &
            "                            </fieldset>" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 20019, 107, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPINNumberDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' Exposed through the PINNumberDiv field so other page code can address the whole panel,
        ' for example as a unit, instead of its parts.
        PINNumberDiv = div
        div.ID = "PINNumberDiv"
        Dim openingLiteral As System.Web.UI.LiteralControl = __BuildControl__control75()
        Dim lengthCombo As Telerik.Web.UI.RadComboBox
        Dim closingLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(openingLiteral)
        lengthCombo = __BuildControlPinCodeLength()
        parser.AddParsedSubObject(lengthCombo)
        closingLiteral = __BuildControl__control84()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 18720, 1412, False})
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As System.Web.UI.LiteralControl
        ' Spacing-only literal of line breaks and indentation, with no markup.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 20132, 28, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As System.Web.UI.LiteralControl
        ' A complete, self-contained fieldset: unlike control75 it opens and closes its own div
        ' and fieldset, so the panel that holds it needs no closing literal.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
            "                            <fieldset style=""width: 840px; height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Google Authenticator</legend>" & vbCrLf &
            "                            <div style=""padding: 10px;"">" & vbCrLf &
            "                                There are no options that need to be configured to use the Google Authenticator Verification Method.                                " & vbCrLf &
            "                            </div>" & vbCrLf & vbCrLf &
            "                            </fieldset>" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 20199, 486, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGoogleAuthDIV() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' Assigned to the GoogleAuthDIV field before its content is added, matching the other
        ' panel builders.
        GoogleAuthDIV = div
        div.ID = "GoogleAuthDIV"
        Dim contentLiteral As System.Web.UI.LiteralControl = __BuildControl__control86()
        Dim parser As System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(contentLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 20160, 531, False})
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 20691, 29, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As System.Web.UI.LiteralControl
        ' Self-contained fieldset with two paragraphs separated by line breaks. Both the div and
        ' the fieldset are closed inside the same string.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
            "                            <fieldset style=""width: 840px; height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">SecurID Authentication</legend>" & vbCrLf &
            "                            <div style=""padding: 10px;"">" & vbCrLf &
            "                                There are no options that need to be configured to use the SecurID Authentication Verification Method.                                " & vbCrLf &
            "                                <br /><br />" & vbCrLf &
            "                                There are certain configuration steps outside of the Passwordstate user interface to allow this authentication method to work, and please refer to the Password Reset Portal manual for further instructions." & vbCrLf &
            "                            </div>" & vbCrLf & vbCrLf &
            "                            </fieldset>" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 20756, 775, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSecurIDDIV() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        SecurIDDIV = div
        div.ID = "SecurIDDIV"
        Dim contentLiteral As System.Web.UI.LiteralControl = __BuildControl__control88()
        Dim parser As System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(contentLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 20720, 817, False})
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As System.Web.UI.LiteralControl
        ' Line breaks and indentation only, spacing between sibling panels in the rendered HTML.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 21537, 28, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As System.Web.UI.LiteralControl
        ' Self-contained fieldset, structurally identical to control88 with different title and
        ' body text.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
            "                            <fieldset style=""width: 840px; height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">SafeNet Authentication</legend>" & vbCrLf &
            "                            <div style=""padding: 10px;"">" & vbCrLf &
            "                                There are no options that need to be configured to use the SafeNet Authentication Verification Method.                                " & vbCrLf &
            "                                <br /><br />" & vbCrLf &
            "                                There are certain configuration steps outside of the Passwordstate user interface to allow this authentication method to work, and please refer to the Password Reset Portal manual for further instructions." & vbCrLf &
            "                            </div>" & vbCrLf & vbCrLf &
            "                            </fieldset>" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 21601, 775, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSafeNetDIV() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        SafeNetDIV = div
        div.ID = "SafeNetDIV"
        Dim contentLiteral As System.Web.UI.LiteralControl = __BuildControl__control90()
        Dim parser As System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(contentLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 21565, 817, False})
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As System.Web.UI.LiteralControl
        ' Line breaks and indentation only.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 22382, 28, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As System.Web.UI.LiteralControl
        ' Opens the questions fieldset and its inner padded div but does not close them in this
        ' string, so whatever is added after this literal in the same parent renders inside them.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
            "                        When users enroll, they can choose 3 different questions below to provide answers for. When they use the portal to unlock/reset their account, they must provide answers for 2 of these chosen questions.<br /><br />" & vbCrLf & vbCrLf &
            "                            <fieldset style=""width: 840px; height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Questions and Answers</legend>" & vbCrLf &
            "                                <div style=""padding: 10px;"">" & vbCrLf &
            "                                    Please add or delete questions below as appropriate.<br /><br />" & vbCrLf & vbCrLf &
            "                                     ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 22455, 604, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As System.Web.UI.DataBoundLiteralControl
        Dim literal As New System.Web.UI.DataBoundLiteralControl(1, 1)
        ' The literal is created inside a grid template for each row, so it is tied back to this
        ' page as its template control.
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                    ")
        ' The bound text is filled only when DataBinding fires on this literal. Before a data
        ' bind, the bound slot is empty and only the static whitespace renders.
        AddHandler literal.DataBinding, AddressOf __DataBind__control97
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23777, 77, False})
        Return literal
    End Function

    Public Sub __DataBind__control97(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Handles data binding for the QuestionID literal in each grid row. It reads the current
        ' data item through the page's Eval and stores its QuestionID as text.
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        ' The cast requires the literal's binding container to be a grid item. Placed under any
        ' other container, this cast throws InvalidCastException.
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' Eval looks up QuestionID on the data item currently being bound. Convert.ToString turns
        ' a null or DBNull value into an empty string, and an integer 42 into "42" in the current
        ' culture.
        target.SetDataBoundString(0, System.Convert.ToString(Me.Eval("QuestionID"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control96(ByVal __ctrl As System.Web.UI.Control)
        Dim questionIdLiteral As System.Web.UI.DataBoundLiteralControl = __BuildControl__control97()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(questionIdLiteral)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control98(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        ' Each grid cell in this column is built by calling control96. The Nothing argument
        ' supplies no extraction method, so the template provides display only and no two-way
        ' binding values.
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control96), Nothing)
        ' DataField, UniqueName and SortExpression all use QuestionID, so the column can be found
        ' by that name and sorting on it orders by the same field it shows.
        column.DataField = "QuestionID"
        column.UniqueName = "QuestionID"
        column.SortExpression = "QuestionID"
        column.HeaderText = "QuestionID"
        ' Typed as Integer, so the column treats the value numerically, for example when sorting
        ' or filtering, rather than as text.
        column.DataType = GetType(Integer)
        ' Hidden from view but still data-bound, so each row's QuestionID stays available to page
        ' code.
        column.Visible = False
        __BuildControl__control98(column.ItemStyle)
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As System.Web.UI.LiteralControl
        ' Line break and indentation placed before the row menu inside the template cell.
        ' TemplateControl is set because the literal is built for each template instance.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 24337, 46, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control106() As Telerik.Web.UI.RadMenuItem
        Dim menuItem As New Telerik.Web.UI.RadMenuItem()
        menuItem.ApplyStyleSheetSkin(Me)
        menuItem.FocusedCssClass = "BaseColor"
        menuItem.Text = "Delete"
        menuItem.ImageUrl = "~/images/black-delete-16.png"
        ' The style is written as a raw attribute through IAttributeAccessor, so the pointer
        ' cursor is emitted as inline CSS on the item.
        CType(menuItem, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {menuItem, Nothing, 25278, 130, False})
        Return menuItem
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control105(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        ' Delete is the only child added, so the drop-down under the action icon holds that single
        ' entry.
        Dim deleteItem As Telerik.Web.UI.RadMenuItem = __BuildControl__control106()
        __ctrl.Add(deleteItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control104() As Telerik.Web.UI.RadMenuItem
        Dim menuItem As New Telerik.Web.UI.RadMenuItem()
        menuItem.ApplyStyleSheetSkin(Me)
        ' Shifts the submenu 2 pixels down and 1 pixel right of the root icon.
        menuItem.GroupSettings.OffsetY = 2
        menuItem.GroupSettings.OffsetX = 1
        ' The root item does no postback, so clicking the icon only opens the submenu and only the
        ' child item can reach the server.
        menuItem.PostBack = False
        ' The negative top margin pulls the 18-pixel icon up 2 pixels to line it up inside the
        ' grid row.
        CType(menuItem, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;")
        ' Three images give separate normal, hover and expanded looks for the same icon.
        menuItem.ImageUrl = "~/images/action3.png"
        menuItem.HoveredImageUrl = "~/images/action3_hover.png"
        menuItem.ExpandedImageUrl = "~/images/action3_expanded.png"
        ' The fixed value "RootMenu" lets click handlers tell the root icon apart from the Delete
        ' entry.
        menuItem.Value = "RootMenu"
        __BuildControl__control105(menuItem.Items)
        Me.__PageInspector_SetTraceData(New Object() {menuItem, Nothing, 24854, 704, False})
        Return menuItem
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control103(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim rootItem As Telerik.Web.UI.RadMenuItem = __BuildControl__control104()
        __ctrl.Add(rootItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control102() As Telerik.Web.UI.RadMenu
        Dim menu As New Telerik.Web.UI.RadMenu()
        ' The menu lives inside a row template, so it is tied to this page as its template
        ' control. Each row gets its own RadMenu1 instance inside that row's naming container.
        menu.TemplateControl = Me
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu1"
        menu.Skin = "Metro"
        CType(menu, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        ' Postbacks from this menu skip page validation, so a Delete click is not blocked by other
        ' invalid fields on the edit form.
        menu.CausesValidation = False
        ' Names a client-side JavaScript function that the menu calls when an item is being
        ' clicked, before any postback.
        menu.OnClientItemClicking = "onGridMenuClicked"
        ' Border, background and text are all transparent, so only the item images and the skin
        ' are seen, with no visible menu bar.
        menu.BorderColor = System.Drawing.Color.Transparent
        menu.BackColor = System.Drawing.Color.Transparent
        menu.ForeColor = System.Drawing.Color.Transparent
        ' The submenu opens on click rather than on hover.
        menu.ClickToOpen = True
        ' Expand and collapse animations last 1 millisecond, so the submenu appears and disappears
        ' almost at once.
        menu.ExpandAnimation.Duration = 1
        menu.CollapseAnimation.Duration = 1
        ' Items are added before the server ItemClick handler is attached below, and both are set
        ' before the menu is returned into the template.
        __BuildControl__control103(menu.Items)
        AddHandler menu.ItemClick, AddressOf RadMenu1_ItemClick
        Me.__PageInspector_SetTraceData(New Object() {menu, Nothing, 24383, 1305, False})
        Return menu
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control107() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 25688, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control100(ByVal __ctrl As System.Web.UI.Control)
        Dim openingLiteral As System.Web.UI.LiteralControl = __BuildControl__control101()
        Dim menu As Telerik.Web.UI.RadMenu
        Dim closingLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' Add order fixes the render order inside the cell: the spacing literals end up on either
        ' side of the menu.
        parser.AddParsedSubObject(openingLiteral)
        menu = __BuildControl__control102()
        parser.AddParsedSubObject(menu)
        closingLiteral = __BuildControl__control107()
        parser.AddParsedSubObject(closingLiteral)
    End Sub
End Class
End Namespace
