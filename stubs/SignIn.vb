' Stand-in for the larger program's sign-in, which fills the session the home page reads.
' Starts the session afresh, copies each field it is given, query string or form, into it, then goes to the home page.
Public Class SignIn
    Implements IHttpHandler, System.Web.SessionState.IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(context As HttpContext) Implements IHttpHandler.ProcessRequest
        context.Session.Clear()
        For Each fields As NameValueCollection In {context.Request.QueryString, context.Request.Form}
            For Each name As String In fields
                context.Session(name) = fields(name)
            Next
        Next
        context.Response.Redirect("Default.aspx")
    End Sub
End Class
