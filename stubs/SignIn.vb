' Stand-in for the hospital program's sign-in, which this project does not hold: no password;
' it takes a hospital code and a user name, puts them in the session and returns to the MLC
' search page.
Public Class SignIn
    Implements IHttpHandler, IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        If context.Request("HoCode") <> "" Then
            context.Session("HoCode") = context.Request("HoCode")
            context.Session("UserName") = context.Request("UserName")
            context.Response.Redirect("~/OP/MLCSearch.aspx")
        Else
            context.Response.Write("<form method=""post"">Hospital code <input name=""HoCode"" /> User name <input name=""UserName"" /> <button>Sign in</button></form>")
        End If
    End Sub
End Class
