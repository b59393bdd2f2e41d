' Builds the page object for the UTI entry form. The constructor loads shared resource text and
' file dependencies once, and each private builder function creates one server control, sets its
' attributes and stores it in the matching page field. Parent builders call their child builders
' in markup order and add each result through IParserAccessor, so the order of those calls fixes
' each child's index. The head is rendered by a custom delegate that mixes its child controls with
' slices of the resource text and with request values encoded for JavaScript. The other builders
' produce the tab strip, the hidden diagnosis search popup, the text, date and numeric inputs, and
' two named groups of symptom checkboxes.
Option Strict Off
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Partial Public Class ns_utientryform_aspx
    Inherits NS_UTIEntryForm
#Region "Controls"
#End Region

    ''' <summary>
    ''' Shared by all instances, so only the first page object created in the application domain
    ''' reads the resource string and wraps the dependency list; later instances reuse those shared
    ''' results.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Sets the virtual path on every instance and runs the one-time shared setup guarded by
    ''' __initialized. It then sets the script timeout on the current request's server object, which
    ''' is why that step sits outside the guard.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/NS/UTIEntryForm.aspx"
        If Not __initialized Then
            ' Later WriteUTF8ResourceString and CreateResourceBasedLiteralControl calls read
            ' slices of this text by offset and length, so it must be loaded before any control is
            ' built or rendered.
            __stringResource = Me.ReadStringResource()
            ' Two entries, at index 0 and 1: the markup file and its code file, so a change to
            ' either one counts as a dependency of this page.
            Dim dependencies(1) As String
            dependencies(0) = "~/NS/UTIEntryForm.aspx"
            dependencies(1) = "~/NS/UTIEntryForm.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False turns off automatic wiring of handlers by method name, such as Page_Load.
    ''' Handlers in the code-behind take effect only when they are attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Title element whose single child is the literal heading text; the head builder adds it
    ''' first, so it becomes the head's Controls(0).
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control3() As HtmlTitle
        Dim ctrl As New HtmlTitle()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("UTI Entry Form"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Stylesheet link for the jQuery UI theme; only rel is set here, with no type attribute,
    ''' unlike the site sheets further down.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control4() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control5() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        Return ctrl
    End Function

    ''' <summary>
    ''' Site stylesheet link; rel and type are set as plain attributes through IAttributeAccessor,
    ''' which writes them into the tag as given.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control6() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../css/EMRStyle.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control7() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../css/EMRPatientRecord.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control8() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../CSS/jquery.datetimepicker.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control9() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "../CSS/jquery-DT-pagination.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the title first and then the six links, so the title is Controls(0) and the links are
    ''' Controls(1) to Controls(6). The render delegate makes the head render through
    ''' __Render__control2 instead of its default child loop. Reordering or inserting an
    ''' AddParsedSubObject call would therefore shift the indices that the delegate uses.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control2() As HtmlHead
        Dim ctrl As New HtmlHead("head")
        Dim title As HtmlTitle = Me.__BuildControl__control3()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(title)
        parser.AddParsedSubObject(Me.__BuildControl__control4())
        parser.AddParsedSubObject(Me.__BuildControl__control5())
        parser.AddParsedSubObject(Me.__BuildControl__control6())
        parser.AddParsedSubObject(Me.__BuildControl__control7())
        parser.AddParsedSubObject(Me.__BuildControl__control8())
        parser.AddParsedSubObject(Me.__BuildControl__control9())
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control2))
        Return ctrl
    End Function

    ''' <summary>
    ''' Writes the head by index: the title and first five links, then a resource slice, then link
    ''' 6, then more slices. Each WriteUTF8ResourceString call takes an offset and a length into the
    ''' shared resource, and the slices join end to end: 0+797=797, 797+1384=2181, 2181+2758=4939,
    ''' 4939+6693=11632. No text is skipped or written twice between them.
    ''' </summary>
    Private Sub __Render__control2(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        parameterContainer.Controls(0).RenderControl(__w)
        parameterContainer.Controls(1).RenderControl(__w)
        parameterContainer.Controls(2).RenderControl(__w)
        parameterContainer.Controls(3).RenderControl(__w)
        parameterContainer.Controls(4).RenderControl(__w)
        parameterContainer.Controls(5).RenderControl(__w)
        Me.WriteUTF8ResourceString(__w, 0, 797, True)
        parameterContainer.Controls(6).RenderControl(__w)
        Me.WriteUTF8ResourceString(__w, 797, 1384, True)
        ' Request values go through JavaScriptStringEncode because they are written between single
        ' quotes inside script text. Quotes, backslashes and line breaks in a value are escaped
        ' instead of ending the literal. Each string written between two values closes the current
        ' quoted string, appends a parameter name such as &DoCode=, and opens the next one.
        __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request("Pt_NO")))
        __w.Write("' + ""&DoCode="" + '")
        __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request("DoCode")))
        __w.Write("' + ""&IP_NO="" + '")
        ' The request key IpNo is written after the parameter name IP_NO, so in this first
        ' sequence the key and the emitted name differ.
        __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request("IpNo")))
        Me.WriteUTF8ResourceString(__w, 2181, 2758, True)
        ' Request lookups ignore case, so Pt_No reads the same value as Pt_NO above. This second
        ' sequence emits the values in a different order: patient number, then IpNo under its own
        ' name, then DoCode.
        __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request("Pt_No")))
        __w.Write("' + ""&IpNo="" + '")
        __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request("IpNo")))
        __w.Write("' + ""&DoCode="" + '")
        __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request("DoCode")))
        ' The final slice starts at 4939, where the previous one ended, and ends at 11632, the
        ' offset where the diagnosis button's resource literal begins.
        Me.WriteUTF8ResourceString(__w, 4939, 6693, True)
    End Sub

    ''' <summary>
    ''' Stores the ScriptManager in its page field before setting the ID; the UpdateProgress built
    ''' below needs a ScriptManager on the page to work.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlScriptManager1() As ScriptManager
        Dim ctrl As New ScriptManager()
        Me.ScriptManager1 = ctrl
        ctrl.ID = "ScriptManager1"
        Return ctrl
    End Function

    ''' <summary>
    ''' Body of the progress template. Each time the template is instantiated, it adds one literal
    ''' holding the waiting message to the container it is given.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control10(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""divLoadStatus"" style=""top: 40px"">" & vbCrLf & "                    Working...Please Wait..." & vbCrLf & "                </div>" & vbCrLf & "            "))
    End Sub

    ''' <summary>
    ''' ProgressTemplate wraps __BuildControl__control10 in a CompiledTemplateBuilder, so the
    ''' message markup is created only when the UpdateProgress instantiates its template, not when
    ''' this control is built.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlupdateProgress1() As UpdateProgress
        Dim ctrl As New UpdateProgress()
        Me.updateProgress1 = ctrl
        ctrl.ProgressTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control10))
        ctrl.ID = "updateProgress1"
        Return ctrl
    End Function

    ''' <summary>
    ''' First of three tab items. Each li is 32.5% wide, so the three take 97.5% of the row, and
    ''' only this first one adds a 4px left margin. Each anchor points at the #tabOne, #tabTwo or
    ''' #tabThree fragment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPOne() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("li")
        Me.POne = ctrl
        ctrl.ID = "POne"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 32.5%;margin-left:4px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("<a href=""#tabOne"" id=""tab1"" class=""tab"" style=""width: 96%; text-align: center;"">Page 1</a>"))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPTwo() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("li")
        Me.PTwo = ctrl
        ctrl.ID = "PTwo"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 32.5%;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("<a href=""#tabTwo"" id=""tab2"" class=""tab"" style=""width: 96%; text-align: center;"">Page 2</a>"))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPThree() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("li")
        Me.PThree = ctrl
        ctrl.ID = "PThree"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 32.5%;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("<a href=""#tabThree"" id=""tab3"" class=""tab"" style=""width: 96%; text-align: center;"">Page 3</a>"))
        Return ctrl
    End Function

    ''' <summary>
    ''' The 1000-character limit is only an HTML maxlength attribute on the textarea; nothing in
    ''' this builder checks the submitted length.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtDiagnosis() As HtmlTextArea
        Dim ctrl As New HtmlTextArea()
        Me.txtDiagnosis = ctrl
        ctrl.ID = "txtDiagnosis"
        CType(ctrl, IAttributeAccessor).SetAttribute("maxlength", "1000")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 42px; width: 250px;resize:none;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Div whose only content is a resource literal at offset 11632, 385 characters long, which
    ''' starts exactly where the last head slice ended (4939+6693=11632).
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlbtnDiagnosis() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.btnDiagnosis = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "DocView")
        ctrl.ID = "btnDiagnosis"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: right; margin-right: -150px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11632, 385, True))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtSearch() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtSearch = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtSearch"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:254px;margin-top:1px;")
        CType(ctrl, IAttributeAccessor).SetAttribute("placeholder", "Search...")
        Return ctrl
    End Function

    ''' <summary>
    ''' Places txtSearch between two whitespace literals, so the text box is Controls(1) of
    ''' DivSearch.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDivSearch() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.DivSearch = ctrl
        ctrl.ID = "DivSearch"
        Dim search As HtmlInputText
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                      "))
        search = Me.__BuildControltxtSearch()
        parser.AddParsedSubObject(search)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Scrolling list area 170px high with overflow-y auto; as built here, its only child is
    ''' whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDivDiagno() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.DivDiagno = ctrl
        ctrl.ID = "DivDiagno"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: absolute; height: 170px; width: 100%; overflow-y: auto; margin-top: 0px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' The 175px top margin is 5px more than DivDiagno's 170px height. DivDiagno is absolutely
    ''' positioned and takes no space in the flow, so this margin is what puts the button below the
    ''' list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlbtnClose2() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        Me.btnClose2 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 175px; margin-right: 14px; float: right;")
        ctrl.ID = "btnClose2"
        ctrl.Value = "Close"
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Close")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton clsClose")
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden input with no value set here; any value it holds comes from the client on postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnDiagcodes() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        Me.hdnDiagcodes = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnDiagcodes"
        Return ctrl
    End Function

    ''' <summary>
    ''' Popup container hidden with display none. It holds the search box, the list, the close
    ''' button, a resource literal and the hidden codes field, in that order. Its resource slice at
    ''' 12017 follows the button's slice, since 11632+385=12017.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDivDiagnosis() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.DivDiagnosis = ctrl
        ctrl.ID = "DivDiagnosis"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "LGShadow LGBorder")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: absolute; height: 230px; width: 310px; display: none; margin-top: 20px;")
        Dim searchDiv, diagnoDiv As HtmlGenericControl
        Dim closeButton As HtmlInputButton
        Dim diagCodes As HtmlInputHidden
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        searchDiv = Me.__BuildControlDivSearch()
        parser.AddParsedSubObject(searchDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        diagnoDiv = Me.__BuildControlDivDiagno()
        parser.AddParsedSubObject(diagnoDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        closeButton = Me.__BuildControlbtnClose2()
        parser.AddParsedSubObject(closeButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12017, 359, True))
        diagCodes = Me.__BuildControlhdnDiagcodes()
        parser.AddParsedSubObject(diagCodes)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Same 1000-character attribute limit as the diagnosis box, on a wider 775px textarea; again,
    ''' nothing here checks it on the server.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtBriefHistory() As HtmlTextArea
        Dim ctrl As New HtmlTextArea()
        Me.txtBriefHistory = ctrl
        ctrl.ID = "txtBriefHistory"
        CType(ctrl, IAttributeAccessor).SetAttribute("maxlength", "1000")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 42px; width: 775px;resize:none;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Read-only date field with class clsDatePick. The browser blocks typing, but read-only inputs
    ''' are still submitted with the form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtDeviceInsDate() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtDeviceInsDate = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsDatePick")
        ctrl.ID = "txtDeviceInsDate"
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 250px;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Built like the device date field, except that its class list also includes Mandatory.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtEventDate() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtEventDate = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory clsDatePick")
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
        ctrl.ID = "txtEventDate"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 250px;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Key filtering depends on onkeypress returning the result of numOnly. MaxLength 10 is written
    ''' as the maxlength attribute. Both act only in the browser.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtCatheterDays() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtCatheterDays = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        ctrl.MaxLength = 10
        ctrl.ID = "txtCatheterDays"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 250px;")
        Return ctrl
    End Function

    ''' <summary>
    ''' MaxLength 100 is written as a browser-side maxlength, the same cap used on the transfer
    ''' field below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtEventTypes() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtEventTypes = ctrl
        ctrl.MaxLength = 100
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtEventTypes"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 250px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtPatTransferTo() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        Me.txtPatTransferTo = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.MaxLength = 100
        ctrl.ID = "txtPatTransferTo"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 775px;")
        Return ctrl
    End Function

    ''' <summary>
    ''' The first seven symptom checkboxes are given the Name chkGroupAnyAge, and the last five
    ''' chkGroupBelowAge. Each sets Value to "0", which is only the value attribute; whether a box
    ''' is ticked is held in Checked, separate from this value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlchkFever() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        Me.chkFever = ctrl
        ctrl.ID = "chkFever"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupAnyAge"
        ctrl.Value = "0"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlchkUrgency() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        Me.chkUrgency = ctrl
        ctrl.ID = "chkUrgency"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupAnyAge"
        ctrl.Value = "0"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlchkFrequency() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        Me.chkFrequency = ctrl
        ctrl.ID = "chkFrequency"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupAnyAge"
        ctrl.Value = "0"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlchkDysuria() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        Me.chkDysuria = ctrl
        ctrl.ID = "chkDysuria"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupAnyAge"
        ctrl.Value = "0"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlchkSupTenderness() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        Me.chkSupTenderness = ctrl
        ctrl.ID = "chkSupTenderness"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupAnyAge"
        ctrl.Value = "0"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlchkVertebralAngle() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        Me.chkVertebralAngle = ctrl
        ctrl.ID = "chkVertebralAngle"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupAnyAge"
        ctrl.Value = "0"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlchkPainTenderness() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        Me.chkPainTenderness = ctrl
        ctrl.ID = "chkPainTenderness"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupAnyAge"
        ctrl.Value = "0"
        Return ctrl
    End Function

    ''' <summary>
    ''' First of the five chkGroupBelowAge checkboxes; it shares the style and the "0" value of the
    ''' any-age group.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlchkBelowAgeFever() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        Me.chkBelowAgeFever = ctrl
        ctrl.ID = "chkBelowAgeFever"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupBelowAge"
        ctrl.Value = "0"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlchkHypothermia() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        Me.chkHypothermia = ctrl
        ctrl.ID = "chkHypothermia"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupBelowAge"
        ctrl.Value = "0"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlchkApnea() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        Me.chkApnea = ctrl
        ctrl.ID = "chkApnea"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupBelowAge"
        ctrl.Value = "0"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlchkBradycardia() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        Me.chkBradycardia = ctrl
        ctrl.ID = "chkBradycardia"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupBelowAge"
        ctrl.Value = "0"
        Return ctrl
    End Function

    ''' <summary>
    ''' Last chkGroupBelowAge checkbox; it differs from the others only in its ID and the page field
    ''' it is stored in.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlchkVomiting() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        Me.chkVomiting = ctrl
        ctrl.ID = "chkVomiting"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupBelowAge"
        ctrl.Value = "0"
        Return ctrl
    End Function
End Class
End Namespace
