' Save stores what every tab shows, when the three subjects are there; Cancel discards edits.
Public Class SaveTests

    <Test>
    Public Sub SaveStoresTheFieldsOfEveryTab()
        Dim data As DataSet = Site.NewData()
        Site.AddPolicy(data, 1, "One-Time Password")
        Site.AddPolicy(data, 2, "Email Temporary Pin Code")
        Site.Store(data)

        ' Fields from several tabs of policy 1 go in one post, and the e-mail body is HTML holding
        ' a variable, expected back exactly as typed.
        Dim page As Page = Page.Open(1)
        page.Form("TOTPMaxClockDrift") = "90"
        page.Form("EnrollmentSubject2") = "Enroll now"
        page.Form("EnrollmentEmail3") = "<p>Dear [FirstName],</p>"
        page.PostBack("SaveButton")
        Dim pinCode As Page = Page.Open(2)
        pinCode.Form("TempPinCodeExpires") = "9"
        pinCode.PostBack("SaveButton")

        Dim policy As DataRow = Site.StoredPolicy(1)
        Assert.That({policy("TOTPMaxClockDrift"), policy("EnrollmentSubject2"), policy("EnrollmentEmail3")}, [Is].EqualTo({"90", "Enroll now", "<p>Dear [FirstName],</p>"}))
        Assert.That(policy("TempPinCodeLength"), [Is].EqualTo("5"), "a setting of a panel that is not shown")
        Assert.That(Site.StoredPolicy(2)("TempPinCodeExpires"), [Is].EqualTo("9"))
        ' Reopening both pages shows that the values are read back from the store, not only
        ' written.
        Assert.That(Page.Open(1).Form("EnrollmentSubject2"), [Is].EqualTo("Enroll now"))
        Assert.That(Page.Open(2).Form("TempPinCodeExpires"), [Is].EqualTo("9"))
    End Sub

    <Test>
    Public Sub AnEmptySubjectStoresNothingAndSaysWhichOne()
        Dim page As Page = Page.OpenNew("PIN Number")
        ' A subject of one space counts as empty, and subject 3 is the one the alert must name.
        page.Form("EnrollmentSubject3") = " "
        page.Form("EnrollmentSubject1") = "Changed"

        Dim answer As Page = page.PostBack("SaveButton")

        StringAssert.Contains("alert(""Please specify the Subject of Enrollment Email 3."")", answer.Html)
        ' Nothing is stored, not even the valid change to subject 1, which keeps its AddPolicy
        ' value, while the returned form still shows the typed "Changed".
        Assert.That(Site.StoredPolicy(1)("EnrollmentSubject1"), [Is].EqualTo("EnrollmentSubject1"))
        Assert.That(answer.Form("EnrollmentSubject1"), [Is].EqualTo("Changed"))
    End Sub

    <Test>
    Public Sub CancelShowsTheStoredValuesAgain()
        Dim page As Page = Page.OpenNew("RADIUS")
        page.Form("RADIUSServerPort") = "1645"
        page.Form("EnrollmentEmail1") = "<p>typed</p>"

        ' Cancel posts the edits, yet the answer shows AddPolicy's column-name values again and
        ' the store is untouched.
        Dim answer As Page = page.PostBack("CancelButton")

        Assert.That({answer.Form("RADIUSServerPort"), answer.Form("EnrollmentEmail1")}, [Is].EqualTo({"RADIUSServerPort", "EnrollmentEmail1"}))
        Assert.That(Site.StoredPolicy(1)("RADIUSServerPort"), [Is].EqualTo("RADIUSServerPort"))
    End Sub

End Class
