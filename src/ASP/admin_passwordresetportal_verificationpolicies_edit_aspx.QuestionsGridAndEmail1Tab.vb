Namespace ASP
    Partial Public Class admin_passwordresetportal_verificationpolicies_edit_aspx
        Inherits Global.admin_passwordresetportal_verificationpolicies_edit

        ''' <summary>
        ''' Builds the Actions column. Its cell content comes from __BuildControl__control100
        ''' through the item template. Filtering is switched off for it. Both header and body are
        ''' fixed at 60 pixels inside the 820-pixel grid.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control99() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            ' The delegate is not run here. CompiledBindableTemplateBuilder calls
            ' __BuildControl__control100 later, each time the grid instantiates the template for a
            ' row, and passes that row's cell as the container to fill.
            column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control100), Nothing)
            column.UniqueName = "ActionsColumn"
            column.HeaderText = "Actions"
            column.AllowFiltering = False
            column.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            ' Header and item widths use the same 60-pixel value so that the header cell and the
            ' body cells of this column agree. Change both together.
            column.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(60.0, System.Web.UI.WebControls.UnitType.Pixel)
            column.ItemStyle.Width = New System.Web.UI.WebControls.Unit(60.0, System.Web.UI.WebControls.UnitType.Pixel)
            Return column
        End Function

        ''' <summary>
        ''' Creates the literal that renders one Question cell. The arguments (2, 1) reserve two
        ''' static strings and one data-bound string. At render time the control writes static 0,
        ''' then bound 0, then static 1. Each cell therefore reads: a newline and indent, the
        ''' encoded question, then another newline and indent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control110() As System.Web.UI.DataBoundLiteralControl
            Dim literal As New System.Web.UI.DataBoundLiteralControl(2, 1)
            ' The page is set as TemplateControl so that Me.Eval in the data-binding handler
            ' resolves against the page's current data-binding context for the row.
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                                        ")
            literal.SetStaticString(1, vbCrLf & "                                                ")
            ' The handler runs only when the enclosing grid row is data-bound, not at
            ' construction. Until then the bound slot has no text.
            AddHandler literal.DataBinding, AddressOf __DataBind__control110
            ' A five-element array is handed to __PageInspector_SetTraceData: the control,
            ' Nothing, two integers and a Boolean. Every builder below repeats this same shape
            ' right before returning its control.
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 26158
            traceData(3) = 103
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Runs once per grid row while that row is data-bound. Eval("Question") reads the Question
        ''' field of the row's data item, and HtmlEncode escapes it so stored markup shows as text.
        ''' For example, "&lt;b&gt;Pet?&lt;/b&gt;" renders as
        ''' "&amp;lt;b&amp;gt;Pet?&amp;lt;/b&amp;gt;". The result fills the single bound slot
        ''' between the two whitespace strings.
        ''' </summary>
        Public Sub __DataBind__control110(sender As Object, e As EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            ' The sender is cast to the literal type, so this cast throws if the handler is ever
            ' attached to a different kind of control.
            Dim literal As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            ' For a control inside a RadGrid template column, BindingContainer is the GridItem of
            ' its row. The cast throws if the literal is placed outside a grid row.
            container = CType(literal.BindingContainer, Telerik.Web.UI.GridItem)
            literal.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Question")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Template body for the Question column. It is called once per row with that row's cell as
        ''' __ctrl. It builds a fresh data-bound literal and appends it, so each row owns a separate
        ''' literal with its own DataBinding handler.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control109(__ctrl As System.Web.UI.Control)
            Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control110()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        ''' <summary>
        ''' Question column. SortExpression "Question" is what the grid sorts on when a user clicks
        ''' the header, since AllowSorting is on for RadGrid1. The displayed text comes from the
        ''' template, not from DataField. Wrap False keeps each question on one line, so long
        ''' questions widen the column rather than break.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control108() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control109), Nothing)
            column.UniqueName = "Question"
            column.DataField = "Question"
            column.SortExpression = "Question"
            column.HeaderText = "Question"
            column.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            column.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            column.ItemStyle.Wrap = False
            Return column
        End Function

        ''' <summary>
        ''' Fills the master table's columns in display order. The grid shows the column from
        ''' __BuildControl__control95 first, then Actions, then Question. Reordering these Add calls
        ''' reorders the rendered columns.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control94(__ctrl As Telerik.Web.UI.GridColumnCollection)
            Dim firstColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control95()
            __ctrl.Add(firstColumn)
            Dim actionsColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control99()
            __ctrl.Add(actionsColumn)
            Dim questionColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control108()
            __ctrl.Add(questionColumn)
        End Sub

        ''' <summary>
        ''' Configures the grid's master table. QuestionID is registered as the data key both on the
        ''' server (DataKeyNames) and on the client (ClientDataKeyNames). Each row's QuestionID can
        ''' then be read back by row index after postback and from client script. The column
        ''' collection is filled last, after the table-level settings.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control93(__ctrl As Telerik.Web.UI.GridTableView)
            __ctrl.DataKeyNames = New String() {"QuestionID"}
            __ctrl.ClientDataKeyNames = New String() {"QuestionID"}
            __ctrl.AllowFilteringByColumn = False
            __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrevAndNumeric
            __BuildControl__control94(__ctrl.Columns)
        End Sub

        ''' <summary>
        ''' Grouping comparisons on this grid ignore letter case.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control111(__ctrl As Telerik.Web.UI.GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control113(__ctrl As Telerik.Web.UI.GridScrolling)
            __ctrl.AllowScroll = True
        End Sub

        ''' <summary>
        ''' Client-side behaviour: rows highlight on hover, rows cannot be dragged and dropped, and
        ''' scrolling is enabled through __BuildControl__control113 on the Scrolling sub-object.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control112(__ctrl As Telerik.Web.UI.GridClientSettings)
            __ctrl.EnableRowHoverStyle = True
            __ctrl.AllowRowsDragDrop = False
            __BuildControl__control113(__ctrl.Scrolling)
        End Sub

        ''' <summary>
        ''' The filter menu collapses with an OutQuint easing over a Duration of 200 milliseconds.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control115(__ctrl As Telerik.Web.UI.AnimationSettings)
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        ''' <summary>
        ''' The filter menu is skinned "Metro" to match the grid and the editor. Its collapse
        ''' animation is then configured through __BuildControl__control115.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control114(__ctrl As Telerik.Web.UI.GridFilterMenu)
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            __BuildControl__control115(__ctrl.CollapseAnimation)
        End Sub

        ''' <summary>
        ''' Builds RadGrid1, the questions list. AutoGenerateColumns is False, so only the columns
        ''' added by __BuildControl__control94 appear, whatever fields the data source carries.
        ''' Sub-objects are configured in a fixed order: master table, grouping, client settings,
        ''' then filter menu.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
            Dim grid As New Telerik.Web.UI.RadGrid()
            ' The page field is assigned before any configuration, so other page code can reach
            ' the grid through RadGrid1 as soon as this builder has run.
            RadGrid1 = grid
            ' ApplyStyleSheetSkin runs before the explicit property assignments below. Values set
            ' afterwards, such as Skin and Width, therefore take precedence over any theme skin
            ' values for the same properties.
            grid.ApplyStyleSheetSkin(Me)
            grid.ID = "RadGrid1"
            grid.AllowPaging = False
            grid.AllowSorting = True
            grid.Skin = "Metro"
            grid.AutoGenerateColumns = False
            grid.ShowStatusBar = True
            grid.EnableLinqExpressions = False
            grid.Width = New System.Web.UI.WebControls.Unit(820.0, System.Web.UI.WebControls.UnitType.Pixel)
            __BuildControl__control93(grid.MasterTableView)
            __BuildControl__control111(grid.GroupingSettings)
            __BuildControl__control112(grid.ClientSettings)
            __BuildControl__control114(grid.FilterMenu)
            Dim traceData(4) As Object
            traceData(0) = grid
            traceData(1) = Nothing
            traceData(2) = 23059
            traceData(3) = 4154
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return grid
        End Function

        ''' <summary>
        ''' Separator literal placed between the grid and the add link. It inserts a line break so
        ''' the link sits below the grid.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control116() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl("  " & vbCrLf & "                                    <br />" & vbCrLf & "                                    ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 27213
            traceData(3) = 84
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control117() As System.Web.UI.LiteralControl
            ' Text of the add link. It becomes the LinkButton's only child and is rendered as the
            ' clickable text.
            Dim literal As New System.Web.UI.LiteralControl("Add new Question")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 27394
            traceData(3) = 16
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Builds AddQuestionButton, rendered as a link with the stLink class. CausesValidation
        ''' False lets its postback skip page validation. Clicking it is therefore not blocked by
        ''' other invalid fields on the page, such as an empty required subject.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAddQuestionButton() As System.Web.UI.WebControls.LinkButton
            Dim button As New System.Web.UI.WebControls.LinkButton()
            AddQuestionButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "AddQuestionButton"
            button.CssClass = "stLink"
            button.CausesValidation = False
            Dim literal As System.Web.UI.LiteralControl = __BuildControl__control117()
            Dim parser As System.Web.UI.IParserAccessor = button
            parser.AddParsedSubObject(literal)
            Dim traceData(4) As Object
            traceData(0) = button
            traceData(1) = Nothing
            traceData(2) = 27297
            traceData(3) = 130
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return button
        End Function

        ''' <summary>
        ''' Closing markup for the questions block. It ends a div and a fieldset whose opening tags
        ''' come from an earlier literal, so the two must be kept in step when the layout changes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control118() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                </div>" & vbCrLf & "                            </fieldset>" & vbCrLf & "                                                            " & vbCrLf & "                        ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 27427
            traceData(3) = 171
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Builds QuestionsAnswersDiv, a server-side div that holds, in order: an opening literal,
        ''' the grid, a line break, the add link and a closing literal. Because it has an ID and a
        ''' page field, code can act on the whole questions block through this one control.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlQuestionsAnswersDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            QuestionsAnswersDiv = div
            div.ID = "QuestionsAnswersDiv"
            Dim openingLiteral As System.Web.UI.LiteralControl = __BuildControl__control92()
            Dim grid As Telerik.Web.UI.RadGrid
            Dim breakLiteral As System.Web.UI.LiteralControl
            Dim addButton As System.Web.UI.WebControls.LinkButton
            Dim closingLiteral As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor = div
            parser.AddParsedSubObject(openingLiteral)
            ' The grid is added right after the opening literal so it renders inside the markup
            ' that literal opens and before the break and link.
            grid = __BuildControlRadGrid1()
            parser.AddParsedSubObject(grid)
            breakLiteral = __BuildControl__control116()
            parser.AddParsedSubObject(breakLiteral)
            addButton = __BuildControlAddQuestionButton()
            parser.AddParsedSubObject(addButton)
            closingLiteral = __BuildControl__control118()
            parser.AddParsedSubObject(closingLiteral)
            Dim traceData(4) As Object
            traceData(0) = div
            traceData(1) = Nothing
            traceData(2) = 22410
            traceData(3) = 5194
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return div
        End Function

        ''' <summary>
        ''' Closes a div that was opened in markup before this point. It is appended as the last
        ''' child of RadPageView1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control119() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(" " & vbCrLf & "                    </div>" & vbCrLf & "                ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 27604
            traceData(3) = 47
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Builds RadPageView1, the verification-method tab. Render order follows the
        ''' AddParsedSubObject calls, not the order of the declarations above them. The sections
        ''' appear as: OneTimeDiv, RadiusDIV, AuthAnvilDIV, DUODIV, EmailPinDIV, PINNumberDiv,
        ''' GoogleAuthDIV, SecurIDDIV, SafeNetDIV, then QuestionsAnswersDiv. Each is followed by its
        ''' separator literal. Moving a div together with its literal moves that section on the
        ''' page.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadPageView1() As Telerik.Web.UI.RadPageView
            Dim pageView As New Telerik.Web.UI.RadPageView()
            RadPageView1 = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "RadPageView1"
            Dim openingLiteral As System.Web.UI.LiteralControl = __BuildControl__control26()
            Dim emailPinDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim literal74 As System.Web.UI.LiteralControl
            Dim pinNumberDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim literal85 As System.Web.UI.LiteralControl
            Dim googleAuthDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim literal87 As System.Web.UI.LiteralControl
            Dim securIdDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim literal89 As System.Web.UI.LiteralControl
            Dim safeNetDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim literal91 As System.Web.UI.LiteralControl
            Dim oneTimeDiv, questionsDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim literal119, literal32 As System.Web.UI.LiteralControl
            Dim radiusDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim literal41 As System.Web.UI.LiteralControl
            Dim authAnvilDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim literal45 As System.Web.UI.LiteralControl
            Dim duoDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim literal51 As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor = pageView
            parser.AddParsedSubObject(openingLiteral)
            oneTimeDiv = __BuildControlOneTimeDiv()
            parser.AddParsedSubObject(oneTimeDiv)
            literal32 = __BuildControl__control32()
            parser.AddParsedSubObject(literal32)
            radiusDiv = __BuildControlRadiusDIV()
            parser.AddParsedSubObject(radiusDiv)
            literal41 = __BuildControl__control41()
            parser.AddParsedSubObject(literal41)
            authAnvilDiv = __BuildControlAuthAnvilDIV()
            parser.AddParsedSubObject(authAnvilDiv)
            literal45 = __BuildControl__control45()
            parser.AddParsedSubObject(literal45)
            duoDiv = __BuildControlDUODIV()
            parser.AddParsedSubObject(duoDiv)
            literal51 = __BuildControl__control51()
            parser.AddParsedSubObject(literal51)
            emailPinDiv = __BuildControlEmailPinDIV()
            parser.AddParsedSubObject(emailPinDiv)
            literal74 = __BuildControl__control74()
            parser.AddParsedSubObject(literal74)
            pinNumberDiv = __BuildControlPINNumberDiv()
            parser.AddParsedSubObject(pinNumberDiv)
            literal85 = __BuildControl__control85()
            parser.AddParsedSubObject(literal85)
            googleAuthDiv = __BuildControlGoogleAuthDIV()
            parser.AddParsedSubObject(googleAuthDiv)
            literal87 = __BuildControl__control87()
            parser.AddParsedSubObject(literal87)
            securIdDiv = __BuildControlSecurIDDIV()
            parser.AddParsedSubObject(securIdDiv)
            literal89 = __BuildControl__control89()
            parser.AddParsedSubObject(literal89)
            safeNetDiv = __BuildControlSafeNetDIV()
            parser.AddParsedSubObject(safeNetDiv)
            literal91 = __BuildControl__control91()
            parser.AddParsedSubObject(literal91)
            ' The questions block is the last section in this tab, followed only by the literal
            ' that closes the surrounding div.
            questionsDiv = __BuildControlQuestionsAnswersDiv()
            parser.AddParsedSubObject(questionsDiv)
            literal119 = __BuildControl__control119()
            parser.AddParsedSubObject(literal119)
            Dim traceData(4) As Object
            traceData(0) = pageView
            traceData(1) = Nothing
            traceData(2) = 4792
            traceData(3) = 22881
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return pageView
        End Function

        ''' <summary>
        ''' Literal holding HTML comments that mark the end of the verification tab and the start of
        ''' the Enrollment Email 1 tab. These appear in the page source only. The doubled quote
        ''' inside the string renders as one quote character.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control120() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Verification Method"" Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Enrollment Email 1 Tab -->" & vbCrLf & "                ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 27673
            traceData(3) = 140
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Opens the Email 1 tab layout: a div with 15-pixel padding and three nested tables. It
        ''' stops inside a cell 25 pixels high and 70 pixels wide, where Label4 is placed next. The
        ''' tags left open here are closed by __BuildControl__control123 and
        ''' __BuildControl__control126, so any markup edit must be matched in those literals.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control121() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
                "                    <div style=""padding: 15px;"">" & vbCrLf &
                vbCrLf &
                "                        <table cellpadding=""0"" cellspacing=""0"" style=""padding-bottom: 10px;"">" & vbCrLf &
                "                            <tr>" & vbCrLf &
                "                                <td>" & vbCrLf &
                "                                    <table>" & vbCrLf &
                "                                        <tr>" & vbCrLf &
                "                                            <td>" & vbCrLf &
                "                                                <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
                "                                                    <tr>" & vbCrLf &
                "                                                        <td style=""height: 25px; width: 70px;"">" & vbCrLf &
                "                                                            ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 27867
            traceData(3) = 666
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Builds Label4, the bold "Subject :" caption for the Email 1 subject field. It sits in
        ''' the 70-pixel cell opened by the preceding literal.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel4() As System.Web.UI.WebControls.Label
            Dim label As New System.Web.UI.WebControls.Label()
            Label4 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label4"
            label.Text = "Subject :"
            label.Font.Bold = True
            Dim traceData(4) As Object
            traceData(0) = label
            traceData(1) = Nothing
            traceData(2) = 28533
            traceData(3) = 84
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return label
        End Function

        ''' <summary>
        ''' Emits the requiredField asterisk after the caption, closes the label cell, and opens the
        ''' 25-pixel-high cell that receives the subject text box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control122() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf &
                "                                                        </td>" & vbCrLf &
                "                                                        <td style=""height: 25px;"">" & vbCrLf &
                "                                                            ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 28617
            traceData(3) = 245
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Builds EnrollmentSubject1. Its 775-pixel width plus the 70-pixel caption cell adds up to
        ''' 845 pixels, the same width as the editor below, so the two rows line up. MaxLength 100
        ''' limits typing in the browser to 100 characters.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlEnrollmentSubject1() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            EnrollmentSubject1 = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "EnrollmentSubject1"
            textBox.Width = New System.Web.UI.WebControls.Unit(775.0, System.Web.UI.WebControls.UnitType.Pixel)
            textBox.MaxLength = 100
            Dim traceData(4) As Object
            traceData(0) = textBox
            traceData(1) = Nothing
            traceData(2) = 28862
            traceData(3) = 96
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return textBox
        End Function

        ''' <summary>
        ''' Closes the subject cell, its row and all three nested tables opened by
        ''' __BuildControl__control121. Two filler cells containing only a non-breaking space are
        ''' included along the way. Only the padded div is left open, for the editor that follows.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control123() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
                "                                                        </td>" & vbCrLf &
                "                                                    </tr>" & vbCrLf &
                "                                                </table>" & vbCrLf &
                "                                            </td>" & vbCrLf &
                "                                            <td>&nbsp;</td>" & vbCrLf &
                "                                            <td>&nbsp;</td>" & vbCrLf &
                "                                        </tr>" & vbCrLf &
                "                                    </table>" & vbCrLf &
                "                                </td>" & vbCrLf &
                "                            </tr>" & vbCrLf &
                "                        </table>" & vbCrLf &
                "                        " & vbCrLf &
                "                        ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 28958
            traceData(3) = 606
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' A single stylesheet entry for the editor's content area. The path is
        ''' application-relative (~), so it resolves from the site root wherever the page lives.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control125() As Telerik.Web.UI.EditorCssFile
            Dim cssFile As New Telerik.Web.UI.EditorCssFile()
            cssFile.Value = "~/App_Themes/EditorContentArea.css"
            Return cssFile
        End Function

        ''' <summary>
        ''' Adds that one stylesheet to the editor's CssFiles collection. It is styling for the
        ''' editable content, separate from the editor's Metro chrome.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control124(__ctrl As Telerik.Web.UI.EditorCssFileCollection)
            Dim cssFile As Telerik.Web.UI.EditorCssFile = __BuildControl__control125()
            __ctrl.Add(cssFile)
        End Sub

        ''' <summary>
        ''' Builds EnrollmentEmail1, the rich-text body of the first enrollment email. The toolbar
        ''' comes from the tools file under App_Data. EditModes joins Design and Preview with Or, so
        ''' only those two modes are offered. OnClientCommandExecuting names a client-side function
        ''' that the editor calls before each command. The page's script must define that function.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlEnrollmentEmail1() As Telerik.Web.UI.RadEditor
            Dim editor As New Telerik.Web.UI.RadEditor()
            EnrollmentEmail1 = editor
            editor.ApplyStyleSheetSkin(Me)
            editor.ID = "EnrollmentEmail1"
            editor.Skin = "Metro"
            editor.Width = New System.Web.UI.WebControls.Unit(845.0, System.Web.UI.WebControls.UnitType.Pixel)
            editor.Height = New System.Web.UI.WebControls.Unit(500.0, System.Web.UI.WebControls.UnitType.Pixel)
            editor.ToolbarMode = CType(16, Telerik.Web.UI.EditorToolbarMode)
            editor.NewLineMode = CType(1, Telerik.Web.UI.EditorNewLineModes)
            editor.ToolsFile = "~/App_Data/RadEditorToolbar_SS.xml"
            editor.OnClientCommandExecuting = "OnClientCommandExecuting"
            editor.StripFormattingOptions = CType(8, Telerik.Web.UI.EditorStripFormattingOptions)
            ' EditModes is a flag set. Adding another mode means OR-ing in another flag rather
            ' than replacing the value.
            editor.EditModes = Telerik.Web.UI.EditModes.Design Or Telerik.Web.UI.EditModes.Preview
            editor.ContentFilters = CType(98947, Telerik.Web.UI.EditorFilters)
            __BuildControl__control124(editor.CssFiles)
            Dim traceData(4) As Object
            traceData(0) = editor
            traceData(1) = Nothing
            traceData(2) = 29564
            traceData(3) = 701
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return editor
        End Function

        ''' <summary>
        ''' Closes the 15-pixel padded div opened by __BuildControl__control121. This ends the Email
        ''' 1 tab's content below the editor.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control126() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 30265
            traceData(3) = 46
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Builds RadPageView2, the Email 1 tab. Children are appended as: opening literal,
        ''' caption, asterisk literal, subject box, table-closing literal, editor, closing literal.
        ''' The literals carry half-open tags, so each control lands in the correct cell only while
        ''' this order is kept.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadPageView2() As Telerik.Web.UI.RadPageView
            Dim pageView As New Telerik.Web.UI.RadPageView()
            RadPageView2 = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "RadPageView2"
            Dim openingLiteral As System.Web.UI.LiteralControl = __BuildControl__control121()
            Dim subjectLabel As System.Web.UI.WebControls.Label
            Dim requiredLiteral As System.Web.UI.LiteralControl
            Dim subjectTextBox As System.Web.UI.WebControls.TextBox
            Dim tableEndLiteral As System.Web.UI.LiteralControl
            Dim emailEditor As Telerik.Web.UI.RadEditor
            Dim closingLiteral As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor = pageView
            parser.AddParsedSubObject(openingLiteral)
            subjectLabel = __BuildControlLabel4()
            parser.AddParsedSubObject(subjectLabel)
            requiredLiteral = __BuildControl__control122()
            parser.AddParsedSubObject(requiredLiteral)
            subjectTextBox = __BuildControlEnrollmentSubject1()
            parser.AddParsedSubObject(subjectTextBox)
            tableEndLiteral = __BuildControl__control123()
            parser.AddParsedSubObject(tableEndLiteral)
            emailEditor = __BuildControlEnrollmentEmail1()
            parser.AddParsedSubObject(emailEditor)
            closingLiteral = __BuildControl__control126()
            parser.AddParsedSubObject(closingLiteral)
            Dim traceData(4) As Object
            traceData(0) = pageView
            traceData(1) = Nothing
            traceData(2) = 27813
            traceData(3) = 2520
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return pageView
        End Function

        ''' <summary>
        ''' Literal holding HTML comments that mark the end of the Email 1 tab and the start of the
        ''' Email 2 tab.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control127() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Enrollment Email 1 Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Enrollment Email 2 Tab -->" & vbCrLf & "                ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 30333
            traceData(3) = 138
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Opens the Email 2 tab with the same nested-table layout as __BuildControl__control121,
        ''' minus one blank line. It likewise ends inside the 70-pixel caption cell that Label2
        ''' fills.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control128() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
                "                    <div style=""padding: 15px;"">" & vbCrLf &
                "                        <table cellpadding=""0"" cellspacing=""0"" style=""padding-bottom: 10px;"">" & vbCrLf &
                "                            <tr>" & vbCrLf &
                "                                <td>" & vbCrLf &
                "                                    <table>" & vbCrLf &
                "                                        <tr>" & vbCrLf &
                "                                            <td>" & vbCrLf &
                "                                                <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
                "                                                    <tr>" & vbCrLf &
                "                                                        <td style=""height: 25px; width: 70px;"">" & vbCrLf &
                "                                                            ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 30525
            traceData(3) = 664
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Builds Label2, the bold "Subject :" caption for the Email 2 tab. It has its own ID and
        ''' page field, distinct from Label4, so each tab's caption is a separate control.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel2() As System.Web.UI.WebControls.Label
            Dim label As New System.Web.UI.WebControls.Label()
            Label2 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label2"
            label.Text = "Subject :"
            label.Font.Bold = True
            Dim traceData(4) As Object
            traceData(0) = label
            traceData(1) = Nothing
            traceData(2) = 31189
            traceData(3) = 84
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return label
        End Function

        ''' <summary>
        ''' Same markup as __BuildControl__control122: the required asterisk, the end of the caption
        ''' cell, and the opening of the cell that holds the Email 2 subject box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control129() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf &
                "                                                        </td>" & vbCrLf &
                "                                                        <td style=""height: 25px;"">" & vbCrLf &
                "                                                            ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 31273
            traceData(3) = 245
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

    End Class
End Namespace
