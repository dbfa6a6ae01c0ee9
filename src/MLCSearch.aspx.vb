' Searches MLC entries for the current session's hospital code by patient number, patient name and
' arrival date, and shows the matches in a paged grid. Page_Load runs the session check and reads
' the hospital record on every request. The search button and the grid's paging both go through
' SearchMLC. SearchMLC builds a criteria string from the filled fields, passes it to
' RegistrationBLL.MLCSearch and binds the returned table. RunScript queues client calls such as
' dateload after each postback so the browser script runs again.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Cylaza.Mediware.CAS.Domain
Imports Cylaza.Mediware.CAS.Core
Imports Microsoft.VisualBasic
Imports System.Globalization


Partial Class MLCSearch
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

#Region "Variables"
    Dim decimalCount As Integer
    Private _Criteria As New Criteria()
    Private _HospitalDto As New HospitalDto()
    Private _HospitalBll As New HospitalBLL()
    Private _genFun As New GenFunction()

#End Region

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Runs first on every request, before the hospital settings are read or any control is
        ' touched.
        _genFun.CheckSession()


        ''Getting the Decimal count
        _HospitalDto = _HospitalBll.Retrieve(_Criteria)(0)
        ' Val reads the leading number of the text, so "2" gives 2 and text with no leading digits
        ' gives 0.
        decimalCount = Val(_HospitalDto.HospitalDecimal)
        If Not IsPostBack Then
            txtPatientID.Focus()
            ' Bound to an empty source, the grid shows its header row (ShowHeaderWhenEmpty).
            grdPatients.DataSource = New DataTable()
            grdPatients.DataBind()
        End If
    End Sub

    Protected Sub btnClear_ServerClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnClear.ServerClick
        txtPatientID.Value = ""
        txtArrdate.Value = ""
        txtPatientName.Value = ""
        grdPatients.DataSource = Nothing
        grdPatients.DataBind()
        RunScript("dateload(); $('#txtPatientID').focus();")
    End Sub

    Private Sub RunScript(ByVal Script As String)
        ' The timestamp plus a random number makes each key distinct. Without it, a second script
        ' in the same postback, as at the end of SearchMLC's else branch, could share a key and be
        ' dropped.
        ScriptManager.RegisterClientScriptBlock(Page, Me.GetType(), DateTime.Now.ToString("yyyyMMddHHmmss") & Rnd(1500), Script, True)
    End Sub

    Protected Sub btnPatientSearch_Click(sender As Object, e As EventArgs) Handles btnPatientSearch.Click
        ' A new search starts on the first page, so the grid never keeps an index past the end of
        ' a shorter result set.
        grdPatients.PageIndex = 0
        SearchMLC()
    End Sub

    Private Sub SearchMLC()
        Dim PatientBll As New PatientBLL()
        Dim strCriteria As String = ""
        ' At least one field must be filled. Otherwise the grid is cleared and a warning is shown.
        If txtPatientID.Value.Trim() <> "" Or txtPatientName.Value.Trim() <> "" Or txtArrdate.Value <> "" Then
            ' Every criterion is scoped to the session's hospital code. A missing code gives an
            ' empty string, and quotes are doubled inside each literal.
            strCriteria = " MLCENTRY.MLC_MHCODE ='" & IIf(Session("HoCode") <> Nothing, Session("HoCode"), "").ToString().Replace("'", "''") & "'"
            If txtPatientID.Value.Trim() <> "" Then
                Dim patientNo As String = PatientBll.PatientNumberConvert(txtPatientID.Value.Trim())
                ' The converted number is written back, so the user sees it and a later paging
                ' postback filters on the same value.
                txtPatientID.Value = patientNo
                strCriteria += " and MLCENTRY.PT_NO = '" & patientNo.Replace("'", "''") & "'"
            End If
            If txtPatientName.Value <> "" Then
                ' Trimmed, lower-cased substring match, so "ram" also finds "  Ramesh".
                strCriteria += " and  lower(trim(PTC_PTNAME)) like '%" & txtPatientName.Value.Trim().ToLower().Replace("'", "''") & "%'"
            End If

            If txtArrdate.Value <> "" Then
                Dim arrDt As DateTime
                If Not _genFun.ConvertToDate(txtArrdate.Value, arrDt, "dd/MM/yyyy") Then
                    RunScript("ShowError('Warning','Enter valid Arrival date ')")
                    txtArrdate.Focus()
                    Exit Sub
                End If
                ' Together with the next line, this spans the whole arrival day, from 00:00:00 to
                ' 23:59:59 of the parsed date.
                strCriteria += " and MLCENTRY.MLD_ARRIVAL between to_date('" & arrDt.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture) & " 00:00:00',  'dd/MM/yyyy hh24:mi:ss')"
                strCriteria += " and to_date('" & arrDt.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture) & " 23:59:59',  'dd/MM/yyyy hh24:mi:ss')  "
            End If
            Dim dt_results As DataTable = New RegistrationBLL().MLCSearch(strCriteria)
            If dt_results.Rows.Count > 0 Then ''If results Fetched
                ' The page size is taken from the client-supplied hidden value only when it is
                ' above 1. Otherwise the grid keeps its configured size.
                If Val(hidHeight.Value) > 1 Then
                    grdPatients.PageSize = Val(hidHeight.Value)
                End If
                grdPatients.DataSource = dt_results
                grdPatients.DataBind()
            Else ''If no results found
                grdPatients.DataSource = Nothing
                grdPatients.DataBind()
                RunScript("ShowError('Warning','Could not find such MLC Entry')")
                txtPatientID.Focus()
            End If
            RunScript("dateload();")

        Else
            grdPatients.DataSource = Nothing
            grdPatients.DataBind()
            RunScript("ShowError('Warning','Please enter at least one criteria')")
            RunScript("dateload(); $('#txtPatientID').focus();")
        End If

    End Sub

    Protected Sub grdPatients_PageIndexChanging(sender As Object, e As GridViewPageEventArgs) Handles grdPatients.PageIndexChanging
        ' The new index is set before SearchMLC runs, because each page change reruns the full
        ' query and rebinds the grid at that index.
        grdPatients.PageIndex = e.NewPageIndex
        SearchMLC()
    End Sub

    Protected Sub grdPatients_RowDataBound(sender As Object, e As GridViewRowEventArgs) Handles grdPatients.RowDataBound
    End Sub

End Class
