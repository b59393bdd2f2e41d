' Fills the lab-results grid of the entry form for the patient and admission named in the request,
' then hides any part of the grid that has no data. It reads up to four mapped procedures into
' hidden code fields and header labels. It then gives each run of equal entry times in the result
' rows one of ten date slots, and looks up each pair of slot and procedure in the results table to
' fill one cell. The hidden code and date fields written in the first passes are the keys for
' every later lookup, so those passes must run before the cells are filled. Empty parts are hidden
' by client scripts that set display to none, and any exception is logged and reported instead of
' raised.
Imports System.Web.Services
Imports Cylaza.Sysatro.CAS.Domain
Imports System.Data
Imports System.Globalization
Imports System.Web.HttpContext
Imports System.Linq
Imports System.Web.UI.WebControls

Partial Public Class NS_UTIEntryForm
    Inherits System.Web.UI.Page
#Region "Methods"
    ''' <summary>
    ''' Runs every step in one call: load the two tables, fill the procedure headers, fill the date
    ''' slots, hide empty columns, then fill up to forty result cells (ten date rows by four
    ''' procedure columns). Later steps read the hidden fields that earlier steps wrote in this same
    ''' call, so the steps cannot be reordered. Apart from the page controls it writes, it uses only
    ''' local variables.
    ''' </summary>
    Sub LoadMappedProcedureResults()
        ' One Try covers every step, so a single failure ends the whole fill, not just one cell.
        ' For example, reading a column name the results table does not have throws from Item, and
        ' every cell after that point stays unwritten.
        Try
            ' The business-layer object supplies both tables and is used only for the two loads at
            ' the start.
            Dim objBLL As New UTIEntryBLL
            ' objDataTable holds every result row for the request and is never changed after
            ' loading. objDatatTable is a separate scratch table that each lookup below rebuilds
            ' from a Select. The two names differ by a single letter, so check which one an edit
            ' touches.
            Dim objDataTable As New DataTable, objDatatTable As New DataTable
            ' intMatchCount is reused by every lookup and set back to zero after each one.
            ' intProcCount is the row index within the mapped procedures. recordCount is the
            ' number of result rows and bounds the date loop.
            Dim intMatchCount As Integer = 0, intProcCount As Integer = 0, recordCount As Integer = 0
            ' Each flag becomes 1 only when the second, third or fourth procedure row had a
            ' description and a code that no earlier column had taken. A flag left at 0 hides that
            ' column further down, even if its hidden field holds text.
            Dim intProc2Bool As Integer = 0, intProc3Bool As Integer = 0, intProc4Bool As Integer = 0
            Dim objMappedProcedures As New DataTable

            ' Request looks up Pt_No and IpNo in its combined collection, so each value may come
            ' from the query string, form fields, cookies or server variables. A missing key
            ' passes Nothing to the load.
            objDataTable = objBLL.LoadMappedProcedureResults(Request("Pt_No"), Request("IpNo"))
            ' Clone copies only the columns of the results table, not its rows. This gives the
            ' scratch variable the right schema before any lookup, and each lookup later replaces
            ' it with a new table.
            objDatatTable = objDataTable.Clone

            ' Called with no arguments. The row order of this table decides which procedure lands
            ' in which of the four columns.
            objMappedProcedures = objBLL.LoadMappedProcedures()

            ' With no mapped procedures, the header pass and the date pass are both skipped. No
            ' date slot is filled, so all ten date rows are hidden below, and the hidden code
            ' fields keep whatever this call found in them.
            If objMappedProcedures.Rows.Count > 0 Then
                ' Every row moves intProcCount forward, including rows whose ProDesc is null. A
                ' null description therefore leaves its column unassigned; the next row does not
                ' move up to take its place. Rows after the fourth are counted but not used.
                ' Example: descriptions present, null and present fill columns one and three, and
                ' column two is hidden because intProc2Bool stays 0.
                For Each objDatarow As DataRow In objMappedProcedures.Rows
                    If Not IsDBNull(objDatarow("ProDesc")) Then
                        If intProcCount = 0 Then
                            ' Rows(intProcCount) is the same row as objDatarow, because the
                            ' counter rises once per pass of the loop. The first code is taken as
                            ' it is, with no duplicate check, since there is nothing earlier to
                            ' compare it with.
                            Me.hdnProc1.Value = objMappedProcedures.Rows(intProcCount)("ProCode").ToString
                            Me.lblFirstProc.InnerText = objMappedProcedures.Rows(intProcCount)("ProDesc").ToString
                        ElseIf intProcCount = 1 Then
                            ' The code is written to the hidden field before the duplicate test,
                            ' so the test reads it back from the control and the field must be
                            ' cleared if the test fails.
                            Me.hdnProc2.Value = objMappedProcedures.Rows(intProcCount)("ProCode").ToString

                            ' A second code equal to the first is cleared, and its label is left
                            ' unset. intProc2Bool records that it was kept.
                            If Me.hdnProc2.Value <> Me.hdnProc1.Value Then
                                intProc2Bool = 1
                                Me.lblSecondProc.InnerText = objMappedProcedures.Rows(intProcCount)("ProDesc").ToString
                            Else
                                Me.hdnProc2.Value = ""
                            End If

                        ElseIf intProcCount = 2 Then
                            ' The third code is kept only if it differs from both earlier hidden
                            ' values. hdnProc2 may already be empty here. Example: codes X, X and
                            ' Y leave hdnProc2 empty and keep Y in hdnProc3.
                            Me.hdnProc3.Value = objMappedProcedures.Rows(intProcCount)("ProCode").ToString
                            ' And evaluates both comparisons. With plain string comparisons this
                            ' has no side effect, so the result is the same as AndAlso.
                            If Me.hdnProc3.Value <> Me.hdnProc1.Value And Me.hdnProc3.Value <> Me.hdnProc2.Value Then
                                intProc3Bool = 1
                                Me.lblThirdProc.InnerText = objMappedProcedures.Rows(intProcCount)("ProDesc").ToString
                            Else
                                Me.hdnProc3.Value = ""
                            End If

                        ElseIf intProcCount = 3 Then
                            ' The fourth code is tested against all three earlier hidden values.
                            ' Example: codes X, Y, X and Y keep the second, clear the third
                            ' because it equals the first, and clear the fourth because it equals
                            ' the second. Two columns stay visible.
                            Me.hdnProc4.Value = objMappedProcedures.Rows(intProcCount)("ProCode").ToString
                            If Me.hdnProc4.Value <> Me.hdnProc1.Value And Me.hdnProc4.Value <> Me.hdnProc2.Value And Me.hdnProc4.Value <> Me.hdnProc3.Value Then
                                intProc4Bool = 1
                                Me.lblForthProc.InnerText = objMappedProcedures.Rows(intProcCount)("ProDesc").ToString

                            Else
                                Me.hdnProc4.Value = ""
                            End If
                        End If

                    End If
                    intProcCount = intProcCount + 1
                Next
                ' Counted once here and used for both the empty check and the bound of the slot
                ' loop.
                recordCount = objDataTable.Rows.Count
                ' With no result rows the table is hidden at once. The slot loop then runs zero
                ' times, so every date label stays empty and every date row is also hidden further
                ' down.
                If recordCount = 0 Then
                    RunScript("$('#tblLabResults').css('display','none');", True)
                End If
                ' Slots follow the row order of the results table, one slot to each entry time: a
                ' row whose TSD_ENTDATE repeats the row before it (the rows come oldest first)
                ' shares that row's slot. Times after the tenth get no slot. A null TSD_ENTDATE
                ' leaves its slot empty, and that date row is hidden further down.
                Dim intSlot As Integer = -1
                ' Walks the result rows in the order the load returned them, and the slot numbers
                ' depend entirely on that order. Only the row directly before is compared.
                ' Example: entry times A, A, B, A give slots 0, 0, 1 and 2, because a repeated
                ' time that is not adjacent starts a new slot.
                For i As Integer = 0 To recordCount - 1
                    ' OrElse stops Rows(i - 1) from being read when i is 0. Equals compares the
                    ' boxed values, so two dates equal to the tick share a slot. Two DBNull values
                    ' also compare equal, so adjacent null times share one slot.
                    If i = 0 OrElse Not objDataTable.Rows(i).Item("TSD_ENTDATE").Equals(objDataTable.Rows(i - 1).Item("TSD_ENTDATE")) Then intSlot = intSlot + 1
                    ' A null date still takes up its slot number, because intSlot was already
                    ' advanced on the line above. That slot's label stays empty.
                    If Not IsDBNull(objDataTable.Rows(i).Item("TSD_ENTDATE")) Then
                        If intSlot = 0 Then
                            ' The display text shows day, month and year in that order with a
                            ' 12-hour clock; for example, a time of 14:05:09 shows as 02:05:09 PM.
                            ' Apart from display, this text is used only in the emptiness test
                            ' that decides whether the date row is filled or hidden.
                            Me.txtLabDate1.InnerText = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            ' This stores the date value as round-trip text, fractional seconds
                            ' included, not the display format. Every later Select compares
                            ' TSD_ENTDATE with this hidden text, so it must keep the whole row
                            ' value. The txtLabDate display text is never used for matching.
                            Me.hdntxtLabDate1.Value = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("o", CultureInfo.InvariantCulture)
                        ElseIf intSlot = 1 Then
                            ' Slots two to ten repeat the pattern of slot one: readable text in
                            ' the visible label and round-trip text in the hidden field, which
                            ' serves as the lookup key.
                            Me.txtLabDate2.InnerText = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            Me.hdntxtLabDate2.Value = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("o", CultureInfo.InvariantCulture)
                        ElseIf intSlot = 2 Then
                            Me.txtLabDate3.InnerText = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            Me.hdntxtLabDate3.Value = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("o", CultureInfo.InvariantCulture)
                        ElseIf intSlot = 3 Then
                            Me.txtLabDate4.InnerText = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            Me.hdntxtLabDate4.Value = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("o", CultureInfo.InvariantCulture)
                        ElseIf intSlot = 4 Then
                            Me.txtLabDate5.InnerText = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            Me.hdntxtLabDate5.Value = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("o", CultureInfo.InvariantCulture)
                        ElseIf intSlot = 5 Then
                            Me.txtLabDate6.InnerText = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            Me.hdntxtLabDate6.Value = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("o", CultureInfo.InvariantCulture)
                        ElseIf intSlot = 6 Then
                            Me.txtLabDate7.InnerText = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            Me.hdntxtLabDate7.Value = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("o", CultureInfo.InvariantCulture)
                        ElseIf intSlot = 7 Then
                            Me.txtLabDate8.InnerText = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            Me.hdntxtLabDate8.Value = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("o", CultureInfo.InvariantCulture)
                        ElseIf intSlot = 8 Then
                            Me.txtLabDate9.InnerText = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            Me.hdntxtLabDate9.Value = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("o", CultureInfo.InvariantCulture)
                        ElseIf intSlot = 9 Then
                            ' Once intSlot passes 9 it keeps rising but matches no branch. The
                            ' loop still visits every remaining row and writes nothing for them.
                            Me.txtLabDate10.InnerText = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("dd/MM/yyyy hh:mm:ss tt", CultureInfo.InvariantCulture)
                            Me.hdntxtLabDate10.Value = CDate(objDataTable.Rows(i).Item("TSD_ENTDATE")).ToString("o", CultureInfo.InvariantCulture)
                        End If
                    End If
                Next
            End If


            ' Reached even when the mapped-procedure table was empty. If all four codes are empty,
            ' no column can be matched, so the whole results table is hidden. The date rows and
            ' cells below are still processed.
            If Me.hdnProc1.Value = String.Empty And Me.hdnProc2.Value = String.Empty And Me.hdnProc3.Value = String.Empty And Me.hdnProc4.Value = String.Empty Then
                RunScript("$('#tblLabResults').css('display','none');", True)
            Else
                ' Column one has no flag, because its code is never cleared as a duplicate. It is
                ' hidden only when the first hidden code holds no text. Each column is hidden
                ' through the element with its id and through all elements that carry its class.
                If Me.hdnProc1.Value = String.Empty Then
                    RunScript("$('#FirstProc').css('display','none');", True)
                    RunScript("$('.clsFirstProc').css('display','none');", True)
                End If
                ' Or checks both conditions. The flag covers the case where the field holds text
                ' this call did not write, such as when the second mapped row had a null
                ' description.
                If Me.hdnProc2.Value = String.Empty Or intProc2Bool = 0 Then
                    RunScript("$('#SecondProc').css('display','none');", True)
                    RunScript("$('.clsSecondProc').css('display','none');", True)
                End If
                ' The third column gets the same test. Its flag is 1 only when its code differed
                ' from the first two hidden values.
                If Me.hdnProc3.Value = String.Empty Or intProc3Bool = 0 Then
                    RunScript("$('#ThirdProc').css('display','none');", True)
                    RunScript("$('.clsThirdProc').css('display','none');", True)
                End If
                ' The fourth column is hidden when its code was empty or matched any of the first
                ' three.
                If Me.hdnProc4.Value = String.Empty Or intProc4Bool = 0 Then
                    RunScript("$('#ForthProc').css('display','none');", True)
                    RunScript("$('.clsForthProc').css('display','none');", True)
                End If
            End If

            'For 1st Date
            If Me.txtLabDate1.InnerText <> "" Then
                ' The filter matches result rows whose TSD_ENTDATE equals the slot's round-trip
                ' text and whose PD_CODE equals the first column's code. The count is taken first
                ' because CopyToDataTable throws when the sequence of selected rows is empty.
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate1.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").Length
                If intMatchCount > 0 Then
                    ' Runs the same filter a second time and copies the matches into a new table.
                    ' objDataTable is not changed, and nothing modifies it between the count and
                    ' this call, so both calls return the same rows.
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate1.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then 'No Need of this Check
                        ' Only the first matching row is shown; any further rows for the same time
                        ' and code are ignored. TSC_RESULT is used when it is not null, and
                        ' otherwise TSN_RESULT.
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            ' The value and the unit are joined by one space. Example: a
                            ' TSC_RESULT of 7 with a TSC_UNITS of mg gives 7 mg.
                            Me.txtLabTLC1.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            ' Example: TSC_RESULT null, TSN_RESULT 12 and TSC_UNITS mg give 12 mg.
                            ' A null unit converts to an empty string and leaves a trailing space.
                            ' If both results are null, the cell shows only a space and the unit.
                            Me.txtLabTLC1.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    ' Reset removes the rows and columns of the used copy. The next lookup assigns
                    ' a new table to the variable anyway, so this only clears the discarded copy.
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                ' The same lookup with the second column's code fills the second cell of the first
                ' row. If hdnProc2 was cleared as a duplicate, the filter asks for PD_CODE = '',
                ' which can only match result rows with an empty code, and that column is hidden
                ' anyway.
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate1.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate1.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then 'No need of this Check
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineRE1.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineRE1.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                ' Third-column lookup for the first date. It writes the txtUrineCS cell of this
                ' row, using the same result and unit rules as the first cell.
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate1.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate1.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then 'No Need of this Check
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineCS1.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineCS1.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                ' Fourth-column lookup for the first date. It writes the txtBloodCS cell of this
                ' row.
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate1.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate1.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then 'No Need of this Check
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtBloodCS1.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtBloodCS1.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

            Else
                ' Slot one is always the first result row's time. Its label is empty only when
                ' there were no mapped procedures, no result rows, or a null time in the first
                ' row, and in those cases the first date row is hidden.
                RunScript("$('#labRes1').css('display','none');", True)
            End If
            'End

            'For 2nd Date
            If Me.txtLabDate2.InnerText <> "" Then
                ' Second date row. The same four lookups, now keyed on hdntxtLabDate2, fill the
                ' cells that end in 2. Each lookup stands alone, so missing data for one procedure
                ' leaves only that cell unfilled.
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate2.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate2.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtLabTLC2.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtLabTLC2.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate2.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate2.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineRE2.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineRE2.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate2.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").Length
                If intMatchCount > 0 Then
                    ' Select builds a new array from the filter on each call. A change to the
                    ' filter text must be made in both the counting call and this copying call, or
                    ' the count and the copy will disagree.
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate2.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineCS2.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineCS2.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate2.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate2.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtBloodCS2.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtBloodCS2.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
            Else
                ' Hidden when the rows gave fewer than two runs of times, or when the second run
                ' had a null time.
                RunScript("$('#labRes2').css('display','none');", True)
            End If
            'End

            'For 3rd Date
            If Me.txtLabDate3.InnerText <> "" Then
                ' Third date row, keyed on hdntxtLabDate3, filling the cells that end in 3.
                ' Because slots follow row order, this row shows the third run of equal times, not
                ' any fixed date.
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate3.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate3.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtLabTLC3.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtLabTLC3.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate3.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate3.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineRE3.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineRE3.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate3.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate3.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineCS3.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineCS3.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate3.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate3.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtBloodCS3.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtBloodCS3.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
            Else
                ' Hidden when the rows gave fewer than three runs of times, or when the third run
                ' had a null time.
                RunScript("$('#labRes3').css('display','none');", True)
            End If
            'End

            'For 4th Date
            If Me.txtLabDate4.InnerText <> "" Then
                ' Fourth date row. Only the trailing number changes in the keys and cell names.
                ' Each row repeats the lookup logic in full, so a change to how one cell is filled
                ' has to be made in all ten rows.
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate4.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate4.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtLabTLC4.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtLabTLC4.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate4.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate4.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineRE4.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineRE4.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate4.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate4.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineCS4.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineCS4.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate4.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate4.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtBloodCS4.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtBloodCS4.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
            Else
                ' Hidden when there was no fourth run of times, or when that run's time was null.
                RunScript("$('#labRes4').css('display','none');", True)
            End If
            'End

            'For 5th Date
            If Me.txtLabDate5.InnerText <> "" Then
                ' Fifth date row, keyed on hdntxtLabDate5. The order of columns within the row
                ' stays the same: first procedure, then second, third and fourth.
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate5.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate5.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtLabTLC5.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtLabTLC5.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate5.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate5.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineRE5.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineRE5.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate5.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate5.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineCS5.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineCS5.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate5.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate5.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtBloodCS5.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtBloodCS5.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
            Else
                ' Hidden when there was no fifth run of times, or when that run's time was null.
                RunScript("$('#labRes5').css('display','none');", True)
            End If
            'End

            'For 6th Date
            If Me.txtLabDate6.InnerText <> "" Then
                ' Sixth date row, keyed on hdntxtLabDate6. A column hidden in the header pass
                ' still has its cell filled here if a row matches, but the cell is not displayed.
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate6.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate6.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtLabTLC6.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtLabTLC6.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate6.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate6.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineRE6.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineRE6.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate6.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate6.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineCS6.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineCS6.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate6.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate6.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtBloodCS6.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtBloodCS6.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
            Else
                ' Hidden when there was no sixth run of times, or when that run's time was null.
                RunScript("$('#labRes6').css('display','none');", True)
            End If
            'End

            'For 7th Date
            If Me.txtLabDate7.InnerText <> "" Then
                ' Seventh date row, keyed on hdntxtLabDate7 and filling the cells that end in 7.
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate7.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate7.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtLabTLC7.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtLabTLC7.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate7.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate7.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineRE7.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineRE7.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate7.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate7.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineCS7.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineCS7.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate7.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate7.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtBloodCS7.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtBloodCS7.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
            Else
                ' Hidden when there was no seventh run of times, or when that run's time was null.
                RunScript("$('#labRes7').css('display','none');", True)
            End If
            'End

            'For 8th Date
            If Me.txtLabDate8.InnerText <> "" Then
                ' Eighth date row, keyed on hdntxtLabDate8 and filling the cells that end in 8.
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate8.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate8.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtLabTLC8.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtLabTLC8.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate8.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate8.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineRE8.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineRE8.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate8.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate8.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineCS8.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineCS8.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate8.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate8.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtBloodCS8.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtBloodCS8.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
            Else
                ' Hidden when there was no eighth run of times, or when that run's time was null.
                RunScript("$('#labRes8').css('display','none');", True)
            End If
            'End

            'For 9th Date
            If Me.txtLabDate9.InnerText <> "" Then
                ' Ninth date row, keyed on hdntxtLabDate9 and filling the cells that end in 9.
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate9.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate9.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtLabTLC9.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtLabTLC9.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate9.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate9.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineRE9.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineRE9.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate9.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate9.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineCS9.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineCS9.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate9.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate9.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtBloodCS9.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtBloodCS9.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
            Else
                ' Hidden when there was no ninth run of times, or when that run's time was null.
                RunScript("$('#labRes9').css('display','none');", True)
            End If
            'End

            'For 10th Date
            If Me.txtLabDate10.InnerText <> "" Then
                ' Tenth and last date row, keyed on hdntxtLabDate10. Result rows whose times fell
                ' into slot numbers past the tenth have no row and are never looked up.
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate10.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate10.Value & "' AND PD_CODE = '" & Me.hdnProc1.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtLabTLC10.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtLabTLC10.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate10.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate10.Value & "' AND PD_CODE = '" & Me.hdnProc2.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineRE10.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineRE10.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate10.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate10.Value & "' AND PD_CODE = '" & Me.hdnProc3.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtUrineCS10.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtUrineCS10.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If

                intMatchCount = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate10.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").Length
                If intMatchCount > 0 Then
                    objDatatTable = objDataTable.Select("TSD_ENTDATE = '" & Me.hdntxtLabDate10.Value & "' AND PD_CODE = '" & Me.hdnProc4.Value & "'").CopyToDataTable

                    If objDatatTable.Rows.Count > 0 Then
                        If IsDBNull(objDatatTable.Rows(0).Item("TSC_RESULT")) = False Then
                            Me.txtBloodCS10.InnerText = objDatatTable.Rows(0).Item("TSC_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        Else
                            Me.txtBloodCS10.InnerText = objDatatTable.Rows(0).Item("TSN_RESULT").ToString & " " & objDatatTable.Rows(0).Item("TSC_UNITS").ToString
                        End If
                    End If
                    objDatatTable.Reset()
                    intMatchCount = 0
                End If
            Else
                ' Hidden when there was no tenth run of times, or when that run's time was null.
                ' This is the last step of a call that completes without error.
                RunScript("$('#labRes10').css('display','none');", True)
            End If
            'End
        Catch ex As Exception
            ' The exception is logged and not rethrown, and the user is told the results did not
            ' load. The page then renders with whatever labels, dates and cells were filled before
            ' the failure.
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & Current.Request.RawUrl, ex, "", "")
            ' ShowError is a client-side function named in the script text, so it must exist on
            ' the rendered page. It is called with two string arguments, and no detail of the
            ' exception reaches the user.
            RunScript("ShowError('Error','Error while loading data');", True)
        End Try
    End Sub
#End Region
End Class
