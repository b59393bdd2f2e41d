''' <summary>
''' The rules the jobs rest on: how the lab grid is laid out, and what a failing handler does.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub TheLabGridHidesARepeatedProcedureColumnAndShowsTenResultsAtMost()
        Dim ptNo As String = NewPatient(46)
        For d As Integer = 1 To 11
            Db.Run("INSERT INTO LAB_RESULT VALUES (@p0, 'IP1', 'LAB101', @p1, NULL, @p2, 'x');", ptNo, $"2026-12-{d:00} 07:00:00", d)
        Next
        Db.Run("UPDATE UTI_PROCEDURE_MAP SET PD_CODE = 'LAB101' WHERE UPN_COLUMN = 2;")
        Try
            Dim form As Browser = Browser.Open(ptNo, "IP1")

            Assert.Contains("$('#SecondProc').css('display','none');", form.Page)
            Assert.Contains("$('.clsSecondProc').css('display','none');", form.Page)
            Assert.DoesNotContain("$('#ThirdProc').css('display','none');", form.Page)
            Assert.Equal("", form.Value("hdnProc2"))
            Assert.Equal("10/12/2026 07:00:00 AM", form.Text("txtLabDate10"))
            Assert.Equal("10 x", form.Text("txtLabTLC10"))
            Assert.DoesNotContain("11/12/2026 07:00:00 AM", form.Page)
            Assert.DoesNotContain("$('#labRes10').css('display','none');", form.Page)
        Finally
            Db.Run("UPDATE UTI_PROCEDURE_MAP SET PD_CODE = 'LAB205' WHERE UPN_COLUMN = 2;")
        End Try
    End Sub

    <Fact>
    Public Sub AFailingHandlerIsLoggedAndThePageStillRenders()
        Dim ptNo As String = NewPatient(46)
        Dim before As Integer = LogLines()

        ' Without Pt_No in the address the age lookup fails.
        Dim form As Browser = Browser.Open(ptNo, "IP1")
        form.Open("/NS/UTIEntryForm.aspx?IpNo=IP1&DoCode=D01")
        Assert.Contains("id=""txtEventDate""", form.Page)
        Assert.Equal(before + 1, LogLines())

        ' A serial that is no number makes the save fail.
        form = Browser.Open(ptNo, "IP1")
        form.Post("__EVENTTARGET", "btnSave", "txtEventDate", "10/12/2026 09:30:00 AM", "hdnNewPageMode", "x")
        Assert.Contains("ShowError('Error','Error while saving data');", form.Page)
        Assert.Equal(before + 2, LogLines())
        Assert.Equal("0", Db.Run("SELECT COUNT(*) FROM UTI_ENTRY WHERE PT_NO = @p0", ptNo)(0))

        ' Without the signed-in session the form cannot be filled in, so nothing is saved, and
        ' the page keeps its layout.
        Dim entries As String = Db.Run("SELECT COUNT(*) FROM UTI_ENTRY")(0)
        form = New Browser()
        form.Open($"/NS/UTIEntryForm.aspx?Pt_No={ptNo}&IpNo=IP1&DoCode=D01")
        form.Post("__EVENTTARGET", "btnSave", "txtEventDate", "10/12/2026 09:30:00 AM")
        Assert.Contains("ShowError('Error','Error while saving data');", form.Page)
        Assert.DoesNotContain("ShowError('Info','Data Saved');", form.Page)
        Assert.Contains("$('#tblPatOptionBelowAge').css('display','none');", form.Page)
        Assert.Contains("SetMainWindow();", form.Page)
        Assert.Equal(entries, Db.Run("SELECT COUNT(*) FROM UTI_ENTRY")(0))
    End Sub

End Class
