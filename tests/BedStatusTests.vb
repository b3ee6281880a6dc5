''' <summary>
''' The page's jobs and the rules of its search, through the page as start.sh serves it with the sample data of
''' src/App_Data/hospital.sql (test.sh starts it).
''' </summary>
Public Class BedStatusTests

    <Fact>
    Public Sub OpenPage_SendsToSignIn_ThenShowsTheEmptyForm()
        Dim browser As Browser = New Browser
        Dim response As HttpWebResponse = browser.Send(Browser.PagePath)
        Assert.Equal(HttpStatusCode.Found, response.StatusCode)
        ' CheckSession builds this URL with HttpUtility.UrlEncode, which writes lowercase escapes,
        ' so the path comes back as %2f rather than %2F.
        Assert.Equal("/SignIn.ashx?ReturnUrl=%2fIP%2fPatientWiseBedStatus.aspx", response.Headers("Location"))

        ' The sign-in handler puts HC01 into the session cookie, and SignIn then GETs the page
        ' again, so Html holds the form.
        browser.SignIn("HC01")
        Assert.Contains("<b>Patient ID</b>", browser.Html)
        Assert.Equal("", browser.Field("txtpatno"))
        Assert.Equal("", browser.Field("txtpatname"))
        Assert.Equal(" Search [Alt+R]", browser.Field("BtnSearch"))
        Assert.Contains("Clear [Alt+C]", browser.Html)
    End Sub

    <Fact>
    Public Sub Search_FillsTheBoxesAndTheBedList()
        Dim browser As Browser = New Browser
        browser.SignIn("HC01")
        browser.Search("P1002")
        Assert.Equal("Mrs.", browser.Field("txtsurname"))
        Assert.Equal("Mary Thomas", browser.Field("txtpatname"))
        Assert.Equal("Dr. Arun Menon", browser.Field("txtdocname"))
        ' B201 has no release date, so its dt counts from 23/11 up to today, while ICU1's closed
        ' stay gives 23 minus 20, which is 3.
        Dim heldDays As Integer = (Date.Today - New Date(2026, 11, 23)).Days
        ' Rows follow getpatdetails' order by occupation date, oldest first.
        Assert.Equal({"ICU1|ICU|Patient|20/11/2026 11:00 AM|23/11/2026 09:00 AM|3|Nurse Admin|Intensive Care",
                      "B201|NS-1|Patient|23/11/2026 09:15 AM||" & heldDays & "|Ward Clerk|Private Room"}, browser.BedRows())
    End Sub

    <Fact>
    Public Sub Clear_EmptiesTheBoxesAndTheBedList()
        Dim browser As Browser = New Browser
        browser.SignIn("HC01")
        browser.Search("P1002")
        ' txtpatno is still posted as P1002, so the empty box comes from the clear handler and not
        ' from a missing field.
        browser.PostBack("__EVENTTARGET=btnClear&txtpatno=P1002")
        Assert.Equal("", browser.Field("txtpatno"))
        Assert.Equal("", browser.Field("txtsurname"))
        Assert.Equal("", browser.Field("txtpatname"))
        Assert.Equal("", browser.Field("txtdocname"))
        Assert.Empty(browser.BedRows())
    End Sub

    <Fact>
    Public Sub Search_WithAnEmptyBox_Warns()
        Dim browser As Browser = New Browser
        browser.SignIn("HC01")
        browser.Search("")
        Assert.Contains("ShowError('Warning','Please enter Patient ID ');", browser.Html)
    End Sub

    ''' <summary>
    ''' Each failed check warns, in UpdatePanel1's partial postback as a browser sends it, and empties what an
    ''' earlier search filled.
    ''' </summary>
    <Theory>
    <InlineData("X9999", "No such Patient Retype the Patient ID ")>
    <InlineData("P1003", "Patient not Admitted ")>
    <InlineData("P1004", "Patient not Admitted ")>
    <InlineData("P1005", "Patient not Admitted ")>
    <InlineData("P1006", "Patient not Admitted ")>
    Public Sub Search_ThatFails_WarnsAndEmptiesTheForm(ByVal patno As String, ByVal warning As String)
        Dim browser As Browser = New Browser
        browser.SignIn("HC01")
        ' A successful search first fills the form, so the failing one must prove it empties it.
        browser.Search("P1002")
        browser.Search(patno, True)
        ' The partial postback answers with a pipe-delimited delta, and the warning's script is
        ' registered without its own tags.
        Assert.Contains("|scriptStartupBlock|ScriptContentNoTags|ShowError('Warning','" & warning & "');|", browser.Html)
        Assert.Equal("", browser.Field("txtpatno"))
        Assert.Equal("", browser.Field("txtpatname"))
        Assert.Empty(browser.BedRows())
    End Sub

    <Fact>
    Public Sub Search_InLowerCase_FindsTheLatestAdmissionAtTheSignedInHospital()
        Dim browser As Browser = New Browser
        browser.SignIn("HC01")
        browser.Search(" p1001 ")
        Assert.Equal("P1001", browser.Field("txtpatno"))
        ' P1001 is found through its latest admission at HC01, whose beds come oldest first.
        Assert.Equal({"B102", "ICU2"}, browser.BedRows().Select(Function(row) row.Split("|"c)(0)))

        ' A new Browser has no cookies, so it gets a fresh session under another hospital code,
        ' and P1005 is found there through its HC02 admission.
        browser = New Browser
        browser.SignIn("HC02")
        browser.Search("P1005")
        Assert.Equal("Leela Nair", browser.Field("txtpatname"))
    End Sub
End Class
