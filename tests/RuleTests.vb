''' <summary>
''' Calls the two helpers directly, without the host: a patient number is zero-padded only when it
''' is all digits, and a date is taken only in the exact format and only when it exists, so 29/02
''' passes in 2024 but fails in 2026.
''' </summary>
Public Class RuleTests
    <Fact>
    Public Sub PatientNumberConvert_PadsDigitsOnlyAndUpperCasesTheRest()
        Dim patients As New PatientBLL()
        Assert.Equal("0000012345", patients.PatientNumberConvert(" 12345 "))
        Assert.Equal("AB12", patients.PatientNumberConvert("ab12 "))
    End Sub

    <Fact>
    Public Sub ConvertToDate_TakesOnlyAnExistingDateInTheFormat()
        Dim functions As New GenFunction()
        Dim arrival As DateTime
        Assert.True(functions.ConvertToDate("29/02/2024", arrival, "dd/MM/yyyy"))
        Assert.Equal(New DateTime(2024, 2, 29), arrival)
        Assert.False(functions.ConvertToDate("29/02/2026", arrival, "dd/MM/yyyy"))
        Assert.False(functions.ConvertToDate("2026-12-14", arrival, "dd/MM/yyyy"))
    End Sub
End Class
