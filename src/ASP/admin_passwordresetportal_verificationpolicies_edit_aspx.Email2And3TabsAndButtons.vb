Namespace ASP
Partial Public Class admin_passwordresetportal_verificationpolicies_edit_aspx
    Inherits Global.admin_passwordresetportal_verificationpolicies_edit

    '''<summary>
    '''Control __BuildControlEnrollmentSubject2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlEnrollmentSubject2() As Global.System.Web.UI.WebControls.TextBox

        ' Builds the single-line subject box of the Email 2 tab and stores it in the page's
        ' EnrollmentSubject2 member before any property is set.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.EnrollmentSubject2 = __ctrl
        ' Applies the stylesheet theme skin through Me.Page first, so the ID, Width and MaxLength
        ' set next take precedence over skin values.
        Me.EnrollmentSubject2.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "EnrollmentSubject2"
        ' The integer 775 widens to the Double the Unit constructor takes, giving a 775px box.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(775, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxLength renders as the input's maxlength, capping typed subjects at 100 characters in
        ' the browser.
        __ctrl.MaxLength = 100
        ' Passes the five values as separate arguments in the same order as the array slots used
        ' by the Duo and PIN builders: the control, Nothing, two numbers, and False for a
        ' non-literal control.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31518, 96, False)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control130.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control130() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        ' Same text as __BuildControl__control137: it closes the subject cell and three nested
        ' tables with their rows, including two empty spacer cells in the middle row, and leaves
        ' no table open, so the editor RadPageView3 adds next renders below the subject line.
        __ctrl.Text = "
                                                        </td>
                                                    </tr>
                                                </table>
                                            </td>
                                            <td>&nbsp;</td>
                                            <td>&nbsp;</td>
                                        </tr>
                                    </table>
                                </td>
                            </tr>
                        </table>

                        "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31614, 582, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control132.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.EditorCssFile

        ' Creates the stylesheet entry for the editor's content area; the "~/" path resolves from
        ' the application root.
        Dim __ctrl As Global.Telerik.Web.UI.EditorCssFile

        __ctrl = New Global.Telerik.Web.UI.EditorCssFile
        __ctrl.Value = "~/App_Themes/EditorContentArea.css"
        ' Unlike the other builders in this file, this one returns without calling
        ' __PageInspector_SetTraceData.
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control131.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control131(ByVal __ctrl As Global.Telerik.Web.UI.EditorCssFileCollection)

        ' Adds exactly one stylesheet to the collection it receives; the caller passes
        ' EnrollmentEmail2's own CssFiles, so the file applies to that editor.
        Dim __ctrl1 As Global.Telerik.Web.UI.EditorCssFile

        ' A new EditorCssFile is built on each call, and the Email 3 editor gets its own instance
        ' through __BuildControl__control138 and __BuildControl__control139.
        __ctrl1 = Me.__BuildControl__control132()

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControlEnrollmentEmail2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlEnrollmentEmail2() As Global.Telerik.Web.UI.RadEditor

        ' Builds the rich-text editor for the Email 2 body and stores it in the page's
        ' EnrollmentEmail2 member; __BuildControlEnrollmentEmail3 applies the same settings, so
        ' the two editors stay alike only if both are changed together.
        Dim __ctrl As Global.Telerik.Web.UI.RadEditor
        __ctrl = New Global.Telerik.Web.UI.RadEditor
        Me.EnrollmentEmail2 = __ctrl
        Me.EnrollmentEmail2.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "EnrollmentEmail2"
        __ctrl.Skin = "Metro"
        ' 845 pixels wide and, on the next line, 500 pixels high.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(845, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(500, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The toolbar and new-line behaviours are chosen by casting integers to the library's enum
        ' types instead of naming members; CType accepts any integer here, so a mistyped number
        ' still compiles.
        __ctrl.ToolbarMode = CType(16, Global.Telerik.Web.UI.EditorToolbarMode)
        __ctrl.NewLineMode = CType(1, Global.Telerik.Web.UI.EditorNewLineModes)
        ' The toolbar layout comes from an XML file under App_Data, a folder the web server does
        ' not serve directly to browsers.
        __ctrl.ToolsFile = "~/App_Data/RadEditorToolbar_SS.xml"
        ' Names a client-side JavaScript function that the editor calls before running a toolbar
        ' command; that function must exist in the page's script for the hook to run.
        __ctrl.OnClientCommandExecuting = "OnClientCommandExecuting"
        ' Another integer cast, this time to the strip-formatting flags.
        __ctrl.StripFormattingOptions = CType(8, Global.Telerik.Web.UI.EditorStripFormattingOptions)
        ' Or combines two flag values, so only the Design and Preview modes are offered and the
        ' HTML source mode is left out.
        __ctrl.EditModes = Global.Telerik.Web.UI.EditModes.Design Or Global.Telerik.Web.UI.EditModes.Preview
        ' The content filters are one combined flags number cast to EditorFilters; changing a
        ' single filter means changing this whole number.
        __ctrl.ContentFilters = CType(98947, Global.Telerik.Web.UI.EditorFilters)
        ' The content stylesheet is added last, into this editor's own CssFiles collection.
        Me.__BuildControl__control131(__ctrl.CssFiles)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32196, 705, False)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control133.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control133() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        ' Closes one div after the Email 2 editor, the same text as __BuildControl__control140 in
        ' the Email 3 tab.
        __ctrl.Text = "
                    </div>
                "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32901, 46, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlRadPageView3.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadPageView3() As Global.Telerik.Web.UI.RadPageView

        ' Builds the page view for the Email 2 tab and stores it in the page's RadPageView3
        ' member: opening markup, the Label2 caption, a separator literal, the subject box, the
        ' table-closing literal, the editor and the closing div.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.RadPageView3 = __ctrl
        Me.RadPageView3.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadPageView3"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __ctrl6 As Global.Telerik.Web.UI.RadEditor
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor

        ' Each AddParsedSubObject call appends to the page view's controls, so call order is
        ' render order; the literals hold halves of tags, and reordering the calls breaks the
        ' markup.
        __parser = __ctrl

        ' Visual Basic allows a parameterless function to be called without parentheses, so this
        ' is the same call as __BuildControl__control128().
        __ctrl1 = Me.__BuildControl__control128

        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlLabel2()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control129()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlEnrollmentSubject2()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control130()
        __parser.AddParsedSubObject(__ctrl5)
        ' The editor is added after the literal that closes the tables, so it renders below the
        ' subject row rather than inside a table cell.
        __ctrl6 = Me.__BuildControlEnrollmentEmail2()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControl__control133()
        __parser.AddParsedSubObject(__ctrl7)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 30471, 2498, False)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control134.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control134() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        ' HTML comments marking where the Email 2 page view ends and the Email 3 one begins;
        ' RadMultiPage1 adds this literal between RadPageView3 and RadPageView4, and the comments
        ' reach the browser in the page source.
        __ctrl.Text = "
                <!-- End of Enrollment Email 2 Tab -->

                <!-- Beginning Enrollment Email 3 Tab -->
                "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32969, 135, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control135.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control135() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        ' Opens a 15-pixel padded div and three nested tables, ending inside the 70-pixel caption
        ' cell where Label5 goes; __BuildControl__control137 closes the tables and
        ' __BuildControl__control140 closes the div.
        __ctrl.Text = "
                    <div style=""padding: 15px;"">
                        <table cellpadding=""0"" cellspacing=""0"" style=""padding-bottom: 10px;"">
                            <tr>
                                <td>
                                    <table>
                                        <tr>
                                            <td>
                                                <table cellpadding=""0"" cellspacing=""0"">
                                                    <tr>
                                                        <td style=""height: 25px; width: 70px;"">
                                                            "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 33158, 664, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlLabel5.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel5() As Global.System.Web.UI.WebControls.Label

        ' Bold "Subject :" caption for the Email 3 subject, stored in the page's Label5 member.
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label5 = __ctrl
        Me.Label5.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label5"
        __ctrl.Text = "Subject :"
        ' Font.Bold is rendered as an inline bold style on the label's span.
        __ctrl.Font.Bold = True
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 33822, 84, False)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control136.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control136() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        ' Puts the asterisk span after the caption, then closes the caption cell and opens the
        ' 25-pixel-high cell for the subject box; the asterisk is markup only, and nothing in
        ' RadPageView4 enforces the field.
        __ctrl.Text = "<span class=""requiredField"">*</span>
                                                        </td>
                                                        <td style=""height: 25px;"">
                                                            "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 33906, 245, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlEnrollmentSubject3.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlEnrollmentSubject3() As Global.System.Web.UI.WebControls.TextBox

        ' Same 775-pixel, 100-character subject box as EnrollmentSubject2, stored in the page's
        ' EnrollmentSubject3 member.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.EnrollmentSubject3 = __ctrl
        Me.EnrollmentSubject3.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "EnrollmentSubject3"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(775, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 100
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 34151, 96, False)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control137.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control137() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        ' Closes the subject cell and the three tables opened by __BuildControl__control135,
        ' including the two empty spacer cells of the middle row, and leaves that method's padded
        ' div open for the editor.
        __ctrl.Text = "
                                                        </td>
                                                    </tr>
                                                </table>
                                            </td>
                                            <td>&nbsp;</td>
                                            <td>&nbsp;</td>
                                        </tr>
                                    </table>
                                </td>
                            </tr>
                        </table>

                        "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 34247, 582, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control139.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control139() As Global.Telerik.Web.UI.EditorCssFile

        ' A separate stylesheet entry for the Email 3 editor, with the same path as
        ' __BuildControl__control132.
        Dim __ctrl As Global.Telerik.Web.UI.EditorCssFile

        __ctrl = New Global.Telerik.Web.UI.EditorCssFile
        __ctrl.Value = "~/App_Themes/EditorContentArea.css"
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control138.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control138(ByVal __ctrl As Global.Telerik.Web.UI.EditorCssFileCollection)

        ' One entry only, added to EnrollmentEmail3's CssFiles by the caller.
        Dim __ctrl1 As Global.Telerik.Web.UI.EditorCssFile

        __ctrl1 = Me.__BuildControl__control139()

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControlEnrollmentEmail3.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlEnrollmentEmail3() As Global.Telerik.Web.UI.RadEditor

        ' Email 3 body editor, configured exactly like EnrollmentEmail2 apart from its ID and
        ' member; keep both in step when either changes.
        Dim __ctrl As Global.Telerik.Web.UI.RadEditor
        __ctrl = New Global.Telerik.Web.UI.RadEditor
        Me.EnrollmentEmail3 = __ctrl
        Me.EnrollmentEmail3.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "EnrollmentEmail3"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(845, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(500, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolbarMode = CType(16, Global.Telerik.Web.UI.EditorToolbarMode)
        __ctrl.NewLineMode = CType(1, Global.Telerik.Web.UI.EditorNewLineModes)
        __ctrl.ToolsFile = "~/App_Data/RadEditorToolbar_SS.xml"
        __ctrl.OnClientCommandExecuting = "OnClientCommandExecuting"
        __ctrl.StripFormattingOptions = CType(8, Global.Telerik.Web.UI.EditorStripFormattingOptions)
        __ctrl.EditModes = Global.Telerik.Web.UI.EditModes.Design Or Global.Telerik.Web.UI.EditModes.Preview
        ' The same combined filter number as the Email 2 editor.
        __ctrl.ContentFilters = CType(98947, Global.Telerik.Web.UI.EditorFilters)
        Me.__BuildControl__control138(__ctrl.CssFiles)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 34829, 701, False)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control140.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control140() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        ' Closes the padded div opened by __BuildControl__control135, so the whole Email 3 tab
        ' content sits inside one div.
        __ctrl.Text = "
                    </div>
                "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35530, 46, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlRadPageView4.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadPageView4() As Global.Telerik.Web.UI.RadPageView

        ' Page view for the Email 3 tab, stored in the page's RadPageView4 member and assembled in
        ' the same seven-step order as RadPageView3: opening markup, caption, asterisk literal,
        ' subject box, table closers, editor, closing div.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.RadPageView4 = __ctrl
        Me.RadPageView4.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadPageView4"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __ctrl6 As Global.Telerik.Web.UI.RadEditor
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = __ctrl

        ' Called without parentheses, which is the same as __BuildControl__control135().
        __ctrl1 = Me.__BuildControl__control135

        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlLabel5()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control136()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlEnrollmentSubject3()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control137()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControlEnrollmentEmail3()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControl__control140()
        __parser.AddParsedSubObject(__ctrl7)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 33104, 2494, False)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control141.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control141() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        ' Marks the end of the Email 3 page view in the page source; it is the last child of
        ' RadMultiPage1.
        __ctrl.Text = "
                <!-- End of Enrollment Email 3 Tab -->
                                    
                "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35598, 112, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlRadMultiPage1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage

        ' Builds the multi-page container for the tab bodies, RadPageView1 to RadPageView4
        ' separated by literal markup, and stores it in the page's RadMultiPage1 member.
        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage
        __ctrl = New Global.Telerik.Web.UI.RadMultiPage
        Me.RadMultiPage1 = __ctrl
        Me.RadMultiPage1.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPage1"
        ' SelectedIndex 0 shows the first page view, RadPageView1, when the page is first built;
        ' RadPageView4, the Email 3 tab, is the fourth page view added.
        __ctrl.SelectedIndex = 0
        ' 895 pixels wide, slightly narrower than the 900-pixel table holding Save and Cancel that
        ' MainPanel adds after it.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(895, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssClass = "multiPage"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        Dim __ctrl2 As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __ctrl6 As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        Dim __ctrl8 As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor

        ' The nine children alternate literal and page view and are appended in call order, which
        ' is the order the tabs' bodies render.
        __parser = __ctrl

        ' A parameterless function called without parentheses, the same as
        ' __BuildControl__control25().
        __ctrl1 = Me.__BuildControl__control25

        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlRadPageView1()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control120()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlRadPageView2()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control127()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControlRadPageView3()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControl__control134()
        __parser.AddParsedSubObject(__ctrl7)
        __ctrl8 = Me.__BuildControlRadPageView4()
        __parser.AddParsedSubObject(__ctrl8)
        __ctrl9 = Me.__BuildControl__control141()
        __parser.AddParsedSubObject(__ctrl9)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 4601, 31132, False)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control142.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control142() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        ' Opens a 900-pixel table with a right-aligned cell padded 8 pixels at the top; Save, a
        ' spacer and Cancel go inside it, and __BuildControl__control146 closes it.
        __ctrl.Text = "
                                                        
                <table style=""padding: 0px; width:900px;"">
                <tr><td align=""right"" style=""padding-top: 8px;"">
                    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35733, 206, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control143.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control143() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        ' The word "Save", added to SaveButton as its only child.
        __ctrl.Text = "Save"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36005, 4, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlSaveButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSaveButton() As Global.System.Web.UI.WebControls.LinkButton

        ' Builds the Save link; CausesValidation keeps its default of True, so a click runs the
        ' page validators first and ValidationSummary1 reports any failures.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.SaveButton = __ctrl
        Me.SaveButton.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "SaveButton"
        ' Shares the stLink2 class with CancelButton so both links look alike.
        __ctrl.CssClass = "stLink2"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor

        ' Through the parser, the "Save" literal supplies the link's displayed text.
        __parser = __ctrl

        __ctrl1 = Me.__BuildControl__control143

        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35939, 87, False)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control144.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control144() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        ' Line break and indentation separating the Save and Cancel links.
        __ctrl.Text = "
                    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36026, 22, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control145.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control145() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        ' The word "Cancel", added as CancelButton's displayed text.
        __ctrl.Text = "Cancel"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36141, 6, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlCancelButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCancelButton() As Global.System.Web.UI.WebControls.LinkButton

        ' Builds the Cancel link with the same style as Save and stores it in the page's
        ' CancelButton member.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.CancelButton = __ctrl
        Me.CancelButton.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CancelButton"
        __ctrl.CssClass = "stLink2"
        ' With CausesValidation False the Cancel postback skips the validators, so Cancel can be
        ' clicked while required fields are empty or invalid.
        __ctrl.CausesValidation = False
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = __ctrl

        __ctrl1 = Me.__BuildControl__control145

        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36048, 116, False)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control146.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control146() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        ' Closes the right-aligned cell, its row and the 900-pixel table opened by
        ' __BuildControl__control142.
        __ctrl.Text = " 
                </td></tr>
                </table>
        "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36164, 65, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlValidationSummary1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlValidationSummary1() As Global.System.Web.UI.WebControls.ValidationSummary

        ' Builds the summary that collects validator error messages and stores it in the page's
        ' ValidationSummary1 member.
        Dim __ctrl As Global.System.Web.UI.WebControls.ValidationSummary
        __ctrl = New Global.System.Web.UI.WebControls.ValidationSummary
        Me.ValidationSummary1 = __ctrl
        Me.ValidationSummary1.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ValidationSummary1"
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(67, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' ShowMessageBox True with ShowSummary False makes failures appear in a browser alert
        ' dialog with no inline list rendered, so the 67-pixel height has no visible list to hold.
        __ctrl.ShowMessageBox = True
        __ctrl.ShowSummary = False
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36229, 120, False)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control147.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control147() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        ' Closes two divs after the validation summary, ending the content of MainPanel.
        __ctrl.Text = "

        </div>
        </div>
       "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36349, 43, True)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControlMainPanel.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel

        ' Builds the outer Ajax panel, stored in the page's MainPanel member, that holds the
        ' header, tab strip, tab bodies, buttons and validation summary; postbacks from controls
        ' inside a RadAjaxPanel are sent as asynchronous requests that refresh the panel.
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel
        Me.MainPanel = __ctrl
        Me.MainPanel.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MainPanel"
        ' 100 percent width and height, so the panel fills its container.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"
        ' The numbered locals are not in render order: __ctrl2 to __ctrl7 are declared first but
        ' built last, and only the sequence of AddParsedSubObject calls below sets the order.
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        Dim __ctrl2 As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __ctrl6 As Global.System.Web.UI.WebControls.ValidationSummary
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        Dim __ctrl8 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        Dim __ctrl10 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl11 As Global.System.Web.UI.LiteralControl
        Dim __ctrl12 As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl13 As Global.System.Web.UI.LiteralControl
        Dim __ctrl14 As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl15 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor

        ' Order of the fifteen children: opening literal, Image2, literal, PolicyNameLabel,
        ' literal, RadTabStrip1, literal, RadMultiPage1, button-table literal, SaveButton, spacer,
        ' CancelButton, table-closing literal, ValidationSummary1, closing-div literal.
        __parser = __ctrl

        __ctrl1 = Me.__BuildControl__control16

        __parser.AddParsedSubObject(__ctrl1)
        __ctrl8 = Me.__BuildControlImage2()
        __parser.AddParsedSubObject(__ctrl8)
        __ctrl9 = Me.__BuildControl__control17()
        __parser.AddParsedSubObject(__ctrl9)
        __ctrl10 = Me.__BuildControlPolicyNameLabel()
        __parser.AddParsedSubObject(__ctrl10)
        __ctrl11 = Me.__BuildControl__control18()
        __parser.AddParsedSubObject(__ctrl11)
        ' The tab strip is added before RadMultiPage1, so the tabs render above the page views.
        __ctrl12 = Me.__BuildControlRadTabStrip1()
        __parser.AddParsedSubObject(__ctrl12)
        __ctrl13 = Me.__BuildControl__control24()
        __parser.AddParsedSubObject(__ctrl13)
        __ctrl14 = Me.__BuildControlRadMultiPage1()
        __parser.AddParsedSubObject(__ctrl14)
        __ctrl15 = Me.__BuildControl__control142()
        __parser.AddParsedSubObject(__ctrl15)
        ' Save and Cancel come only after __BuildControl__control142 has opened the right-aligned
        ' button cell, and __BuildControl__control146 closes that cell after them.
        __ctrl2 = Me.__BuildControlSaveButton()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control144()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlCancelButton()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control146()
        __parser.AddParsedSubObject(__ctrl5)
        ' The summary is placed after the button table, still inside the panel.
        __ctrl6 = Me.__BuildControlValidationSummary1()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControl__control147()
        __parser.AddParsedSubObject(__ctrl7)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 3072, 33343, False)
        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control148.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control148() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        ' Closes a single div; the whitespace around it shapes only the page source.
        __ctrl.Text = "

        </div>
         "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36415, 29, True)
        Return __ctrl

    End Function
End Class
End Namespace
