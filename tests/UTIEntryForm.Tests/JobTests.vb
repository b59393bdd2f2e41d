''' <summary>
''' One test for each job a signed-in user does on the form, through the running site.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' The form's day-first, 12-hour format. The save test expects it stored as "yyyy-MM-dd
    ''' HH:mm:ss", and the view test expects it shown back unchanged.
    ''' </summary>
    Private Const EventDate As String = "10/12/2026 09:30:00 AM"

    ''' <summary>An entry of the patient stored as the form stores one, with antibiotic courses 1 and 4.</summary>
    Private Shared Function StoreEntry(ByVal ptNo As String, ByVal eventDate As String, Optional ByVal doCode As String = "D01") As String
        ' Parameters are @p0 for the patient, @p1 for the doctor code and @p2 for the event date,
        ' and Nothing becomes NULL. Both detail rows must point at the header inserted just before
        ' them, with counts 1 and 4 leaving slots 2 and 3 empty. Only the last SELECT yields a
        ' row, so element 0 is the new serial.
        Return Db.Run("INSERT INTO UTI_ENTRY (PT_NO, IP_NO, DO_CODE, UEC_DIAGNOSIS, UED_EVENTDATE, UEC_CATHETERDAYS, UEC_ANYAGEFEVER, UEC_URGENCY, UEC_BLOODCULTURE, UEC_PATIENTOUTCOME) " &
                      "VALUES (@p0, 'IP1', @p1, 'Cystitis', @p2, '4', 'Y', 'N', 'Y', 'Recovered'); " &
                      "INSERT INTO UTI_ENTRY_DETAIL (UEN_SLNO, UAN_CNT, UAC_NAME, UAD_STARTDATE, UAC_DAYS) VALUES " &
                      "(last_insert_rowid(), 1, 'Ceftriaxone', '2026-12-10 10:00:00', '5'), ((SELECT MAX(UEN_SLNO) FROM UTI_ENTRY), 4, 'Amikacin', '2026-12-12 18:45:00', '3'); " &
                      "SELECT MAX(UEN_SLNO) FROM UTI_ENTRY;", ptNo, doCode, eventDate)(0)
    End Function

    ''' <summary>Opens the patient's form, lists the previous entries and opens the first one.</summary>
    Private Shared Function OpenFirstPreviousEntry(ByVal ptNo As String) As Browser
        Dim form As Browser = Browser.Open(ptNo, "IP1")
        ' Posting the submit button's name with its caption acts as clicking it. btnView_Click
        ' shows the repeater only for that exact caption.
        form.Post("btnView", "View Previous")
        ' Post never copies image inputs from the page, so these coordinates alone mark the click
        ' on the first repeater item's view icon.
        form.Post("RptItemDetails$ctl01$imgView.x", "4", "RptItemDetails$ctl01$imgView.y", "4")
        Return form
    End Function

    ''' <summary>
    ''' Age 46 should hide the below-age symptom list and set hdnAgeComp to "1", while age 1 hides
    ''' the any-age list and sets it to "0".
    ''' </summary>
    <Theory>
    <InlineData(46, "tblPatOptionBelowAge", "1")>
    <InlineData(1, "tblPatOptionAnyAge", "0")>
    Public Sub OpenShowsTheSymptomsForTheAgeTheLabGridAndTheRecordedDiagnoses(ByVal age As Integer, ByVal hiddenList As String, ByVal ageComp As String)
        Dim ptNo As String = NewPatient(age)
        ' LAB101 and LAB205 share one timestamp, and MIC310 has a later one. The asserts below
        ' expect the shared time to fill grid row 1, the later one to fill row 2, and row 3 to be
        ' hidden.
        Db.Run("INSERT INTO IP_DIAGNOSIS VALUES (@p0, 'IP1', 'N39.0', 'Urinary tract infection'), (@p0, 'IP1', 'E11.9', 'Type 2 diabetes'); " &
               "INSERT INTO LAB_RESULT VALUES (@p0, 'IP1', 'LAB101', '2026-12-01 10:05:00.250', NULL, 14200, 'cells/cumm'), " &
               "(@p0, 'IP1', 'LAB205', '2026-12-01 10:05:00.250', 'Pus cells 10', NULL, '/hpf'), " &
               "(@p0, 'IP1', 'MIC310', '2026-12-03 08:45:00', 'E. coli', NULL, 'CFU/ml');", ptNo)

        Dim form As Browser = Browser.Open(ptNo, "IP1")

        Assert.Contains($"$('#{hiddenList}').css('display','none');", form.Page)
        Assert.Equal(ageComp, form.Value("hdnAgeComp"))
        Assert.Equal("Urinary tract infection,Type 2 diabetes", form.Text("txtDiagnosis"))
        Assert.Equal("Total Leucocyte Count", form.Text("lblFirstProc"))
        Assert.Equal("Urine Culture & Sensitivity", form.Text("lblThirdProc"))
        ' The milliseconds are dropped, and the time is shown day-first on a 12-hour clock.
        Assert.Equal("01/12/2026 10:05:00 AM", form.Text("txtLabDate1"))
        Assert.Equal("14200 cells/cumm", form.Text("txtLabTLC1"))
        Assert.Equal("E. coli CFU/ml", form.Text("txtUrineCS2"))
        Assert.Equal("Pus cells 10 /hpf", form.Text("txtUrineRE1"))
        ' Row 1 holds no culture result, so its urine culture cell stays empty.
        Assert.Equal("", form.Text("txtUrineCS1"))
        Assert.Contains("$('#labRes3').css('display','none');", form.Page)
        ' A fresh open leaves the entry fields blank.
        Assert.Equal("", form.Value("txtEventDate"))
        Assert.Equal("", form.Text("txtBriefHistory"))
    End Sub

    <Fact>
    Public Sub SaveNeedsTheEventDateThenStoresTheEntryKeepsItsSerialAndReplacesItOnTheNextSave()
        Dim ptNo As String = NewPatient(46)
        Dim form As Browser = Browser.Open(ptNo, "IP1")

        ' __EVENTTARGET names the control that raised the postback. With no event date, the save
        ' only warns and stores no row.
        form.Post("__EVENTTARGET", "btnSave", "txtBriefHistory", "Fever for 3 days")
        Assert.Contains("ShowError('Warning','Enter date of event');", form.Page)
        Assert.Equal("0", Db.Run("SELECT COUNT(*) FROM UTI_ENTRY WHERE PT_NO = @p0", ptNo)(0))

        ' The server treats any posted checkbox name as ticked, whatever its value. Fever, urgency
        ' and positive culture come back "Y", while the unposted frequency and blood culture come
        ' back "N". Only name 3 is given in slot 3, so that row stores empty dates and days.
        form.Post("__EVENTTARGET", "btnSave", "txtEventDate", EventDate, "txtBriefHistory", "Fever for 3 days",
                  "chkFever", "0", "chkUrgency", "0", "chkApnea", "0", "chkPosCulture", "0",
                  "txtName1", "Ceftriaxone", "txtStart1", "10/12/2026 10:00:00 AM", "txtDays1", "5", "txtName3", "Amikacin")
        Assert.Contains("ShowError('Info','Data Saved');", form.Page)
        Assert.Contains("ShowDialogforprint();", form.Page)
        Dim serial As String = Db.Run("SELECT UEN_SLNO FROM UTI_ENTRY WHERE PT_NO = @p0", ptNo)(0)
        ' After a save, the hidden field holds the new serial. That lets the next save find the
        ' same entry.
        Assert.Equal(serial, form.Value("hdnNewPageMode"))
        ' Db.Run joins the columns with "|" and renders NULL as empty. The hospital and user codes
        ' come from the session that the sign-in page filled.
        Assert.Equal($"IP1|D01|H01|U01|Fever for 3 days|2026-12-10 09:30:00|Y|Y|N||Y|N",
                     Db.Run("SELECT IP_NO, DO_CODE, MH_CODE, US_CODE, UEC_BRIEFHISTORY, UED_EVENTDATE, UEC_ANYAGEFEVER, UEC_URGENCY, UEC_FREQUENCY, " &
                            "UEC_APNEA, UEC_POSITIVECULTURE, UEC_BLOODCULTURE FROM UTI_ENTRY WHERE UEN_SLNO = @p0", serial)(0))
        Dim rows As String() = Db.Run("SELECT UAN_CNT, UAC_NAME, UAD_STARTDATE, UAD_STOPDATE, UAC_DAYS FROM UTI_ENTRY_DETAIL WHERE UEN_SLNO = @p0 ORDER BY UAN_CNT", serial)
        ' All ten antibiotic slots are stored, even the empty ones.
        Assert.Equal(10, rows.Length)
        Assert.Equal("1|Ceftriaxone|2026-12-10 10:00:00||5", rows(0))
        Assert.Equal("3|Amikacin|||", rows(2))

        form.Post("__EVENTTARGET", "btnSave", "txtEventDate", EventDate, "txtBriefHistory", "Corrected history")
        Assert.Contains("ShowError('Info','Data Saved');", form.Page)
        Assert.Equal(serial, form.Value("hdnNewPageMode"))
        ' The second save is expected to update the entry in place, not insert another, so exactly
        ' one row remains.
        Assert.Equal({serial & "|Corrected history"}, Db.Run("SELECT UEN_SLNO, UEC_BRIEFHISTORY FROM UTI_ENTRY WHERE PT_NO = @p0", ptNo))
    End Sub

    <Fact>
    Public Sub SaveOfAPatientWithoutRecordedAgeStoresAllTenRows()
        Dim ptNo As String = NewPatient(46)
        ' A NULL age must not stop the save.
        Db.Run("UPDATE PATIENT SET PTN_YEARAGE = NULL WHERE PT_NO = @p0", ptNo)
        Dim form As Browser = Browser.Open(ptNo, "IP1")

        form.Post("__EVENTTARGET", "btnSave", "txtEventDate", EventDate, "txtName1", "Ceftriaxone", "txtDM", "Yes")

        Assert.Contains("ShowError('Info','Data Saved');", form.Page)
        Assert.Equal({"Yes"}, Db.Run("SELECT UEC_DM FROM UTI_ENTRY WHERE PT_NO = @p0", ptNo))
        Dim rows As String() = Db.Run("SELECT d.UAC_NAME FROM UTI_ENTRY_DETAIL d JOIN UTI_ENTRY e ON e.UEN_SLNO = d.UEN_SLNO WHERE e.PT_NO = @p0 ORDER BY d.UAN_CNT", ptNo)
        Assert.Equal(10, rows.Length)
        Assert.Equal("Ceftriaxone", rows(0))
    End Sub

    <Fact>
    Public Sub ViewPreviousListsThePatientsEntriesWithTheirEventDates()
        Dim ptNo As String = NewPatient(46)
        Dim first As String = StoreEntry(ptNo, "2026-12-10 09:30:00")
        Dim second As String = StoreEntry(ptNo, "2026-12-11 14:15:00")
        ' Passing Nothing makes the event date NULL, which should be listed with empty text.
        Dim undated As String = StoreEntry(ptNo, Nothing)
        ' Under doctor code D02, this entry is expected to be left out of the list.
        StoreEntry(ptNo, "2026-12-12 08:00:00", "D02")
        Dim form As Browser = Browser.Open(ptNo, "IP1")

        form.Post("btnView", "View Previous")

        ' Each match takes the serial from the hidReqSlNo hidden input and the trimmed text that
        ' follows it.
        Dim listed = Regex.Matches(form.Page, "hidReqSlNo""[^>]*value=""(\d+)""[^>]*>\s*([^<]*?)\s*<").Select(Function(m) m.Groups(1).Value & " " & m.Groups(2).Value).ToArray()
        Assert.Equal({first & " 10/12/2026 09:30:00 AM", second & " 11/12/2026 02:15:00 PM", undated & " "}, listed)
        Assert.Contains("SetPrevWindow();", form.Page)
    End Sub

    <Fact>
    Public Sub TheViewIconOpensTheStoredEntryInTheForm()
        Dim ptNo As String = NewPatient(46)
        Dim serial As String = StoreEntry(ptNo, "2026-12-10 09:30:00")

        Dim form As Browser = OpenFirstPreviousEntry(ptNo)

        Assert.Equal(serial, form.Value("hdnNewPageMode"))
        Assert.Equal("Cystitis", form.Text("txtDiagnosis"))
        ' The stored ISO date should come back in the form's display format.
        Assert.Equal(EventDate, form.Value("txtEventDate"))
        Assert.Equal("", form.Value("txtDeviceInsDate"))
        Assert.Equal("4", form.Value("txtCatheterDays"))
        Assert.True(form.Checked("chkFever"))
        Assert.False(form.Checked("chkUrgency"))
        Assert.True(form.Checked("chkBloodCulture"))
        Assert.Equal("Recovered", form.Text("txtPatOutcome"))
        Assert.Equal({"Ceftriaxone", "10/12/2026 10:00:00 AM", "", "5"}, {form.Value("txtName1"), form.Value("txtStart1"), form.Value("txtStop1"), form.Value("txtDays1")})
        Assert.Equal({"Amikacin", "12/12/2026 06:45:00 PM", "3"}, {form.Value("txtName4"), form.Value("txtStart4"), form.Value("txtDays4")})
        ' Slot 2 was never stored, so it stays empty.
        Assert.Equal("", form.Value("txtName2"))
        Assert.Contains("SetMainWindow();", form.Page)
    End Sub

    <Fact>
    Public Sub CloseGoesBackToANewEntrySoTheNextSaveAddsOne()
        Dim ptNo As String = NewPatient(46)
        Dim serial As String = StoreEntry(ptNo, "2026-12-10 09:30:00")
        Dim form As Browser = OpenFirstPreviousEntry(ptNo)
        Assert.Equal(serial, form.Value("hdnNewPageMode"))

        form.Post("__EVENTTARGET", "btClose")
        ' Closing clears the serial.
        Assert.Equal("", form.Value("hdnNewPageMode"))
        Assert.Contains("$('#tabs').show();", form.Page)

        form.Post("__EVENTTARGET", "btnSave", "txtEventDate", EventDate)
        ' With the serial cleared, the save adds a second entry instead of updating the first.
        Assert.Equal("2", Db.Run("SELECT COUNT(*) FROM UTI_ENTRY WHERE PT_NO = @p0", ptNo)(0))
        Assert.NotEqual(serial, form.Value("hdnNewPageMode"))
    End Sub

End Class
