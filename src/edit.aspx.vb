Partial Class admin_passwordresetportal_verificationpolicies_edit
    Inherits System.Web.UI.Page

    ' The compiled page sets this in FrameworkInitialize, and Mono's System.Web has no Control.ValidateRequestMode.
    ' web.config validates requests in 2.0 mode, under which only a page that asks for it is validated.
    Public Shadows Property ValidateRequestMode As ValidateRequestMode

    Private ReadOnly Policies As New DataSet()
    Private Policy As DataRow

    Private ReadOnly Property DataFile As String
        Get
            Return Server.MapPath("~/App_Data/VerificationPolicies.xml")
        End Get
    End Property

    ' The policy is found before the page's own processing, which would answer any exception with a 500.
    Public Overrides Sub ProcessRequest(context As HttpContext)
        Policies.ReadXml(DataFile)
        Dim policyID As Integer
        If Integer.TryParse(context.Request.QueryString("VerificationPolicyID"), policyID) Then Policy = Policies.Tables("VerificationPolicy").Rows.Find(policyID)
        If Policy Is Nothing Then Throw New HttpException(404, "The Verification Policy was not found.")
        MyBase.ProcessRequest(context)
    End Sub

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Only the panel of the policy's verification method is shown.
        Dim panels As New Dictionary(Of String, Control) From {
            {"Questions and Answers", QuestionsAnswersDiv}, {"Email Temporary Pin Code", EmailPinDIV},
            {"PIN Number", PINNumberDiv}, {"One-Time Password", OneTimeDiv}, {"RADIUS", RadiusDIV},
            {"AuthAnvil", AuthAnvilDIV}, {"Duo Security", DUODIV}, {"Google Authenticator", GoogleAuthDIV},
            {"SecurID", SecurIDDIV}, {"SafeNet", SafeNetDIV}}
        For Each panel As KeyValuePair(Of String, Control) In panels
            panel.Value.Visible = panel.Key = CStr(Policy("VerificationMethod"))
        Next

        AddQuestionButton.OnClientClick = "var question = prompt('Please enter the new Question:', ''); if (!question) return false; " &
            "$('<input type=""hidden"" name=""NewQuestion"" />').val(question).appendTo('#form1');"
        If Not IsPostBack Then ShowPolicy()
    End Sub

    ' Shows the policy as stored.
    Private Sub ShowPolicy()
        PolicyNameLabel.Text = HttpUtility.HtmlEncode(CStr(Policy("PolicyName")))
        PolicyName.Text = CStr(Policy("PolicyName"))
        For Each field As Control In Fields(RadMultiPage1)
            FieldValue(field) = Policy(field.ID).ToString()
        Next
    End Sub

    ' The controls of the tabs that show the policy's settings, each named as its column; those of hidden panels
    ' are left out.
    Private Iterator Function Fields(parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            If Not child.Visible Then Continue For
            If child.ID IsNot Nothing AndAlso Policy.Table.Columns.Contains(child.ID) Then Yield child
            For Each field As Control In Fields(child)
                Yield field
            Next
        Next
    End Function

    ' What a field shows: a text box's text, a combo box's selected value or an editor's HTML.
    Private Property FieldValue(field As Control) As String
        Get
            If TypeOf field Is RadComboBox Then Return CType(field, RadComboBox).SelectedValue
            If TypeOf field Is RadEditor Then Return CType(field, RadEditor).Content
            Return CType(field, TextBox).Text
        End Get
        Set(value As String)
            If TypeOf field Is RadComboBox Then
                CType(field, RadComboBox).SelectedValue = value
            ElseIf TypeOf field Is RadEditor Then
                CType(field, RadEditor).Content = value
            Else
                CType(field, TextBox).Text = value
            End If
        End Set
    End Property

    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        ' The subjects are required (the page marks them *). A ValidationSummary shows its message box for
        ' client-side validation only, so this server-side check shows its own.
        Dim subjects As TextBox() = {EnrollmentSubject1, EnrollmentSubject2, EnrollmentSubject3}
        Dim missing As New List(Of String)
        For index As Integer = 0 To subjects.Length - 1
            If subjects(index).Text.Trim() = "" Then missing.Add($"Please specify the Subject of Enrollment Email {index + 1}.")
        Next
        If missing.Count > 0 Then
            ClientScript.RegisterStartupScript(GetType(Page), "missing", $"alert({HttpUtility.JavaScriptStringEncode(String.Join(vbLf, missing), True)});", True)
            Return
        End If
        For Each field As Control In Fields(RadMultiPage1)
            Policy(field.ID) = FieldValue(field)
        Next
        Policies.WriteXml(DataFile, XmlWriteMode.WriteSchema)
    End Sub

    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        ShowPolicy()
    End Sub

    Protected Sub ToggleDuoSecretKeyButton_Click(sender As Object, e As ImageClickEventArgs) Handles ToggleDuoSecretKeyButton.Click
        DuoSecretKey.TextMode = If(DuoSecretKey.TextMode = TextBoxMode.Password, TextBoxMode.SingleLine, TextBoxMode.Password)
    End Sub

    ' A password box does not render its value: the key goes to the browser as an attribute, so that a postback
    ' that did not retype it keeps it.
    Protected Sub Page_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        DuoSecretKey.Attributes.Remove("value")
        If DuoSecretKey.TextMode = TextBoxMode.Password Then DuoSecretKey.Attributes("value") = DuoSecretKey.Text
    End Sub

    Protected Sub RadGrid1_NeedDataSource(sender As Object, e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = New DataView(Policies.Tables("Question"), "VerificationPolicyID = " & CInt(Policy("VerificationPolicyID")), "QuestionID", DataViewRowState.CurrentRows)
    End Sub

    ' The Delete item of the menu in a question's row.
    Protected Sub RadMenu1_ItemClick(sender As Object, e As RadMenuEventArgs)
        Dim row As GridDataItem = CType(CType(sender, Control).NamingContainer, GridDataItem)
        Policies.Tables("Question").Rows.Find(row.GetDataKeyValue("QuestionID"))?.Delete()
        Policies.WriteXml(DataFile, XmlWriteMode.WriteSchema)
        RadGrid1.Rebind()
    End Sub

    ' The button's script asks for the question and posts it as NewQuestion.
    Protected Sub AddQuestionButton_Click(sender As Object, e As EventArgs) Handles AddQuestionButton.Click
        Dim question As String = Request.Form("NewQuestion")
        If String.IsNullOrWhiteSpace(question) Then Return
        Dim questions As DataTable = Policies.Tables("Question")
        Dim lastID As Object = questions.Compute("MAX(QuestionID)", "")
        questions.Rows.Add(If(IsDBNull(lastID), 0, CInt(lastID)) + 1, Policy("VerificationPolicyID"), question.Trim())
        Policies.WriteXml(DataFile, XmlWriteMode.WriteSchema)
        RadGrid1.Rebind()
    End Sub

End Class
