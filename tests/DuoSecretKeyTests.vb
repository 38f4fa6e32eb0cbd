' Job 5: the Duo secret key shows and hides, and is kept.
Public Class DuoSecretKeyTests

    <Test>
    Public Sub TheKeyTogglesAndIsKeptBySave()
        Dim data As DataSet = Site.NewData()
        Site.AddPolicy(data, 1, "Duo Security")("DuoSecretKey") = "s3cret"
        Site.Store(data)

        Dim page As Page = Page.Open(1)
        Assert.That({page.Form("DuoIntegrationKey"), page.Form("DuoAPIHostName")}, [Is].EqualTo({"DuoIntegrationKey", "DuoAPIHostName"}))
        StringAssert.Contains("type=""password""", page.Tag("DuoSecretKey"))
        Assert.That(page.Form("DuoSecretKey"), [Is].EqualTo("s3cret"))

        Dim shown As Page = page.Click("ToggleDuoSecretKeyButton")
        StringAssert.Contains("type=""text""", shown.Tag("DuoSecretKey"))
        Assert.That(shown.Form("DuoSecretKey"), [Is].EqualTo("s3cret"))

        Dim hidden As Page = shown.Click("ToggleDuoSecretKeyButton")
        StringAssert.Contains("type=""password""", hidden.Tag("DuoSecretKey"))
        Assert.That(hidden.Form("DuoSecretKey"), [Is].EqualTo("s3cret"))

        hidden.Form("DuoAPIHostName") = "api.example.test"
        hidden.PostBack("SaveButton")
        Assert.That(Site.StoredPolicy(1)("DuoSecretKey"), [Is].EqualTo("s3cret"))
        Assert.That(Site.StoredPolicy(1)("DuoAPIHostName"), [Is].EqualTo("api.example.test"))
    End Sub

End Class
