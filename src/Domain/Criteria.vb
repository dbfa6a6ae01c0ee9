Namespace Cylaza.Mediware.CAS.Domain
    ' What a BLL's Retrieve is asked for; the page asks for every row.
    Public Class Criteria
    End Class
End Namespace
