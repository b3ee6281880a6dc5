Namespace Cylaza.Mediware.CAS.Domain

    Public Class GenFunction

        ''' <summary>
        ''' Sends a visitor whose session holds no HoCode to the sign-in URL of web.config, with the way back.
        ''' </summary>
        Public Sub CheckSession()
            Dim context As HttpContext = HttpContext.Current
            If context.Session("HoCode") Is Nothing Then
                context.Response.Redirect(System.Web.Configuration.WebConfigurationManager.AppSettings("LoginUrl") & "?ReturnUrl=" & HttpUtility.UrlEncode(context.Request.RawUrl), True)
            End If
        End Sub

        ''' <summary>
        ''' Runs the script after a full postback and after a partial one.
        ''' </summary>
        ''' <param name="hasScriptTags">True when the script brings its own script tags.</param>
        Public Sub RunScript(ByVal page As System.Web.UI.Page, ByVal script As String, ByVal hasScriptTags As Boolean)
            System.Web.UI.ScriptManager.RegisterStartupScript(page, page.GetType(), script, script, Not hasScriptTags)
        End Sub

        Public Function GetDateString(ByVal value As Date, ByVal format As String) As String
            Return value.ToString(format)
        End Function
    End Class
End Namespace
