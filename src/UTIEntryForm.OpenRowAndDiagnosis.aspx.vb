' Supports the entry page by reopening a saved row picked from the item repeater and by filling
' the diagnosis box from earlier diagnoses. Both use the request's "Pt_No" and "IpNo" values to
' identify the patient, and both log exceptions instead of rethrowing them.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Cylaza.Sysatro.CAS.Web
Imports Cylaza.Sysatro.CAS.Domain
Imports System.IO
Imports NS_Common
Imports Microsoft.VisualBasic
Imports System.Reflection
Imports System.Web.HttpContext
Imports System
Imports System.Web

Partial Class NS_UTIEntryForm
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub RptItemDetails_ItemCommand(ByVal source As System.Object, ByVal e As System.Web.UI.WebControls.RepeaterCommandEventArgs) Handles RptItemDetails.ItemCommand
        Try
            Select Case e.CommandName
                Case "ViewRow"
                    ' The row's serial number comes from the hidden input inside the clicked
                    ' repeater item. It is stored in hdnNewPageMode before the form is reloaded
                    ' for that row.
                    Dim ReqSLNO As String = CType(e.Item.FindControl("hidReqSlNo"), HtmlInputHidden).Value
                    hdnNewPageMode.Value = ReqSLNO
                    LoadPrevUTIFormEntry(Request("Pt_No"), Request("IpNo"), Request("DoCode"), ReqSLNO)
                    GetPatientAge()
                    ' After the reload, the client scripts reset the window and dates, then
                    ' rebuild the tabs and fix their height.
                    RunScript("SetMainWindow();", True)
                    RunScript("DateReset();", True)
                    RunScript("$('#tabs').tabs();Setwindow();", True)
                    RunScript("$('#tabs').css('height','505px');", True)
            End Select
        Catch ex As Exception
            ' The exception is logged with the method name and raw URL and then swallowed, so the
            ' postback still completes.
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub
    Public Sub LoadPreviousDiagnosis()
        Try

            Dim objBLL As New UTIEntryBLL
            Dim dtRes As New DataTable
            dtRes = objBLL.LoadPreviousDiagnosis(Request("Pt_No"), Request("IpNo"))
            If dtRes.Rows.Count > 0 Then
                For Each row As DataRow In dtRes.Rows
                    ' Existing box text is kept, and a comma is added even when the row's ICC_DESC
                    ' is null, so rows "A", null, "B" give "A,,B".
                    If Me.txtDiagnosis.InnerText <> "" Then
                        Me.txtDiagnosis.InnerText = Me.txtDiagnosis.InnerText + ","
                    End If
                    If IsDBNull(row("ICC_DESC")) = False Then
                        Me.txtDiagnosis.InnerText = Me.txtDiagnosis.InnerText + row("ICC_DESC").ToString
                    End If
                Next
            End If

        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

End Class
