Namespace Cylaza.Sysatro.CAS.Domain
    ''' <summary>
    ''' Reads what the UTI entry form shows and stores its entries.
    ''' </summary>
    Public Class UTIEntryBLL

        ''' <summary>The diagnoses recorded for the admission, in the order they were recorded.</summary>
        Public Function LoadPreviousDiagnosis(ByVal PtNo As String, ByVal IpNo As String) As DataTable
            Return Db.Query("SELECT ICC_CODE, ICC_DESC FROM IP_DIAGNOSIS WHERE PT_NO = @p0 AND IP_NO = @p1 ORDER BY rowid", PtNo, IpNo)
        End Function

        ''' <summary>The procedures of the form's four result columns, in column order.</summary>
        Public Function LoadMappedProcedures() As DataTable
            Return Db.Query("SELECT PD_CODE AS ProCode, PD_DESC AS ProDesc FROM UTI_PROCEDURE_MAP ORDER BY UPN_COLUMN")
        End Function

        ''' <summary>The admission's results of the mapped procedures, oldest first.</summary>
        Public Function LoadMappedProcedureResults(ByVal PtNo As String, ByVal IpNo As String) As DataTable
            Return Db.Query("SELECT r.TSD_ENTDATE, r.PD_CODE, r.TSC_RESULT, r.TSN_RESULT, r.TSC_UNITS FROM LAB_RESULT r " &
                            "WHERE r.PT_NO = @p0 AND r.IP_NO = @p1 AND r.PD_CODE IN (SELECT PD_CODE FROM UTI_PROCEDURE_MAP) ORDER BY r.TSD_ENTDATE, r.rowid", PtNo, IpNo)
        End Function

        ''' <summary>
        ''' Stores the header and its rows, numbered 1 to 10 in list order. An empty NewPageMode
        ''' adds a new entry with its own serial; a serial in NewPageMode replaces that entry.
        ''' Returns False, and logs, when the entry could not be stored.
        ''' </summary>
        Public Function SaveUTIFormEntry(ByVal header As UTIEntryDTO, ByVal rows As List(Of UTIEntryDTO)) As Boolean
            Try
                Using con As SqliteConnection = Db.Connect(), tran As SqliteTransaction = con.BeginTransaction()
                    Dim slno As Object = Nothing
                    If header.NewPageMode <> "" Then
                        slno = CLng(header.NewPageMode)
                        Db.Command(con, "DELETE FROM UTI_ENTRY_DETAIL WHERE UEN_SLNO = @p0", slno).ExecuteNonQuery()
                        Db.Command(con, "DELETE FROM UTI_ENTRY WHERE UEN_SLNO = @p0", slno).ExecuteNonQuery()
                    End If
                    With header
                        Db.Command(con, "INSERT INTO UTI_ENTRY (UEN_SLNO, PT_NO, IP_NO, DO_CODE, MH_CODE, US_CODE, UEC_DIAGNOSIS, UEC_BRIEFHISTORY, " &
                                   "UED_DEVICEDATE, UED_EVENTDATE, UEC_CATHETERDAYS, UEC_EVENTTYPE, UEC_PATIENTTRANSFERTO, UEC_ANYAGEFEVER, UEC_URGENCY, " &
                                   "UEC_FREQUENCY, UEC_ANYAGEDYSURIA, UEC_SUPRAPUBICTENDERNESS, UEC_COSTVERTEBRALANGLE, UEC_PAINORTENDERNESS, UEC_BELOWAGEFEVER, " &
                                   "UEC_HYPOTHERMIA, UEC_APNEA, UEC_BRADYCARDIA, UEC_VOMITING, UEC_BELOWAGEDYSURIA, UEC_BLOODCULTURE, UEC_POSITIVECULTURE, " &
                                   "UEC_MICROORGANISM, UEC_ONEPOSITIVECULTURE, UEC_DM, UEC_ANYOTHER, UEC_RECATHETERIZATION, UEC_PREVIOUSHISTORY, UEC_PROLONGSTAY, " &
                                   "UEC_PATIENTOUTCOME) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, " &
                                   "@p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29, @p30, @p31, @p32, @p33, @p34, @p35)",
                                   slno, .Ptno, .Ipno, .Docode, .Mhcode, .Uscode, .Diagnosis, .BriefHistory, .DeviceInsDate, .EventDate, .CathDays,
                                   .EventTypes, .PatTransfer, .PatAnyFever, .PatAnyUrgency, .PatAnyFrequency, .PatAnyDysuria, .PatAnySuprapubic,
                                   .PatAnyVertebral, .PatAnyPain, .PatBelowFever, .PatBelowHypothermia, .PatBelowApnea, .PatBelowBradycardia,
                                   .PatBelowVomit, .PatBelowDysuria, .LabBloodCulture, .LabPositive, .LabMicro, .LabOnePositive, .DMValue,
                                   .AnyOther, .ReCatheter, .PrevHistory, .ProlongStay, .PatOutcome).ExecuteNonQuery()
                    End With
                    If slno Is Nothing Then slno = Db.Command(con, "SELECT last_insert_rowid()").ExecuteScalar()
                    For i As Integer = 0 To rows.Count - 1
                        With rows(i)
                            Db.Command(con, "INSERT INTO UTI_ENTRY_DETAIL (UEN_SLNO, UAN_CNT, UED_LABDATE, UEC_TLC, UEC_URINERE, UEC_URINECS, UEC_BLOODCS, " &
                                       "UAC_NAME, UAD_STARTDATE, UAD_STOPDATE, UAC_DAYS) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10)",
                                       slno, i + 1, .EntryDate, .TLCValue, .UrineRE, .UrineCS, .BloodCS, .AntibioName, .AntibioStart, .AntibioStop,
                                       .AntibioDays).ExecuteNonQuery()
                        End With
                    Next
                    tran.Commit()
                End Using
                Return True
            Catch ex As Exception
                Call New CylazaFx40.Sysatro.CAS.Core.GenFunction().AddToLogFile("Method : SaveUTIFormEntry , Exception: " & ex.Message, ex, "", "")
                Return False
            End Try
        End Function

        ''' <summary>The serial of the patient's newest entry for that admission and DoCode.</summary>
        Public Function LoadUTIMaxSlno(ByVal PtNo As String, ByVal IpNo As String, ByVal DoCode As String) As String
            Return Db.Query("SELECT MAX(UEN_SLNO) AS UEN_SLNO FROM UTI_ENTRY WHERE PT_NO = @p0 AND IP_NO = @p1 AND DO_CODE = @p2", PtNo, IpNo, DoCode).Rows(0)("UEN_SLNO").ToString()
        End Function

        ''' <summary>
        ''' The patient's entries for the admission and DoCode, or only the one whose serial
        ''' NewPageMode holds. An entry without event date has 01/01/8000 23:59:59 there, the
        ''' value the previous-entries list shows as blank.
        ''' </summary>
        Public Function LoadPrevUTIEntryView(ByVal PtNo As String, ByVal IpNo As String, ByVal DoCode As String, ByVal NewPageMode As String) As DataTable
            Dim dt As DataTable = Db.Query("SELECT * FROM UTI_ENTRY WHERE PT_NO = @p0 AND IP_NO = @p1 AND DO_CODE = @p2 AND (@p3 = '' OR UEN_SLNO = @p3) ORDER BY UEN_SLNO",
                                           PtNo, IpNo, DoCode, NewPageMode)
            For Each row As DataRow In dt.Rows
                If IsDBNull(row("UED_EVENTDATE")) Then row("UED_EVENTDATE") = New Date(8000, 1, 1, 23, 59, 59)
            Next
            Return dt
        End Function

        ''' <summary>The antibiotic courses of the patient's entries, or of the one NewPageMode names.</summary>
        Public Function LoadPrevUTIAntibioEntry(ByVal PtNo As String, ByVal IpNo As String, ByVal DoCode As String, ByVal NewPageMode As String) As DataTable
            Return Db.Query("SELECT d.UAN_CNT, d.UAC_NAME, d.UAD_STARTDATE, d.UAD_STOPDATE, d.UAC_DAYS FROM UTI_ENTRY_DETAIL d JOIN UTI_ENTRY e ON e.UEN_SLNO = d.UEN_SLNO " &
                            "WHERE e.PT_NO = @p0 AND e.IP_NO = @p1 AND e.DO_CODE = @p2 AND (@p3 = '' OR e.UEN_SLNO = @p3) ORDER BY d.UEN_SLNO, d.UAN_CNT",
                            PtNo, IpNo, DoCode, NewPageMode)
        End Function

    End Class
End Namespace
