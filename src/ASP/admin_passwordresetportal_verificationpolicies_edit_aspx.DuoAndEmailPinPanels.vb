Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class admin_passwordresetportal_verificationpolicies_edit_aspx
    Inherits Global.admin_passwordresetportal_verificationpolicies_edit

    ''' <summary>
    ''' Returns a LiteralControl holding only two line breaks and indentation; it has no tags, so it
    ''' shapes only the page source, and DUODIV does not call it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control45() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        ")
        ' Dim traceData(4) creates five slots, indexes 0 through 4, because a Visual Basic array
        ' bound is the last index and not the length; every builder in this file fills all five
        ' before the call below.
        Dim traceData(4) As Object
        ' Slot 0 always holds the control just built, and slot 1 is left Nothing in every builder
        ' here; only slots 2 to 4 vary between builders.
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 13662
        traceData(3) = 28
        ' Slot 4 is True for every LiteralControl builder in this file and False for the TextBox,
        ' ImageButton, div, combo box and item builders.
        traceData(4) = True
        ' The array is handed to __PageInspector_SetTraceData before the control is returned, so
        ' the call sees the control before any parent adds it.
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control46() As LiteralControl
        ' Opens a fieldset, its padded div, a table and the first row, and stops inside an open
        ' td; the markup is well formed only once DUODIV has appended the Integration Key box and
        ' then __BuildControl__control47 and the later literals, whose text closes these tags in
        ' reverse order.
        Dim ctrl As New LiteralControl(vbCrLf &
            "                            <fieldset style=""width: 840px; height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Duo Security Two-Factor Settings</legend>" & vbCrLf &
            "                                <div style=""padding: 10px;"">" & vbCrLf &
            "                                    Enter your Duo Security Authentication API settings below." & vbCrLf &
            "                                    <br /><br />" & vbCrLf & vbCrLf &
            "                                    <table style=""border: 0px; padding: 0px;"">" & vbCrLf &
            "                                        <tr>" & vbCrLf &
            "                                            <td style=""width: 110px;""><strong>Integration Key</strong>&nbsp;:&nbsp;</td>" & vbCrLf &
            "                                            <td>")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 13722
        traceData(3) = 677
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlDuoIntegrationKey() As TextBox
        ' Builds the box for the first Duo value; DUODIV places it in the cell left open by
        ' __BuildControl__control46.
        Dim ctrl As New TextBox()
        ' The new box is stored in the page's DuoIntegrationKey member before any property is set,
        ' so other page code can read and fill it by that name once the tree is built.
        DuoIntegrationKey = ctrl
        ' The page's stylesheet theme skin is applied first, so the ID, MaxLength, Width and Text
        ' set below override whatever the skin sets for those properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ' The ID drives the rendered name and id of the input, so the posted value maps back to
        ' this box; FindControl lookups must use this same string.
        ctrl.ID = "DuoIntegrationKey"
        ' MaxLength becomes the input's maxlength attribute, which limits typing in the browser to
        ' 100 characters; this builder does not check the length of the posted value.
        ctrl.MaxLength = 100
        ' 300.0R is a Double literal, the type the Unit constructor takes; with UnitType.Pixel it
        ' renders as 300px.
        ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        ' Starts empty; any stored value has to be copied into Text after this builder runs.
        ctrl.Text = ""
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 14399
        traceData(3) = 103
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control47() As LiteralControl
        ' Closes the Integration Key cell and row, then opens the Secret Key row and leaves its
        ' value cell open for DuoSecretKey, the spacer literal and the toggle button, which DUODIV
        ' adds next.
        Dim ctrl As New LiteralControl("</td>" & vbCrLf &
            "                                        </tr>" & vbCrLf &
            "                                        <tr>" & vbCrLf &
            "                                            <td style=""width: 110px;""><strong>Secret Key</strong>&nbsp;:&nbsp;</td>" & vbCrLf &
            "                                            <td>")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 14502
        traceData(3) = 265
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlDuoSecretKey() As TextBox
        ' Same 100-character, 300-pixel box as DuoIntegrationKey, but masked and with browser
        ' autocomplete turned off.
        Dim ctrl As New TextBox()
        DuoSecretKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DuoSecretKey"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        ' In Password mode a TextBox does not write its Text into the rendered value attribute, so
        ' the box shows empty after every round trip even when Text holds a value on the server.
        ctrl.TextMode = TextBoxMode.Password
        ctrl.Text = ""
        ' AutoCompleteType.Disabled asks the browser not to offer remembered entries for this
        ' field.
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        ' Writes autocomplete="off" directly into the control's attributes through
        ' IAttributeAccessor, so the attribute is rendered exactly as given alongside the
        ' AutoCompleteType setting.
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 14767
        traceData(3) = 165
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control48() As LiteralControl
        ' Line break and indentation between DuoSecretKey and the toggle button, both inside the
        ' same open table cell.
        Dim ctrl As New LiteralControl(vbCrLf & "                                                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 14932
        traceData(3) = 50
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlToggleDuoSecretKeyButton() As ImageButton
        ' Builds the image button shown beside the secret key box; this builder sets only its look
        ' and validation behaviour and attaches no click handler.
        Dim ctrl As New ImageButton()
        ToggleDuoSecretKeyButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ToggleDuoSecretKeyButton"
        ' The "~/" prefix is resolved against the application root when rendered, so the image
        ' path holds from any folder depth.
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ' The tool tip renders as the element's title text.
        ctrl.ToolTip = "Click to toggle visibility"
        ' An ImageButton submits the form when clicked; with CausesValidation False the page
        ' validators are skipped for that submission, so it works while required fields are still
        ' blank.
        ctrl.CausesValidation = False
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 14982
        traceData(3) = 180
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control49() As LiteralControl
        ' Closes the Secret Key cell and row, then opens the API HostName row and leaves its value
        ' cell open for DuoAPIHostName.
        Dim ctrl As New LiteralControl(vbCrLf &
            "                                            </td>" & vbCrLf &
            "                                        </tr>" & vbCrLf &
            "                                        <tr>" & vbCrLf &
            "                                            <td style=""width: 110px;""><strong>API HostName</strong>&nbsp;:&nbsp;</td>" & vbCrLf &
            "                                            <td>")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 15162
        traceData(3) = 313
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlDuoAPIHostName() As TextBox
        ' Plain, unmasked 100-character, 300-pixel box like DuoIntegrationKey, stored in the
        ' page's DuoAPIHostName member.
        Dim ctrl As New TextBox()
        DuoAPIHostName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DuoAPIHostName"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        ctrl.Text = ""
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 15475
        traceData(3) = 100
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control50() As LiteralControl
        ' Closes the last cell, row, table, padded div and fieldset opened by
        ' __BuildControl__control46, so this literal must remain the final child DUODIV adds.
        Dim ctrl As New LiteralControl(vbCrLf &
            "                                            </td>" & vbCrLf &
            "                                        </tr>" & vbCrLf &
            "                                    </table>" & vbCrLf &
            "                                 </div>" & vbCrLf &
            "                            </fieldset>" & vbCrLf & vbCrLf &
            "                           ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 15575
        traceData(3) = 257
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the div with server ID DUODIV that wraps the whole Duo fieldset; its children are the
    ''' literals, boxes and button built by the methods above.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlDUODIV() As HtmlGenericControl
        ' HtmlGenericControl("div") renders a plain div element carrying the server ID, so the
        ' section can be reached as one unit.
        Dim ctrl As New HtmlGenericControl("div")
        DUODIV = ctrl
        ctrl.ID = "DUODIV"
        ' The header literal is built before the parser variable exists; only the order of the
        ' AddParsedSubObject calls below decides where it ends up.
        Dim headerLiteral As LiteralControl = __BuildControl__control46()
        Dim integrationKeyBox As TextBox
        Dim secretKeyLabel As LiteralControl
        Dim secretKeyBox As TextBox
        Dim spacerLiteral As LiteralControl
        Dim toggleButton As ImageButton
        Dim hostNameLabel As LiteralControl
        Dim hostNameBox As TextBox
        Dim footerLiteral As LiteralControl
        ' Each AddParsedSubObject call appends to the div's Controls collection, so call order is
        ' render order; the literals split tags across calls, so moving one call leaves tags
        ' unclosed or misplaced.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(headerLiteral)
        ' Resulting order, nine children: header literal, Integration Key box, Secret Key label
        ' literal, Secret Key box, spacer, toggle button, HostName label literal, HostName box,
        ' footer literal.
        integrationKeyBox = __BuildControlDuoIntegrationKey()
        parser.AddParsedSubObject(integrationKeyBox)
        secretKeyLabel = __BuildControl__control47()
        parser.AddParsedSubObject(secretKeyLabel)
        secretKeyBox = __BuildControlDuoSecretKey()
        parser.AddParsedSubObject(secretKeyBox)
        spacerLiteral = __BuildControl__control48()
        parser.AddParsedSubObject(spacerLiteral)
        toggleButton = __BuildControlToggleDuoSecretKeyButton()
        parser.AddParsedSubObject(toggleButton)
        hostNameLabel = __BuildControl__control49()
        parser.AddParsedSubObject(hostNameLabel)
        hostNameBox = __BuildControlDuoAPIHostName()
        parser.AddParsedSubObject(hostNameBox)
        footerLiteral = __BuildControl__control50()
        parser.AddParsedSubObject(footerLiteral)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 13690
        traceData(3) = 2148
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control51() As LiteralControl
        ' Whitespace only, the same text as __BuildControl__control45.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 15838
        traceData(3) = 28
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control52() As LiteralControl
        ' Opens the Email Temporary Pin Code fieldset and its padded div and ends after the "Pin
        ' Code Length" caption; the matching closing tags are in __BuildControl__control73, with
        ' TempPinCodeLength, __BuildControl__control61 and TempPinCodeExpires expected between the
        ' two.
        Dim ctrl As New LiteralControl(vbCrLf &
            "                            <fieldset style=""width: 840px; height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Email Temporary Pin Code Settings</legend>" & vbCrLf &
            "                            <div style=""padding: 10px;"">" & vbCrLf &
            "                                Please specify appropriate settings below for when one of the Email Temporary Pin Code authentication options are used." & vbCrLf &
            "                                <br /><br />" & vbCrLf &
            "                                <strong>Pin Code Length</strong>&nbsp;:&nbsp;" & vbCrLf &
            "                                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 15903
        traceData(3) = 540
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control54() As Global.Telerik.Web.UI.RadComboBoxItem
        ' First entry of the length list; Text is what the drop-down shows and Value is the string
        ' read back from the selection, and here both are "4".
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ' The stylesheet skin is applied to each item before Text and Value are set, the same
        ' order used for the controls.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "4"
        ctrl.Value = "4"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 16607
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control55() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Index 1 in the length list, value "5".
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "5"
        ctrl.Value = "5"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 16691
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control56() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Index 2, value "6"; throughout this list an item's index equals its value minus 4.
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "6"
        ctrl.Value = "6"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 16775
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control57() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Index 3, value "7".
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "7"
        ctrl.Value = "7"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 16859
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control58() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Index 4, value "8".
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "8"
        ctrl.Value = "8"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 16943
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control59() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Index 5, value "9".
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "9"
        ctrl.Value = "9"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 17027
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control60() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Last length entry, index 6, value "10", the only two-digit entry shown in the 45-pixel
        ' box.
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10"
        ctrl.Value = "10"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 17111
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control53(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control54()
        __ctrl.Add(item4)
        Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control55()
        __ctrl.Add(item5)
        Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control56()
        __ctrl.Add(item6)
        Dim item7 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control57()
        __ctrl.Add(item7)
        Dim item8 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control58()
        __ctrl.Add(item8)
        Dim item9 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control59()
        __ctrl.Add(item9)
        Dim item10 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control60()
        __ctrl.Add(item10)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlTempPinCodeLength() As Global.Telerik.Web.UI.RadComboBox
        ' Builds the drop-down for the PIN code length and stores it in the page's
        ' TempPinCodeLength member.
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        TempPinCodeLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TempPinCodeLength"
        ' The Telerik Skin is set after ApplyStyleSheetSkin, so this explicit value overrides any
        ' Skin value that comes from the stylesheet theme.
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(45.0R, UnitType.Pixel)
        ' Items are added through the combo's own Items collection after its properties are set;
        ' no item is marked Selected here.
        __BuildControl__control53(ctrl.Items)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 16443
        traceData(3) = 854
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control61() As LiteralControl
        ' Closes the length line with two line breaks and adds the "Pin Code Expires in Minute(s)"
        ' caption, which marks the values of TempPinCodeExpires as minutes.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf &
            "                                <br /><br />" & vbCrLf &
            "                                <strong>Pin Code Expires in Minute(s)</strong>&nbsp;:&nbsp;" & vbCrLf &
            "                                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 17297
        traceData(3) = 175
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control63() As Global.Telerik.Web.UI.RadComboBoxItem
        ' First expiry entry, index 0, value "1".
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "1"
        ctrl.Value = "1"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 17637
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control64() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Index 1, value "2"; throughout the expiry list an item's index equals its value minus 1.
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "2"
        ctrl.Value = "2"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 17721
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control65() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Index 2, value "3".
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "3"
        ctrl.Value = "3"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 17805
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control66() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Index 3, value "4"; a separate object from the "4" item of the length list built by
        ' __BuildControl__control54.
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "4"
        ctrl.Value = "4"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 17889
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control67() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Index 4, value "5".
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "5"
        ctrl.Value = "5"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 17973
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control68() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Index 5, value "6".
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "6"
        ctrl.Value = "6"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 18057
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control69() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Index 6, value "7".
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "7"
        ctrl.Value = "7"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 18141
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control70() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Index 7, value "8".
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "8"
        ctrl.Value = "8"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 18225
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control71() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Index 8, value "9".
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "9"
        ctrl.Value = "9"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 18309
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control72() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Index 9, value "10", the last and largest expiry entry.
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10"
        ctrl.Value = "10"
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 18393
        traceData(3) = 48
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control62(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control63()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control64()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control65()
        __ctrl.Add(item3)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control66()
        __ctrl.Add(item4)
        Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control67()
        __ctrl.Add(item5)
        Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control68()
        __ctrl.Add(item6)
        Dim item7 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control69()
        __ctrl.Add(item7)
        Dim item8 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control70()
        __ctrl.Add(item8)
        Dim item9 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control71()
        __ctrl.Add(item9)
        Dim item10 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control72()
        __ctrl.Add(item10)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlTempPinCodeExpires() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        TempPinCodeExpires = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TempPinCodeExpires"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(45.0R, UnitType.Pixel)
        ' The ten expiry items go into this combo's own collection, not the length combo's.
        __BuildControl__control62(ctrl.Items)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 17472
        traceData(3) = 1107
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control73() As LiteralControl
        ' Closes the padded div and the fieldset opened by __BuildControl__control52.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf &
            "                            </div>" & vbCrLf & vbCrLf &
            "                            </fieldset>" & vbCrLf &
            "                        ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 18579
        traceData(3) = 107
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function
End Class
End Namespace
