Namespace Cylaza.Mediware.CAS.Core
    Public Class GenFunction
        ' A request whose session holds no hospital code goes to the sign-in page named in
        ' Web.config and ends there.
        Public Sub CheckSession()
            Dim context As HttpContext = HttpContext.Current
            If context.Session("HoCode") Is Nothing Then
                context.Response.Redirect(ConfigurationManager.AppSettings("SignInPage"), True)
            End If
        End Sub

        ' True, with the date in result, when the text has exactly the given format.
        Public Function ConvertToDate(ByVal text As String, ByRef result As DateTime, ByVal format As String) As Boolean
            Return DateTime.TryParseExact(text, format, CultureInfo.InvariantCulture, DateTimeStyles.None, result)
        End Function
    End Class
End Namespace
