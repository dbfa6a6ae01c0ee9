' The page's jobs through the running host (host/start), on rows each test inserts under its
' own hospital code.
Public Class PageTests
    ''' <summary>
    ''' Every request goes to the host at this address; the client follows redirects and keeps
    ''' cookies by default, so the session set at sign-in is sent with each later request.
    ''' </summary>
    Private ReadOnly client As New HttpClient() With {.BaseAddress = New Uri("http://127.0.0.1:8080/")}
    ''' <summary>
    ''' The body of the last response; Field and Rows read it, and Post copies its view state and
    ''' event validation, so a post must follow a response of the search page.
    ''' </summary>
    Private page As String

    Public Sub New()
        ' A browser's name, for which the page renders its focus script.
        client.DefaultRequestHeaders.UserAgent.ParseAdd("Mozilla/5.0 Chrome/120.0")
    End Sub

    ''' <summary>
    ''' The same "MLC" connection string the site reads, taken from the Web.config in the working
    ''' directory, so the inserted rows land in the database the page queries.
    ''' </summary>
    Private Shared ReadOnly connectionString As String = XDocument.Load("Web.config").Descendants("add").First(Function(e) e.@name = "MLC").@connectionString

    ' What the entries refer to, once for all the tests.
    Shared Sub New()
        ' When a row with the same key already exists, the insert is skipped instead of raising an
        ' error, so a second run does not fail here.
        Execute("insert into SALUTATION values (@p0, @p1) on conflict do nothing", "TMR", "Mr.")
        Execute("insert into MLCTYPE values (@p0, @p1) on conflict do nothing", "TRTA", "Road accident")
        Execute("insert into DOCTOR values (@p0, @p1) on conflict do nothing", "TD1", "Dr. Rao")
        Execute("insert into USERS values (@p0, @p1) on conflict do nothing", "TU1", "ann")
    End Sub

    Private Shared Sub Execute(ByVal sql As String, ParamArray values() As Object)
        Using connection As New NpgsqlConnection(connectionString), command As New NpgsqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("p" & i, values(i))
            Next
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Sub AddEntry(ByVal hoCode As String, ByVal slNo As Integer, ByVal ptNo As String, ByVal name As String, ByVal arrival As Date)
        ' No column names are given, so the values follow the table's column order; a patient
        ' shared by several entries, as in the paging test, is inserted once.
        Execute("insert into PATIENT values (@p0, @p1, @p2) on conflict do nothing", ptNo, "TMR", name)
        ' The place is "Main road " and the serial number, so entry 1 shows "Main road 1" in the
        ' grid.
        Execute("insert into MLCENTRY values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)", hoCode, slNo, ptNo, arrival, "TRTA", "TD1", "Main road " & slNo, "Police", "TU1")
    End Sub

    ' Signs in through the stand-in with a hospital of the test's own, emptied of entries.
    Private Sub SignIn(ByVal hoCode As String)
        ' Also clears the hoCode & "X" hospital that the search test fills, so a rerun starts
        ' without the last run's entries.
        Execute("delete from MLCENTRY where MLC_MHCODE in (@p0, @p1)", hoCode, hoCode & "X")
        ' The sign-in redirects to the search page, and following it leaves that page in page,
        ' ready for Post.
        page = client.GetStringAsync("SignIn.ashx?HoCode=" & hoCode & "&UserName=ann").Result
    End Sub

    ' Posts the form back as the browser does, with the boxes as given; no event target is the Search button.
    Private Sub Post(ByVal target As String, ByVal argument As String, ByVal patientId As String, ByVal patientName As String, ByVal arrivalDate As String, Optional ByVal height As String = "")
        Dim fields As New Dictionary(Of String, String) From {
            {"__EVENTTARGET", target}, {"__EVENTARGUMENT", argument}, {"__VIEWSTATE", Field("__VIEWSTATE")},
            {"__EVENTVALIDATION", Field("__EVENTVALIDATION")}, {"hidHeight", height},
            {"txtPatientID", patientId}, {"txtPatientName", patientName}, {"txtArrdate", arrivalDate}}
        ' A button's name and value are only posted when it is the one clicked; with no event
        ' target, this pair makes the page run its Search click.
        If target = "" Then fields.Add("btnPatientSearch", "Search[Alt+R]")
        page = client.PostAsync("OP/MLCSearch.aspx", New FormUrlEncodedContent(fields)).Result.Content.ReadAsStringAsync().Result
    End Sub

    Private Sub Search(ByVal patientId As String, ByVal patientName As String, ByVal arrivalDate As String)
        Post("", "", patientId, patientName, arrivalDate)
    End Sub

    Private Function Field(ByVal name As String) As String
        ' Expects name before value in the tag; with no match, Groups(1).Value is "".
        Return Regex.Match(page, "name=""" & name & """[^>]*value=""([^""]*)""").Groups(1).Value
    End Function

    ' The grid's data rows, each as its cells' text.
    Private Function Rows() As List(Of String())
        ' Only rows with exactly this style count as data rows, so the header row is left out;
        ' markup inside a cell is stripped but entities stay encoded.
        Return Regex.Matches(page, "<tr style=""height:22px;"">(.*?)</tr>", RegexOptions.Singleline).Cast(Of Match)().Select(
            Function(row) Regex.Matches(row.Groups(1).Value, "<td[^>]*>(.*?)</td>", RegexOptions.Singleline).Cast(Of Match)().Select(
                Function(cell) Regex.Replace(cell.Groups(1).Value, "<[^>]*>", "").Trim()).ToArray()).ToList()
    End Function

    Private Function SlNos() As String
        ' Index 2 is ML_SLNO: in the search test the row reads "1", arrival, "1", and index 0 is a
        ' running row number.
        Return String.Join(",", Rows().Select(Function(row) row(2)))
    End Function

    <Fact>
    Public Sub Open_SendsToSignInThenShowsTheFormAndGridHeader()
        ' Without a hospital code in the session, the request ends at the sign-in address.
        Assert.EndsWith("/SignIn.ashx", client.GetAsync("OP/MLCSearch.aspx").Result.RequestMessage.RequestUri.AbsolutePath)
        SignIn("T1")
        For Each text As String In {"<p>Patient ID</p>", "<p>Patient Name</p>", "<p>Arrival Date</p>", "id=""btnPatientSearch""", "id=""btnClear""",
                                    "<th align=""left"" scope=""col"">Sl#</th>", "WebForm_AutoFocus('txtPatientID')", "</html>"}
            Assert.Contains(text, page)
        Next
        ' A fresh hospital and no search yet, so no data rows.
        Assert.Empty(Rows())
    End Sub

    <Fact>
    Public Sub Search_ByIdNameAndDate_ShowsTheHospitalsMatchingEntries()
        SignIn("T2")
        AddEntry("T2", 1, "0000000721", "Anita Varma", #12/14/2026#)
        AddEntry("T2", 2, "PX721", "Ravi <Kumar>", #12/15/2026#)
        ' Same patient and date under another hospital; it must not show, as the search keeps to
        ' the signed-in hospital.
        AddEntry("T2X", 3, "0000000721", "Anita Varma", #12/14/2026#)
        ' Digits only, so "721" becomes "0000000721" and the box shows that form.
        Search("721", "", "")
        Assert.Equal("0000000721", Field("txtPatientID"))
        Assert.Equal({"1", "12/14/2026 00:00:00", "1", "0000000721", "Mr. Anita Varma", "Road accident", "Dr. Rao", "Main road 1", "Police", "ann"}, Rows().Single())
        ' The name matches without regard to case.
        Search("", "aNITA", "")
        Assert.Equal("1", SlNos())
        Search("", "", "15/12/2026")
        Assert.Equal("2", SlNos())
        ' A name with angle brackets is HTML-encoded in the grid.
        Assert.Contains(">Mr. Ravi &lt;Kumar&gt;</span>", page)
        ' "px721" has letters, so it is only upper-cased to "PX721".
        Search("px721", "ravi", "15/12/2026")
        Assert.Equal("2", SlNos())
    End Sub

    <Fact>
    Public Sub Search_ShowsItsWarnings()
        SignIn("T3")
        AddEntry("T3", 1, "0000000731", "Leela Das", #12/14/2026#)
        Search("", "", "")
        Assert.Contains("ShowError('Warning','Please enter at least one criteria')", page)
        Search("", "leela", "")
        Search("", "leela", "31/02/2026")
        Assert.Contains("ShowError('Warning','Enter valid Arrival date ')", page)
        ' After the bad date, the grid still holds the earlier result.
        Assert.Equal("1", SlNos())
        Search("", "leela", "15/12/2026")
        Assert.Contains("ShowError('Warning','Could not find such MLC Entry')", page)
        Assert.Empty(Rows())
    End Sub

    <Fact>
    Public Sub Clear_EmptiesTheBoxesAndGrid()
        SignIn("T4")
        AddEntry("T4", 1, "0000000741", "Mini Joy", #12/14/2026#)
        Search("741", "mini", "14/12/2026")
        Assert.Single(Rows())
        Post("btnClear", "", "0000000741", "mini", "14/12/2026")
        Assert.Equal({"", "", ""}, {Field("txtPatientID"), Field("txtPatientName"), Field("txtArrdate")})
        Assert.Empty(Rows())
    End Sub

    <Fact>
    Public Sub Paging_ShowsTheNextEntriesInPagesOfTheGridOrHidHeight()
        SignIn("T5")
        For slNo As Integer = 1 To 12
            AddEntry("T5", slNo, "0000000751", "Paul Roy", #12/14/2026#)
        Next
        ' With hidHeight "1" the grid shows ten rows a page; with "5", five.
        Post("", "", "", "paul", "", "1")
        Assert.Equal("1,2,3,4,5,6,7,8,9,10", SlNos())
        Post("grdPatients", "Page$2", "", "paul", "", "1")
        Assert.Equal("11,12", SlNos())
        ' The running number goes on across pages.
        Assert.Equal({"11", "12"}, Rows().Select(Function(row) row(0)))
        ' A fresh GET drops the earlier view state, so the next search starts again at page 1.
        page = client.GetStringAsync("OP/MLCSearch.aspx").Result
        Post("", "", "", "paul", "", "5")
        Assert.Equal("1,2,3,4,5", SlNos())
        Post("grdPatients", "Page$2", "", "paul", "", "5")
        Assert.Equal("6,7,8,9,10", SlNos())
    End Sub
End Class
