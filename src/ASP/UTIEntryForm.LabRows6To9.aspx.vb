Namespace ASP
Partial Public Class ns_utientryform_aspx
    Inherits Global.NS_UTIEntryForm

    '''<summary>
    '''__BuildControltxtLabTLC6 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtLabTLC6() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates the span that sits in row 6's second column and stores it in the page field
        ' txtLabTLC6 before returning it, so page code and the cell that adds it share one
        ' instance. A second call would build a new span and point the field at that one instead.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' The "span" tag makes this render as a span element carrying its attributes and whatever
        ' inner content it holds. Nothing here gives it text, so it renders empty unless other
        ' code fills it.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        ' This assignment links the element to server code. Without it txtLabTLC6 would stay
        ' Nothing, and any code that reads or writes the span through the field would fail with a
        ' null reference.
        Me.txtLabTLC6 = __ctrl

        ' The ID is the key FindControl uses and the basis of the rendered id attribute. It must
        ' be unique within its naming container, which is why every control in these rows ends in
        ' its row number.
        __ctrl.ID = "txtLabTLC6"
        ' IAttributeAccessor.SetAttribute writes into the Attributes collection, which is rendered
        ' verbatim. clsLabResult is set on every span built in rows 6 to 9, so one stylesheet rule
        ' for it restyles them all at once.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        ' A percentage width is measured against the enclosing cell. For example, a 200-pixel cell
        ' gives a 180-pixel span, provided the class gives the span a box that honours width.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control44 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control44() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds row 6's second cell, places txtLabTLC6 inside it between two whitespace literals,
        ' and returns the cell for __BuildControl__control42 to append.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' "td" makes a data cell; HtmlTableCell also accepts "th" for header cells.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        ' Both spans are set to 1, so the cell fills exactly one grid slot and each Add call in
        ' the row builder maps to one column.
        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        ' The four result cells of each row carry clsFirstProc, clsSecondProc, clsThirdProc and
        ' clsForthProc in that order, while the leading date cell has no class. Stylesheet
        ' selectors match these strings exactly.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsFirstProc")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        ' This cast exposes AddParsedSubObject, which appends children to the cell's Controls
        ' collection in call order. That order is also the render order.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' This literal holds a newline and 56 spaces. It only shapes the HTML text, but it takes
        ' index 0 of Controls, so the span ends up at index 1. Code that reaches the span by index
        ' rather than by field or ID would shift if the literal were removed.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(56)))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Calling the builder here creates the span and also sets txtLabTLC6, so the field is
        ' filled exactly when this cell is built.
        __ctrl1 = Me.__BuildControltxtLabTLC6

        __parser.AddParsedSubObject(__ctrl1)

        ' The closing literal (a newline and 48 spaces) makes the cell's Controls read [literal,
        ' span, literal].
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(48)))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtUrineRE6 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtUrineRE6() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates row 6's third-column span and stores it in txtUrineRE6 before returning it. Its
        ' styling matches every other result span.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        ' After this assignment, code that sets the span's content through txtUrineRE6 changes
        ' what this cell renders.
        Me.txtUrineRE6 = __ctrl

        ' "txtUrineRE6" must not collide with the row 7 and 8 IDs, which differ only in the
        ' trailing digit.
        __ctrl.ID = "txtUrineRE6"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control45 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control45() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds row 6's third cell, which wraps txtUrineRE6 and is appended second among the
        ' result cells.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        ' clsSecondProc identifies this column to the stylesheet. The inline text-align centres
        ' the span within the cell.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsSecondProc")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' The leading whitespace literal again puts the span at Controls index 1.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(56)))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Building the span here sets the txtUrineRE6 field as a side effect.
        __ctrl1 = Me.__BuildControltxtUrineRE6

        __parser.AddParsedSubObject(__ctrl1)

        ' The trailing literal closes the child list as [literal, span, literal].
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(48)))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtUrineCS6 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtUrineCS6() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates row 6's fourth-column span, assigns it to txtUrineCS6, and returns it with the
        ' shared result styling.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        ' The field now refers to the same object that __BuildControl__control46 inserts into the
        ' cell.
        Me.txtUrineCS6 = __ctrl

        __ctrl.ID = "txtUrineCS6"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control46 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control46() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds row 6's fourth cell around txtUrineCS6.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        ' clsThirdProc marks this as the third result column.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsThirdProc")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' This literal uses 55 spaces rather than 56. The count only changes indentation in the
        ' output HTML, not the layout of the table.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(55)))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Creating the span here populates txtUrineCS6 in the same step.
        __ctrl1 = Me.__BuildControltxtUrineCS6

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(48)))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtBloodCS6 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtBloodCS6() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates row 6's last-column span and stores it in txtBloodCS6.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        ' This field is the only named handle to the span other than looking it up by ID.
        Me.txtBloodCS6 = __ctrl

        __ctrl.ID = "txtBloodCS6"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control47 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control47() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the fifth and final cell of row 6 around txtBloodCS6.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        ' The class string clsForthProc is matched exactly by stylesheet selectors.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsForthProc")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(54)))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Building the span here sets txtBloodCS6 before the span is added to the cell.
        __ctrl1 = Me.__BuildControltxtBloodCS6

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(48)))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control42 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control42(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' Fills the cell collection it receives (labRes6.Cells from __BuildControllabRes6) rather
        ' than returning a control. Five cells are added left to right: the cell from
        ' __BuildControl__control43, then result cells 44, 45, 46 and 47. Column order equals call
        ' order, so swapping two builder/Add pairs swaps those columns in the output.
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' The first column comes from __BuildControl__control43. Its contents are whatever that
        ' builder produces.
        __ctrl1 = Me.__BuildControl__control43

        ' Adding to HtmlTableCellCollection inserts the cell into the row's Controls, making the
        ' row its parent.
        __ctrl.Add(__ctrl1)

        ' The cell for column 2 is built only after column 1 is added, so the fields its span sets
        ' are filled in column order.
        __ctrl1 = Me.__BuildControl__control44

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control45

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control46

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control47

        ' After this last Add the row holds exactly five cells.
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControllabRes6 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllabRes6() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ' Builds the table row for result slot 6, stores it in labRes6, and fills it through
        ' __BuildControl__control42. Because the span fields are set inside the nested builders,
        ' this one call fills labRes6, txtLabTLC6, txtUrineRE6, txtUrineCS6 and txtBloodCS6
        ' together.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()

        ' The row is assigned to its field before its cells exist, so labRes6 is set even if a
        ' later nested builder throws.
        Me.labRes6 = __ctrl

        ' border_table_bottom is shared by rows 6, 7 and 8, so all of them take the same bottom
        ' styling from one rule.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "border_table_bottom")
        __ctrl.ID = "labRes6"

        ' The row must exist before its Cells collection can be passed in. The helper adds the
        ' five cells directly to that collection, so nothing is returned.
        __BuildControl__control42(__ctrl.Cells)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtLabDate7 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtLabDate7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates row 7's date span, stores it in txtLabDate7, and gives it the same clsLabResult
        ' class and 90% width as the result spans.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        ' With this assignment the date span can be filled through txtLabDate7 like the result
        ' spans.
        Me.txtLabDate7 = __ctrl

        __ctrl.ID = "txtLabDate7"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlhdntxtLabDate7 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtLabDate7() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' Creates the hidden input paired with row 7's date span and stores it in hdntxtLabDate7.
        ' Unlike the span, whose content is not part of a form post, this input's value is
        ' submitted with the form and loaded back into its Value on postback.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()

        ' Page code reads or writes the posted value through this field.
        Me.hdntxtLabDate7 = __ctrl

        ' This repeats the hidden type the control is constructed with, so the element still
        ' renders as input type="hidden".
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID ties the posted form field to this control. Changing it breaks the postback match
        ' for any value already on the client.
        __ctrl.ID = "hdntxtLabDate7"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control49 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control49() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds row 7's first cell. It has no class, only centring, and holds both the date span
        ' and its hidden input. Its Controls end as [literal(53), span, literal(52), hidden,
        ' literal(48)], so the span sits at index 1 and the hidden input at index 3.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' The leading whitespace literal takes Controls index 0.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(53)))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Building the span here fills txtLabDate7 as this cell is assembled.
        __ctrl1 = Me.__BuildControltxtLabDate7

        __parser.AddParsedSubObject(__ctrl1)

        ' This literal separates the span from the hidden input in the output HTML and occupies
        ' index 2.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(52)))

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' The hidden input is built after the span, so hdntxtLabDate7 is set second and renders
        ' after the span.
        __ctrl2 = Me.__BuildControlhdntxtLabDate7

        __parser.AddParsedSubObject(__ctrl2)

        ' The final literal closes the cell at five children.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(48)))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtLabTLC7 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtLabTLC7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates row 7's second-column span and stores it in txtLabTLC7, using the same class and
        ' width as row 6's counterpart.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        Me.txtLabTLC7 = __ctrl

        __ctrl.ID = "txtLabTLC7"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control50 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control50() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds row 7's second cell around txtLabTLC7, with the same class as row 6's second cell
        ' so the columns line up in style.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsFirstProc")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' 55 spaces here against 56 in row 6 is a difference in whitespace only.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(55)))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Creating the span here sets txtLabTLC7.
        __ctrl1 = Me.__BuildControltxtLabTLC7

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(48)))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtUrineRE7 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtUrineRE7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates row 7's third-column span and stores it in txtUrineRE7.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        Me.txtUrineRE7 = __ctrl

        __ctrl.ID = "txtUrineRE7"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control51 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control51() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds row 7's third cell around txtUrineRE7, styled clsSecondProc like the same column
        ' in rows 6 and 8.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsSecondProc")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(54)))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' This call fills txtUrineRE7 before the span is attached.
        __ctrl1 = Me.__BuildControltxtUrineRE7

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(48)))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtUrineCS7 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtUrineCS7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates row 7's fourth-column span and stores it in txtUrineCS7.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        Me.txtUrineCS7 = __ctrl

        __ctrl.ID = "txtUrineCS7"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control52 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control52() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds row 7's fourth cell around txtUrineCS7 with the clsThirdProc class.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsThirdProc")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(55)))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Building the span here fills txtUrineCS7.
        __ctrl1 = Me.__BuildControltxtUrineCS7

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(48)))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtBloodCS7 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtBloodCS7() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates row 7's last-column span and stores it in txtBloodCS7.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        Me.txtBloodCS7 = __ctrl

        __ctrl.ID = "txtBloodCS7"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control53 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control53() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds row 7's fifth cell around txtBloodCS7, closing the row's result columns.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsForthProc")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(55)))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Creating the span here fills txtBloodCS7.
        __ctrl1 = Me.__BuildControltxtBloodCS7

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(48)))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control48 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control48(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' Fills labRes7.Cells with five cells in column order: the date cell from
        ' __BuildControl__control49, then result cells 50 to 53. The layout is the same as row 6
        ' except that the first cell's builder is shown and carries a hidden input.
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' Adding the date cell first is what places the date and its hidden input in the leftmost
        ' column.
        __ctrl1 = Me.__BuildControl__control49

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control50

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control51

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control52

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control53

        ' This final Add completes the five cells, matching the count in rows 6 and 8.
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControllabRes7 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllabRes7() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ' Builds the row for result slot 7, stores it in labRes7, and fills its cells, which in
        ' turn sets txtLabDate7, hdntxtLabDate7 and the four result span fields for row 7.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()

        Me.labRes7 = __ctrl

        ' This is the same border class as rows 6 and 8.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "border_table_bottom")
        __ctrl.ID = "labRes7"

        ' The cells are filled only after labRes7 and its ID are set.
        __BuildControl__control48(__ctrl.Cells)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtLabDate8 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtLabDate8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates row 8's date span, stores it in txtLabDate8, and styles it like the other result
        ' spans.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        Me.txtLabDate8 = __ctrl

        __ctrl.ID = "txtLabDate8"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlhdntxtLabDate8 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtLabDate8() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' Creates row 8's hidden input and stores it in hdntxtLabDate8. Its value is carried
        ' through form posts while the date span beside it is not.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()

        Me.hdntxtLabDate8 = __ctrl

        ' The hidden type matches the input's constructed type.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdntxtLabDate8"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control55 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control55() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds row 8's first cell with the same child layout as row 7: span at Controls index 1
        ' and hidden input at index 3.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(53)))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Building the span here sets txtLabDate8.
        __ctrl1 = Me.__BuildControltxtLabDate8

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(52)))

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Built after the span, so hdntxtLabDate8 renders second within the cell.
        __ctrl2 = Me.__BuildControlhdntxtLabDate8

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(48)))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtLabTLC8 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtLabTLC8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates row 8's second-column span and stores it in txtLabTLC8.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        Me.txtLabTLC8 = __ctrl

        __ctrl.ID = "txtLabTLC8"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control56 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control56() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds row 8's second cell around txtLabTLC8 with the clsFirstProc class.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsFirstProc")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(55)))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl1 = Me.__BuildControltxtLabTLC8

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(48)))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtUrineRE8 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtUrineRE8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates row 8's third-column span and stores it in txtUrineRE8.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        Me.txtUrineRE8 = __ctrl

        __ctrl.ID = "txtUrineRE8"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control57 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control57() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds row 8's third cell around txtUrineRE8. Its leading literal uses 56 spaces, a
        ' whitespace-only difference from row 7.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsSecondProc")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(56)))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl1 = Me.__BuildControltxtUrineRE8

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(48)))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtUrineCS8 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtUrineCS8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates row 8's fourth-column span and stores it in txtUrineCS8.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        Me.txtUrineCS8 = __ctrl

        __ctrl.ID = "txtUrineCS8"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control58 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control58() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds row 8's fourth cell around txtUrineCS8 with the clsThirdProc class.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsThirdProc")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(54)))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl1 = Me.__BuildControltxtUrineCS8

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(48)))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtBloodCS8 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtBloodCS8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates row 8's last-column span and stores it in txtBloodCS8.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        Me.txtBloodCS8 = __ctrl

        __ctrl.ID = "txtBloodCS8"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control59 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control59() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds row 8's fifth cell around txtBloodCS8 with the clsForthProc class.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsForthProc")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(55)))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl1 = Me.__BuildControltxtBloodCS8

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ControlChars.NewLine & Space(48)))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control54 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control54(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' Fills labRes8.Cells in column order: the date cell from __BuildControl__control55, then
        ' result cells 56 to 59, giving the same five-column shape as rows 6 and 7.
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control55

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control56

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control57

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control58

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control59

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControllabRes8 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllabRes8() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ' Builds the row for result slot 8, stores it in labRes8, and fills its cells, which sets
        ' the row 8 date, hidden-input and result-span fields in one pass.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()

        Me.labRes8 = __ctrl

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "border_table_bottom")
        __ctrl.ID = "labRes8"

        ' The helper adds all five cells to this row's collection. Rendering follows the order of
        ' its Add calls.
        __BuildControl__control54(__ctrl.Cells)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtLabDate9 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtLabDate9() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Creates the date span for slot 9, stores it in txtLabDate9, and applies the same class
        ' and width as every other result span.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        ' This field gives page code the same handle to the slot 9 date span that rows 7 and 8
        ' expose.
        Me.txtLabDate9 = __ctrl

        __ctrl.ID = "txtLabDate9"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlhdntxtLabDate9 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtLabDate9() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' Creates slot 9's hidden input and stores it in hdntxtLabDate9. Its Value is submitted
        ' with the form and restored on postback.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()

        Me.hdntxtLabDate9 = __ctrl

        ' The hidden type is set again, matching the input's own type.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' hdntxtLabDate9 must stay distinct from the row 7 and 8 hidden IDs so that each posted
        ' value maps back to its own control.
        __ctrl.ID = "hdntxtLabDate9"

        Return __ctrl
    End Function

End Class
End Namespace
