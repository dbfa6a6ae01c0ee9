Namespace Cylaza.Mediware.CAS.Domain
    Public Class HospitalDto
        ' The number of decimals the hospital shows in amounts.
        Public Property HospitalDecimal As String
    End Class
End Namespace
