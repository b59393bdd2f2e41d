Namespace ASP
Partial Public Class ns_utientryform_aspx
    Inherits Global.NS_UTIEntryForm

    '''<summary>
    '''__BuildControl__control61 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control61() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ' The "td" tag name passed to the constructor is what this cell renders as; the same
        ' constructor with "th" would render a header cell instead.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' ColSpan and RowSpan are both 1, so this cell covers exactly one column and one row. That
        ' keeps the five cells of each lab row lined up one-to-one with the columns of the grid.
        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        '<td style="text-align:center;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        ' Children are added through IParserAccessor.AddParsedSubObject, the same entry point the
        ' page parser uses, so they land in the cell's Controls collection in the order added.
        ' Here that is literal, span, literal, hidden field, literal: five controls, with the span
        ' at index 1 and the hidden field at index 3.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The line break and spaces only carry the markup's indentation into the rendered HTML.
        ' Removing this literal still shifts the index of every later child by one, which matters
        ' to any code that reaches the span by position.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        ' The builder both creates the span and stores it in the txtLabDate9 field, so the
        ' instance placed here is the one the rest of the class sees. Calling the builder a second
        ' time would rebind that field to a new span that is not on the page.
        __ctrl1 = Me.__BuildControltxtLabDate9
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        ' The hidden input sits beside the date span because a span's text is not sent with a form
        ' post, while a hidden input's value is. Anything this date cell must carry back to the
        ' server has to be in this field.
        __ctrl2 = Me.__BuildControlhdntxtLabDate9
        __parser.AddParsedSubObject(__ctrl2)
        ' This trailing literal puts the cell's closing tag on its own indented line; it leaves
        ' the cell with five children in total.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        ' The cell is returned unattached; __BuildControl__control60 is what adds it as the first
        ' entry of row 9's Cells collection.
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtLabTLC9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtLabTLC9() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the TLC result display for row 9 as a span, not an input, so its content is
        ' output only and is never part of a form post.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        ' The page field is bound before the ID and attributes are set, so the field refers to the
        ' fully configured control by the time this method returns.
        Me.txtLabTLC9 = __ctrl
        __ctrl.ID = "txtLabTLC9"
        ' clsLabResult is the class on each result span this file builds, in rows 9 and 10 alike,
        ' so a rule or lookup keyed on that class treats them as one group.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control62() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' Second cell of row 9, holding only the TLC span. It and the next three cells carry
        ' clsFirstProc, clsSecondProc, clsThirdProc and clsForthProc in that order, so the class
        ' tells which of the four result columns a cell belongs to.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        '<td class="clsFirstProc" style="text-align:center;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsFirstProc")
        ' Class and inline style are separate attributes, so the cell renders with both. The
        ' inline text-align takes precedence over any text-align that a clsFirstProc rule might
        ' set.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        ' This cell has three children: literal, span, literal. The TLC span is therefore
        ' Controls(1) of the cell.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                       "))
        ' This call creates the span and binds txtLabTLC9 in one step, so the field is set as a
        ' side effect of building this cell.
        __ctrl1 = Me.__BuildControltxtLabTLC9
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtUrineRE9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtUrineRE9() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the urine RE result span for row 9 in the same shape as the TLC span. It creates
        ' the span, binds it to txtUrineRE9, gives it its ID, class and width, and returns it for
        ' __BuildControl__control63 to wrap.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.txtUrineRE9 = __ctrl
        ' The ID sets the server-side identifier and the base of the id the browser sees. It
        ' differs from the row 10 span only by its numeric suffix.
        __ctrl.ID = "txtUrineRE9"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control63 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control63() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' Third cell of row 9, marked clsSecondProc. Like the TLC cell, it centres a single result
        ' span between two whitespace literals.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        '<td class="clsSecondProc" style="text-align:center;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsSecondProc")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' This leading literal puts the span at index 1 of the cell's Controls, matching the
        ' layout of the other single-span cells.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                       "))
        ' Building the span here also binds txtUrineRE9, so this cell must be built exactly once
        ' per page build for that field to match what renders.
        __ctrl1 = Me.__BuildControltxtUrineRE9
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtUrineCS9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtUrineCS9() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the urine CS result span for row 9. It is bound to txtUrineCS9 and styled the
        ' same way as the other result spans so the four result columns look alike.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.txtUrineCS9 = __ctrl
        __ctrl.ID = "txtUrineCS9"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control64 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control64() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' Fourth cell of row 9, marked clsThirdProc and centred, wrapping the urine CS span.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        '<td class="clsThirdProc" style="text-align:center;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsThirdProc")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        ' The span built here becomes Controls(1) of this cell; __BuildControl__control60 later
        ' adds the cell at Cells index 3 of the row.
        __ctrl1 = Me.__BuildControltxtUrineCS9
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtBloodCS9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtBloodCS9() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the blood CS result span for row 9, the last result column. It is bound to
        ' txtBloodCS9 before its ID and attributes are set.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.txtBloodCS9 = __ctrl
        __ctrl.ID = "txtBloodCS9"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control65 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control65() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' Fifth and last cell of row 9, marked clsForthProc. It holds the blood CS span between
        ' whitespace literals.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        '<td class="clsForthProc" style="text-align:center;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsForthProc")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                       "))
        ' Building the span here binds txtBloodCS9; the returned cell goes in at Cells index 4.
        __ctrl1 = Me.__BuildControltxtBloodCS9
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control60 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control60(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' Fills row 9's Cells collection. The order of the five Add calls is the left-to-right
        ' column order on the page: date, TLC, urine RE, urine CS, blood CS, at Cells indexes 0 to
        ' 4.
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' The date cell is added first; it is the only cell of the five without a clsFirstProc to
        ' clsForthProc class, since its tag carries only the centring style.
        __ctrl1 = Me.__BuildControl__control61
        __ctrl.Add(__ctrl1)

        ' Each cell builder is called once here, so each result span field for row 9 is bound once
        ' during this call.
        __ctrl1 = Me.__BuildControl__control62
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control63
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control64
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control65
        ' After this Add the collection holds five cells; adding or dropping one here changes the
        ' number of columns row 9 renders compared with row 10.
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControllabRes9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllabRes9() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ' Builds lab result row 9. It creates the row, binds it to labRes9, sets its class and ID,
        ' and then has __BuildControl__control60 fill its cells. The row is complete only after
        ' that call returns.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        ' Binding labRes9 first gives the class one reference to the whole row, through which the
        ' row can be shown, hidden or inspected as a unit.
        Me.labRes9 = __ctrl

        '<tr class="border_table_bottom">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "border_table_bottom")

        '<tr id="labRes9">
        __ctrl.ID = "labRes9"
        ' Passing __ctrl.Cells instead of the row lets the helper add cells without touching the
        ' row itself. Passing it to __BuildControl__control66 instead would fill row 9 with row
        ' 10's controls and rebind the row 10 fields.
        Me.__BuildControl__control60(__ctrl.Cells)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtLabDate10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtLabDate10() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the date display span for row 10. It has the same class and width as row 9's
        ' result spans and is bound to txtLabDate10 before its attributes are set.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.txtLabDate10 = __ctrl
        ' The ID's suffix 10 keeps it distinct from the row 9 controls. Two controls with the same
        ' ID in one naming container would be a conflict.
        __ctrl.ID = "txtLabDate10"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhdntxtLabDate10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtLabDate10() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Builds the hidden companion of the row 10 date span. It is an HtmlInputHidden, so its
        ' Value reads as an empty string, not Nothing, when no value has been set.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' The field is bound first, so hdntxtLabDate10 refers to this exact input once it is
        ' placed in the date cell.
        Me.hdntxtLabDate10 = __ctrl

        '<input type="hidden">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID is what the posted value is matched against on a postback, so changing it
        ' detaches earlier posted data from this field.
        __ctrl.ID = "hdntxtLabDate10"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control67 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control67() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' First cell of row 10, built like row 9's date cell. Its Controls hold five children: the
        ' date span at index 1 and the hidden field at index 3.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        '<td style="text-align:center;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                     "))
        ' Building the span here binds txtLabDate10, so the field and the rendered span are the
        ' same instance.
        __ctrl1 = Me.__BuildControltxtLabDate10
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        ' The hidden input is added after the span and its literal, which puts it at index 3 of
        ' the cell's Controls.
        __ctrl2 = Me.__BuildControlhdntxtLabDate10
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtLabTLC10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtLabTLC10() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the TLC result span for row 10. Apart from the suffix, it is identical to
        ' txtLabTLC9: output-only, class clsLabResult, width 90%.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.txtLabTLC10 = __ctrl
        __ctrl.ID = "txtLabTLC10"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control68 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control68() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' Second cell of row 10, classed clsFirstProc so it shares the column class of row 9's TLC
        ' cell.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        '<td class="clsFirstProc" style="text-align:center;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsFirstProc")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                       "))
        ' The TLC span becomes Controls(1) of this cell, and the cell sits at Cells index 1 of row
        ' 10.
        __ctrl1 = Me.__BuildControltxtLabTLC10
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtUrineRE10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtUrineRE10() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the urine RE result span for row 10. It is bound to txtUrineRE10 before its ID,
        ' class and width are set.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.txtUrineRE10 = __ctrl
        __ctrl.ID = "txtUrineRE10"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control69 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control69() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' Third cell of row 10, classed clsSecondProc and centred, wrapping the urine RE span
        ' between whitespace literals.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        '<td class="clsSecondProc" style="text-align:center;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsSecondProc")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                      "))
        __ctrl1 = Me.__BuildControltxtUrineRE10
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtUrineCS10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtUrineCS10() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the urine CS result span for row 10, styled the same way as the other result
        ' spans.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.txtUrineCS10 = __ctrl
        __ctrl.ID = "txtUrineCS10"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control70 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control70() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' Fourth cell of row 10, classed clsThirdProc, holding only the urine CS span.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        '<td class="clsThirdProc" style="text-align:center;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsThirdProc")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        __ctrl1 = Me.__BuildControltxtUrineCS10
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtBloodCS10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtBloodCS10() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the blood CS result span for row 10, the last result column of the row.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.txtBloodCS10 = __ctrl
        __ctrl.ID = "txtBloodCS10"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control71 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control71() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' Fifth cell of row 10, classed clsForthProc. It is added at Cells index 4 by
        ' __BuildControl__control66.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.ColSpan = 1
        __ctrl.RowSpan = 1

        '<td class="clsForthProc" style="text-align:center;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsForthProc")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                       "))
        __ctrl1 = Me.__BuildControltxtBloodCS10
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control66 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control66(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' Fills row 10's Cells collection in the same column order as row 9, so Cells(n) means the
        ' same column in both rows: 0 date, 1 TLC, 2 urine RE, 3 urine CS, 4 blood CS.
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' Each builder here both returns a cell and binds that cell's row 10 fields, so the Add
        ' order also fixes the order in which those fields are set.
        __ctrl1 = Me.__BuildControl__control67
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control68
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control69
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control70
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control71
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControllabRes10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllabRes10() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ' Builds lab result row 10 in the same sequence as row 9: create the row, bind labRes10,
        ' set class and ID, then fill the cells through __BuildControl__control66.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        ' With labRes10 bound here, the whole row can be reached through one field without walking
        ' the table.
        Me.labRes10 = __ctrl

        '<tr class="border_table_bottom">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "border_table_bottom")

        '<tr id="labRes10">
        __ctrl.ID = "labRes10"
        ' The row's Cells collection is empty until this call, which adds the five cells for row
        ' 10.
        Me.__BuildControl__control66(__ctrl.Cells)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtDM control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtDM() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ' Builds a free-text area bound to txtDM. HtmlTextArea has no MaxLength property, so the
        ' 1000-character limit is written as a raw maxlength attribute that the browser applies.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea
        Me.txtDM = __ctrl

        '<textarea maxlength="1000" style="height: 42px; width: 775px;resize:none;">
        __ctrl.ID = "txtDM"
        ' The limit is set as a plain attribute string, so the server-side control has no typed
        ' view of it; it travels only as markup.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "1000")
        ' The box is fixed at 42 by 775 pixels, and resize:none stops the user from dragging it
        ' larger, so longer text scrolls inside the box.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 42px; width: 775px;resize:none;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtAnyOther control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtAnyOther() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ' Builds the txtAnyOther text area with the same 1000-character attribute and fixed size
        ' as txtDM, so the two boxes render alike.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea
        Me.txtAnyOther = __ctrl

        '<textarea maxlength="1000" style="height: 42px; width: 775px;resize:none;">
        __ctrl.ID = "txtAnyOther"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "1000")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 42px; width: 775px;resize:none;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtReCatheter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtReCatheter() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds a single-line text input bound to txtReCatheter. Unlike the text areas, the limit
        ' here goes through HtmlInputText.MaxLength, which renders as the maxlength attribute.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtReCatheter = __ctrl

        '<input maxlength="100" type="text" style="width: 775px;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ' The 100-character limit is a tenth of the text areas' 1000, which fits a one-line field
        ' rather than a paragraph.
        __ctrl.MaxLength = 100
        __ctrl.ID = "txtReCatheter"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 775px;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtPrevHistory control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtPrevHistory() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ' Builds the txtPrevHistory text area, configured like txtDM: bound field, ID, a maxlength
        ' of 1000, and a fixed size that cannot be resized.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea
        Me.txtPrevHistory = __ctrl

        '<textarea maxlength="1000" style="height: 42px; width: 775px;resize:none;">
        __ctrl.ID = "txtPrevHistory"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "1000")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 42px; width: 775px;resize:none;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtProlongStay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtProlongStay() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ' Builds the txtProlongStay text area, configured like the other text areas in this file,
        ' with a raw maxlength attribute and a non-resizable 42 by 775 pixel box.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea
        Me.txtProlongStay = __ctrl

        '<textarea maxlength="1000" style="height: 42px; width: 775px;resize:none;">
        __ctrl.ID = "txtProlongStay"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "1000")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 42px; width: 775px;resize:none;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtName1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtName1() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the first name input of a group whose inputs all carry the class clsAntiobio.
        ' Name, start, stop and days fields with the same number form one entry.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtName1 = __ctrl

        '<input type="text" maxlength="100" class="clsAntiobio" style="width: 90%;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtName1"
        ' MaxLength 100 is sent to the browser as maxlength, which caps typed input at 100
        ' characters.
        __ctrl.MaxLength = 100
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsAntiobio")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtStart1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtStart1() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the start date input for entry 1. It is readonly, so the user cannot type into
        ' it, and it carries clsDatePick as well as clsAntiobio.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtStart1 = __ctrl

        '<input type="text" readonly="readonly" class="clsDatePick clsAntiobio" style="width: 90%;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtStart1"
        ' A readonly input is still sent with a form post, unlike a disabled one, so a value
        ' placed here on the client reaches the server.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ' The class attribute holds two space-separated classes, so rules keyed on either
        ' clsDatePick or clsAntiobio both match this input.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtStop1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtStop1() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the stop date input for entry 1, configured the same way as txtStart1: readonly,
        ' with the date-pick and group classes.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtStop1 = __ctrl

        '<input type="text" readonly="readonly" class="clsDatePick clsAntiobio" style="width: 90%;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtStop1"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtDays1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtDays1() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the days input for entry 1. A keypress handler and a 10-character limit constrain
        ' what can be typed into it.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtDays1 = __ctrl

        '<input type="text" onkeypress="return numOnly(event);" maxlength="10" class="clsAntiobio" style="width: 90%;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtDays1"
        ' The handler's return value decides the key: returning false from onkeypress cancels that
        ' key, so numOnly's result controls which characters are accepted.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        ' Ten characters at most; with numOnly filtering keys, this bounds the number of digits
        ' that can be typed.
        __ctrl.MaxLength = 10
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsAntiobio")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtName2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtName2() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the name input for entry 2, identical to txtName1 apart from its suffix: a
        ' 100-character limit and the clsAntiobio class.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtName2 = __ctrl

        '<input type="text" maxlength="100" class="clsAntiobio" style="width: 90%;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtName2"
        __ctrl.MaxLength = 100
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsAntiobio")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtStart2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtStart2() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the start date input for entry 2. It is readonly and carries both classes, so its
        ' value has to be set on the client rather than typed.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtStart2 = __ctrl

        '<input type="text" readonly="readonly" class="clsDatePick clsAntiobio" style="width: 90%;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtStart2"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtStop2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtStop2() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the stop date input for entry 2, the counterpart of txtStop1 with the suffix 2.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtStop2 = __ctrl

        '<input type="text" readonly="readonly" class="clsDatePick clsAntiobio" style="width: 90%;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtStop2"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtDays2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtDays2() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the days input for entry 2, with the same numOnly keypress handler and
        ' 10-character limit as txtDays1.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtDays2 = __ctrl

        '<input type="text" onkeypress="return numOnly(event);" maxlength="10" class="clsAntiobio" style="width: 90%;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtDays2"
        ' The inline handler returns numOnly's result, so a false result stops the keypress before
        ' the character is inserted.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        __ctrl.MaxLength = 10
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsAntiobio")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtName3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtName3() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the name input for entry 3, bound to txtName3 and limited to 100 characters like
        ' the other name inputs.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtName3 = __ctrl

        '<input type="text" maxlength="100" class="clsAntiobio" style="width: 90%;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtName3"
        __ctrl.MaxLength = 100
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsAntiobio")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%;")

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtStart3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtStart3() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the start date input for entry 3, readonly and classed clsDatePick clsAntiobio
        ' like the start inputs of entries 1 and 2.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtStart3 = __ctrl

        '<input type="text" readonly="readonly" class="clsDatePick clsAntiobio" style="width: 90%;">
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.ID = "txtStart3"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%;")

        ' The input is returned unattached; whichever method builds its cell places it on the
        ' page, and that method is where any reordering of these inputs must happen.
        Return __ctrl

    End Function

End Class
End Namespace
