Namespace ASP
    Partial Public Class admin_passwordresetportal_verificationpolicies_edit_aspx
        Inherits Global.admin_passwordresetportal_verificationpolicies_edit

        '''<summary>
        '''__BuildControl__control29 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control29() As Global.System.Web.UI.LiteralControl
            ' Builds the markup that follows the second time-based text box. It writes the unit
            ' hint, closes the inner div and fieldset that an earlier fragment of this panel
            ' opened, and then opens the counter-based fieldset with its legend, padded div, intro
            ' text and the bold look-ahead prompt. The fragment ends inside that open div, so the
            ' page is valid HTML only when the look-ahead box and the later literals follow it in
            ' this order.
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            ' Each ChrW(13) & ChrW(10) pair is a CR LF line break that keeps the markup's line
            ' layout in the page source; the browser treats it as whitespace. Doubled quotes
            ' inside the string produce single quote characters in the attributes, e.g.
            ' style="width: 840px; height: 100%;". The line continuations only split a long
            ' literal; the pieces join with nothing added, so "Counter-Ba" and "sed" render as one
            ' word.
            __ctrl = New Global.System.Web.UI.LiteralControl(" Generally 30 or 60 seconds" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <fieldset style=""width: 840px; height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <legend class=""title"">Counter-Ba" & _
                    "sed One-Time Password Settings</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        Please specify settings for HOTP (Counter-Based) One-Ti" & _
                    "me Password Authentication below - HOTP can be hardware token or software based.<" & _
                    "br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <strong>Specify the Look Ahead Window Size for " & _
                    "finding a Counter match:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

            ' Every builder here ends with this call, passing the built control as the first array
            ' element and Nothing as the second. The last element is True for each literal and
            ' False for each text box and div. It runs after every property is assigned, so it
            ' receives the control in its final state.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6172, 871, True})

            ' Returned to __BuildControlOneTimeDiv, which adds it as the fifth child of the
            ' one-time panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControlHOTPLookAheadWindowSize control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlHOTPLookAheadWindowSize() As Global.System.Web.UI.WebControls.TextBox

            ' Creates the look-ahead window text box, stores it in its page field and sets its
            ' fixed properties. The caller places it straight after the literal that prints its
            ' prompt.
            Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

            __ctrl = New Global.System.Web.UI.WebControls.TextBox

            ' The field is assigned before any other setup, so page code works with the same
            ' instance that is rendered and that receives the posted value. The page reads or
            ' writes the look-ahead setting through this field and does not search the control
            ' tree.
            Me.HOTPLookAheadWindowSize = __ctrl

            ' The skin is applied first so that the explicit ID, MaxLength, Width and Text
            ' assignments below override any value the stylesheet theme sets for those properties.
            ' Moving this call below them would let the skin values win.
            __ctrl.ApplyStyleSheetSkin(Me)

            ' The ID names the box within its naming container. Posted form data is matched back
            ' to this box by that name, so renaming it breaks any code or client script that
            ' refers to it.
            __ctrl.ID = "HOTPLookAheadWindowSize"
            ' MaxLength is rendered as the HTML maxlength attribute, so the browser stops input at
            ' 100 characters. Nothing here checks that the text is a number; a value such as "abc"
            ' is accepted as text.
            __ctrl.MaxLength = 100
            ' Unit(300.0R, Pixel) renders as a 300px width. The R suffix makes the literal a
            ' Double, which is the type this Unit constructor takes.
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' The box starts blank on every request. On a postback the posted value replaces this
            ' later in the page life cycle. A stored setting shown on first load must be assigned
            ' after this builder runs, or it is overwritten with the empty string.
            __ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7043, 109, False})

            ' Returned to __BuildControlOneTimeDiv as its sixth child.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControl__control30 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control30() As Global.System.Web.UI.LiteralControl
            ' Builds the literal between the two counter-based text boxes: the unit hint for the
            ' look-ahead box, a blank line, and the bold prompt for the default digit count
            ' applied to new user accounts. It opens and closes no container tags, so it depends
            ' on the fieldset and div opened by the fifth child still being open.
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            ' The trailing spaces after the last line break only indent the following text box in
            ' the page source; they do not change the rendered layout.
            __ctrl = New Global.System.Web.UI.LiteralControl(" Look ahead (x) number of counters to find a match" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <strong>Specify the default nu" & _
                    "mber of Digits used for the One-Time Password which will apply to new user accoun" & _
                    "ts added to Passwordstate:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

            ' Like the other literals, this is traced after its text is final.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7152, 388, True})

            ' Returned as the seventh child of the one-time panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControlHOTPDefaultOTPDigits control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlHOTPDefaultOTPDigits() As Global.System.Web.UI.WebControls.TextBox

            ' Creates the default-digits text box for the counter-based section. It mirrors the
            ' look-ahead box: the field is stored, the skin is applied, then the properties are
            ' set.
            Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

            __ctrl = New Global.System.Web.UI.WebControls.TextBox

            ' The page reaches the digit setting through this field. Leaving the assignment out
            ' would leave the field Nothing while the box still renders.
            Me.HOTPDefaultOTPDigits = __ctrl

            ' Theme values are applied here, before the explicit settings below, so the page's own
            ' values for this box take precedence.
            __ctrl.ApplyStyleSheetSkin(Me)

            ' This ID identifies the posted digit value on postback and must stay unique within
            ' the page's naming container.
            __ctrl.ID = "HOTPDefaultOTPDigits"
            ' The 100-character limit counts characters only. A digit count such as 6 or 8 needs
            ' one character, and the box also accepts longer or non-numeric text such as "12345".
            __ctrl.MaxLength = 100
            ' The box is 300 pixels wide, the same as the look-ahead box above it, so the two
            ' inputs line up in the counter-based fieldset.
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Empty until page code or posted data fills it. A saved default must be written after
            ' the control tree is built.
            __ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7540, 106, False})

            ' Returned as the eighth child of the one-time panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControl__control31 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control31() As Global.System.Web.UI.LiteralControl
            ' Ends the counter-based section. It writes the unit hint, then closes the inner div
            ' and the fieldset opened by the fifth child. As the last child of the one-time panel,
            ' it is followed only by the panel's own closing div tag, which the div control
            ' writes.
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            ' The runs of spaces and CR LF pairs after the closing fieldset tag only shape the
            ' page source before the panel's end tag.
            __ctrl = New Global.System.Web.UI.LiteralControl(" Generally 6 or 8 digits" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                             " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

            ' Traced once its text is fixed, as with every other literal here.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7646, 258, True})

            ' Returned as the ninth and last child of the one-time panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControlOneTimeDiv control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlOneTimeDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            ' Assembles the one-time password panel as a server-side div with nine children in
            ' strict alternation: literal, text box, literal and so on, ending with a literal. The
            ' literals hold partial HTML whose start and end tags pair up across siblings; for
            ' example, the fifth child closes the fieldset that the first child's markup opened.
            ' For that reason the order of the AddParsedSubObject calls is the order of the
            ' rendered markup and must not change.
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            ' HtmlGenericControl("div") renders a div tag carrying this control's ID, with its
            ' children between the start and end tags. Both fieldsets of the panel therefore sit
            ' inside one element that page code can address as a unit.
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

            ' Stored in a page field so page code can reach the whole panel, for example to set
            ' Visible. When Visible is False, neither the div nor any of its nine children is
            ' rendered.
            Me.OneTimeDiv = __ctrl
            ' The ID gives the panel a stable server-side name and a rendered id that client
            ' script or styles can target.
            __ctrl.ID = "OneTimeDiv"

            ' The cast exposes AddParsedSubObject, which for a control appends the child to its
            ' Controls collection. The children are rendered in the order they are added.
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

            ' The typed locals follow the alternation of the children: odd-numbered ones hold
            ' literal markup and even-numbered ones hold the four input boxes.
            Dim __ctrl1 As Global.System.Web.UI.LiteralControl
            Dim __ctrl2 As Global.System.Web.UI.WebControls.TextBox
            Dim __ctrl3 As Global.System.Web.UI.LiteralControl
            Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox
            Dim __ctrl5 As Global.System.Web.UI.LiteralControl
            Dim __ctrl6 As Global.System.Web.UI.WebControls.TextBox
            Dim __ctrl7 As Global.System.Web.UI.LiteralControl
            Dim __ctrl8 As Global.System.Web.UI.WebControls.TextBox
            Dim __ctrl9 As Global.System.Web.UI.LiteralControl

            ' The first four children build the time-based section. Its fieldset and inner div are
            ' left open for the fifth child to close.
            __ctrl1 = Me.__BuildControl__control27

            __parser.AddParsedSubObject(__ctrl1)

            ' Each builder also stores its text box in a page field before returning, so the field
            ' is set by the time the box is added here.
            __ctrl2 = Me.__BuildControlTOTPMaxClockDrift

            __parser.AddParsedSubObject(__ctrl2)

            __ctrl3 = Me.__BuildControl__control28

            __parser.AddParsedSubObject(__ctrl3)

            __ctrl4 = Me.__BuildControlTOTPDefaultTimeStep

            __parser.AddParsedSubObject(__ctrl4)

            ' The counter-based section starts here. The fifth child closes the time-based
            ' fieldset and opens the counter-based one, which the ninth child closes.
            __ctrl5 = Me.__BuildControl__control29

            __parser.AddParsedSubObject(__ctrl5)

            ' The look-ahead box goes between the literal holding its prompt and the literal
            ' holding its unit hint.
            __ctrl6 = Me.__BuildControlHOTPLookAheadWindowSize

            __parser.AddParsedSubObject(__ctrl6)

            __ctrl7 = Me.__BuildControl__control30

            __parser.AddParsedSubObject(__ctrl7)

            ' The digits box goes between its prompt literal and the literal that closes the
            ' counter-based fieldset.
            __ctrl8 = Me.__BuildControlHOTPDefaultOTPDigits

            __parser.AddParsedSubObject(__ctrl8)

            __ctrl9 = Me.__BuildControl__control31

            __parser.AddParsedSubObject(__ctrl9)

            ' Traced after all nine children are attached, so the panel passed to the call is
            ' complete.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4948, 2962, False})

            ' By the time this returns, OneTimeDiv and the two counter-based text-box fields have
            ' been set by the builders called above.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControl__control32 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control32() As Global.System.Web.UI.LiteralControl
            ' Whitespace-only literal made of two CR LF line breaks with indentation. It contains
            ' no tags, so it changes only the layout of the page source.
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            ' The leading spaces, line breaks and trailing indentation are kept exactly as they
            ' were parsed. They render as collapsible whitespace.
            __ctrl = New Global.System.Web.UI.LiteralControl("               " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")

            ' Traced like every other literal once its text is fixed.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7910, 71, True})

            ' Returned to whichever builder places it among the page's children.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControl__control33 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control33() As Global.System.Web.UI.LiteralControl
            ' Opens the RADIUS settings panel. It writes the fieldset with its legend and padded
            ' div, the intro sentence and the start of a borderless table. The first row contains
            ' the Server IP Address label cell, a 10px spacer cell, and an open third cell that
            ' the server IP box fills. That third cell is closed by the leading "</td>" of the
            ' next literal.
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            ' vbCrLf is the same CR LF pair that the other literals spell as ChrW(13) & ChrW(10).
            ' Here two of them start the fragment with a blank line.
            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & _
                    "                            <fieldset style=""width: 840px; height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <legend class=""title"">RADIUS Authentication Settings</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    Please specify settings for your RADIUS se" & _
                    "rver below.<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <table style=""border: 0px" & _
                    "; padding: 0px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""width: 150px; vertical-align:" & _
                    " top;""><strong>Server IP Address:</strong></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""vertical-alig" & _
                    "n: top;"">")

            ' The literal is complete at this point, and the call receives it with its full text.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8016, 777, True})

            ' Returned as the first of fifteen children of the RADIUS panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControlRADIUSServerIP control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRADIUSServerIP() As Global.System.Web.UI.WebControls.TextBox

            ' Creates the server address text box for the RADIUS table. It is stored, skinned and
            ' sized like the other boxes, but at 400 pixels wide.
            Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

            __ctrl = New Global.System.Web.UI.WebControls.TextBox

            ' Page code reads the server address from this field when saving and writes it when
            ' loading. The field must be set before the page reaches the box.
            Me.RADIUSServerIP = __ctrl

            ' The skin goes first so that the 400px width set below is not replaced by a theme
            ' width.
            __ctrl.ApplyStyleSheetSkin(Me)

            ' Posted data for the server address is bound back through this ID on postback.
            __ctrl.ID = "RADIUSServerIP"
            ' At most 100 characters can be typed in the browser. The box accepts any text;
            ' nothing here checks the address format.
            __ctrl.MaxLength = 100
            ' The RADIUS boxes are 400 pixels wide, wider than the 300-pixel boxes in the other
            ' panels.
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Blank until filled by page code after construction or by posted data on postback.
            __ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8793, 100, False})

            ' Returned as the second child of the RADIUS panel, inside the cell that the first
            ' literal left open.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControl__control34 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control34() As Global.System.Web.UI.LiteralControl
            ' Closes the server-address cell and the first row, then opens the Server Port Number
            ' row with its label cell, spacer cell and an open value cell for the port box. The
            ' label cell asks for 140px while the first row asked for 150px; because a table
            ' column takes a single width across all rows, the browser uses one width for every
            ' label.
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            ' The fragment begins with "</td>", so it is valid only directly after a box placed in
            ' a cell that an earlier literal opened.
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""width: 140px; verti" & _
                    "cal-align: top;""><strong>Server Port Number:</strong></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""width: 10px; vertical-" & _
                    "align: top;"">&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""vertical-align: top;"">")

            ' Traced once its text is final.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8893, 414, True})

            ' Returned as the third child of the RADIUS panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControlRADIUSServerPort control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRADIUSServerPort() As Global.System.Web.UI.WebControls.TextBox

            ' Creates the port text box for the second RADIUS row, set up the same way as the
            ' server address box.
            Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

            __ctrl = New Global.System.Web.UI.WebControls.TextBox

            ' Page code reads the port setting through this field. The value arrives as text and
            ' must be converted wherever it is used as a number.
            Me.RADIUSServerPort = __ctrl

            ' Applying the skin before the property assignments keeps this page's width and length
            ' settings in force.
            __ctrl.ApplyStyleSheetSkin(Me)

            ' This ID identifies the posted port value on postback.
            __ctrl.ID = "RADIUSServerPort"
            ' The limit is 100 characters, far more than a port number needs. Text such as "abc"
            ' is still accepted as typed.
            __ctrl.MaxLength = 100
            ' Width of 400 pixels, so this box lines up with the server address box above it.
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Starts empty; a stored port must be assigned after this builder runs.
            __ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9307, 102, False})

            ' Returned as the fourth child, inside the port row's open cell.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControl__control35 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control35() As Global.System.Web.UI.LiteralControl
            ' Closes the port cell and row and opens the RADIUS Secret row, again leaving its
            ' value cell open for the next box. Unlike the previous literal, it writes "</tr><tr>"
            ' on one line; the extra line break in the earlier one affects only the page source.
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            ' Each of these row literals has the same three-cell shape: label, 10px spacer, and
            ' value. The value cell is always closed by the literal that follows the box.
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </tr><tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""width: 140px; vert" & _
                    "ical-align: top;""><strong>RADIUS Secret:</strong></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""width: 10px; vertical-a" & _
                    "lign: top;"">&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""vertical-align: top;"">")

            ' Traced after the text is fixed.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9409, 367, True})

            ' Returned as the fifth child of the RADIUS panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControlRADIUSSecret control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRADIUSSecret() As Global.System.Web.UI.WebControls.TextBox

            ' Creates the text box for the RADIUS secret, placed in the third row's open value
            ' cell.
            Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

            __ctrl = New Global.System.Web.UI.WebControls.TextBox

            ' Page code reads and writes the secret through this field.
            Me.RADIUSSecret = __ctrl

            ' Theme settings are applied before the explicit ones so the explicit ones take
            ' precedence.
            __ctrl.ApplyStyleSheetSkin(Me)

            ' The posted secret is matched to this box by this ID.
            __ctrl.ID = "RADIUSSecret"
            ' The browser limits the secret to 100 characters as typed.
            __ctrl.MaxLength = 100
            ' Same 400-pixel width as the other RADIUS inputs.
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Starts empty on each request until page code or posted data fills it.
            __ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9776, 98, False})

            ' Returned as the sixth child of the RADIUS panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControl__control36 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control36() As Global.System.Web.UI.LiteralControl
            ' Closes the secret cell and row and opens the Number of Retries row with an open
            ' value cell.
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            ' No unit text follows the retries box, so this fragment and the one after it start
            ' straight with "</td>".
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </tr><tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""width: 140px; vert" & _
                    "ical-align: top;""><strong>Number of Retries:</strong></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""width: 10px; vertical-a" & _
                    "lign: top;"">&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""vertical-align: top;"">")

            ' Traced after the text is fixed.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9874, 371, True})

            ' Returned as the seventh child of the RADIUS panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControlRADIUSRetries control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRADIUSRetries() As Global.System.Web.UI.WebControls.TextBox

            ' Creates the retries text box for the fourth RADIUS row.
            Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

            __ctrl = New Global.System.Web.UI.WebControls.TextBox

            ' The retry count is read through this field as text and must be parsed wherever it is
            ' used as a number.
            Me.RADIUSRetries = __ctrl

            ' The skin is applied before the assignments below so those assignments override it.
            __ctrl.ApplyStyleSheetSkin(Me)

            ' This ID binds the posted retry count back to the box.
            __ctrl.ID = "RADIUSRetries"
            ' Characters are limited to 100. A count such as 3 fits easily, and non-numeric text
            ' is not rejected here.
            __ctrl.MaxLength = 100
            ' 400 pixels wide, matching the other rows of the table.
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Empty until filled after construction.
            __ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10245, 99, False})

            ' Returned as the eighth child of the RADIUS panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControl__control37 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control37() As Global.System.Web.UI.LiteralControl
            ' Closes the retries cell and row and opens the Send Timeout row. The value cell is
            ' left open for the timeout box.
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            ' The label text carries no unit. The unit appears after the box, at the start of the
            ' next literal.
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </tr><tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""width: 140px; vert" & _
                    "ical-align: top;""><strong>Send Timeout:</strong></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""width: 10px; vertical-al" & _
                    "ign: top;"">&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""vertical-align: top;"">")

            ' Traced after the text is fixed.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10344, 366, True})

            ' Returned as the ninth child of the RADIUS panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControlRADIUSSendTimeout control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRADIUSSendTimeout() As Global.System.Web.UI.WebControls.TextBox

            ' Creates the send timeout text box for the fifth RADIUS row.
            Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

            __ctrl = New Global.System.Web.UI.WebControls.TextBox

            ' Page code reaches the send timeout through this field.
            Me.RADIUSSendTimeout = __ctrl

            ' Theme values first, explicit values after, as with every box in this file.
            __ctrl.ApplyStyleSheetSkin(Me)

            ' The posted send timeout is bound back through this ID.
            __ctrl.ID = "RADIUSSendTimeout"
            ' Input is capped at 100 characters in the browser only.
            __ctrl.MaxLength = 100
            ' 400 pixels wide, so the box lines up with the rows above.
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Empty until a stored or posted value is applied.
            __ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10710, 103, False})

            ' Returned as the tenth child of the RADIUS panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControl__control38 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control38() As Global.System.Web.UI.LiteralControl
            ' Writes " in seconds" inside the send-timeout cell right after the box, then closes
            ' the cell and row and opens the Receive Timeout row. The leading space separates the
            ' unit from the box, so a value of 5 reads as "5 in seconds".
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            ' The unit text sits before "</td>", so it shares the cell with the box it describes;
            ' moving it past the closing tag would push it out of that cell.
            __ctrl = New Global.System.Web.UI.LiteralControl(" in seconds</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </tr><tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""width: 140p" & _
                    "x; vertical-align: top;""><strong>Receive Timeout:</strong></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""width: 10px; vert" & _
                    "ical-align: top;"">&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""vertical-align: top;"">")

            ' Traced after the text is fixed.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10813, 380, True})

            ' Returned as the eleventh child of the RADIUS panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControlRADIUSReceiveTimeout control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRADIUSReceiveTimeout() As Global.System.Web.UI.WebControls.TextBox

            ' Creates the receive timeout text box for the sixth RADIUS row.
            Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

            __ctrl = New Global.System.Web.UI.WebControls.TextBox

            ' The receive timeout is read through this field, as text.
            Me.RADIUSReceiveTimeout = __ctrl

            ' The skin is applied before the explicit properties so it cannot override them.
            __ctrl.ApplyStyleSheetSkin(Me)

            ' This ID identifies the posted receive timeout.
            __ctrl.ID = "RADIUSReceiveTimeout"
            ' The 100-character cap is enforced by the browser only.
            __ctrl.MaxLength = 100
            ' Same 400-pixel width as the send timeout box above.
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Starts blank on each request.
            __ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11193, 106, False})

            ' Returned as the twelfth child of the RADIUS panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControl__control39 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control39() As Global.System.Web.UI.LiteralControl
            ' Writes the " in seconds" unit for the receive timeout, closes that row, and opens
            ' the Time to Live (TTL) row. Its value cell is left open for the last RADIUS box.
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            ' The markup matches the previous literal except for the label. The unit belongs to
            ' the receive timeout, not to the TTL row that opens after it.
            __ctrl = New Global.System.Web.UI.LiteralControl(" in seconds</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </tr><tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""width: 140p" & _
                    "x; vertical-align: top;""><strong>Time to Live (TTL):</strong></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""width: 10px; vert" & _
                    "ical-align: top;"">&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""vertical-align: top;"">")

            ' Traced after the text is fixed.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11299, 383, True})

            ' Returned as the thirteenth child of the RADIUS panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControlRADIUSTTL control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRADIUSTTL() As Global.System.Web.UI.WebControls.TextBox

            ' Creates the TTL text box, the last input of the RADIUS table.
            Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

            __ctrl = New Global.System.Web.UI.WebControls.TextBox

            ' Page code reads and writes the TTL value through this field.
            Me.RADIUSTTL = __ctrl

            ' The skin is applied before the explicit properties.
            __ctrl.ApplyStyleSheetSkin(Me)

            ' This ID binds the posted TTL back to the box.
            __ctrl.ID = "RADIUSTTL"
            ' The browser caps input at 100 characters.
            __ctrl.MaxLength = 100
            ' 400 pixels wide, like the rest of the column.
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Empty until filled after construction.
            __ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11682, 95, False})

            ' Returned as the fourteenth child of the RADIUS panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControl__control40 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control40() As Global.System.Web.UI.LiteralControl
            ' Closes the TTL cell and row, then the table, the padded div and the RADIUS fieldset.
            ' This balances every tag that the first literal of the panel opened.
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            ' The trailing spaces after "</table>" and the indentation only affect the page
            ' source.
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </table>                       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          ")

            ' Traced after the text is fixed.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11777, 256, True})

            ' Returned as the fifteenth and last child of the RADIUS panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControlRadiusDIV control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadiusDIV() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            ' Assembles the RADIUS panel as a server-side div holding fifteen children: eight
            ' literals alternating with seven text boxes, starting and ending with a literal. Each
            ' literal closes the value cell the previous box sat in and opens the next one, so the
            ' seven boxes land in seven table rows only if this add order is kept.
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            ' A plain div element whose children are written between its start and end tags.
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

            ' Kept in a page field so the whole RADIUS panel can be shown or hidden at once
            ' through Visible.
            Me.RadiusDIV = __ctrl
            ' The ID gives the panel a fixed server-side name and rendered id.
            __ctrl.ID = "RadiusDIV"

            ' Children added through this accessor join the div's Controls collection in call
            ' order.
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

            ' Odd-numbered locals hold literal markup and even-numbered ones hold the seven input
            ' boxes.
            Dim __ctrl1 As Global.System.Web.UI.LiteralControl
            Dim __ctrl2 As Global.System.Web.UI.WebControls.TextBox
            Dim __ctrl3 As Global.System.Web.UI.LiteralControl
            Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox
            Dim __ctrl5 As Global.System.Web.UI.LiteralControl
            Dim __ctrl6 As Global.System.Web.UI.WebControls.TextBox
            Dim __ctrl7 As Global.System.Web.UI.LiteralControl
            Dim __ctrl8 As Global.System.Web.UI.WebControls.TextBox
            Dim __ctrl9 As Global.System.Web.UI.LiteralControl
            Dim __ctrl10 As Global.System.Web.UI.WebControls.TextBox
            Dim __ctrl11 As Global.System.Web.UI.LiteralControl
            Dim __ctrl12 As Global.System.Web.UI.WebControls.TextBox
            Dim __ctrl13 As Global.System.Web.UI.LiteralControl
            Dim __ctrl14 As Global.System.Web.UI.WebControls.TextBox
            Dim __ctrl15 As Global.System.Web.UI.LiteralControl

            ' This literal opens the fieldset, table and first value cell that the last literal
            ' closes.
            __ctrl1 = Me.__BuildControl__control33

            __parser.AddParsedSubObject(__ctrl1)

            ' Each text box goes between the literal that opens its value cell and the one that
            ' closes it.
            __ctrl2 = Me.__BuildControlRADIUSServerIP

            __parser.AddParsedSubObject(__ctrl2)

            __ctrl3 = Me.__BuildControl__control34

            __parser.AddParsedSubObject(__ctrl3)

            __ctrl4 = Me.__BuildControlRADIUSServerPort

            __parser.AddParsedSubObject(__ctrl4)

            __ctrl5 = Me.__BuildControl__control35

            __parser.AddParsedSubObject(__ctrl5)

            __ctrl6 = Me.__BuildControlRADIUSSecret

            __parser.AddParsedSubObject(__ctrl6)

            __ctrl7 = Me.__BuildControl__control36

            __parser.AddParsedSubObject(__ctrl7)

            __ctrl8 = Me.__BuildControlRADIUSRetries

            __parser.AddParsedSubObject(__ctrl8)

            __ctrl9 = Me.__BuildControl__control37

            __parser.AddParsedSubObject(__ctrl9)

            ' The two timeout boxes are each followed by a literal that starts with their unit
            ' text.
            __ctrl10 = Me.__BuildControlRADIUSSendTimeout

            __parser.AddParsedSubObject(__ctrl10)

            __ctrl11 = Me.__BuildControl__control38

            __parser.AddParsedSubObject(__ctrl11)

            __ctrl12 = Me.__BuildControlRADIUSReceiveTimeout

            __parser.AddParsedSubObject(__ctrl12)

            __ctrl13 = Me.__BuildControl__control39

            __parser.AddParsedSubObject(__ctrl13)

            __ctrl14 = Me.__BuildControlRADIUSTTL

            __parser.AddParsedSubObject(__ctrl14)

            ' Closing markup; nothing may be added after it inside this div without breaking the
            ' table structure.
            __ctrl15 = Me.__BuildControl__control40

            __parser.AddParsedSubObject(__ctrl15)

            ' Traced once all fifteen children are attached.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7981, 4058, False})

            ' On return, RadiusDIV and all seven RADIUS text-box fields built above are set.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControl__control41 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control41() As Global.System.Web.UI.LiteralControl
            ' Whitespace-only literal of line breaks and indentation, with no tags.
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            ' It starts directly with CR LF, unlike the other whitespace literal, which starts
            ' with spaces; both render as collapsible whitespace.
            __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                       ")

            ' Traced like the other literals.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12039, 55, True})

            ' Returned to whichever builder places it in the page.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControl__control42 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control42() As Global.System.Web.UI.LiteralControl
            ' Opens the third settings panel. It writes a fieldset with its legend and padded div,
            ' a bold prompt for the web-service URL and site ID with a format hint, and a
            ' borderless table. The first row holds a 110px label cell and an open value cell for
            ' the URL box, which the next literal closes.
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            ' The hint text inside parentheses is static help only; nothing here checks the
            ' entered URL against that format.
            __ctrl = New Global.System.Web.UI.LiteralControl("                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <fieldset style=""width: 840px; height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <legend class=""title"">AuthAnvil Two" & _
                    "-Factor Settings</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <strong>Specify your Aut" & _
                    "hAnvil Web Services URL and SiteID here:</strong> (the AuthAnvil URL is generally " & _
                    "in the format of https://yourFullyQualifiedDomain.com/AuthAnvil/sas.asmx)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
                    "                                        <table style=""border: 0px; padding: 0px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""widt" & _
                    "h: 110px;""><strong>AuthAnvil URL</strong>:&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td>")

            ' Traced after the text is fixed.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12132, 805, True})

            ' Returned as the first of five children of this panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControlAuthAnvilURL control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlAuthAnvilURL() As Global.System.Web.UI.WebControls.TextBox

            ' Creates the web-service URL text box, placed in the first row's open value cell.
            Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

            __ctrl = New Global.System.Web.UI.WebControls.TextBox

            ' Page code reads and writes the service URL through this field.
            Me.AuthAnvilURL = __ctrl

            ' The skin is applied before the explicit settings below so those settings take
            ' precedence.
            __ctrl.ApplyStyleSheetSkin(Me)

            ' The posted URL is bound back to this box through this ID.
            __ctrl.ID = "AuthAnvilURL"
            ' Because of the 100-character browser limit, an address longer than 100 characters
            ' cannot be typed in full.
            __ctrl.MaxLength = 100
            ' 300 pixels wide, matching the one-time password panel rather than the 400-pixel
            ' RADIUS boxes.
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Starts empty; a stored URL must be assigned after construction.
            __ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12937, 98, False})

            ' Returned as the second child of this panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControl__control43 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control43() As Global.System.Web.UI.LiteralControl
            ' Closes the URL cell and row and opens the site-ID row with the same 110px label cell
            ' and an open value cell.
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            ' The row uses two cells, label and value, without the spacer cell the RADIUS rows
            ' use; a non-breaking space after the colon separates the label from the box instead.
            __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    " & _
                    "                                        <td style=""width: 110px;"">" & _
                    "<strong>AuthAnvil SiteID</strong>:&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td>")

            ' Traced after the text is fixed.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13035, 265, True})

            ' Returned as the third child of this panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControlAuthAnvilSiteID control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlAuthAnvilSiteID() As Global.System.Web.UI.WebControls.TextBox

            ' Creates the site-ID text box for the second row of this panel.
            Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

            __ctrl = New Global.System.Web.UI.WebControls.TextBox

            ' The site ID is read through this field as text.
            Me.AuthAnvilSiteID = __ctrl

            ' Theme values first, explicit values after.
            __ctrl.ApplyStyleSheetSkin(Me)

            ' This ID binds the posted site ID back to the box.
            __ctrl.ID = "AuthAnvilSiteID"
            ' At most 100 characters can be typed.
            __ctrl.MaxLength = 100
            ' Same 300-pixel width as the URL box above.
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Empty until a stored or posted value is applied.
            __ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13300, 101, False})

            ' Returned as the fourth child of this panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControl__control44 control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control44() As Global.System.Web.UI.LiteralControl
            ' Closes the site-ID cell and row, then the table, the padded div and the fieldset.
            ' This balances everything the first literal of the panel opened.
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            ' The leading CR LF puts "</td>" on its own line in the page source, and the text box
            ' stays flush with its cell.
            __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         " & _
                    "                           </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          ")

            ' Traced after the text is fixed.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13401, 255, True})

            ' Returned as the fifth and last child of this panel.
            Return __ctrl
        End Function

        '''<summary>
        '''__BuildControlAuthAnvilDIV control.
        '''</summary>
        '''<remarks>
        '''Auto-generated method.
        '''</remarks>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlAuthAnvilDIV() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            ' Assembles the third settings panel as a server-side div with five children: a
            ' literal opening the table, the URL box, a literal switching rows, the site-ID box,
            ' and a literal closing everything. The literals depend on this exact order to produce
            ' balanced markup.
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            ' Rendered as a div wrapping its five children.
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

            ' Stored in a page field so the panel can be shown or hidden as one unit.
            Me.AuthAnvilDIV = __ctrl
            ' The ID gives the panel its server-side name and rendered id.
            __ctrl.ID = "AuthAnvilDIV"

            ' Children added through this accessor render in the order they are added.
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

            ' Odd-numbered locals hold literals and even-numbered ones hold the two input boxes.
            Dim __ctrl1 As Global.System.Web.UI.LiteralControl
            Dim __ctrl2 As Global.System.Web.UI.WebControls.TextBox
            Dim __ctrl3 As Global.System.Web.UI.LiteralControl
            Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox
            Dim __ctrl5 As Global.System.Web.UI.LiteralControl

            ' Opens the fieldset, table and first value cell.
            __ctrl1 = Me.__BuildControl__control42

            __parser.AddParsedSubObject(__ctrl1)

            ' The URL box fills the cell left open by the first literal.
            __ctrl2 = Me.__BuildControlAuthAnvilURL

            __parser.AddParsedSubObject(__ctrl2)

            __ctrl3 = Me.__BuildControl__control43

            __parser.AddParsedSubObject(__ctrl3)

            ' The site-ID box fills the cell left open by the third literal.
            __ctrl4 = Me.__BuildControlAuthAnvilSiteID

            __parser.AddParsedSubObject(__ctrl4)

            __ctrl5 = Me.__BuildControl__control44

            __parser.AddParsedSubObject(__ctrl5)

            ' Traced once all five children are attached.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12094, 1568, False})

            ' On return, AuthAnvilDIV and both text-box fields of this panel have been set.
            Return __ctrl
        End Function

    End Class
End Namespace
