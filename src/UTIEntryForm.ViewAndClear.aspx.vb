' Switches the patient's infection-entry page between a read-only list of previous entries and the
' tabbed entry form, and resets that form. The view handler reads the patient, IP and doctor codes
' from the request and passes them to BindValues, which fills the repeater. It then queues browser
' scripts that hide the tabs and show the previous-entries window. The close handler reverses
' this: it refreshes age and mapped results, clears the page mode, and shows the tabs again.
' ClearControls and ClearLabResultValues reset separate field sets, so a full reset needs both.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web

Partial Class NS_UTIEntryForm
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Load Items Values
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Sub btnView_Click(sender As Object, e As EventArgs) Handles btnView.Click
        Try
            ' The Request indexer searches query string, form, cookies and server variables; a
            ' missing key yields Nothing, which is passed on as is.
            BindValues(Request("Pt_No"), Request("IpNo"), Request("DoCode"))

            ' The repeater is shown only when the caption is exactly "View Previous"; with any
            ' other caption, data is still bound but visibility is left unchanged.
            If btnView.Text = "View Previous" Then
                RptItemDetails.Visible = True
            End If

            ' The tabs are hidden first, then initialised, and the fixed 505px height is applied
            ' last, matching the order used in the close handler.
            RunScript("$('#tabs').hide();", True)
            RunScript("$('#tabs').tabs();Setwindow();", True)
            RunScript("SetPrevWindow();", True)
            RunScript("$('#tabs').css('height','505px');", True)

        Catch ex As Exception
            ' BindValues handles its own errors, so this catch sees only failures from the
            ' visibility change or script registration, and these are logged without any message
            ' to the user.
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

    Public Sub BindValues(ByVal PtNo As String, ByVal IpNo As String, ByVal DoCode As String)

        Try
            Dim dt As New DataTable
            Dim objBLL As New Cylaza.Sysatro.CAS.Domain.UTIEntryBLL
            ' The fourth argument is always an empty string here.
            dt = objBLL.LoadPrevUTIEntryView(PtNo, IpNo, DoCode, "")

            ' If Nothing comes back, the repeater keeps whatever it last showed; an empty table
            ' binds zero rows and clears it.
            If (dt IsNot Nothing) Then
                RptItemDetails.DataSource = dt
                RptItemDetails.DataBind()
            End If
            ' Pagination is queued after every bind, even when no table came back, but is skipped
            ' if the load throws.
            _genFun.RunScript(Me, "SetPagination();", False)

        Catch ex As Exception
            ' The error is logged and shown, so the user can tell a failed load from an empty one.
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
            RunScript("ShowError('Error','Error while loading data');", True)
        End Try
    End Sub

    Protected Sub btClose_ServerClick(sender As Object, e As EventArgs) Handles btClose.ServerClick
        ' Age and mapped results are reloaded before the tabs are shown, so the form displays
        ' current values when the user returns to it.
        GetPatientAge()
        LoadMappedProcedureResults()
        hdnNewPageMode.Value = ""

        RunScript("$('#tabs').show();", True)
        RunScript("SetMainWindow();", True)
        RunScript("DateReset();", True)

        RunScript("$('#tabs').tabs();Setwindow();", True)
        RunScript("$('#tabs').css('height','505px');", True)
    End Sub

    ''' <summary>
    ''' Resets the entry form's text and check fields and hdnFlag, but not the numbered lab grid.
    ''' </summary>
    Public Sub ClearControls()
        txtDiagnosis.InnerText = ""
        txtBriefHistory.InnerText = ""
        txtDeviceInsDate.Value = ""
        txtEventDate.Value = ""
        txtCatheterDays.Value = ""
        txtEventTypes.Value = ""
        txtPatTransferTo.Value = ""

        'Infect Antiviral_starts from here
        chkFever.Checked = False
        chkUrgency.Checked = False
        chkFrequency.Checked = False
        chkDysuria.Checked = False
        chkSupTenderness.Checked = False
        chkVertebralAngle.Checked = False
        chkPainTenderness.Checked = False
        chkBelowAgeFever.Checked = False
        chkHypothermia.Checked = False
        chkApnea.Checked = False
        chkBradycardia.Checked = False
        chkVomiting.Checked = False
        chkBelowAgeDysuria.Checked = False
        chkBloodCulture.Checked = False
        chkPosCulture.Checked = False
        chkLabMicro.Checked = False
        chkOnePosCulture.Checked = False
        'Infect Antiviral_ends here

        txtDM.InnerText = ""
        txtAnyOther.InnerText = ""
        txtReCatheter.Value = ""
        txtPrevHistory.InnerText = ""
        txtProlongStay.InnerText = ""
        txtPatOutcome.InnerText = ""
        hdnFlag.Value = ""

        ' These fields are cleared in the browser by class selector, so they are emptied only when
        ' the page script runs.
        RunScript("$('.clsAntiobio').val('');", True)
    End Sub

    ''' <summary>
    ''' Each of five result rows holds ten numbered slots; adding a slot needs one more line in
    ''' every group.
    ''' </summary>
    Public Sub ClearLabResultValues()
        txtLabDate1.InnerText = ""
        txtLabDate2.InnerText = ""
        txtLabDate3.InnerText = ""
        txtLabDate4.InnerText = ""
        txtLabDate5.InnerText = ""
        txtLabDate6.InnerText = ""
        txtLabDate7.InnerText = ""
        txtLabDate8.InnerText = ""
        txtLabDate9.InnerText = ""
        txtLabDate10.InnerText = ""

        txtLabTLC1.InnerText = ""
        txtLabTLC2.InnerText = ""
        txtLabTLC3.InnerText = ""
        txtLabTLC4.InnerText = ""
        txtLabTLC5.InnerText = ""
        txtLabTLC6.InnerText = ""
        txtLabTLC7.InnerText = ""
        txtLabTLC8.InnerText = ""
        txtLabTLC9.InnerText = ""
        txtLabTLC10.InnerText = ""


        txtUrineRE1.InnerText = ""
        txtUrineRE2.InnerText = ""
        txtUrineRE3.InnerText = ""
        txtUrineRE4.InnerText = ""
        txtUrineRE5.InnerText = ""
        txtUrineRE6.InnerText = ""
        txtUrineRE7.InnerText = ""
        txtUrineRE8.InnerText = ""
        txtUrineRE9.InnerText = ""
        txtUrineRE10.InnerText = ""

        txtUrineCS1.InnerText = ""
        txtUrineCS2.InnerText = ""
        txtUrineCS3.InnerText = ""
        txtUrineCS4.InnerText = ""
        txtUrineCS5.InnerText = ""
        txtUrineCS6.InnerText = ""
        txtUrineCS7.InnerText = ""
        txtUrineCS8.InnerText = ""
        txtUrineCS9.InnerText = ""
        txtUrineCS10.InnerText = ""

        txtBloodCS1.InnerText = ""
        txtBloodCS2.InnerText = ""
        txtBloodCS3.InnerText = ""
        txtBloodCS4.InnerText = ""
        txtBloodCS5.InnerText = ""
        txtBloodCS6.InnerText = ""
        txtBloodCS7.InnerText = ""
        txtBloodCS8.InnerText = ""
        txtBloodCS9.InnerText = ""
        txtBloodCS10.InnerText = ""

    End Sub

End Class
