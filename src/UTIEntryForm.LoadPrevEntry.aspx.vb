' Reloads a previously saved entry into this page's controls, as one part of the page class. The
' single method reads the patient, visit and DoCode keys from the request. It fetches the saved
' main record and its numbered rows through UTIEntryBLL, then copies column values into text
' areas, date fields and checkboxes. The order matters: ClearLabResultValues runs first, the main
' record is written next, LoadMappedProcedureResults follows, and the numbered rows are written
' last. Any exception stops the copying where it happened, is logged and shown as an error, and
' leaves whatever controls were already filled.
Imports System
Imports System.IO
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Data.SqlClient
Imports System.Security.AccessControl
Imports Cylaza.Sysatro.CAS.Domain
Imports System.Globalization
Imports System.Web.UI.HtmlControls


Partial Public Class NS_UTIEntryForm
    Inherits System.Web.UI.Page


    ''' <summary>
    ''' Public entry point for loading a saved entry. NewPageMode is passed unchanged to both BLL
    ''' lookups, while the three key parameters are overwritten from the request before they are
    ''' used.
    ''' </summary>
    Public Sub LoadPrevUTIFormEntry(PtNo As String, IpNo As String, DoCode As String, Optional ByVal NewPageMode As String = "")

        Try

            Dim dtPrevDataToLoad As New DataTable

            Dim dtAntibioEntry As New DataTable
            Dim objBllUTI As New UTIEntryBLL

            ' The caller's PtNo, IpNo and DoCode are replaced by the request values named
            ' "DoCode", "Pt_No" and "IpNo", so the record loaded is the one the request
            ' identifies. A key missing from the request becomes Nothing here.
            DoCode = Request("DoCode")
            PtNo = Request("Pt_No")
            IpNo = Request("IpNo")

            ' Runs before either lookup, so it takes effect even when a lookup or a later copy
            ' step throws.
            ClearLabResultValues()

            dtPrevDataToLoad.Clear()
            dtAntibioEntry.Clear()

            ' Both lookups receive the same four keys. The main record table is read row by row
            ' below, and the numbered rows table is read after LoadMappedProcedureResults.
            dtPrevDataToLoad = objBllUTI.LoadPrevUTIEntryView(PtNo, IpNo, DoCode, NewPageMode)
            ' Both fetches finish before any control is written, so a failure in either one
            ' reaches the Catch with only ClearLabResultValues already applied.
            dtAntibioEntry = objBllUTI.LoadPrevUTIAntibioEntry(PtNo, IpNo, DoCode, NewPageMode)

            ' A Nothing table skips this block and leaves the controls as they were, and so does
            ' an empty table. Each row writes the same controls, so if several rows come back, the
            ' page shows the last one's values.
            If dtPrevDataToLoad IsNot Nothing Then

                For Each dr As DataRow In dtPrevDataToLoad.Rows

                    ' Text columns map DBNull to an empty string, so the control is blanked rather
                    ' than left with an earlier value. IIf evaluates both branches, which reads
                    ' the column either way but does not convert it.
                    txtDiagnosis.InnerText = IIf(Not IsDBNull(dr("UEC_DIAGNOSIS")), dr("UEC_DIAGNOSIS"), "")
                    txtBriefHistory.InnerText = IIf(Not IsDBNull(dr("UEC_BRIEFHISTORY")), dr("UEC_BRIEFHISTORY"), "")
                    ' Dates are written day first with a 12-hour clock and AM/PM marker under the
                    ' invariant culture. For example, a time of 14:05:09 becomes "02:05:09 PM"
                    ' after the dd/MM/yyyy part. A DBNull date clears the field instead.
                    If Not IsDBNull(dr("UED_DEVICEDATE")) Then
                        txtDeviceInsDate.Value = CDate(dr("UED_DEVICEDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                    Else
                        txtDeviceInsDate.Value = ""
                    End If
                    If Not IsDBNull(dr("UED_EVENTDATE")) Then
                        txtEventDate.Value = CDate(dr("UED_EVENTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                    Else
                        txtEventDate.Value = ""
                    End If
                    ' Columns that are not text, such as the day count, become strings through the
                    ' implicit conversion of IIf's Object result when it is assigned to the
                    ' control's Value.
                    txtCatheterDays.Value = IIf(Not IsDBNull(dr("UEC_CATHETERDAYS")), dr("UEC_CATHETERDAYS"), "")
                    txtEventTypes.Value = IIf(Not IsDBNull(dr("UEC_EVENTTYPE")), dr("UEC_EVENTTYPE"), "")
                    txtPatTransferTo.Value = IIf(Not IsDBNull(dr("UEC_PATIENTTRANSFERTO")), dr("UEC_PATIENTTRANSFERTO"), "")

                    ' hdnAgeComp picks which of two checkbox groups is filled. The value 1 fills
                    ' the first group (fever, urgency, frequency and the rest below it), and
                    ' anything else fills the second group. The group not chosen is not touched
                    ' and keeps whatever state it already had.
                    If hdnAgeComp.Value = 1 Then
                        If Not IsDBNull(dr("UEC_ANYAGEFEVER")) Then
                            ' A flag column checks its box only when it holds "Y". Any other
                            ' value, such as "N", and DBNull both uncheck the box, so every flag
                            ' in the chosen group ends up set one way or the other.
                            If dr("UEC_ANYAGEFEVER") = "Y" Then chkFever.Checked = True Else chkFever.Checked = False
                        Else
                            chkFever.Checked = False
                        End If

                        If Not IsDBNull(dr("UEC_URGENCY")) Then
                            If dr("UEC_URGENCY") = "Y" Then chkUrgency.Checked = True Else chkUrgency.Checked = False
                        Else
                            chkUrgency.Checked = False
                        End If

                        If Not IsDBNull(dr("UEC_FREQUENCY")) Then
                            If dr("UEC_FREQUENCY") = "Y" Then chkFrequency.Checked = True Else chkFrequency.Checked = False
                        Else
                            chkFrequency.Checked = False
                        End If

                        If Not IsDBNull(dr("UEC_ANYAGEDYSURIA")) Then
                            If dr("UEC_ANYAGEDYSURIA") = "Y" Then chkDysuria.Checked = True Else chkDysuria.Checked = False
                        Else
                            chkDysuria.Checked = False
                        End If

                        If Not IsDBNull(dr("UEC_SUPRAPUBICTENDERNESS")) Then
                            If dr("UEC_SUPRAPUBICTENDERNESS") = "Y" Then chkSupTenderness.Checked = True Else chkSupTenderness.Checked = False
                        Else
                            chkSupTenderness.Checked = False
                        End If

                        If Not IsDBNull(dr("UEC_COSTVERTEBRALANGLE")) Then
                            If dr("UEC_COSTVERTEBRALANGLE") = "Y" Then chkVertebralAngle.Checked = True Else chkVertebralAngle.Checked = False
                        Else
                            chkVertebralAngle.Checked = False
                        End If

                        If Not IsDBNull(dr("UEC_PAINORTENDERNESS")) Then
                            If dr("UEC_PAINORTENDERNESS") = "Y" Then chkPainTenderness.Checked = True Else chkPainTenderness.Checked = False
                        Else
                            chkPainTenderness.Checked = False
                        End If
                    Else
                        ' Second group, reached whenever hdnAgeComp is not 1. It applies the same
                        ' "Y"-means-checked rule to its own columns.
                        If Not IsDBNull(dr("UEC_BELOWAGEFEVER")) Then
                            If dr("UEC_BELOWAGEFEVER") = "Y" Then chkBelowAgeFever.Checked = True Else chkBelowAgeFever.Checked = False
                        Else
                            chkBelowAgeFever.Checked = False
                        End If

                        If Not IsDBNull(dr("UEC_HYPOTHERMIA")) Then
                            If dr("UEC_HYPOTHERMIA") = "Y" Then chkHypothermia.Checked = True Else chkHypothermia.Checked = False
                        Else
                            chkHypothermia.Checked = False
                        End If

                        If Not IsDBNull(dr("UEC_APNEA")) Then
                            If dr("UEC_APNEA") = "Y" Then chkApnea.Checked = True Else chkApnea.Checked = False
                        Else
                            chkApnea.Checked = False
                        End If

                        If Not IsDBNull(dr("UEC_BRADYCARDIA")) Then
                            If dr("UEC_BRADYCARDIA") = "Y" Then chkBradycardia.Checked = True Else chkBradycardia.Checked = False
                        Else
                            chkBradycardia.Checked = False
                        End If

                        If Not IsDBNull(dr("UEC_VOMITING")) Then
                            If dr("UEC_VOMITING") = "Y" Then chkVomiting.Checked = True Else chkVomiting.Checked = False
                        Else
                            chkVomiting.Checked = False
                        End If

                        If Not IsDBNull(dr("UEC_BELOWAGEDYSURIA")) Then
                            If dr("UEC_BELOWAGEDYSURIA") = "Y" Then chkBelowAgeDysuria.Checked = True Else chkBelowAgeDysuria.Checked = False
                        Else
                            chkBelowAgeDysuria.Checked = False
                        End If
                    End If

                    ' The four culture and organism flags below are set for every row whatever the
                    ' age group, using the same "Y" rule.
                    If Not IsDBNull(dr("UEC_BLOODCULTURE")) Then
                        If dr("UEC_BLOODCULTURE") = "Y" Then chkBloodCulture.Checked = True Else chkBloodCulture.Checked = False
                    Else
                        chkBloodCulture.Checked = False
                    End If

                    If Not IsDBNull(dr("UEC_POSITIVECULTURE")) Then
                        If dr("UEC_POSITIVECULTURE") = "Y" Then chkPosCulture.Checked = True Else chkPosCulture.Checked = False
                    Else
                        chkPosCulture.Checked = False
                    End If
                    If Not IsDBNull(dr("UEC_MICROORGANISM")) Then
                        If dr("UEC_MICROORGANISM") = "Y" Then chkLabMicro.Checked = True Else chkLabMicro.Checked = False
                    Else
                        chkLabMicro.Checked = False
                    End If

                    If Not IsDBNull(dr("UEC_ONEPOSITIVECULTURE")) Then
                        If dr("UEC_ONEPOSITIVECULTURE") = "Y" Then chkOnePosCulture.Checked = True Else chkOnePosCulture.Checked = False
                    Else
                        chkOnePosCulture.Checked = False
                    End If

                    ' The remaining free-text and value fields follow the blank-on-DBNull rule, so
                    ' none of them keeps a value from before the load.
                    txtDM.InnerText = IIf(Not IsDBNull(dr("UEC_DM")), dr("UEC_DM"), "")
                    txtAnyOther.InnerText = IIf(Not IsDBNull(dr("UEC_ANYOTHER")), dr("UEC_ANYOTHER"), "")
                    txtReCatheter.Value = IIf(Not IsDBNull(dr("UEC_RECATHETERIZATION")), dr("UEC_RECATHETERIZATION"), "")
                    txtPrevHistory.InnerText = IIf(Not IsDBNull(dr("UEC_PREVIOUSHISTORY")), dr("UEC_PREVIOUSHISTORY"), "")
                    txtProlongStay.InnerText = IIf(Not IsDBNull(dr("UEC_PROLONGSTAY")), dr("UEC_PROLONGSTAY"), "")
                    txtPatOutcome.InnerText = IIf(Not IsDBNull(dr("UEC_PATIENTOUTCOME")), dr("UEC_PATIENTOUTCOME"), "")
                Next
            End If

            ' Called after the main record and before the numbered rows. If copying the main
            ' record throws, this call and the numbered rows are both skipped.
            LoadMappedProcedureResults()

            ' Unlike the main record, a DBNull column here leaves the target field unchanged
            ' instead of blanking it.
            If dtAntibioEntry IsNot Nothing Then
                For Each drAntibio As DataRow In dtAntibioEntry.Rows
                    ' UAN_CNT selects the slot, 1 to 10, whose Name, Start, Stop and Days fields
                    ' receive the row. A row whose count is DBNull, or any other number such as 0
                    ' or 11, is ignored. If two rows share a slot number, the later row overwrites
                    ' the earlier one field by field, except where its own column is DBNull.
                    If Not IsDBNull(drAntibio("UAN_CNT")) Then
                        ' Slot 1 block. The blocks for slots 2 to 10 repeat it with their own
                        ' numbered controls, and because the checks are separate Ifs rather than
                        ' ElseIf, each row is compared against all ten numbers.
                        If drAntibio("UAN_CNT") = 1 Then
                            If Not IsDBNull(drAntibio("UAC_NAME")) Then
                                txtName1.Value = drAntibio("UAC_NAME").ToString
                            End If
                            If Not IsDBNull(drAntibio("UAD_STARTDATE")) Then
                                ' Start and stop dates use the same dd/MM/yyyy hh:mm:ss tt
                                ' invariant format as the main record's dates, so a time of 09:30
                                ' in the morning shows as "09:30:00 AM".
                                txtStart1.Value = CDate(drAntibio("UAD_STARTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAD_STOPDATE")) Then
                                txtStop1.Value = CDate(drAntibio("UAD_STOPDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAC_DAYS")) Then
                                ' Days is written as the column's ToString, so a numeric count of
                                ' 7 appears as "7".
                                txtDays1.Value = drAntibio("UAC_DAYS").ToString
                            End If
                        End If
                        If drAntibio("UAN_CNT") = 2 Then
                            If Not IsDBNull(drAntibio("UAC_NAME")) Then
                                txtName2.Value = drAntibio("UAC_NAME").ToString
                            End If
                            If Not IsDBNull(drAntibio("UAD_STARTDATE")) Then
                                txtStart2.Value = CDate(drAntibio("UAD_STARTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAD_STOPDATE")) Then
                                txtStop2.Value = CDate(drAntibio("UAD_STOPDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAC_DAYS")) Then
                                txtDays2.Value = drAntibio("UAC_DAYS").ToString
                            End If
                        End If
                        If drAntibio("UAN_CNT") = 3 Then
                            If Not IsDBNull(drAntibio("UAC_NAME")) Then
                                txtName3.Value = drAntibio("UAC_NAME").ToString
                            End If
                            If Not IsDBNull(drAntibio("UAD_STARTDATE")) Then
                                txtStart3.Value = CDate(drAntibio("UAD_STARTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAD_STOPDATE")) Then
                                txtStop3.Value = CDate(drAntibio("UAD_STOPDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAC_DAYS")) Then
                                txtDays3.Value = drAntibio("UAC_DAYS").ToString
                            End If
                        End If
                        If drAntibio("UAN_CNT") = 4 Then
                            If Not IsDBNull(drAntibio("UAC_NAME")) Then
                                txtName4.Value = drAntibio("UAC_NAME").ToString
                            End If
                            If Not IsDBNull(drAntibio("UAD_STARTDATE")) Then
                                txtStart4.Value = CDate(drAntibio("UAD_STARTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAD_STOPDATE")) Then
                                txtStop4.Value = CDate(drAntibio("UAD_STOPDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAC_DAYS")) Then
                                txtDays4.Value = drAntibio("UAC_DAYS").ToString
                            End If
                        End If
                        If drAntibio("UAN_CNT") = 5 Then
                            If Not IsDBNull(drAntibio("UAC_NAME")) Then
                                txtName5.Value = drAntibio("UAC_NAME").ToString
                            End If
                            If Not IsDBNull(drAntibio("UAD_STARTDATE")) Then
                                txtStart5.Value = CDate(drAntibio("UAD_STARTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAD_STOPDATE")) Then
                                txtStop5.Value = CDate(drAntibio("UAD_STOPDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAC_DAYS")) Then
                                txtDays5.Value = drAntibio("UAC_DAYS").ToString
                            End If
                        End If
                        If drAntibio("UAN_CNT") = 6 Then
                            If Not IsDBNull(drAntibio("UAC_NAME")) Then
                                txtName6.Value = drAntibio("UAC_NAME").ToString
                            End If
                            If Not IsDBNull(drAntibio("UAD_STARTDATE")) Then
                                txtStart6.Value = CDate(drAntibio("UAD_STARTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAD_STOPDATE")) Then
                                txtStop6.Value = CDate(drAntibio("UAD_STOPDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAC_DAYS")) Then
                                txtDays6.Value = drAntibio("UAC_DAYS").ToString
                            End If
                        End If
                        If drAntibio("UAN_CNT") = 7 Then
                            If Not IsDBNull(drAntibio("UAC_NAME")) Then
                                txtName7.Value = drAntibio("UAC_NAME").ToString
                            End If
                            If Not IsDBNull(drAntibio("UAD_STARTDATE")) Then
                                txtStart7.Value = CDate(drAntibio("UAD_STARTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAD_STOPDATE")) Then
                                txtStop7.Value = CDate(drAntibio("UAD_STOPDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAC_DAYS")) Then
                                txtDays7.Value = drAntibio("UAC_DAYS").ToString
                            End If
                        End If
                        If drAntibio("UAN_CNT") = 8 Then
                            If Not IsDBNull(drAntibio("UAC_NAME")) Then
                                txtName8.Value = drAntibio("UAC_NAME").ToString
                            End If
                            If Not IsDBNull(drAntibio("UAD_STARTDATE")) Then
                                txtStart8.Value = CDate(drAntibio("UAD_STARTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAD_STOPDATE")) Then
                                txtStop8.Value = CDate(drAntibio("UAD_STOPDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAC_DAYS")) Then
                                txtDays8.Value = drAntibio("UAC_DAYS").ToString
                            End If
                        End If
                        If drAntibio("UAN_CNT") = 9 Then
                            If Not IsDBNull(drAntibio("UAC_NAME")) Then
                                txtName9.Value = drAntibio("UAC_NAME").ToString
                            End If
                            If Not IsDBNull(drAntibio("UAD_STARTDATE")) Then
                                txtStart9.Value = CDate(drAntibio("UAD_STARTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAD_STOPDATE")) Then
                                txtStop9.Value = CDate(drAntibio("UAD_STOPDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAC_DAYS")) Then
                                txtDays9.Value = drAntibio("UAC_DAYS").ToString
                            End If
                        End If
                        ' Last slot block. No block exists for numbers above 10, so rows numbered
                        ' higher than that never reach the page.
                        If drAntibio("UAN_CNT") = 10 Then
                            If Not IsDBNull(drAntibio("UAC_NAME")) Then
                                txtName10.Value = drAntibio("UAC_NAME").ToString
                            End If
                            If Not IsDBNull(drAntibio("UAD_STARTDATE")) Then
                                txtStart10.Value = CDate(drAntibio("UAD_STARTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAD_STOPDATE")) Then
                                txtStop10.Value = CDate(drAntibio("UAD_STOPDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            End If
                            If Not IsDBNull(drAntibio("UAC_DAYS")) Then
                                txtDays10.Value = drAntibio("UAC_DAYS").ToString
                            End If
                        End If
                    End If
                Next
            End If

        Catch ex As Exception
            ' The exception is logged with the method name, message and raw URL, and the user is
            ' told. The page still renders with whatever was filled before the failure.
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
            RunScript("ShowError('Error','Error while loading data');", True)
        End Try

    End Sub


End Class
