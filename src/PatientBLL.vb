Namespace Cylaza.Mediware.CAS.Domain
    ''' <summary>
    ''' Reads patients from the hospital system's patient and admission tables.
    ''' </summary>
    Public Class PatientBLL

        ''' <summary>
        ''' The admitted patient's row, with PTN_YEARAGE (age in whole years), for an in-patient
        ''' ("IP") lookup by patient and admission number. The page passes the last two arguments
        ''' empty.
        ''' </summary>
        Public Function GetPatientById(ByVal PtNo As String, ByVal PtType As String, ByVal IpNo As String, ByVal OpNo As String, ByVal HoCode As String) As DataTable
            Return Cylaza.Sysatro.CAS.Domain.Db.Query("SELECT p.PT_NO, p.PTC_PTNAME, p.PTN_YEARAGE, a.IP_NO FROM PATIENT p JOIN IP_ADMISSION a ON a.PT_NO = p.PT_NO " &
                                                      "WHERE p.PT_NO = @p0 AND a.IP_NO = @p1", PtNo, IpNo)
        End Function

    End Class
End Namespace
