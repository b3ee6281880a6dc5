' Stand-in for the hospital system's sign-in, which is not rebuilt here.
' It takes a hospital code (HoCode in the query string), puts it into the session and sends the visitor back to ReturnUrl;
' without a code it asks for one.
Public Class SignIn
    Implements IHttpHandler, SessionState.IRequiresSessionState

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim returnUrl As String = context.Request.QueryString("ReturnUrl")
        If String.IsNullOrEmpty(context.Request.QueryString("HoCode")) Then
            context.Response.Write("<form>Hospital code <input name=""HoCode"" /><input type=""hidden"" name=""ReturnUrl"" value=""" &
                HttpUtility.HtmlAttributeEncode(returnUrl) & """ /> <input type=""submit"" value=""Sign in"" /></form>")
            Return
        End If
        context.Session("HoCode") = context.Request.QueryString("HoCode")
        context.Response.Redirect(returnUrl)
    End Sub

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property
End Class
