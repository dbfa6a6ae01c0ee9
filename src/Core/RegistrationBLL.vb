Namespace Cylaza.Mediware.CAS.Core
    Public Class RegistrationBLL
        ' The MLC entries that the criteria text (the page's own filter on these tables) selects,
        ' with what the search grid shows, by arrival.
        Public Function MLCSearch(ByVal criteria As String) As DataTable
            Return GetTable("select MLCENTRY.MLD_ARRIVAL, MLCENTRY.ML_SLNO, MLCENTRY.PT_NO, SAC_ALIAS, PTC_PTNAME, MLC_DESC, DOC_NAME, MLC_PLACE, MLC_BROUGHT, USERNAME" &
                " from MLCENTRY join PATIENT on PATIENT.PT_NO = MLCENTRY.PT_NO join SALUTATION on SALUTATION.SAC_CODE = PATIENT.SAC_CODE" &
                " join MLCTYPE on MLCTYPE.MLC_TYPE = MLCENTRY.MLC_TYPE join DOCTOR on DOCTOR.DOC_CODE = MLCENTRY.DOC_CODE" &
                " join USERS on USERS.USER_ID = MLCENTRY.USER_ID where " & criteria & " order by MLCENTRY.MLD_ARRIVAL, MLCENTRY.ML_SLNO")
        End Function
    End Class
End Namespace
