Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class ns_utientryform_aspx
    Inherits Global.NS_UTIEntryForm

    ''' <summary>
    ''' Builds row 3's second cell, with class clsFirstProc, around the span from
    ''' __BuildControltxtLabTLC3 in UTIEntryForm.LabRows1To3.aspx.vb. The DebuggerNonUserCode
    ''' attribute makes a debugger running with Just My Code step over it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control26() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        ' The class marks the cell as the first procedure column. Each result row uses the same
        ' class at this position, under the TLC header label.
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsFirstProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim span As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        ' The literals hold only a line break and indentation. They are added as children so the
        ' rendered markup keeps its layout; they carry no data.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                      "))
        ' Calling the span builder here also assigns txtLabTLC3. That field is set only once this
        ' cell has been built.
        span = __BuildControltxtLabTLC3()
        parser.AddParsedSubObject(span)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 3's urine RE span and stores it in txtUrineRE3. It has no child controls, so it
    ''' renders empty unless content is put into it later.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtUrineRE3() As HtmlGenericControl
        Dim result As HtmlGenericControl
        ' HtmlGenericControl renders the tag name passed to it, so this control becomes an inline
        ' span, not an input, and its content is not posted with the form.
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        txtUrineRE3 = span
        span.ID = "txtUrineRE3"
        CType(span, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(span, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = span
        Return result
    End Function

    ''' <summary>
    ''' Builds row 3's third cell, with class clsSecondProc, wrapping txtUrineRE3 between whitespace
    ''' literals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control27() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsSecondProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim span As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                      "))
        span = __BuildControltxtUrineRE3()
        parser.AddParsedSubObject(span)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 3's urine CS span, stored in txtUrineCS3, with the shared clsLabResult class and
    ''' 90% width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtUrineCS3() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        txtUrineCS3 = span
        span.ID = "txtUrineCS3"
        CType(span, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(span, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = span
        Return result
    End Function

    ''' <summary>
    ''' Builds row 3's fourth cell, with class clsThirdProc, around txtUrineCS3.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control28() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsThirdProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim span As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                       "))
        span = __BuildControltxtUrineCS3()
        parser.AddParsedSubObject(span)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 3's blood CS span and stores it in txtBloodCS3.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtBloodCS3() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        txtBloodCS3 = span
        span.ID = "txtBloodCS3"
        CType(span, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(span, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = span
        Return result
    End Function

    ''' <summary>
    ''' Builds row 3's fifth and last cell, with class clsForthProc, around txtBloodCS3.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control29() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsForthProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim span As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                       "))
        span = __BuildControltxtBloodCS3()
        parser.AddParsedSubObject(span)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Fills row 3's cells in the same order as rows 1 and 2: date, TLC, urine RE, urine CS, blood
    ''' CS. The date cell comes from __BuildControl__control25 in UTIEntryForm.LabRows1To3.aspx.vb;
    ''' the others are built in this file.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control24(ByVal cellCollection As HtmlTableCellCollection)
        ' Each cell is added as soon as it is built. The order of the Add calls fixes the column
        ' order, so reordering them would misalign values and header labels.
        Dim dateCell As HtmlTableCell = __BuildControl__control25()
        cellCollection.Add(dateCell)
        Dim tlcCell As HtmlTableCell = __BuildControl__control26()
        cellCollection.Add(tlcCell)
        Dim urineRECell As HtmlTableCell = __BuildControl__control27()
        cellCollection.Add(urineRECell)
        Dim urineCSCell As HtmlTableCell = __BuildControl__control28()
        cellCollection.Add(urineCSCell)
        Dim bloodCSCell As HtmlTableCell = __BuildControl__control29()
        cellCollection.Add(bloodCSCell)
    End Sub

    ''' <summary>
    ''' Builds result row 3. It stores the row in labRes3, sets the border_table_bottom class and
    ''' its ID, then fills its cells through __BuildControl__control24 before returning it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllabRes3() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        labRes3 = row
        CType(row, IAttributeAccessor).SetAttribute("class", "border_table_bottom")
        row.ID = "labRes3"
        ' The helper writes into row.Cells, so all five cells and every control they contain exist
        ' before the row is returned to its caller.
        __BuildControl__control24(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Builds row 4's date span and stores it in txtLabDate4. It is displayed beside the hidden
    ''' input hdntxtLabDate4 in the same cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtLabDate4() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        txtLabDate4 = span
        span.ID = "txtLabDate4"
        CType(span, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(span, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = span
        Return result
    End Function

    ''' <summary>
    ''' Builds the hidden input paired with txtLabDate4. No value is set here, so any value it holds
    ''' comes from later assignment or from a post.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdntxtLabDate4() As HtmlInputHidden
        Dim result As HtmlInputHidden
        ' The control is assigned to hdntxtLabDate4 before its attributes and ID are set, so the
        ' field and the returned object are the same instance.
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdntxtLabDate4 = hidden
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtLabDate4"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' Builds row 4's date cell. It has no cls class, only centred text, and holds the date span
    ''' followed by its hidden input.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control31() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim span As HtmlGenericControl
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        ' Children render in the order they are added: literal, span, literal, hidden input,
        ' literal. Moving the hidden input before the span would change only its position in the
        ' markup.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                     "))
        span = __BuildControltxtLabDate4()
        parser.AddParsedSubObject(span)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        hidden = __BuildControlhdntxtLabDate4()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 4's TLC span and stores it in txtLabTLC4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtLabTLC4() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        txtLabTLC4 = span
        span.ID = "txtLabTLC4"
        CType(span, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(span, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = span
        Return result
    End Function

    ''' <summary>
    ''' Builds row 4's clsFirstProc cell around txtLabTLC4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control32() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsFirstProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim span As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                      "))
        span = __BuildControltxtLabTLC4()
        parser.AddParsedSubObject(span)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 4's urine RE span and stores it in txtUrineRE4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtUrineRE4() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        txtUrineRE4 = span
        span.ID = "txtUrineRE4"
        CType(span, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(span, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = span
        Return result
    End Function

    ''' <summary>
    ''' Builds row 4's clsSecondProc cell around txtUrineRE4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control33() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsSecondProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim span As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                       "))
        span = __BuildControltxtUrineRE4()
        parser.AddParsedSubObject(span)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 4's urine CS span and stores it in txtUrineCS4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtUrineCS4() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        txtUrineCS4 = span
        span.ID = "txtUrineCS4"
        CType(span, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(span, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = span
        Return result
    End Function

    ''' <summary>
    ''' Builds row 4's clsThirdProc cell around txtUrineCS4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control34() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsThirdProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim span As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        span = __BuildControltxtUrineCS4()
        parser.AddParsedSubObject(span)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 4's blood CS span and stores it in txtBloodCS4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtBloodCS4() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        txtBloodCS4 = span
        span.ID = "txtBloodCS4"
        CType(span, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(span, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = span
        Return result
    End Function

    ''' <summary>
    ''' Builds row 4's clsForthProc cell around txtBloodCS4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control35() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsForthProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim span As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                       "))
        span = __BuildControltxtBloodCS4()
        parser.AddParsedSubObject(span)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Adds row 4's five cells in the fixed column order shared by all result rows. After it runs,
    ''' txtLabDate4 through txtBloodCS4 and hdntxtLabDate4 are all assigned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control30(ByVal cellCollection As HtmlTableCellCollection)
        Dim dateCell As HtmlTableCell = __BuildControl__control31()
        cellCollection.Add(dateCell)
        Dim tlcCell As HtmlTableCell = __BuildControl__control32()
        cellCollection.Add(tlcCell)
        Dim urineRECell As HtmlTableCell = __BuildControl__control33()
        cellCollection.Add(urineRECell)
        Dim urineCSCell As HtmlTableCell = __BuildControl__control34()
        cellCollection.Add(urineCSCell)
        Dim bloodCSCell As HtmlTableCell = __BuildControl__control35()
        cellCollection.Add(bloodCSCell)
    End Sub

    ''' <summary>
    ''' Builds result row 4 and stores it in labRes4. It gets the border_table_bottom class, its ID,
    ''' and its cells from __BuildControl__control30, in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllabRes4() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        labRes4 = row
        CType(row, IAttributeAccessor).SetAttribute("class", "border_table_bottom")
        row.ID = "labRes4"
        ' The row's ID is set before the cells are added, so the row is already named when its
        ' child controls are attached.
        __BuildControl__control30(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Builds row 5's date span and stores it in txtLabDate5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtLabDate5() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        txtLabDate5 = span
        span.ID = "txtLabDate5"
        CType(span, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(span, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = span
        Return result
    End Function

    ''' <summary>
    ''' Builds the hidden input paired with txtLabDate5 and stores it in hdntxtLabDate5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdntxtLabDate5() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdntxtLabDate5 = hidden
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtLabDate5"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' Builds row 5's date cell, with the span first and the hidden input second, as in the other
    ''' rows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control37() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim span As HtmlGenericControl
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                     "))
        span = __BuildControltxtLabDate5()
        parser.AddParsedSubObject(span)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        hidden = __BuildControlhdntxtLabDate5()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 5's TLC span and stores it in txtLabTLC5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtLabTLC5() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        txtLabTLC5 = span
        span.ID = "txtLabTLC5"
        CType(span, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(span, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = span
        Return result
    End Function

    ''' <summary>
    ''' Builds row 5's clsFirstProc cell around txtLabTLC5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control38() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsFirstProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim span As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                      "))
        span = __BuildControltxtLabTLC5()
        parser.AddParsedSubObject(span)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 5's urine RE span and stores it in txtUrineRE5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtUrineRE5() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        txtUrineRE5 = span
        span.ID = "txtUrineRE5"
        CType(span, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(span, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = span
        Return result
    End Function

    ''' <summary>
    ''' Builds row 5's clsSecondProc cell around txtUrineRE5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control39() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsSecondProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim span As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                       "))
        span = __BuildControltxtUrineRE5()
        parser.AddParsedSubObject(span)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 5's urine CS span and stores it in txtUrineCS5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtUrineCS5() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        txtUrineCS5 = span
        span.ID = "txtUrineCS5"
        CType(span, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(span, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = span
        Return result
    End Function

    ''' <summary>
    ''' Builds row 5's clsThirdProc cell around txtUrineCS5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control40() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsThirdProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim span As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        span = __BuildControltxtUrineCS5()
        parser.AddParsedSubObject(span)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 5's blood CS span and stores it in txtBloodCS5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtBloodCS5() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        txtBloodCS5 = span
        span.ID = "txtBloodCS5"
        CType(span, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(span, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = span
        Return result
    End Function

    ''' <summary>
    ''' Builds row 5's clsForthProc cell around txtBloodCS5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control41() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsForthProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim span As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                       "))
        span = __BuildControltxtBloodCS5()
        parser.AddParsedSubObject(span)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Adds row 5's five cells in the shared column order: date, TLC, urine RE, urine CS, blood CS.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control36(ByVal cellCollection As HtmlTableCellCollection)
        Dim dateCell As HtmlTableCell = __BuildControl__control37()
        cellCollection.Add(dateCell)
        Dim tlcCell As HtmlTableCell = __BuildControl__control38()
        cellCollection.Add(tlcCell)
        Dim urineRECell As HtmlTableCell = __BuildControl__control39()
        cellCollection.Add(urineRECell)
        Dim urineCSCell As HtmlTableCell = __BuildControl__control40()
        cellCollection.Add(urineCSCell)
        Dim bloodCSCell As HtmlTableCell = __BuildControl__control41()
        cellCollection.Add(bloodCSCell)
    End Sub

    ''' <summary>
    ''' Builds result row 5 and stores it in labRes5. Like the earlier rows, it gets the
    ''' border_table_bottom class and its five cells before it is returned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllabRes5() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        labRes5 = row
        CType(row, IAttributeAccessor).SetAttribute("class", "border_table_bottom")
        row.ID = "labRes5"
        __BuildControl__control36(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Builds row 6's date span and stores it in txtLabDate6, with the clsLabResult class and 90%
    ''' width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtLabDate6() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim span As HtmlGenericControl = New HtmlGenericControl("span")
        txtLabDate6 = span
        span.ID = "txtLabDate6"
        CType(span, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(span, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = span
        Return result
    End Function

    ''' <summary>
    ''' Builds the hidden input paired with txtLabDate6 and stores it in hdntxtLabDate6.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdntxtLabDate6() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdntxtLabDate6 = hidden
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtLabDate6"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' Builds row 6's date cell with txtLabDate6 followed by hdntxtLabDate6. It returns the cell to
    ''' its caller without adding it to any row itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control43() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim span As HtmlGenericControl
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                     "))
        span = __BuildControltxtLabDate6()
        parser.AddParsedSubObject(span)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        hidden = __BuildControlhdntxtLabDate6()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function
End Class
End Namespace
