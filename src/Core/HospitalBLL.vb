Imports Cylaza.Mediware.CAS.Domain

Namespace Cylaza.Mediware.CAS.Core
    Public Class HospitalBLL
        ' The hospital rows; the criteria names no filter, so all of them.
        Public Function Retrieve(ByVal criteria As Criteria) As List(Of HospitalDto)
            Dim hospitals As New List(Of HospitalDto)
            For Each row As DataRow In GetTable("select HOSPITAL_DECIMAL from HOSPITAL order by HOSPITAL_CODE").Rows
                hospitals.Add(New HospitalDto With {.HospitalDecimal = row("HOSPITAL_DECIMAL").ToString()})
            Next
            Return hospitals
        End Function
    End Class
End Namespace
