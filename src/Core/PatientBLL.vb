Namespace Cylaza.Mediware.CAS.Core
    Public Class PatientBLL
        ' The stored form of a patient number: trimmed and upper-cased, and a number of digits
        ' only is left-padded with zeros to the 10 characters of the Patient ID box.
        Public Function PatientNumberConvert(ByVal patientNo As String) As String
            Dim converted As String = patientNo.Trim().ToUpper()
            If converted <> "" AndAlso Not converted Like "*[!0-9]*" Then
                converted = converted.PadLeft(10, "0"c)
            End If
            Return converted
        End Function
    End Class
End Namespace
