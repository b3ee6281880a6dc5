''' <summary>
''' A visitor of the page as the host of start.sh serves it, with its own cookies.
''' </summary>
Public Class Browser
    Public Const Site As String = "http://127.0.0.1:8380"
    Public Const PagePath As String = "/IP/PatientWiseBedStatus.aspx"
    Private ReadOnly cookies As CookieContainer = New CookieContainer
    Public Html As String

    ''' <summary>
    ''' GETs the path, or POSTs the form when one is given, without following a redirect;
    ''' inPanel posts it as the ScriptManager does for UpdatePanel1.
    ''' </summary>
    Public Function Send(ByVal path As String, Optional ByVal form As String = Nothing, Optional ByVal inPanel As Boolean = False) As HttpWebResponse
        Dim request As HttpWebRequest = CType(WebRequest.Create(Site & path), HttpWebRequest)
        request.CookieContainer = cookies
        request.AllowAutoRedirect = False
        If inPanel Then request.Headers("X-MicrosoftAjax") = "Delta=true"
        If form IsNot Nothing Then
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            Using body As New StreamWriter(request.GetRequestStream())
                body.Write(form)
            End Using
        End If
        Dim response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
        Using reader As New StreamReader(response.GetResponseStream())
            Html = reader.ReadToEnd()
        End Using
        Return response
    End Function

    Public Sub SignIn(ByVal hocode As String)
        Send("/SignIn.ashx?HoCode=" & hocode & "&ReturnUrl=" & Uri.EscapeDataString(PagePath))
        Send(PagePath)
    End Sub

    ''' <summary>
    ''' Posts the page back with the state it was given and the fields named.
    ''' </summary>
    Public Sub PostBack(ByVal fields As String, Optional ByVal inPanel As Boolean = False)
        If inPanel Then fields &= "&__ASYNCPOST=true&ScriptManager1=" & Uri.EscapeDataString("UpdatePanel1|BtnSearch")
        Send(PagePath, "__VIEWSTATE=" & Uri.EscapeDataString(Field("__VIEWSTATE")) & "&__EVENTVALIDATION=" & Uri.EscapeDataString(Field("__EVENTVALIDATION")) & "&" & fields, inPanel)
    End Sub

    Public Sub Search(ByVal patno As String, Optional ByVal inPanel As Boolean = False)
        PostBack("txtpatno=" & Uri.EscapeDataString(patno) & "&BtnSearch=" & Uri.EscapeDataString(" Search [Alt+R]"), inPanel)
    End Sub

    ''' <summary>
    ''' The value of the input with that name, "" when it has none.
    ''' </summary>
    Public Function Field(ByVal name As String) As String
        Dim input As String = Regex.Match(Html, "<input[^>]* name=""" & name & """[^>]*>").Value
        Assert.NotEqual("", input)
        Return WebUtility.HtmlDecode(Regex.Match(input, "value=""([^""]*)""").Groups(1).Value)
    End Function

    ''' <summary>
    ''' The rows of the bed list, each as its cells' text joined by "|".
    ''' </summary>
    Public Function BedRows() As List(Of String)
        Dim body As String = Regex.Match(Html, "<tbody>(.*)</tbody>", RegexOptions.Singleline).Groups(1).Value
        Return Regex.Matches(body, "<tr>(.*?)</tr>", RegexOptions.Singleline).Cast(Of Match)().Select(
            Function(row) String.Join("|", Regex.Matches(row.Value, "<td\s*>(.*?)</td>", RegexOptions.Singleline).Cast(Of Match)().Select(Function(cell) cell.Groups(1).Value.Trim()))).ToList()
    End Function
End Class
