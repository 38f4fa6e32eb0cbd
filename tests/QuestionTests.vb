' The security questions of a policy, deleted through a row's menu and added.
Public Class QuestionTests

    ''' <summary>
    ''' Policy 1 gets questions 1 to 3 and policy 2 gets question 9. The checks can then see that
    ''' deletes and adds touch only policy 1, and that new ids count past other policies' ids.
    ''' </summary>
    Private Shared Sub StoreThreeQuestions()
        Dim data As DataSet = Site.NewData()
        Site.AddPolicy(data, 1, "Questions and Answers")
        Site.AddQuestion(data, 1, 1, "First?")
        Site.AddQuestion(data, 2, 1, "Second?")
        Site.AddQuestion(data, 3, 1, "Third?")
        Site.AddQuestion(data, 9, 2, "A question of another policy?")
        Site.Store(data)
    End Sub

    Private Shared Function StoredQuestions() As String()
        ' One "id policy text" string per stored row in file order, such as "9 2 A question of
        ' another policy?", so id, owner and text are compared at once.
        Return Site.Stored().Tables("Question").Rows.Cast(Of DataRow)().Select(Function(q) $"{q("QuestionID")} {q("VerificationPolicyID")} {q("Question")}").ToArray()
    End Function

    <Test>
    Public Sub DeleteInARowsMenuRemovesThatQuestion()
        StoreThreeQuestions()
        Dim page As Page = Page.Open(1)
        ' Match (1) is the second menu link that calls onGridMenuClicked, the second row's. Its
        ' __doPostBack target and argument are posted as the browser would once the client handler
        ' lets the click through. Quotes appear as &#39; because the onclick attribute is
        ' HTML-encoded.
        Dim secondRow As Match = Regex.Matches(page.Html, "RadMenu_click\(this, &#39;onGridMenuClicked&#39;, function \(\) { __doPostBack\(&#39;(.+?)&#39;,&#39;(.+?)&#39;\)")(1)

        Dim answer As Page = page.PostBack(secondRow.Groups(1).Value, secondRow.Groups(2).Value)

        Assert.That(answer.Questions(), [Is].EqualTo({"First?", "Third?"}))
        Assert.That(StoredQuestions(), [Is].EqualTo({"1 1 First?", "3 1 Third?", "9 2 A question of another policy?"}))
    End Sub

    <Test>
    Public Sub AddStoresTheAnsweredQuestionAndNothingForAnEmptyAnswer()
        StoreThreeQuestions()
        Dim page As Page = Page.Open(1)
        StringAssert.Contains("prompt(", page.Tag("AddQuestionButton"))

        ' The spaces around the text are expected to be trimmed. The new question gets id 10, one
        ' past the highest stored id 9, though policy 1's own highest is 3.
        page.Form("NewQuestion") = " Your favourite book? "
        Dim answer As Page = page.PostBack("AddQuestionButton")
        ' A second post from the same answer page, now with an empty question, must leave the
        ' store at 5 rows; the page it returns is not checked.
        answer.Form("NewQuestion") = ""
        answer.PostBack("AddQuestionButton")

        Assert.That(answer.Questions(), [Is].EqualTo({"First?", "Second?", "Third?", "Your favourite book?"}))
        Assert.That(StoredQuestions().Last(), [Is].EqualTo("10 1 Your favourite book?"))
        Assert.That(StoredQuestions().Length, [Is].EqualTo(5))
    End Sub

End Class
