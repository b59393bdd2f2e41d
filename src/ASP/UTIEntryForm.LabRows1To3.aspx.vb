Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class ns_utientryform_aspx
    Inherits Global.NS_UTIEntryForm

    ''' <summary>
    ''' Builds the checkbox stored in chkBelowAgeDysuria. The DebuggerNonUserCode attribute makes a
    ''' debugger running with Just My Code step over this method. This checkbox is the only one here
    ''' given the Name chkGroupBelowAge; the other four share chkGroupLabFindings.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkBelowAgeDysuria() As HtmlInputCheckBox
        Dim result As HtmlInputCheckBox
        Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        ' The control is stored in the page field before it is configured, so page code reaches
        ' the same instance this method returns. Calling the method again would replace the field
        ' with a new, unattached control.
        chkBelowAgeDysuria = ctrl
        ctrl.ID = "chkBelowAgeDysuria"
        ' IAttributeAccessor.SetAttribute writes the style attribute straight into the control's
        ' attribute collection. The 30% left margin is measured against the width of whatever
        ' element contains the checkbox.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupBelowAge"
        ' Under HTML form rules a checked box submits its value, and every checkbox in this file
        ' submits "0". The value therefore does not tell the boxes apart; only their IDs and names
        ' do.
        ctrl.Value = "0"
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds chkBloodCulture with the same margin, type and value as the other checkboxes,
    ''' differing only in its ID and the field it fills. It belongs to the chkGroupLabFindings name
    ''' group.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkBloodCulture() As HtmlInputCheckBox
        Dim result As HtmlInputCheckBox
        Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        chkBloodCulture = ctrl
        ctrl.ID = "chkBloodCulture"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupLabFindings"
        ctrl.Value = "0"
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds chkPosCulture. It is configured the same way as chkBloodCulture apart from its ID and
    ''' the page field it is stored in.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkPosCulture() As HtmlInputCheckBox
        Dim result As HtmlInputCheckBox
        Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        chkPosCulture = ctrl
        ctrl.ID = "chkPosCulture"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupLabFindings"
        ctrl.Value = "0"
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds chkLabMicro, another member of the chkGroupLabFindings set. It is stored in its page
    ''' field before its attributes are applied.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkLabMicro() As HtmlInputCheckBox
        Dim result As HtmlInputCheckBox
        Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        chkLabMicro = ctrl
        ctrl.ID = "chkLabMicro"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupLabFindings"
        ctrl.Value = "0"
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds chkOnePosCulture, the last of the four checkboxes that share the chkGroupLabFindings
    ''' name and the submitted value "0".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkOnePosCulture() As HtmlInputCheckBox
        Dim result As HtmlInputCheckBox
        Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        chkOnePosCulture = ctrl
        ctrl.ID = "chkOnePosCulture"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left:30%;")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.Name = "chkGroupLabFindings"
        ctrl.Value = "0"
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds a bold label element whose only child is a literal holding the header text "Date",
    ''' followed by a line break and indentation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControllblDate() As HtmlGenericControl
        Dim result As HtmlGenericControl
        ' The string passed to HtmlGenericControl is the tag name it renders, so this control
        ' becomes a label element rather than a span or div.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblDate = ctrl
        ctrl.ID = "lblDate"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: bold;")
        ' Adding the literal through IParserAccessor puts it in the label's child controls, so the
        ' text renders between the opening and closing label tags.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Date" & vbCrLf & "                                                    "))
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the bold header label for the first procedure column. Its text "TLC" heads the cells
    ''' with the clsFirstProc class, which hold the txtLabTLC spans in each result row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControllblFirstProc() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblFirstProc = ctrl
        ctrl.ID = "lblFirstProc"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: bold;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("TLC" & vbCrLf & "                                                    "))
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the bold header label for the second procedure column. It heads the clsSecondProc
    ''' cells, which hold the txtUrineRE spans.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControllblSecondProc() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblSecondProc = ctrl
        ctrl.ID = "lblSecondProc"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: bold;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Urine < RE / ME" & vbCrLf & "                                                    "))
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the bold header label for the third procedure column. It heads the clsThirdProc
    ''' cells, which hold the txtUrineCS spans.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControllblThirdProc() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblThirdProc = ctrl
        ctrl.ID = "lblThirdProc"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: bold;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Urine C/s" & vbCrLf & "                                                    "))
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the bold label for the fourth procedure column. Its only child is whitespace, so it
    ''' shows no visible heading text above the clsForthProc cells that hold the txtBloodCS spans.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControllblForthProc() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblForthProc = ctrl
        ctrl.ID = "lblForthProc"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: bold;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the span for row 1's date and stores it in txtLabDate1. The span has no child
    ''' controls, so it renders empty unless content is put into it after construction.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtLabDate1() As HtmlGenericControl
        Dim result As HtmlGenericControl
        ' A span is an inline, non-input element, so whatever it shows is display only and is not
        ' part of a form post.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        txtLabDate1 = ctrl
        ctrl.ID = "txtLabDate1"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        ' The 90% width is relative to the enclosing table cell. Every clsLabResult span in these
        ' rows uses the same class and width.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the hidden input paired with row 1's date span. As a form input, its value travels
    ''' with a post, which the span's content does not.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtLabDate1() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtLabDate1 = ctrl
        ' The type attribute is written into the attribute collection directly, before the ID is
        ' assigned. The two steps do not depend on each other.
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtLabDate1"
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds row 1's date cell. Unlike the four procedure cells, it carries no cls class, only
    ''' centred alignment. It is the only cell in the row with two controls: the date span and its
    ''' hidden input.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As HtmlTableCell
        Dim result As HtmlTableCell
        ' The string passed to HtmlTableCell is the tag it renders, so this becomes a data cell
        ' (td) rather than a header cell.
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        ' A column span and row span of 1 keep the cell to a single grid slot. This keeps the five
        ' cells of each row lined up under the five header labels.
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim label As HtmlGenericControl
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        ' Children render in the order they are added, so the span comes before the hidden input.
        ' The whitespace literals only reproduce the markup's line breaks and indentation and
        ' carry no data.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        label = __BuildControltxtLabDate1()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ' Calling the hidden-input builder here is what assigns hdntxtLabDate1. That field stays
        ' unset until this cell has been built.
        hidden = __BuildControlhdntxtLabDate1()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 1's TLC result span and stores it in txtLabTLC1. It is placed in the row's
    ''' clsFirstProc cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtLabTLC1() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        txtLabTLC1 = ctrl
        ctrl.ID = "txtLabTLC1"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds row 1's second cell, in the clsFirstProc column, wrapping txtLabTLC1 between two
    ''' whitespace literals.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        ' The cls class ties the cell to the first procedure column. Every result row uses the
        ' same class at this position, so script or styles can select a whole column by class.
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsFirstProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim label As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                         "))
        label = __BuildControltxtLabTLC1()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 1's urine RE span, stored in txtUrineRE1 and displayed under the second procedure
    ''' heading.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtUrineRE1() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        txtUrineRE1 = ctrl
        ctrl.ID = "txtUrineRE1"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds row 1's third cell, with class clsSecondProc, containing txtUrineRE1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsSecondProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim label As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                      "))
        label = __BuildControltxtUrineRE1()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 1's urine CS span, stored in txtUrineCS1 and displayed under the third procedure
    ''' heading.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtUrineCS1() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        txtUrineCS1 = ctrl
        ctrl.ID = "txtUrineCS1"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds row 1's fourth cell, with class clsThirdProc, containing txtUrineCS1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsThirdProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim label As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                       "))
        label = __BuildControltxtUrineCS1()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 1's blood CS span, stored in txtBloodCS1 and displayed under the fourth procedure
    ''' label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtBloodCS1() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        txtBloodCS1 = ctrl
        ctrl.ID = "txtBloodCS1"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds row 1's fifth and last cell, with class clsForthProc, containing txtBloodCS1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsForthProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim label As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        label = __BuildControltxtBloodCS1()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Fills row 1's cell collection with five cells in a fixed order: date, TLC, urine RE, urine
    ''' CS, blood CS. A cell's position is its column, so reordering these calls would put values
    ''' under the wrong header labels.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal cells As HtmlTableCellCollection)
        ' Each cell is built and added before the next one is started, so row 1's page fields are
        ' assigned in column order from left to right.
        Dim dateCell As HtmlTableCell = __BuildControl__control13()
        cells.Add(dateCell)
        Dim tlcCell As HtmlTableCell = __BuildControl__control14()
        cells.Add(tlcCell)
        Dim urineReCell As HtmlTableCell = __BuildControl__control15()
        cells.Add(urineReCell)
        Dim urineCsCell As HtmlTableCell = __BuildControl__control16()
        cells.Add(urineCsCell)
        Dim bloodCsCell As HtmlTableCell = __BuildControl__control17()
        cells.Add(bloodCsCell)
    End Sub

    ''' <summary>
    ''' Builds result row 1. It creates the row and stores it in labRes1, sets the
    ''' border_table_bottom class and the ID, then has __BuildControl__control12 fill the cells
    ''' before returning the row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControllabRes1() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        labRes1 = row
        ' The border_table_bottom class is shared by every result row, so each row gets the same
        ' bottom-border styling.
        CType(row, IAttributeAccessor).SetAttribute("class", "border_table_bottom")
        row.ID = "labRes1"
        ' Passing row.Cells lets the helper add the cells directly into this row. By the time the
        ' row is returned, all five cells and their child controls exist and their page fields are
        ' set.
        __BuildControl__control12(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Builds row 2's date span. It is identical to row 1's apart from its ID and the txtLabDate2
    ''' field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtLabDate2() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        txtLabDate2 = ctrl
        ctrl.ID = "txtLabDate2"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the hidden input paired with txtLabDate2 and stores it in hdntxtLabDate2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtLabDate2() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtLabDate2 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtLabDate2"
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds row 2's date cell, with the span first and the hidden input second, matching the
    ''' layout of row 1's date cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim label As HtmlGenericControl
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                     "))
        label = __BuildControltxtLabDate2()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                      "))
        hidden = __BuildControlhdntxtLabDate2()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 2's TLC span, stored in txtLabTLC2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtLabTLC2() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        txtLabTLC2 = ctrl
        ctrl.ID = "txtLabTLC2"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds row 2's clsFirstProc cell around txtLabTLC2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsFirstProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim label As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                       "))
        label = __BuildControltxtLabTLC2()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 2's urine RE span, stored in txtUrineRE2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtUrineRE2() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        txtUrineRE2 = ctrl
        ctrl.ID = "txtUrineRE2"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds row 2's clsSecondProc cell around txtUrineRE2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsSecondProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim label As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                       "))
        label = __BuildControltxtUrineRE2()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 2's urine CS span, stored in txtUrineCS2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtUrineCS2() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        txtUrineCS2 = ctrl
        ctrl.ID = "txtUrineCS2"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds row 2's clsThirdProc cell around txtUrineCS2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsThirdProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim label As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                       "))
        label = __BuildControltxtUrineCS2()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 2's blood CS span, stored in txtBloodCS2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtBloodCS2() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        txtBloodCS2 = ctrl
        ctrl.ID = "txtBloodCS2"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds row 2's clsForthProc cell around txtBloodCS2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsForthProc")
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim label As HtmlGenericControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                       "))
        label = __BuildControltxtBloodCS2()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Adds row 2's five cells in the same column order as row 1. The nth cell of every result row
    ''' therefore holds the same kind of value, so the rows can be handled alike by position.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal cells As HtmlTableCellCollection)
        Dim dateCell As HtmlTableCell = __BuildControl__control19()
        cells.Add(dateCell)
        Dim tlcCell As HtmlTableCell = __BuildControl__control20()
        cells.Add(tlcCell)
        Dim urineReCell As HtmlTableCell = __BuildControl__control21()
        cells.Add(urineReCell)
        Dim urineCsCell As HtmlTableCell = __BuildControl__control22()
        cells.Add(urineCsCell)
        Dim bloodCsCell As HtmlTableCell = __BuildControl__control23()
        cells.Add(bloodCsCell)
    End Sub

    ''' <summary>
    ''' Builds result row 2 and stores it in labRes2. Like labRes1, it gets the border_table_bottom
    ''' class and receives its cells from a dedicated helper before it is returned.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControllabRes2() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        labRes2 = row
        CType(row, IAttributeAccessor).SetAttribute("class", "border_table_bottom")
        row.ID = "labRes2"
        __BuildControl__control18(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Builds row 3's date span and stores it in txtLabDate3. __BuildControl__control25 below
    ''' places it in row 3's date cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtLabDate3() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        txtLabDate3 = ctrl
        ctrl.ID = "txtLabDate3"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the hidden input that sits beside txtLabDate3 and stores it in hdntxtLabDate3.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtLabDate3() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtLabDate3 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtLabDate3"
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds row 3's date cell. The rest of row 3 is assembled by __BuildControl__control24 in
    ''' UTIEntryForm.LabRows3To6.aspx.vb, which calls this method first.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.ColSpan = 1
        cell.RowSpan = 1
        CType(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;")
        Dim label As HtmlGenericControl
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                     "))
        label = __BuildControltxtLabDate3()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                     "))
        hidden = __BuildControlhdntxtLabDate3()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds row 3's TLC span and stores it in txtLabTLC3. It is used by __BuildControl__control26
    ''' in UTIEntryForm.LabRows3To6.aspx.vb, which wraps it in the clsFirstProc cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtLabTLC3() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        txtLabTLC3 = ctrl
        ctrl.ID = "txtLabTLC3"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "clsLabResult")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:90%;")
        result = ctrl
        Return result
    End Function
End Class
End Namespace
