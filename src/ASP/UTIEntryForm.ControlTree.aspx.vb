Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class ns_utientryform_aspx
    Inherits Global.NS_UTIEntryForm

    ''' <summary>
    ''' Shared by every instance of the page. FrameworkInitialize hands it to
    ''' SetStringResourcePointer, which is where CreateResourceBasedLiteralControl reads its markup
    ''' blocks from.
    ''' </summary>
    Private Shared __stringResource As Object
    ''' <summary>
    ''' Shared by every instance of the page and passed to AddWrappedFileDependencies in
    ''' FrameworkInitialize, after the control tree has been built.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Builds the item-details repeater and stores it in the page field RptItemDetails before
    ''' configuring it, so code-behind can reach it through that field. The header, item and footer
    ''' templates each wrap a build method. The repeater calls that method to create the section
    ''' each time it builds its items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRptItemDetails() As Repeater
        Dim ctrl As New Repeater()
        RptItemDetails = ctrl
        ctrl.TemplateControl = Me
        ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control72))
        ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control73))
        ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control79))
        ctrl.ID = "RptItemDetails"
        ' Starts hidden, so neither the templates nor any bound rows render until other code sets
        ' Visible to True.
        ctrl.Visible = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the "View Previous" button. Unlike the HtmlInputButtons below, it is a server Button,
    ''' so clicking it posts back through the surrounding UpdatePanel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnView() As Button
        Dim ctrl As New Button()
        btnView = ctrl
        ctrl.TemplateControl = Me
        ' Applies the stylesheet-theme skin first, so the CssClass and inline style set afterwards
        ' take precedence over values from the skin.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "btnView"
        ctrl.Text = "View Previous"
        ctrl.CssClass = "NewButton"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "padding: 4px; height: 25px; width: 100px;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Save button as a plain HTML input. Its type is set to "button", so a click does
    ''' not submit the form by itself, and any save action comes from a click handler attached to
    ''' it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnSave() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        btnSave = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnSave"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton btnStl")
        ctrl.Value = "Save"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Close button. It renders with display:none and a 7% width, so it stays invisible
    ''' until its style is changed on the client.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtClose() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        btClose = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btClose"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:7%;display:none;")
        ctrl.Value = "Close"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds a second input whose value is also "Save". It renders with display:none, so users do
    ''' not see it, but script can still find and click it by its btnPILoad id.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnPILoad() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        btnPILoad = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnPILoad"
        ctrl.Value = "Save"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds a hidden input that renders empty on first load. Any value written into it by client
    ''' script or code-behind is posted back with the form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidArSlno() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hidArSlno = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidArSlno"
        ctrl.Value = ""
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidICCode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hidICCode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidICCode"
        ctrl.Value = ""
        Return ctrl
    End Function

    ''' <summary>
    ''' Follows the same pattern as the other hidden inputs, except that no initial Value is set. It
    ''' therefore starts with whatever HtmlInputHidden uses by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnAgeComp() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnAgeComp = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnAgeComp"
        Return ctrl
    End Function

    ''' <summary>
    ''' Unlike its neighbours, this is a WebForms HiddenField rather than an HtmlInputHidden. It
    ''' starts at "0" rather than empty, so code reading it gets a numeric string on first render.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnPageMode() As HiddenField
        Dim ctrl As New HiddenField()
        hdnPageMode = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "hdnPageMode"
        ctrl.Value = "0"
        Return ctrl
    End Function

    ''' <summary>
    ''' A hidden input that starts empty. It is separate from hdnPageMode, which starts at "0".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnNewPageMode() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnNewPageMode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnNewPageMode"
        ctrl.Value = ""
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnFlag() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnFlag = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnFlag"
        ctrl.Value = ""
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnSearch() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnSearch = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnSearch"
        ctrl.Value = ""
        Return ctrl
    End Function

    ''' <summary>
    ''' The four hdnProc builders are identical: each creates an empty hidden input, and only the id
    ''' tells them apart.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnProc1() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnProc1 = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnProc1"
        ctrl.Value = ""
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnProc2() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnProc2 = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnProc2"
        ctrl.Value = ""
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnProc3() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnProc3 = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnProc3"
        ctrl.Value = ""
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnProc4() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnProc4 = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnProc4"
        ctrl.Value = ""
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the UpdatePanel's content template by interleaving literal markup with the controls
    ''' built above. The order of the AddParsedSubObject calls is the order in which they render, so
    ''' moving a call moves that element in the page. UpdateMode is left at its default, so every
    ''' control added here is re-rendered on each asynchronous postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As Control)
        Dim ctrlTabs As HtmlGenericControl
        Dim ctrlPageMode As HiddenField
        Dim ctrlNewPageMode, ctrlFlag, ctrlSearch, ctrlProc1, ctrlProc2, ctrlProc3, ctrlProc4 As HtmlInputHidden
        Dim ctrlRepeater As Repeater
        Dim ctrlView As Button
        Dim ctrlSave, ctrlClose, ctrlPILoad As HtmlInputButton
        Dim ctrlArSlno, ctrlICCode, ctrlAgeComp As HtmlInputHidden
        Dim parser As IParserAccessor = __ctrl
        ' The confirmation div is plain markup, not a server control, so it can only be shown and
        ' filled from client script.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div id=""divconfirmation"" title=""Confirmation"" class=""confirmation "" style=""display: none;""></div>" & vbCrLf & "                 "))
        ctrlTabs = __BuildControltabs()
        parser.AddParsedSubObject(ctrlTabs)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                   <div id=""divprevious"">" & vbCrLf & "                    "))
        ctrlRepeater = __BuildControlRptItemDetails()
        parser.AddParsedSubObject(ctrlRepeater)
        ' Pulls a block of static markup from the page's shared string resource instead of an
        ' inline string. This depends on SetStringResourcePointer having run in
        ' FrameworkInitialize before the template is instantiated.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40090, 284, True))
        ctrlView = __BuildControlbtnView()
        parser.AddParsedSubObject(ctrlView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        ctrlSave = __BuildControlbtnSave()
        parser.AddParsedSubObject(ctrlSave)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                     "))
        ctrlClose = __BuildControlbtClose()
        parser.AddParsedSubObject(ctrlClose)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        ctrlPILoad = __BuildControlbtnPILoad()
        parser.AddParsedSubObject(ctrlPILoad)
        ' The Preview button is literal markup with no server control behind it. Code-behind
        ' cannot reach it, and only client script can use the btnPrint id.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <input type=""button"" id=""btnPrint"" class=""NewButton btnStl"" value=""Preview"" />" & vbCrLf & "                    "))
        ctrlArSlno = __BuildControlhidArSlno()
        parser.AddParsedSubObject(ctrlArSlno)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        ctrlICCode = __BuildControlhidICCode()
        parser.AddParsedSubObject(ctrlICCode)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        ctrlAgeComp = __BuildControlhdnAgeComp()
        parser.AddParsedSubObject(ctrlAgeComp)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        ctrlPageMode = __BuildControlhdnPageMode()
        parser.AddParsedSubObject(ctrlPageMode)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        ctrlNewPageMode = __BuildControlhdnNewPageMode()
        parser.AddParsedSubObject(ctrlNewPageMode)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        ctrlFlag = __BuildControlhdnFlag()
        parser.AddParsedSubObject(ctrlFlag)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        ctrlSearch = __BuildControlhdnSearch()
        parser.AddParsedSubObject(ctrlSearch)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                         "))
        ctrlProc1 = __BuildControlhdnProc1()
        parser.AddParsedSubObject(ctrlProc1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                          "))
        ctrlProc2 = __BuildControlhdnProc2()
        parser.AddParsedSubObject(ctrlProc2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                          "))
        ctrlProc3 = __BuildControlhdnProc3()
        parser.AddParsedSubObject(ctrlProc3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                          "))
        ctrlProc4 = __BuildControlhdnProc4()
        parser.AddParsedSubObject(ctrlProc4)
        ' Closes the divprevious div opened before the repeater, so every control from the
        ' repeater down to hdnProc4 sits inside it.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </div>" & vbCrLf & vbCrLf & "                  "))
    End Sub

    ''' <summary>
    ''' The panel's content is supplied lazily. The template builder calls __BuildControl__control11
    ''' when the panel instantiates its template, not when this function runs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel1() As UpdatePanel
        Dim ctrl As New UpdatePanel()
        UpdatePanel1 = ctrl
        ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control11))
        ctrl.ID = "UpdatePanel1"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the server form and its children in document order: the ScriptManager first, then the
    ''' progress indicator, then the static error and title markup, and finally the UpdatePanel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As New HtmlForm()
        form1 = ctrl
        ctrl.ID = "form1"
        Dim ctrlScriptManager As ScriptManager
        Dim ctrlUpdateProgress As UpdateProgress
        Dim ctrlUpdatePanel As UpdatePanel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        ' The ScriptManager is added ahead of the UpdateProgress and UpdatePanel, which depend on
        ' it for partial rendering.
        ctrlScriptManager = __BuildControlScriptManager1()
        parser.AddParsedSubObject(ctrlScriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        ctrlUpdateProgress = __BuildControlupdateProgress1()
        parser.AddParsedSubObject(ctrlUpdateProgress)
        ' divErrorMessage and the title are plain markup with no server control, so text can only
        ' be placed into the error div from client script.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "          <div id=""divErrorMessage"">" & vbCrLf & "        </div>" & vbCrLf & "        <div class=""TitleDisplay"" style=""float: left;"">" & vbCrLf & "            UTI Entry Form " & vbCrLf & "        </div>" & vbCrLf & vbCrLf & "         "))
        ctrlUpdatePanel = __BuildControlUpdatePanel1()
        parser.AddParsedSubObject(ctrlUpdatePanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the whole page by adding, in this order, the doctype and opening html literal, the
    ''' head, the body containing form1, and the closing tags.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As ns_utientryform_aspx)
        ' Runs before any control is built, so the culture settings apply to everything created
        ' below.
        InitializeCulture()
        Dim ctrlHead As HtmlHead
        Dim ctrlForm As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        ctrlHead = __BuildControl__control2()
        parser.AddParsedSubObject(ctrlHead)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        ctrlForm = __BuildControlform1()
        parser.AddParsedSubObject(ctrlForm)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    ''' <summary>
    ''' The order of steps matters. The base class initializes first. The string resource pointer is
    ''' set before the tree is built, because resource-based literals read from it. File
    ''' dependencies are registered only once the tree exists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        ' Turns on request validation. Reading the form, query string or cookie collections later
        ' in the request then checks their contents for markup-like input and throws if any is
        ' found.
        Request.ValidateInput()
    End Sub

    ''' <summary>
    ''' Returns a fixed constant, so every instance of this page type reports the same value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 103010908
    End Function

    ''' <summary>
    ''' Adds no behaviour of its own and leaves request handling entirely to the base class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace

Namespace __ASP
''' <summary>
''' Creates instances of the page. The private constructor prevents instances of the factory itself.
''' The shared method returns a new page typed only as Object, so callers must cast the result.
''' </summary>
Friend Class FastObjectFactory_app_web_utientryform_aspx_73409126

    Private Sub New()
    End Sub

    Public Shared Function Create_ASP_ns_utientryform_aspx() As Object
        Return New Global.ASP.ns_utientryform_aspx()
    End Function
End Class
End Namespace
