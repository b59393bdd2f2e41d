' Declares the server-side control references for an ASP.NET Web Forms page. The controls fall
' into a free-text and date section, a symptom checklist, a culture checklist with procedure
' labels, six numbered groups of lab-result elements, and hidden inputs that carry values between
' browser and server. WithEvents lets handlers attach to these controls through Handles clauses.
' The page also creates a GenFunction helper, one UTIEntryDTO and an empty list of them for each
' page instance. ASP.NET builds a new page object for every request, so these fields hold nothing
' from one postback to the next.
Imports CylazaFx40.Sysatro.CAS.Core
Imports Cylaza.Sysatro.CAS.Core
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web
Imports System.Web.Script.Serialization
Imports System.Web.Services
Imports CylazaFx40.Sysatro.CAS.Domain
Imports System.Web.UI.HtmlControls

Partial Public Class NS_UTIEntryForm
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' An UpdatePanel cannot work without a ScriptManager on the page, so UpdatePanel1 depends on
    ''' this control being present.
    ''' </summary>
    Protected WithEvents ScriptManager1 As Global.System.Web.UI.ScriptManager
    ''' <summary>
    ''' Shown while an asynchronous UpdatePanel postback is in flight, and hidden again when the
    ''' partial response arrives.
    ''' </summary>
    Protected WithEvents updateProgress1 As Global.System.Web.UI.UpdateProgress
    Protected WithEvents POne As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PTwo As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PThree As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    'Box1
    Protected WithEvents txtDiagnosis As Global.System.Web.UI.HtmlControls.HtmlTextArea
    ''' <summary>
    ''' Typed as a generic element rather than an input button, so it has no ServerClick event for a
    ''' server handler to use.
    ''' </summary>
    Protected WithEvents btnDiagnosis As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtSearch As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents DivSearch As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents DivDiagno As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents btnClose2 As Global.System.Web.UI.HtmlControls.HtmlInputButton
    ''' <summary>
    ''' On postback its Value is whatever the browser sent, so changes made to it by script reach
    ''' the server.
    ''' </summary>
    Protected WithEvents hdnDiagcodes As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents DivDiagnosis As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtBriefHistory As Global.System.Web.UI.HtmlControls.HtmlTextArea
    ''' <summary>
    ''' Dates arrive as raw strings in Value, and nothing in this declaration constrains their
    ''' format.
    ''' </summary>
    Protected WithEvents txtDeviceInsDate As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtEventDate As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtCatheterDays As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtEventTypes As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtPatTransferTo As Global.System.Web.UI.HtmlControls.HtmlInputText
    'Box1 Checklists
    ''' <summary>
    ''' An unchecked checkbox sends nothing in a form post, so on postback Checked reads False both
    ''' for a box the user cleared and for one that was never rendered inside the form.
    ''' </summary>
    Protected WithEvents chkFever As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    ''' <summary>
    ''' The same posting rule as chkFever holds for every checkbox in both lists.
    ''' </summary>
    Protected WithEvents chkUrgency As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkFrequency As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkDysuria As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkSupTenderness As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkVertebralAngle As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkPainTenderness As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    ''' <summary>
    ''' The BelowAge checkboxes are separate controls from Fever and Dysuria above, and each posts
    ''' its own state independently.
    ''' </summary>
    Protected WithEvents chkBelowAgeFever As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkHypothermia As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkApnea As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkBradycardia As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkVomiting As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkBelowAgeDysuria As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    'Box2
    Protected WithEvents chkBloodCulture As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    ''' <summary>
    ''' The Box2 checkboxes follow the same posting rule as the Box1 checklist.
    ''' </summary>
    Protected WithEvents chkPosCulture As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkLabMicro As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chkOnePosCulture As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    ''' <summary>
    ''' These labels are generic elements, so they only display text set on the server and post
    ''' nothing back.
    ''' </summary>
    Protected WithEvents lblDate As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents lblFirstProc As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents lblSecondProc As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents lblThirdProc As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents lblForthProc As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    'Lab 1
    Protected WithEvents txtLabDate1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' txtLabDate1 is a generic element and posts nothing, so of this pair only the hidden input
    ''' carries a value back in a form post.
    ''' </summary>
    Protected WithEvents hdntxtLabDate1 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    ''' <summary>
    ''' Despite the txt prefix, these lab cells are generic elements, so their content is
    ''' display-only and never part of a form post.
    ''' </summary>
    Protected WithEvents txtLabTLC1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtUrineRE1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtUrineCS1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtBloodCS1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Setting Visible to False on a server table row leaves the whole row out of the rendered
    ''' HTML.
    ''' </summary>
    Protected WithEvents labRes1 As Global.System.Web.UI.HtmlControls.HtmlTableRow
    'Lab 2
    Protected WithEvents txtLabDate2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Lab groups 2 to 5 repeat the lab 1 layout, with a display date, a hidden date and four
    ''' result cells.
    ''' </summary>
    Protected WithEvents hdntxtLabDate2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtLabTLC2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtUrineRE2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtUrineCS2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtBloodCS2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents labRes2 As Global.System.Web.UI.HtmlControls.HtmlTableRow
    'Lab 3
    Protected WithEvents txtLabDate3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents hdntxtLabDate3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtLabTLC3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtUrineRE3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtUrineCS3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtBloodCS3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents labRes3 As Global.System.Web.UI.HtmlControls.HtmlTableRow
    'Lab 4
    Protected WithEvents txtLabDate4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents hdntxtLabDate4 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtLabTLC4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtUrineRE4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtUrineCS4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtBloodCS4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents labRes4 As Global.System.Web.UI.HtmlControls.HtmlTableRow
    'Lab 5
    Protected WithEvents txtLabDate5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents hdntxtLabDate5 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtLabTLC5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtUrineRE5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtUrineCS5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtBloodCS5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents labRes5 As Global.System.Web.UI.HtmlControls.HtmlTableRow
    'Lab 6
    Protected WithEvents txtLabDate6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Lab 6 has the same hidden date and result cells but no table row control, so unlike groups 1
    ''' to 5 it cannot be hidden as one row from server code.
    ''' </summary>
    Protected WithEvents hdntxtLabDate6 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents txtLabTLC6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtUrineRE6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtUrineCS6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtBloodCS6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents btClose As Global.System.Web.UI.HtmlControls.HtmlInputButton
    Protected WithEvents btnPILoad As Global.System.Web.UI.HtmlControls.HtmlInputButton
    Protected WithEvents hidArSlno As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents hidICCode As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents hdnAgeComp As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    ''' <summary>
    ''' This is the only hidden field typed as the WebControls HiddenField, so its change event is
    ''' ValueChanged, while the HtmlInputHidden fields raise ServerChange.
    ''' </summary>
    Protected WithEvents hdnPageMode As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents hdnNewPageMode As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents hdnFlag As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents hdnSearch As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    ''' <summary>
    ''' Four hidden inputs sit alongside the four procedure labels. Because the labels post nothing,
    ''' any value the browser must return goes through inputs like these.
    ''' </summary>
    Protected WithEvents hdnProc1 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents hdnProc2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents hdnProc3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    Protected WithEvents hdnProc4 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    ''' <summary>
    ''' Postbacks from controls inside the panel are asynchronous, and only the panel's content is
    ''' re-rendered in the response.
    ''' </summary>
    Protected WithEvents UpdatePanel1 As Global.System.Web.UI.UpdatePanel
    ''' <summary>
    ''' ASP.NET allows only one server-side form per page, and only inputs inside it are posted
    ''' back.
    ''' </summary>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' A class-level Dim is Private, and this initializer runs once for each page object, so every
    ''' request gets a fresh helper.
    ''' </summary>
    Dim _genFun As GenFunction = New GenFunction
    ''' <summary>
    ''' Writing out the full namespace fixes which of the two imported Sysatro.CAS.Core namespaces
    ''' supplies this type.
    ''' </summary>
    Dim _UTIEntryDto As New Cylaza.Sysatro.CAS.Core.UTIEntryDTO
    ''' <summary>
    ''' Starts empty on every request because the page object is rebuilt each time. Items added
    ''' during one request are gone by the next postback.
    ''' </summary>
    Dim _UTIEntrylistDto As New List(Of Cylaza.Sysatro.CAS.Core.UTIEntryDTO)

    ''' <summary>
    ''' The field initializers above run as part of construction, so _genFun and both DTO fields
    ''' already exist before any page event fires.
    ''' </summary>
    Public Sub New()
    End Sub

End Class
