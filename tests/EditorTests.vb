' Each enrollment e-mail's editor offers the "Insert Variable" entries of its tools file to the page's
' OnClientCommandExecuting; an inserted variable is stored by Save like typed text (SaveTests).
Public Class EditorTests

    <Test>
    Public Sub EachEditorOffersTheVariablesOfTheToolsFile()
        Dim page As Page = Page.OpenNew("SecurID")
        Dim tools As New Xml.XmlDocument()
        tools.Load(Path.Combine(Site.Root, "App_Data", "RadEditorToolbar_SS.xml"))
        Dim variables As String() = tools.SelectNodes("//tool[@name='Insert Variable']/item/@value").Cast(Of Xml.XmlNode)().Select(Function(v) v.Value).ToArray()

        Assert.That(variables, [Is].Not.Empty)
        For Each editor As String In {"EnrollmentEmail1", "EnrollmentEmail2", "EnrollmentEmail3"}
            Dim tool As String = Regex.Match(page.Html, "<div id=""" & editor & """.*?</select>", RegexOptions.Singleline).Value
            StringAssert.Contains("<select title=""Insert Variable"" onchange=""RadEditor_command(this, &#39;OnClientCommandExecuting&#39;)"">", tool)
            Assert.That(Regex.Matches(tool, "value=""(\[.*?\])""").Cast(Of Match)().Select(Function(m) m.Groups(1).Value), [Is].EqualTo(variables))
        Next
    End Sub

End Class
