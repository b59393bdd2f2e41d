' Runs the entry page for one patient's UTI form, keyed by the Pt_No, IpNo and DoCode request
' values. On the first request it reads the patient's age and hides one of two symptom tables. It
' records which table applies in hdnAgeComp, which FillUTIEntryDTO later reads to choose which
' symptom group to copy. On save, btnSave_ServerClick requires an event date, then fills
' _UTIEntryDto and _UTIEntrylistDto and hands both to UTIEntryBLL. Script blocks last for one
' response only, so every postback path registers its layout scripts again and re-runs the age and
' procedure loads.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Cylaza.Mediware.CAS.Core
Imports Cylaza.Mediware.CAS.Domain

Partial Public Class NS_UTIEntryForm
    Inherits System.Web.UI.Page

    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Shadows the base property so callers get the application's own global_asax type; the cast
    ''' throws if the running application instance is of another type.
    ''' </summary>
    Protected Shadows ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    ''' <summary>
    ''' Loads data only on the first request. Postbacks keep control values, but SetPagination must
    ''' be registered on every response, including postbacks.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not IsPostBack Then
            GetPatientAge()
            LoadMappedProcedureResults()
            ClearControls()
            LoadPreviousDiagnosis()
        End If
        _genFun.RunScript(Me, "SetPagination();", False)
    End Sub

    ''' <summary>
    ''' Registers JavaScript to run in the browser. With addScriptTag the code is wrapped so it
    ''' waits for the document to be ready.
    ''' </summary>
    Private Sub RunScript(ByVal Script As String, Optional ByVal addScriptTag As Boolean = False)
        If addScriptTag = True Then
            Script = "$(document).ready(function() {   " & Script & "});"
        End If
        ' The key is the current time to the second plus Rnd(1500), which yields the next random
        ' fraction. The page sends several blocks in one response, often within the same second,
        ' and a second block with an already-used type and key would be ignored. True makes
        ' ASP.NET add the script tags, so callers pass bare JavaScript.
        ScriptManager.RegisterClientScriptBlock(Me, Me.GetType(), DateTime.Now.ToString("yyyyMMddHHmmss") & Rnd(1500), Script, True)
    End Sub

    ''' <summary>
    ''' Reads the inpatient record and decides which symptom table to hide. Ages above 1 hide the
    ''' below-age table and set the flag to "1". An age of 0 or 1 hides the any-age table and sets
    ''' it to "0". For example, age 1 gives "0" and leaves the below-age table visible. With no row
    ''' or a null age, neither table is hidden and hdnAgeComp keeps its value.
    ''' </summary>
    Public Sub GetPatientAge()
        Try
            ' A missing Pt_No or IpNo makes ToString throw. That error lands in the Catch below
            ' and is only logged.
            Dim ptNo As String = Request("Pt_No").ToString
            Dim ipNo As String = Request("IpNo").ToString
            Dim dt As New DataTable
            Dim objBll As New PatientBLL
            Dim ptnYearAge As Integer = 0
            dt = objBll.GetPatientById(ptNo, "IP", ipNo, "", "")
            If dt.Rows.Count > 0 Then
                If Not IsDBNull(dt.Rows(0)("PTN_YEARAGE")) Then
                    ' The string is converted implicitly to Integer, so a non-numeric age throws
                    ' and is logged the same way.
                    ptnYearAge = dt.Rows(0)("PTN_YEARAGE").ToString
                    If ptnYearAge > 1 Then
                        RunScript("$('#tblPatOptionBelowAge').css('display','none');", True)
                        ' The integer is stored as the text "1" or "0", which is exactly what
                        ' FillUTIEntryDTO compares against.
                        hdnAgeComp.Value = 1
                    Else
                        RunScript("$('#tblPatOptionAnyAge').css('display','none');", True)
                        hdnAgeComp.Value = 0
                    End If
                End If
            End If
        Catch ex As Exception
            ' The error is logged and not rethrown, so the page still renders, with neither table
            ' hidden.
            _genFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

    ''' <summary>
    ''' Copies the form into _UTIEntryDto (the header plus lab and antibiotic row 1) and nine more
    ''' row DTOs. An exception here is logged and passed on, so btnSave_ServerClick saves nothing.
    ''' </summary>
    Public Sub FillUTIEntryDTO()
        Try
            ' Identity fields come from the session and the request. If UserCode is missing from
            ' the session, ToString throws, and the error is logged and rethrown below.
            _UTIEntryDto.Mhcode = Session("HoCode")
            _UTIEntryDto.Docode = Request("DoCode")
            _UTIEntryDto.Uscode = Session("UserCode").ToString()
            _UTIEntryDto.Ptno = Request("Pt_No")
            _UTIEntryDto.Ipno = Request("IpNo")
            _UTIEntryDto.Diagnosis = txtDiagnosis.InnerText
            _UTIEntryDto.BriefHistory = txtBriefHistory.InnerText
            ' Every date field is read with the pattern dd/MM/yyyy hh:mm:ss tt: day first, 12-hour
            ' clock, AM/PM designator. Client-side pickers must produce that shape.
            _genFun.ConvertToDate(txtDeviceInsDate.Value, _UTIEntryDto.DeviceInsDate, "dd/MM/yyyy hh:mm:ss tt")
            _genFun.ConvertToDate(txtEventDate.Value, _UTIEntryDto.EventDate, "dd/MM/yyyy hh:mm:ss tt")
            _UTIEntryDto.CathDays = txtCatheterDays.Value
            _UTIEntryDto.EventTypes = txtEventTypes.Value
            _UTIEntryDto.PatTransfer = txtPatTransferTo.Value
            ' Only the symptom group matching the age is copied. The other group's fields stay
            ' unset on the DTO, and with no age (an empty flag) neither group is copied.
            If hdnAgeComp.Value = "1" Then
                ' IIf maps each checkbox to "Y" or "N", so every copied flag is always one of
                ' those two letters.
                _UTIEntryDto.PatAnyFever = IIf(chkFever.Checked, "Y", "N")
                _UTIEntryDto.PatAnyUrgency = IIf(chkUrgency.Checked, "Y", "N")
                _UTIEntryDto.PatAnyFrequency = IIf(chkFrequency.Checked, "Y", "N")
                _UTIEntryDto.PatAnyDysuria = IIf(chkDysuria.Checked, "Y", "N")
                _UTIEntryDto.PatAnySuprapubic = IIf(chkSupTenderness.Checked, "Y", "N")
                _UTIEntryDto.PatAnyVertebral = IIf(chkVertebralAngle.Checked, "Y", "N")
                _UTIEntryDto.PatAnyPain = IIf(chkPainTenderness.Checked, "Y", "N")
            ElseIf hdnAgeComp.Value = "0" Then
                _UTIEntryDto.PatBelowFever = IIf(chkBelowAgeFever.Checked, "Y", "N")
                _UTIEntryDto.PatBelowHypothermia = IIf(chkHypothermia.Checked, "Y", "N")
                _UTIEntryDto.PatBelowApnea = IIf(chkApnea.Checked, "Y", "N")
                _UTIEntryDto.PatBelowBradycardia = IIf(chkBradycardia.Checked, "Y", "N")
                _UTIEntryDto.PatBelowVomit = IIf(chkVomiting.Checked, "Y", "N")
                _UTIEntryDto.PatBelowDysuria = IIf(chkBelowAgeDysuria.Checked, "Y", "N")
            End If
            ' The four lab flags exist only on the header DTO; the row DTOs created below never
            ' set them.
            _UTIEntryDto.LabBloodCulture = IIf(chkBloodCulture.Checked, "Y", "N")
            _UTIEntryDto.LabPositive = IIf(chkPosCulture.Checked, "Y", "N")
            _UTIEntryDto.LabMicro = IIf(chkLabMicro.Checked, "Y", "N")
            _UTIEntryDto.LabOnePositive = IIf(chkOnePosCulture.Checked, "Y", "N")
            ' Row 1 of the lab and antibiotic grid is stored on the header DTO itself, not on a
            ' separate row object.
            _genFun.ConvertToDate(txtLabDate1.InnerText, _UTIEntryDto.EntryDate, "dd/MM/yyyy hh:mm:ss tt")
            _UTIEntryDto.TLCValue = txtLabTLC1.InnerText
            _UTIEntryDto.UrineRE = txtUrineRE1.InnerText
            _UTIEntryDto.UrineCS = txtUrineCS1.InnerText
            _UTIEntryDto.BloodCS = txtBloodCS1.InnerText
            _UTIEntryDto.AntibioName = txtName1.Value
            _genFun.ConvertToDate(txtStart1.Value, _UTIEntryDto.AntibioStart, "dd/MM/yyyy hh:mm:ss tt")
            _genFun.ConvertToDate(txtStop1.Value, _UTIEntryDto.AntibioStop, "dd/MM/yyyy hh:mm:ss tt")
            _UTIEntryDto.AntibioDays = txtDays1.Value
            ' The header is added first, so index 0 of the list is the header with row 1. Indexes
            ' 1 to 9 hold rows 2 to 10.
            _UTIEntrylistDto.Add(_UTIEntryDto)

            '----- her -- 1
            Dim entry2 As New UTIEntryDTO
            ' Each row reads its own numbered controls. A row is added even when all its fields
            ' are blank, so a run without exceptions adds ten entries.
            _genFun.ConvertToDate(txtLabDate2.InnerText, entry2.EntryDate, "dd/MM/yyyy hh:mm:ss tt")
            entry2.TLCValue = txtLabTLC2.InnerText
            entry2.UrineRE = txtUrineRE2.InnerText
            entry2.UrineCS = txtUrineCS2.InnerText
            entry2.BloodCS = txtBloodCS2.InnerText
            entry2.AntibioName = txtName2.Value
            _genFun.ConvertToDate(txtStart2.Value, entry2.AntibioStart, "dd/MM/yyyy hh:mm:ss tt")
            _genFun.ConvertToDate(txtStop2.Value, entry2.AntibioStop, "dd/MM/yyyy hh:mm:ss tt")
            entry2.AntibioDays = txtDays2.Value
            _UTIEntrylistDto.Add(entry2)

            '----- her -- 2
            Dim entry3 As New UTIEntryDTO
            _genFun.ConvertToDate(txtLabDate3.InnerText, entry3.EntryDate, "dd/MM/yyyy hh:mm:ss tt")
            entry3.TLCValue = txtLabTLC3.InnerText
            entry3.UrineRE = txtUrineRE3.InnerText
            entry3.UrineCS = txtUrineCS3.InnerText
            entry3.BloodCS = txtBloodCS3.InnerText
            entry3.AntibioName = txtName3.Value
            _genFun.ConvertToDate(txtStart3.Value, entry3.AntibioStart, "dd/MM/yyyy hh:mm:ss tt")
            _genFun.ConvertToDate(txtStop3.Value, entry3.AntibioStop, "dd/MM/yyyy hh:mm:ss tt")
            entry3.AntibioDays = txtDays3.Value
            _UTIEntrylistDto.Add(entry3)

            '----- her -- 3
            Dim entry4 As New UTIEntryDTO
            _genFun.ConvertToDate(txtLabDate4.InnerText, entry4.EntryDate, "dd/MM/yyyy hh:mm:ss tt")
            entry4.TLCValue = txtLabTLC4.InnerText
            entry4.UrineRE = txtUrineRE4.InnerText
            entry4.UrineCS = txtUrineCS4.InnerText
            entry4.BloodCS = txtBloodCS4.InnerText
            entry4.AntibioName = txtName4.Value
            _genFun.ConvertToDate(txtStart4.Value, entry4.AntibioStart, "dd/MM/yyyy hh:mm:ss tt")
            _genFun.ConvertToDate(txtStop4.Value, entry4.AntibioStop, "dd/MM/yyyy hh:mm:ss tt")
            entry4.AntibioDays = txtDays4.Value
            _UTIEntrylistDto.Add(entry4)

            '----- her -- 4
            Dim entry5 As New UTIEntryDTO
            _genFun.ConvertToDate(txtLabDate5.InnerText, entry5.EntryDate, "dd/MM/yyyy hh:mm:ss tt")
            entry5.TLCValue = txtLabTLC5.InnerText
            entry5.UrineRE = txtUrineRE5.InnerText
            entry5.UrineCS = txtUrineCS5.InnerText
            entry5.BloodCS = txtBloodCS5.InnerText
            entry5.AntibioName = txtName5.Value
            _genFun.ConvertToDate(txtStart5.Value, entry5.AntibioStart, "dd/MM/yyyy hh:mm:ss tt")
            _genFun.ConvertToDate(txtStop5.Value, entry5.AntibioStop, "dd/MM/yyyy hh:mm:ss tt")
            entry5.AntibioDays = txtDays5.Value
            _UTIEntrylistDto.Add(entry5)

            '----- her -- 5
            Dim entry6 As New UTIEntryDTO
            _genFun.ConvertToDate(txtLabDate6.InnerText, entry6.EntryDate, "dd/MM/yyyy hh:mm:ss tt")
            entry6.TLCValue = txtLabTLC6.InnerText
            entry6.UrineRE = txtUrineRE6.InnerText
            entry6.UrineCS = txtUrineCS6.InnerText
            entry6.BloodCS = txtBloodCS6.InnerText
            entry6.AntibioName = txtName6.Value
            _genFun.ConvertToDate(txtStart6.Value, entry6.AntibioStart, "dd/MM/yyyy hh:mm:ss tt")
            _genFun.ConvertToDate(txtStop6.Value, entry6.AntibioStop, "dd/MM/yyyy hh:mm:ss tt")
            entry6.AntibioDays = txtDays6.Value
            _UTIEntrylistDto.Add(entry6)

            '----- her -- 6
            Dim entry7 As New UTIEntryDTO
            _genFun.ConvertToDate(txtLabDate7.InnerText, entry7.EntryDate, "dd/MM/yyyy hh:mm:ss tt")
            entry7.TLCValue = txtLabTLC7.InnerText
            entry7.UrineRE = txtUrineRE7.InnerText
            entry7.UrineCS = txtUrineCS7.InnerText
            entry7.BloodCS = txtBloodCS7.InnerText
            entry7.AntibioName = txtName7.Value
            _genFun.ConvertToDate(txtStart7.Value, entry7.AntibioStart, "dd/MM/yyyy hh:mm:ss tt")
            _genFun.ConvertToDate(txtStop7.Value, entry7.AntibioStop, "dd/MM/yyyy hh:mm:ss tt")
            entry7.AntibioDays = txtDays7.Value
            _UTIEntrylistDto.Add(entry7)

            '----- her -- 7
            Dim entry8 As New UTIEntryDTO
            _genFun.ConvertToDate(txtLabDate8.InnerText, entry8.EntryDate, "dd/MM/yyyy hh:mm:ss tt")
            entry8.TLCValue = txtLabTLC8.InnerText
            entry8.UrineRE = txtUrineRE8.InnerText
            entry8.UrineCS = txtUrineCS8.InnerText
            entry8.BloodCS = txtBloodCS8.InnerText
            entry8.AntibioName = txtName8.Value
            _genFun.ConvertToDate(txtStart8.Value, entry8.AntibioStart, "dd/MM/yyyy hh:mm:ss tt")
            _genFun.ConvertToDate(txtStop8.Value, entry8.AntibioStop, "dd/MM/yyyy hh:mm:ss tt")
            entry8.AntibioDays = txtDays8.Value
            _UTIEntrylistDto.Add(entry8)

            '----- her -- 8
            Dim entry9 As New UTIEntryDTO
            _genFun.ConvertToDate(txtLabDate9.InnerText, entry9.EntryDate, "dd/MM/yyyy hh:mm:ss tt")
            entry9.TLCValue = txtLabTLC9.InnerText
            entry9.UrineRE = txtUrineRE9.InnerText
            entry9.UrineCS = txtUrineCS9.InnerText
            entry9.BloodCS = txtBloodCS9.InnerText
            entry9.AntibioName = txtName9.Value
            _genFun.ConvertToDate(txtStart9.Value, entry9.AntibioStart, "dd/MM/yyyy hh:mm:ss tt")
            _genFun.ConvertToDate(txtStop9.Value, entry9.AntibioStop, "dd/MM/yyyy hh:mm:ss tt")
            entry9.AntibioDays = txtDays9.Value
            _UTIEntrylistDto.Add(entry9)

            '----- her -- 9
            Dim entry10 As New UTIEntryDTO
            _genFun.ConvertToDate(txtLabDate10.InnerText, entry10.EntryDate, "dd/MM/yyyy hh:mm:ss tt")
            entry10.TLCValue = txtLabTLC10.InnerText
            entry10.UrineRE = txtUrineRE10.InnerText
            entry10.UrineCS = txtUrineCS10.InnerText
            entry10.BloodCS = txtBloodCS10.InnerText
            entry10.AntibioName = txtName10.Value
            _genFun.ConvertToDate(txtStart10.Value, entry10.AntibioStart, "dd/MM/yyyy hh:mm:ss tt")
            _genFun.ConvertToDate(txtStop10.Value, entry10.AntibioStop, "dd/MM/yyyy hh:mm:ss tt")
            entry10.AntibioDays = txtDays10.Value
            _UTIEntrylistDto.Add(entry10)


            '----- her -- 10
            _UTIEntryDto.DMValue = txtDM.Value
            _UTIEntryDto.AnyOther = txtAnyOther.Value
            _UTIEntryDto.ReCatheter = txtReCatheter.Value
            _UTIEntryDto.PrevHistory = txtPrevHistory.InnerText
            _UTIEntryDto.ProlongStay = txtProlongStay.InnerText
            _UTIEntryDto.PatOutcome = txtPatOutcome.InnerText
            ' An empty value marks an entry that has no serial number yet. After the first
            ' successful save, btnSave_ServerClick stores the serial number here.
            _UTIEntryDto.NewPageMode = hdnNewPageMode.Value
        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            ' Rethrows with the original stack, so btnSave_ServerClick skips the save and takes
            ' its own error path.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Handles Save. It validates the event date, builds the DTOs, saves them, and reloads the
    ''' saved entry by serial number. It then re-registers the client layout scripts whatever the
    ''' outcome.
    ''' </summary>
    Protected Sub btnSave_ServerClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.ServerClick
        Try
            Dim bll As New UTIEntryBLL
            ' The event date is the only field checked here. On this early exit ClearControls is
            ' not called, so the user's entries stay on the form.
            If txtEventDate.Value = String.Empty Then
                RunScript("ShowError('Warning','Enter date of event');", True)
                RunScript("DateReset();", True)
                RunScript("$('#tabs').tabs();Setwindow();", True)
                RunScript("SetMainWindow();", True)
                ' The age check and procedure results are redone because their scripts and output
                ' from the first request are not sent again on a postback.
                GetPatientAge()
                LoadMappedProcedureResults()
                RunScript("$('#tabs').css('height','505px');", True)
                Exit Sub
            End If
            ' Any exception from filling the DTOs skips the save and goes to the Catch.
            FillUTIEntryDTO()
            Dim Saved As Boolean

            ' The header DTO and the list of ten row entries are passed together. The list's first
            ' element is the header.
            Saved = bll.SaveUTIFormEntry(_UTIEntryDto, _UTIEntrylistDto)
            If Saved = True Then
                RunScript("ShowError('Info','Data Saved');", True)
                ' Only an entry without a serial number fetches one: the highest serial number
                ' stored for this patient, inpatient number and doctor.
                If hdnNewPageMode.Value = "" Then
                    hdnNewPageMode.Value = bll.LoadUTIMaxSlno(Request("Pt_No"), Request("IpNo"), Request("DoCode"))

                End If
                ' Reloads the saved entry using the serial number now held in hdnNewPageMode.
                LoadPrevUTIFormEntry(Request("Pt_No"), Request("IpNo"), Request("DoCode"), hdnNewPageMode.Value)
                _genFun.RunScript(Me, "ShowDialogforprint();", False)
                ClearControls()
                ' hdnFlag is set to 1 only after a successful save.
                hdnFlag.Value = 1
            Else
                RunScript("ShowError('Error','Error while saving data');", True)
            End If
            ' These calls run after both a successful and a failed save, so the layout and
            ' age-based table hiding look the same either way.
            GetPatientAge()
            LoadMappedProcedureResults()
            RunScript("$('#tabs').tabs();Setwindow();", True)
            RunScript("DateReset();", True)
            RunScript("SetMainWindow();", True)
            _genFun.RunScript(Me, "SetPagination();", False)
            RunScript("$('#tabs').css('height','505px');", True)
        Catch ex As Exception
            ' The exception is logged with the request URL and not rethrown, so the user sees the
            ' page again rather than an error page.
            _genFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            ' As after a failed save: the user is told, the entered data stays, and the layout is
            ' restored.
            RunScript("ShowError('Error','Error while saving data');", True)
            GetPatientAge()
            LoadMappedProcedureResults()
            RunScript("$('#tabs').tabs();Setwindow();", True)
            RunScript("DateReset();", True)
            RunScript("SetMainWindow();", True)
            RunScript("$('#tabs').css('height','505px');", True)
        End Try
    End Sub

End Class
