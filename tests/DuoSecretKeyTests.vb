' The Duo secret key shows and hides, and is kept.
Public Class DuoSecretKeyTests

    <Test>
    Public Sub TheKeyTogglesAndIsKeptBySave()
        Dim page As Page = Page.OpenNew("Duo Security")
        ' AddPolicy stores each text setting as its column's name, so these column names are the
        ' stored values coming back into the form.
        Assert.That({page.Form("DuoIntegrationKey"), page.Form("DuoAPIHostName")}, [Is].EqualTo({"DuoIntegrationKey", "DuoAPIHostName"}))
        StringAssert.Contains("type=""password""", page.Tag("DuoSecretKey"))
        Assert.That(page.Form("DuoSecretKey"), [Is].EqualTo("DuoSecretKey"))

        ' Click posts the button's .x and .y fields, as a browser does for an image input. The key
        ' must come back in the form after each toggle, in either input type.
        Dim shown As Page = page.Click("ToggleDuoSecretKeyButton")
        StringAssert.Contains("type=""text""", shown.Tag("DuoSecretKey"))
        Assert.That(shown.Form("DuoSecretKey"), [Is].EqualTo("DuoSecretKey"))

        Dim hidden As Page = shown.Click("ToggleDuoSecretKeyButton")
        StringAssert.Contains("type=""password""", hidden.Tag("DuoSecretKey"))
        Assert.That(hidden.Form("DuoSecretKey"), [Is].EqualTo("DuoSecretKey"))

        ' Only the host name changes, so the last checks show that Save stores the edit and keeps
        ' the key that went through two toggles.
        hidden.Form("DuoAPIHostName") = "api.example.test"
        hidden.PostBack("SaveButton")
        Assert.That(Site.StoredPolicy(1)("DuoSecretKey"), [Is].EqualTo("DuoSecretKey"))
        Assert.That(Site.StoredPolicy(1)("DuoAPIHostName"), [Is].EqualTo("api.example.test"))
    End Sub

End Class
