' The site for the tests: start.sh serves a temporary copy of the web root on a free loopback port, once for
' all tests; each test writes its own data into that copy's App_Data before it opens the page.
<SetUpFixture>
Public Class Site
    ''' <summary>
    ''' The temporary copy of src that the server runs from, shared by all tests, which write their
    ''' data file into its App_Data.
    ''' </summary>
    Public Shared Root As String
    ''' <summary>
    ''' The page's address on the chosen port, set by Start; Url appends the policy id to it.
    ''' </summary>
    Private Shared Address As String
    Private Shared Server As Process

    ''' <summary>
    ''' Two folders above the test output folder, where src and start.sh are found.
    ''' </summary>
    Private Shared ReadOnly Property Repository As String
        Get
            Return Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "..", ".."))
        End Get
    End Property

    ''' <summary>
    ''' The data file the site reads: Store replaces it whole and Stored reads it back.
    ''' </summary>
    Private Shared ReadOnly Property DataFile As String
        Get
            Return Path.Combine(Root, "App_Data", "VerificationPolicies.xml")
        End Get
    End Property

    <OneTimeSetUp>
    Public Sub Start()
        ' A GUID in "N" form, 32 hex digits without dashes, keeps each run's folder apart.
        Root = Path.Combine(Path.GetTempPath(), "site-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Root)
        ' Copying "src/." puts the contents of src, not the folder itself, into Root. The call is
        ' waited on, so the files exist before the server starts.
        Process.Start("cp", $"-r ""{Path.Combine(Repository, "src")}/."" ""{Root}""").WaitForExit()
        ' Port 0 lets the system pick a free loopback port. The listener only learns that number
        ' and is stopped, so the server can bind it.
        Dim listener As New Sockets.TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Address = $"http://127.0.0.1:{port}/admin/passwordresetportal/verificationpolicies/edit.aspx"

        Server = StartServer(port)
        ' Ready once ASP.NET answers; nginx answers 502 while the Mono server starts.
        Dim deadline As Date = Date.Now.AddMinutes(3)
        ' Status is fetched up to twice per pass, and 0 means nothing listens yet. Polling every
        ' 500 ms for 3 minutes allows about 360 passes, and a server process that has exited ends
        ' the wait with the exception at once.
        Do While Status(Address) = 0 OrElse Status(Address) = 502
            If Date.Now > deadline OrElse Server.HasExited Then Throw New Exception("The site did not start.")
            Threading.Thread.Sleep(500)
        Loop
    End Sub

    ' start.sh, serving the temporary web root on this port.
    Public Shared Function StartServer(port As Integer) As Process
        ' UseShellExecute must be False for EnvironmentVariables to reach the process. PORT and
        ' WEB_ROOT hand the port and Root to start.sh.
        Dim start As New ProcessStartInfo("bash", $"""{Path.Combine(Repository, "start.sh")}""") With {.UseShellExecute = False}
        start.EnvironmentVariables("PORT") = port.ToString()
        start.EnvironmentVariables("WEB_ROOT") = Root
        Return Process.Start(start)
    End Function

    <OneTimeTearDown>
    Public Sub [Stop]()
        ' The script gets a termination signal and up to 30 seconds to exit before the folder it
        ' served is deleted.
        Process.Start("kill", "-TERM " & Server.Id).WaitForExit()
        Server.WaitForExit(30000)
        Directory.Delete(Root, True)
    End Sub

    Private Shared Function Client() As WebClient
        ' A new client per request, decoding responses as UTF-8.
        Return New WebClient() With {.Encoding = Text.Encoding.UTF8}
    End Function

    Public Shared Function Url(policyID As Integer) As String
        ' For example, policy 2 gives Address followed by "?VerificationPolicyID=2".
        Return Address & "?VerificationPolicyID=" & policyID
    End Function

    ' The HTTP status of a GET, 0 where nothing answers.
    Public Shared Function Status(url As String) As Integer
        ' DownloadString either returns, counted as 200, or throws a WebException. With a
        ' response, the exception carries its status, such as 500; without one, as when the port
        ' refuses connections, the result is 0.
        Try
            Client().DownloadString(url)
            Return 200
        Catch failure As WebException When failure.Response IsNot Nothing
            Return CInt(CType(failure.Response, HttpWebResponse).StatusCode)
        Catch failure As WebException
            Return 0
        End Try
    End Function

    Public Shared Function [Get](url As String) As String
        Return Client().DownloadString(url)
    End Function

    Public Shared Function Post(url As String, form As NameValueCollection) As String
        ' UploadValues posts the fields URL-encoded, as a browser form does, and the reply bytes
        ' are decoded as UTF-8.
        Return Text.Encoding.UTF8.GetString(Client().UploadValues(url, form))
    End Function

    ' The shipped file's schema, without its rows.
    Public Shared Function NewData() As DataSet
        Dim data As New DataSet()
        ' Read from the repository's src, not the served copy, so data left by an earlier test
        ' never comes in. Clear drops every row but keeps the tables, columns and keys.
        data.ReadXml(Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "src", "App_Data", "VerificationPolicies.xml"))
        data.Clear()
        Return data
    End Function

    ' A policy of the given method whose settings are their column's name, but for the combo boxes' "5".
    Public Shared Function AddPolicy(data As DataSet, policyID As Integer, method As String) As DataRow
        ' For example, a string column RADIUSServerPort gets "RADIUSServerPort", while columns of
        ' other types keep their defaults unless set below.
        Dim policy As DataRow = data.Tables("VerificationPolicy").NewRow()
        For Each column As DataColumn In policy.Table.Columns
            If column.DataType Is GetType(String) Then policy(column) = column.ColumnName
        Next
        policy("VerificationPolicyID") = policyID
        policy("VerificationMethod") = method
        For Each combo As String In {"TempPinCodeLength", "TempPinCodeExpires", "PinCodeLength"}
            policy(combo) = "5"
        Next
        data.Tables("VerificationPolicy").Rows.Add(policy)
        Return policy
    End Function

    Public Shared Sub AddQuestion(data As DataSet, questionID As Integer, policyID As Integer, question As String)
        ' Values go in column order (question id, policy id, text), so the schema's Question table
        ' must list its columns in that order.
        data.Tables("Question").Rows.Add(questionID, policyID, question)
    End Sub

    Public Shared Sub Store(data As DataSet)
        ' WriteSchema puts the schema in the file, so Stored can rebuild column types and the
        ' primary key that Rows.Find needs.
        data.WriteXml(DataFile, XmlWriteMode.WriteSchema)
    End Sub

    Public Shared Function Stored() As DataSet
        Dim data As New DataSet()
        data.ReadXml(DataFile)
        Return data
    End Function

    Public Shared Function StoredPolicy(policyID As Integer) As DataRow
        ' Find looks up by the primary key and gives Nothing for an unknown id.
        Return Stored().Tables("VerificationPolicy").Rows.Find(policyID)
    End Function
End Class

' The page as a browser holds it: its HTML and what its form would post.
Public Class Page
    Public ReadOnly Html As String
    ''' <summary>
    ''' Field name to the value a browser would post. PostBack and Click add to it in place, so a
    ''' later submit of the same Page posts those fields again.
    ''' </summary>
    Public ReadOnly Form As New Dictionary(Of String, String)
    Private ReadOnly PolicyID As Integer

    ' A tag's attributes, where a quoted value may hold a ">".
    Private Const TagBody As String = "((?:[^>""]|""[^""]*"")*)"

    Private Sub New(policyID As Integer, html As String)
        Me.PolicyID = policyID
        Me.Html = html
        ' Every named input is posted with its value, or "" without one. Image inputs are left
        ' out, since a browser sends them only when clicked, as Click does.
        For Each tag As Match In Regex.Matches(html, "<input" & TagBody & ">")
            Dim attributes As Dictionary(Of String, String) = AttributesOf(tag.Groups(1).Value)
            If attributes.ContainsKey("name") AndAlso Not (attributes.ContainsKey("type") AndAlso attributes("type") = "image") Then
                Form(attributes("name")) = If(attributes.ContainsKey("value"), attributes("value"), "")
            End If
        Next
        ' Unnamed selects, such as an editor's Insert Variable list, are not posted. Otherwise the
        ' option marked selected, else the first option, gives the value.
        For Each tag As Match In Regex.Matches(html, "<select" & TagBody & ">(.*?)</select>", RegexOptions.Singleline)
            Dim attributes As Dictionary(Of String, String) = AttributesOf(tag.Groups(1).Value)
            If Not attributes.ContainsKey("name") Then Continue For
            Dim options As List(Of Dictionary(Of String, String)) = Regex.Matches(tag.Groups(2).Value, "<option" & TagBody & ">").Cast(Of Match)().Select(Function(o) AttributesOf(o.Groups(1).Value)).ToList()
            Form(attributes("name")) = If(options.FirstOrDefault(Function(o) o.ContainsKey("selected")), options.First())("value")
        Next
        ' One newline right after the opening textarea tag is dropped, as HTML parsing does, and
        ' the text is decoded, such as &lt;p&gt; back to <p>.
        For Each tag As Match In Regex.Matches(html, "<textarea" & TagBody & ">\r?\n?(.*?)</textarea>", RegexOptions.Singleline)
            Form(AttributesOf(tag.Groups(1).Value)("name")) = WebUtility.HtmlDecode(tag.Groups(2).Value)
        Next
    End Sub

    Private Shared Function AttributesOf(tag As String) As Dictionary(Of String, String)
        ' Each name or name="value" pair is taken in turn. For example, name="a$b" value="x&amp;y"
        ' selected gives a$b, x&y and an empty value for selected. A repeated name keeps its first
        ' value.
        Return Regex.Matches(tag, "([\w.$-]+)(?:=""([^""]*)"")?").Cast(Of Match)().
            GroupBy(Function(a) a.Groups(1).Value).ToDictionary(Function(a) a.Key, Function(a) WebUtility.HtmlDecode(a.First().Groups(2).Value))
    End Function

    Public Shared Function Open(policyID As Integer) As Page
        Return New Page(policyID, Site.Get(Site.Url(policyID)))
    End Function

    ' Stores policy 1 of the method, alone, and opens it.
    Public Shared Function OpenNew(method As String) As Page
        Dim data As DataSet = Site.NewData()
        Site.AddPolicy(data, 1, method)
        Site.Store(data)
        Return Open(1)
    End Function

    ' Posts the form back as __doPostBack does for a link or a menu item.
    Public Function PostBack(target As String, Optional argument As String = "") As Page
        Form("__EVENTTARGET") = target
        Form("__EVENTARGUMENT") = argument
        Return Submit()
    End Function

    ' A click on an image button.
    Public Function Click(imageButton As String) As Page
        Form(imageButton & ".x") = "1"
        Form(imageButton & ".y") = "1"
        Return Submit()
    End Function

    Public Function Submit() As Page
        Dim values As New NameValueCollection()
        For Each field As KeyValuePair(Of String, String) In Form
            values.Add(field.Key, field.Value)
        Next
        ' Posts to the page's own URL with the same policy id, as the page's form would.
        Return New Page(PolicyID, Site.Post(Site.Url(PolicyID), values))
    End Function

    ' The tag of the element with this id.
    Public Function Tag(id As String) As String
        ' The whole of the first tag, of any element, whose attributes hold id="…" after a space,
        ' so tests can check attributes such as its type.
        Return Regex.Match(Html, "<\w+" & TagBody & " id=""" & id & """" & TagBody & ">").Value
    End Function

    ' The texts of the grid's Question column.
    Public Function Questions() As String()
        ' Relies on the Question cells' style ending in white-space:nowrap; each cell's text is
        ' trimmed and HTML-decoded.
        Return Regex.Matches(Html, "white-space:nowrap;"">\s*(.*?)\s*</td>", RegexOptions.Singleline).Cast(Of Match)().
            Select(Function(m) WebUtility.HtmlDecode(m.Groups(1).Value)).ToArray()
    End Function
End Class
