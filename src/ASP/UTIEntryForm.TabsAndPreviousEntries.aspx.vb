Namespace ASP
Partial Public Class ns_utientryform_aspx
    Inherits Global.NS_UTIEntryForm

    ''' <summary>
    ''' Builds the scrollable div with the id "tabs" and every child in it, then returns the div.
    ''' The work is a single long sequence of appends, where literal markup alternates with server
    ''' controls. Each server control comes from its own builder method. The attribute tells the
    ''' debugger to step over this method by default.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltabs() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' An HtmlGenericControl renders the tag name passed to its constructor. Here it emits an
        ' opening div, then its children in order, then the closing div.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The field is set before any child is added. Code that reads Me.tabs gets this exact
        ' instance, and through its Controls collection reaches every child appended below.
        Me.tabs = __ctrl
        ' Setting TemplateControl ties the div to this page. Template-relative work, such as
        ' resolving relative URLs or finding resources, then runs against the page rather than an
        ' unset template.
        __ctrl.TemplateControl = Me
        ' The server ID "tabs" lets page code locate the div with FindControl. The rendered id
        ' attribute is derived from it.
        __ctrl.ID = "tabs"
        ' Written through IAttributeAccessor, so the string goes out as the div's inline style.
        ' With the height fixed at 505px and overflow set to auto, content taller than that
        ' scrolls inside the div instead of stretching the page. The width is 99% of the parent.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 3%; width: 99%;height:505px;overflow:auto;")
        ' Every child below goes through AddParsedSubObject, which appends it to the div's
        ' Controls. The order of these calls is the order of the HTML output. Moving a control
        ' past a literal would place it inside different table cells or rows.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' ChrW(13) and ChrW(10) produce a carriage return and line feed, and ChrW(34) elsewhere
        ' produces a double quote. This literal opens an unordered list, and the three generic
        ' controls appended next render as its contents.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <ul>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' The first of three sibling controls built by __BuildControlPOne, __BuildControlPTwo and
        ' __BuildControlPThree. Only whitespace literals separate them, so they render back to
        ' back inside the list.
        __ctrl1 = Me.__BuildControlPOne()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl2 = Me.__BuildControlPTwo()

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl3 = Me.__BuildControlPThree()

        __parser.AddParsedSubObject(__ctrl3)

        ' CreateResourceBasedLiteralControl emits markup stored in the page's string resource,
        ' given an offset and a length, instead of holding it inline. The segments sit end to end:
        ' 12376 + 650 = 13026, which is the next call's offset. The chain stays unbroken through
        ' 38610 + 327 = 38937, the offset used by __BuildControl__control72. A change to one
        ' length shifts every later offset.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12376, 650, True))

        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ' txtDiagnosis is an HtmlTextArea, so its server-side Value is the raw multi-line text the
        ' user posts back.
        __ctrl4 = Me.__BuildControltxtDiagnosis()

        __parser.AddParsedSubObject(__ctrl4)

        ' 13026 + 336 = 13362, the offset of the segment that follows the next two controls.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13026, 336, True))

        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' btnDiagnosis is built as an HtmlGenericControl, not an HtmlButton or HtmlInputButton.
        ' That type has no ServerClick event, so it raises no server click from this markup.
        __ctrl5 = Me.__BuildControlbtnDiagnosis()

        __parser.AddParsedSubObject(__ctrl5)

        ' Only line breaks and indentation separate the diagnosis button from the next control, so
        ' the two render next to each other.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))

        Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' DivDiagnosis is a server-side generic control. Code can change its contents or
        ' visibility independently of the textarea and button before it.
        __ctrl6 = Me.__BuildControlDivDiagnosis()

        __parser.AddParsedSubObject(__ctrl6)

        ' A 940-character segment carries the markup between the diagnosis block and the
        ' brief-history textarea.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13362, 940, True))

        Dim __ctrl7 As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ' txtBriefHistory is a second free-text area. Like txtDiagnosis, its value is plain posted
        ' text.
        __ctrl7 = Me.__BuildControltxtBriefHistory()

        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14302, 750, True))

        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' txtDeviceInsDate is an HtmlInputText, so the server receives it as an unparsed string.
        ' Any date interpretation has to happen in whatever code reads its Value.
        __ctrl8 = Me.__BuildControltxtDeviceInsDate()

        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15052, 702, True))

        Dim __ctrl9 As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' txtEventDate is also a plain text input. Its Value is a string with no date type
        ' enforced by the control.
        __ctrl9 = Me.__BuildControltxtEventDate()

        __parser.AddParsedSubObject(__ctrl9)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15754, 637, True))

        Dim __ctrl10 As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' txtCatheterDays is a text input as well, so a non-numeric entry arrives unchanged as
        ' text.
        __ctrl10 = Me.__BuildControltxtCatheterDays()

        __parser.AddParsedSubObject(__ctrl10)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16391, 712, True))

        Dim __ctrl11 As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' txtEventTypes and the following txtPatTransferTo are single-line text inputs. Each is
        ' separated from the previous control by a resource segment of about 700 characters.
        __ctrl11 = Me.__BuildControltxtEventTypes()

        __parser.AddParsedSubObject(__ctrl11)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17103, 737, True))

        Dim __ctrl12 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl12 = Me.__BuildControltxtPatTransferTo()

        __parser.AddParsedSubObject(__ctrl12)

        ' A 1239-character segment, longer than its neighbours, comes before the first checkbox
        ' group.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17840, 1239, True))

        Dim __ctrl13 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        ' First group: seven HtmlInputCheckBox controls, from chkFever to chkPainTenderness.
        ' Resource segments of 356 to 370 characters separate them, holding each box's surrounding
        ' markup. Each box posts back only a checked state.
        __ctrl13 = Me.__BuildControlchkFever()

        __parser.AddParsedSubObject(__ctrl13)

        ' The third argument says whether the segment holds only ASCII characters. False here, and
        ' at the other three False calls, marks a segment with non-ASCII text, so it is read
        ' without the ASCII-only shortcut.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19079, 366, False))

        Dim __ctrl14 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl14 = Me.__BuildControlchkUrgency()

        __parser.AddParsedSubObject(__ctrl14)

        ' 19079 + 366 = 19445, so this segment starts exactly where the one before chkUrgency
        ' ended.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19445, 356, True))

        Dim __ctrl15 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl15 = Me.__BuildControlchkFrequency()

        __parser.AddParsedSubObject(__ctrl15)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19801, 358, True))

        Dim __ctrl16 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl16 = Me.__BuildControlchkDysuria()

        __parser.AddParsedSubObject(__ctrl16)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20159, 356, True))

        Dim __ctrl17 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl17 = Me.__BuildControlchkSupTenderness()

        __parser.AddParsedSubObject(__ctrl17)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20515, 370, True))

        Dim __ctrl18 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl18 = Me.__BuildControlchkVertebralAngle()

        __parser.AddParsedSubObject(__ctrl18)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20885, 369, True))

        Dim __ctrl19 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl19 = Me.__BuildControlchkPainTenderness()

        __parser.AddParsedSubObject(__ctrl19)

        ' A 1184-character segment ends the first checkbox group and opens the second.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21254, 1184, True))

        Dim __ctrl20 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        ' Second group: six checkboxes, from chkBelowAgeFever to chkBelowAgeDysuria, again
        ' separated by segments of 354 to 366 characters.
        __ctrl20 = Me.__BuildControlchkBelowAgeFever()

        __parser.AddParsedSubObject(__ctrl20)

        ' Another non-ASCII segment, flagged with False just like the one after chkFever.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22438, 366, False))

        Dim __ctrl21 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl21 = Me.__BuildControlchkHypothermia()

        __parser.AddParsedSubObject(__ctrl21)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22804, 360, True))

        Dim __ctrl22 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl22 = Me.__BuildControlchkApnea()

        __parser.AddParsedSubObject(__ctrl22)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23164, 354, True))

        Dim __ctrl23 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl23 = Me.__BuildControlchkBradycardia()

        __parser.AddParsedSubObject(__ctrl23)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23518, 360, True))

        Dim __ctrl24 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl24 = Me.__BuildControlchkVomiting()

        __parser.AddParsedSubObject(__ctrl24)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23878, 357, True))

        Dim __ctrl25 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl25 = Me.__BuildControlchkBelowAgeDysuria()

        __parser.AddParsedSubObject(__ctrl25)

        ' A 1318-character segment closes the second group before the culture-related checkboxes.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24235, 1318, True))

        Dim __ctrl26 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        ' Third group: four checkboxes, chkBloodCulture, chkPosCulture, chkLabMicro and
        ' chkOnePosCulture. Two of the segments around them, at 25915 and 26750, are flagged
        ' non-ASCII.
        __ctrl26 = Me.__BuildControlchkBloodCulture()

        __parser.AddParsedSubObject(__ctrl26)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25553, 362, True))

        Dim __ctrl27 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl27 = Me.__BuildControlchkPosCulture()

        __parser.AddParsedSubObject(__ctrl27)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25915, 437, False))

        Dim __ctrl28 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl28 = Me.__BuildControlchkLabMicro()

        __parser.AddParsedSubObject(__ctrl28)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26352, 398, True))

        Dim __ctrl29 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl29 = Me.__BuildControlchkOnePosCulture()

        __parser.AddParsedSubObject(__ctrl29)

        ' This 1203-character non-ASCII segment ends just before lblDate. 26750 + 1203 = 27953,
        ' the offset used after the tenth table row.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26750, 1203, False))

        Dim __ctrl30 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' lblDate opens a run of five label controls, each placed in its own table cell.
        __ctrl30 = Me.__BuildControllblDate()

        __parser.AddParsedSubObject(__ctrl30)

        ' Closes the cell holding lblDate and opens a centered cell with the HTML id FirstProc.
        ' That id is written as literal text, so the cell is not a server control and page code
        ' cannot reach it as one. Only the label inside it can be reached.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " id=" & Global.Microsoft.VisualBasic.ChrW(34) & "FirstProc" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl31 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Each label from lblFirstProc to lblForthProc gets its own centered cell. The cell ids
        ' FirstProc, SecondProc, ThirdProc and ForthProc are spelled exactly as in the literals.
        __ctrl31 = Me.__BuildControllblFirstProc()

        __parser.AddParsedSubObject(__ctrl31)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " id=" & Global.Microsoft.VisualBasic.ChrW(34) & "SecondProc" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl32 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl32 = Me.__BuildControllblSecondProc()

        __parser.AddParsedSubObject(__ctrl32)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " id=" & Global.Microsoft.VisualBasic.ChrW(34) & "ThirdProc" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl33 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl33 = Me.__BuildControllblThirdProc()

        __parser.AddParsedSubObject(__ctrl33)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " id=" & Global.Microsoft.VisualBasic.ChrW(34) & "ForthProc" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl34 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl34 = Me.__BuildControllblForthProc()

        __parser.AddParsedSubObject(__ctrl34)

        ' Closes the last label cell and the table row. The labRes rows that follow therefore
        ' start as new rows, not as cells of this one.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                              "))

        Dim __ctrl35 As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ' labRes1 to labRes10 are HtmlTableRow server controls, so code can treat each whole row
        ' as a unit. Setting Visible to False on one leaves its entire tr out of the output.
        __ctrl35 = Me.__BuildControllabRes1()

        __parser.AddParsedSubObject(__ctrl35)

        ' The literals between the labRes rows hold only line breaks and indentation. They change
        ' the source layout but add no elements.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                             "))

        Dim __ctrl36 As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl36 = Me.__BuildControllabRes2()

        __parser.AddParsedSubObject(__ctrl36)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                              "))

        Dim __ctrl37 As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl37 = Me.__BuildControllabRes3()

        __parser.AddParsedSubObject(__ctrl37)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        Dim __ctrl38 As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl38 = Me.__BuildControllabRes4()

        __parser.AddParsedSubObject(__ctrl38)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                             "))

        Dim __ctrl39 As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl39 = Me.__BuildControllabRes5()

        __parser.AddParsedSubObject(__ctrl39)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                              "))

        Dim __ctrl40 As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl40 = Me.__BuildControllabRes6()

        __parser.AddParsedSubObject(__ctrl40)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                             "))

        Dim __ctrl41 As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl41 = Me.__BuildControllabRes7()

        __parser.AddParsedSubObject(__ctrl41)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                             "))

        Dim __ctrl42 As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl42 = Me.__BuildControllabRes8()

        __parser.AddParsedSubObject(__ctrl42)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                               "))

        Dim __ctrl43 As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl43 = Me.__BuildControllabRes9()

        __parser.AddParsedSubObject(__ctrl43)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                              "))

        Dim __ctrl44 As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl44 = Me.__BuildControllabRes10()

        __parser.AddParsedSubObject(__ctrl44)

        ' A 1054-character segment follows labRes10 and leads into the txtDM textarea.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27953, 1054, True))

        Dim __ctrl45 As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ' txtDM, txtAnyOther, txtPrevHistory and txtProlongStay are HtmlTextArea controls.
        ' txtReCatheter, between them, is a single-line HtmlInputText.
        __ctrl45 = Me.__BuildControltxtDM()

        __parser.AddParsedSubObject(__ctrl45)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29007, 720, True))

        Dim __ctrl46 As Global.System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl46 = Me.__BuildControltxtAnyOther()

        __parser.AddParsedSubObject(__ctrl46)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29727, 727, True))

        Dim __ctrl47 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl47 = Me.__BuildControltxtReCatheter()

        __parser.AddParsedSubObject(__ctrl47)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30454, 954, True))

        Dim __ctrl48 As Global.System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl48 = Me.__BuildControltxtPrevHistory()

        __parser.AddParsedSubObject(__ctrl48)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31408, 714, True))

        Dim __ctrl49 As Global.System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl49 = Me.__BuildControltxtProlongStay()

        __parser.AddParsedSubObject(__ctrl49)

        ' At 2465 characters, the longest segment in the method. It precedes the first of ten
        ' repeated rows of four text inputs.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32122, 2465, True))

        Dim __ctrl50 As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Each of the ten rows follows the same pattern: txtNameN, txtStartN, txtStopN, txtDaysN.
        ' The same inline literal separates the inputs, closing one cell and opening a centered
        ' one. A resource segment of 345 to 388 characters then ends the row and starts the next.
        __ctrl50 = Me.__BuildControltxtName1()

        __parser.AddParsedSubObject(__ctrl50)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl51 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl51 = Me.__BuildControltxtStart1()

        __parser.AddParsedSubObject(__ctrl51)

        ' This literal differs from the one before txtStart1 only by one fewer trailing space. The
        ' difference is whitespace and does not change the cell structure.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   "))

        Dim __ctrl52 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl52 = Me.__BuildControltxtStop1()

        __parser.AddParsedSubObject(__ctrl52)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl53 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl53 = Me.__BuildControltxtDays1()

        __parser.AddParsedSubObject(__ctrl53)

        ' 34587 + 345 = 34932. The row-break segment is the same length as the one after row 4,
        ' but it is a different slice of the resource.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34587, 345, True))

        Dim __ctrl54 As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Row 2 repeats row 1's structure with the controls numbered 2. Every row from 2 to 10
        ' keeps this four-cell layout.
        __ctrl54 = Me.__BuildControltxtName2()

        __parser.AddParsedSubObject(__ctrl54)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl55 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl55 = Me.__BuildControltxtStart2()

        __parser.AddParsedSubObject(__ctrl55)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   "))

        Dim __ctrl56 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl56 = Me.__BuildControltxtStop2()

        __parser.AddParsedSubObject(__ctrl56)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl57 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl57 = Me.__BuildControltxtDays2()

        __parser.AddParsedSubObject(__ctrl57)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34932, 346, True))

        Dim __ctrl58 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl58 = Me.__BuildControltxtName3()

        __parser.AddParsedSubObject(__ctrl58)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl59 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl59 = Me.__BuildControltxtStart3()

        __parser.AddParsedSubObject(__ctrl59)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   "))

        Dim __ctrl60 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl60 = Me.__BuildControltxtStop3()

        __parser.AddParsedSubObject(__ctrl60)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl61 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl61 = Me.__BuildControltxtDays3()

        __parser.AddParsedSubObject(__ctrl61)

        ' The row-break segments after rows 2 and 3 are 346 and 348 characters, close to the 345
        ' of row 1's break, so these rows share nearly the same markup.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35278, 348, True))

        Dim __ctrl62 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl62 = Me.__BuildControltxtName4()

        __parser.AddParsedSubObject(__ctrl62)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl63 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl63 = Me.__BuildControltxtStart4()

        __parser.AddParsedSubObject(__ctrl63)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   "))

        Dim __ctrl64 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl64 = Me.__BuildControltxtStop4()

        __parser.AddParsedSubObject(__ctrl64)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl65 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl65 = Me.__BuildControltxtDays4()

        __parser.AddParsedSubObject(__ctrl65)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35626, 345, True))

        Dim __ctrl66 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl66 = Me.__BuildControltxtName5()

        __parser.AddParsedSubObject(__ctrl66)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl67 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl67 = Me.__BuildControltxtStart5()

        __parser.AddParsedSubObject(__ctrl67)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   "))

        Dim __ctrl68 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl68 = Me.__BuildControltxtStop5()

        __parser.AddParsedSubObject(__ctrl68)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl69 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl69 = Me.__BuildControltxtDays5()

        __parser.AddParsedSubObject(__ctrl69)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35971, 346, True))

        Dim __ctrl70 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl70 = Me.__BuildControltxtName6()

        __parser.AddParsedSubObject(__ctrl70)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl71 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl71 = Me.__BuildControltxtStart6()

        __parser.AddParsedSubObject(__ctrl71)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   "))

        Dim __ctrl72 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl72 = Me.__BuildControltxtStop6()

        __parser.AddParsedSubObject(__ctrl72)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl73 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl73 = Me.__BuildControltxtDays6()

        __parser.AddParsedSubObject(__ctrl73)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36317, 345, True))

        Dim __ctrl74 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl74 = Me.__BuildControltxtName7()

        __parser.AddParsedSubObject(__ctrl74)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl75 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl75 = Me.__BuildControltxtStart7()

        __parser.AddParsedSubObject(__ctrl75)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   "))

        Dim __ctrl76 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl76 = Me.__BuildControltxtStop7()

        __parser.AddParsedSubObject(__ctrl76)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl77 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl77 = Me.__BuildControltxtDays7()

        __parser.AddParsedSubObject(__ctrl77)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36662, 345, True))

        Dim __ctrl78 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl78 = Me.__BuildControltxtName8()

        __parser.AddParsedSubObject(__ctrl78)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl79 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl79 = Me.__BuildControltxtStart8()

        __parser.AddParsedSubObject(__ctrl79)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   "))

        Dim __ctrl80 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl80 = Me.__BuildControltxtStop8()

        __parser.AddParsedSubObject(__ctrl80)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl81 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl81 = Me.__BuildControltxtDays8()

        __parser.AddParsedSubObject(__ctrl81)

        ' The segments before rows 9 and 10 are 388 and 387 characters, longer than the 345 to 348
        ' of the earlier breaks. Their leading markup differs from the earlier rows while the four
        ' input cells stay the same.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37007, 388, True))

        Dim __ctrl82 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl82 = Me.__BuildControltxtName9()

        __parser.AddParsedSubObject(__ctrl82)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl83 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl83 = Me.__BuildControltxtStart9()

        __parser.AddParsedSubObject(__ctrl83)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   "))

        Dim __ctrl84 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl84 = Me.__BuildControltxtStop9()

        __parser.AddParsedSubObject(__ctrl84)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl85 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl85 = Me.__BuildControltxtDays9()

        __parser.AddParsedSubObject(__ctrl85)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37395, 387, True))

        Dim __ctrl86 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl86 = Me.__BuildControltxtName10()

        __parser.AddParsedSubObject(__ctrl86)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl87 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl87 = Me.__BuildControltxtStart10()

        __parser.AddParsedSubObject(__ctrl87)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   "))

        Dim __ctrl88 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl88 = Me.__BuildControltxtStop10()

        __parser.AddParsedSubObject(__ctrl88)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  <td colspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " rowspan=" & Global.Microsoft.VisualBasic.ChrW(34) & "1" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "text-align:center;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))

        Dim __ctrl89 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl89 = Me.__BuildControltxtDays10()

        __parser.AddParsedSubObject(__ctrl89)

        ' An 828-character segment closes the tenth row and leads into the final textarea.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37782, 828, True))

        Dim __ctrl90 As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ' txtPatOutcome is the last server control in the div.
        __ctrl90 = Me.__BuildControltxtPatOutcome()

        __parser.AddParsedSubObject(__ctrl90)

        ' The closing 327-character segment. 38610 + 327 = 38937, exactly the offset that
        ' __BuildControl__control72 reads from next.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38610, 327, True))
        ' The div is returned without a parent. It renders only after the caller inserts it into
        ' the page's control tree.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills a supplied container with a single 1153-character resource segment starting at 38937.
    ''' It adds no server controls, so it creates no IDs and no binding handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control72(ByVal __ctrl As Global.System.Web.UI.Control)

        ' The cast succeeds for any control, because Control implements IParserAccessor.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38937, 1153, True))
    End Sub

    ''' <summary>
    ''' Builds the literal that opens each previous-entry row. It mixes fixed markup with one value
    ''' filled in when the row is data-bound.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control74() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' The arguments (2, 1) set up two static strings and one bound slot. Output order is
        ' static 0, then bound 0, then static 1, so the bound value lands between them.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        ' Static string 0 opens a tr with class PrevRow and a first cell that is 8% wide with 35px
        ' of left padding. The row number appears in that cell.
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <tr class=" & Global.Microsoft.VisualBasic.ChrW(34) & "PrevRow" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <td style=" & Global.Microsoft.VisualBasic.ChrW(34) & "width: 8%;padding-left:35px;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    ")
        ' Static string 1 closes the first cell and opens a 14% cell. The hidden inputs and the
        ' formatted event date are appended into it next.
        __ctrl.SetStaticString(1, "                                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <td style=" & Global.Microsoft.VisualBasic.ChrW(34) & "width: 14%;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                     ")
        ' The bound slot stays empty until DataBind raises DataBinding on this control, which then
        ' runs __DataBind__control74.
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control74
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes the row's 1-based position into the literal's bound slot.
    ''' </summary>
    Public Sub __DataBind__control74(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        ' BindingContainer must be a RepeaterItem. If this literal sat inside any other binding
        ' container, the CType would throw InvalidCastException.
        Container = CType(__ctrl.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        ' ItemIndex counts from 0, so adding 1 makes the first item show "1" and the eleventh show
        ' "11". Plain integers this small format without group separators in any culture.
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString((Container.ItemIndex + 1), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control75() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Each row gets its own hidden input. Because RepeaterItem is a naming container, the same
        ' ID "hidReqSlNo" stays unique per row, and FindControl on an item returns that row's
        ' input.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        __ctrl.ID = "hidReqSlNo"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Its value is filled only at data-binding time, by __DataBinding__control75.
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control75
        Return __ctrl
    End Function

    ''' <summary>
    ''' Copies the bound item's UEN_SLNO field into the hidden input, so a later postback carries it
    ''' for that row.
    ''' </summary>
    Public Sub __DataBinding__control75(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(__ctrl.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        ' DataItem is indexed by the column name through late binding. Convert.ToString turns a
        ' DBNull field into an empty string and formats other values with the current culture.
        __ctrl.Value = Global.System.Convert.ToString(Container.DataItem("UEN_SLNO"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control76() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Same two-static, one-bound layout as __BuildControl__control74. Here both static strings
        ' are only line breaks and indentation, so the literal renders just the date text.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                       ")
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                      ")
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control76
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the bound slot with the event date, or with nothing when the date equals the sentinel
    ''' text.
    ''' </summary>
    Public Sub __DataBind__control76(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(__ctrl.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        ' Me.Eval reads UED_EVENTDATE from the item currently being bound. IIf evaluates both
        ' branches before choosing, so Format runs on every row, including sentinel rows. Only a
        ' value equal to the sentinel produces an empty cell. In the format, hh is the 12-hour
        ' clock and tt the AM/PM designator, so an hour of 14 prints as 02 followed by the
        ' designator.
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(IIf(Me.Eval("UED_EVENTDATE") = "01/01/8000 23:59:59", "", Format(Me.Eval("UED_EVENTDATE"), "dd/MM/yyyy hh:mm:ss tt")), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control77() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' hidICCode is a per-row hidden input like hidReqSlNo. It gets no DataBinding handler, so
        ' nothing in these methods assigns its value.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        __ctrl.ID = "hidICCode"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control78() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        ' The image button gives each row a clickable view action.
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
        __ctrl.TemplateControl = Me
        ' Applies the page's stylesheet theme skin before the explicit properties below, so those
        ' settings take precedence over the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' A relative URL, resolved against the location of the template that owns the button.
        __ctrl.ImageUrl = "../Img/Edit.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "padding: 2px")
        ' Inside a Repeater, a click bubbles up as the repeater's ItemCommand event with
        ' CommandName "ViewRow". Handlers can tell which row was clicked from the event's Item.
        __ctrl.CommandName = "ViewRow"
        __ctrl.CssClass = "NewButton"
        ' As with the hidden inputs, the ID "imgView" repeats in every row but stays unique per
        ' item.
        __ctrl.ID = "imgView"
        __ctrl.ToolTip = "View Item"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills one repeater item's container with a complete previous-entry row. The order is: the
    ''' row-number literal, the hidReqSlNo hidden input, the date literal, hidICCode, a 3% cell
    ''' holding the view button, then the closing tr.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control73(ByVal __ctrl As Global.System.Web.UI.Control)

        ' The row-number literal is built at its declaration, while the others are built just
        ' before they are appended. The append order below still decides the output, so static 0's
        ' opening tr always comes first.
        Dim __control74 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control74
        Dim __control75 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __control76 As Global.System.Web.UI.DataBoundLiteralControl
        Dim __control77 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __control78 As Global.System.Web.UI.WebControls.ImageButton
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Appended first because it opens the tr and the first cell. Every later part assumes that
        ' cell is already open.
        __parser.AddParsedSubObject(__control74)

        __control75 = Me.__BuildControl__control75
        __parser.AddParsedSubObject(__control75)

        __control76 = Me.__BuildControl__control76
        __parser.AddParsedSubObject(__control76)

        __control77 = Me.__BuildControl__control77
        __parser.AddParsedSubObject(__control77)

        ' Closes the second cell after the date and the hidden inputs, and opens the narrow 3%
        ' cell for the image button.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                               " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <td style=" & Global.Microsoft.VisualBasic.ChrW(34) & "width: 3%;" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))

        __control78 = Me.__BuildControl__control78
        __parser.AddParsedSubObject(__control78)

        ' Closes the button cell and the row. Every item built here renders as one complete tr.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
    End Sub

    ''' <summary>
    ''' Fills a supplied container with markup that closes the table opened around the repeated
    ''' rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control79(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Emits only the closing table tag and whitespace. It holds no server controls and nothing
        ' to bind.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
    End Sub

End Class
End Namespace
