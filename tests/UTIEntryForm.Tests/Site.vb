<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A browser's session with the running site (UTI_URL, http://127.0.0.1:8090 by default): it
''' signs in through the stand-in, then posts the form back with its hidden state (__VIEWSTATE,
''' __EVENTVALIDATION, ...), the fields it holds and the changes a user makes.
''' </summary>
Public Class Browser
    Public Shared ReadOnly BaseUrl As String = If(Environment.GetEnvironmentVariable("UTI_URL"), "http://127.0.0.1:8090")
    Private ReadOnly client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer()}) With {.BaseAddress = New Uri(BaseUrl)}
    Private formUrl As String
    Public Property Page As String

    ''' <summary>Signs in as U01 of hospital H01 and opens the form for the patient.</summary>
    Public Shared Function Open(ByVal ptNo As String, ByVal ipNo As String, Optional ByVal doCode As String = "D01") As Browser
        Dim query As String = $"Pt_No={ptNo}&IpNo={ipNo}&DoCode={doCode}"
        Dim b As New Browser With {.formUrl = "/NS/UTIEntryForm.aspx?" & query}
        b.Page = b.client.GetStringAsync("/SignIn.aspx?UserCode=U01&HoCode=H01&" & query).Result
        Return b
    End Function

    ''' <summary>Opens the form at another address in the same session.</summary>
    Public Sub Open(ByVal url As String)
        formUrl = url
        Page = client.GetStringAsync(url).Result
    End Sub

    ''' <summary>Posts the form back with the given name and value pairs changed or added.</summary>
    Public Function Post(ParamArray changes() As String) As String
        Dim fields As New Dictionary(Of String, String)
        For Each m As Match In Regex.Matches(Page, "<input([^>]*)>")
            Dim name As String = Attr(m.Groups(1).Value, "name"), type As String = Attr(m.Groups(1).Value, "type")
            If name Is Nothing OrElse {"submit", "button", "image"}.Contains(type) Then Continue For
            If type = "checkbox" AndAlso Not m.Value.Contains("checked") Then Continue For
            fields(name) = If(Attr(m.Groups(1).Value, "value"), "")
        Next
        For Each m As Match In Regex.Matches(Page, "<textarea[^>]*name=""([^""]*)""[^>]*>(.*?)</textarea>", RegexOptions.Singleline)
            fields(m.Groups(1).Value) = WebUtility.HtmlDecode(m.Groups(2).Value.TrimStart(ChrW(13), ChrW(10)))
        Next
        For i As Integer = 0 To changes.Length - 1 Step 2
            fields(changes(i)) = changes(i + 1)
        Next
        Dim response As HttpResponseMessage = client.PostAsync(formUrl, New FormUrlEncodedContent(fields)).Result
        Page = response.Content.ReadAsStringAsync().Result
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Return Page
    End Function

    ''' <summary>The value of the input with that id.</summary>
    Public Function Value(ByVal id As String) As String
        Dim m As Match = Regex.Match(Page, "<input[^>]*\bid=""" & id & """[^>]*>")
        Assert.True(m.Success, id & " is not on the page")
        Return If(Attr(m.Value, "value"), "")
    End Function

    Public Function Checked(ByVal id As String) As Boolean
        Return Regex.Match(Page, "<input[^>]*\bid=""" & id & """[^>]*>").Value.Contains("checked")
    End Function

    ''' <summary>The text inside the element (text area, span, label) with that id.</summary>
    Public Function Text(ByVal id As String) As String
        Dim m As Match = Regex.Match(Page, "<(\w+)[^>]*\bid=""" & id & """[^>]*>(.*?)</\1>", RegexOptions.Singleline)
        Assert.True(m.Success, id & " is not on the page")
        Return WebUtility.HtmlDecode(m.Groups(2).Value).Trim()
    End Function

    Private Shared Function Attr(ByVal tag As String, ByVal name As String) As String
        Dim m As Match = Regex.Match(tag, "\b" & name & "=""([^""]*)""")
        Return If(m.Success, WebUtility.HtmlDecode(m.Groups(1).Value), Nothing)
    End Function
End Class

''' <summary>
''' The site's database (UTI_DB, src/App_Data/UTIEntry.db by default), through Microsoft.Data.Sqlite.
''' Each test arranges a patient of its own.
''' </summary>
Public Module Db
    Public ReadOnly DbPath As String = If(Environment.GetEnvironmentVariable("UTI_DB"),
        IO.Path.GetFullPath(IO.Path.Combine(AppContext.BaseDirectory, "../../../../../src/App_Data/UTIEntry.db")))

    ''' <summary>Runs the SQL with the values as parameters @p0, @p1, ... (Nothing is NULL) and returns the rows it selects, columns joined by "|".</summary>
    Public Function Run(ByVal sql As String, ParamArray values() As Object) As String()
        Using con As New SqliteConnection("Data Source=" & DbPath), cmd As SqliteCommand = con.CreateCommand()
            con.Open()
            cmd.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            Dim rows As New List(Of String)
            Using reader As SqliteDataReader = cmd.ExecuteReader()
                Do
                    While reader.Read()
                        Dim cells(reader.FieldCount - 1) As Object
                        reader.GetValues(cells)
                        rows.Add(String.Join("|", cells))
                    End While
                Loop While reader.NextResult()
            End Using
            Return rows.ToArray()
        End Using
    End Function

    ''' <summary>A new admitted patient of that age, with number and admission "IP1".</summary>
    Public Function NewPatient(ByVal age As Integer) As String
        Dim ptNo As String = "T" & Guid.NewGuid().ToString("N").Substring(0, 10)
        Run("INSERT INTO PATIENT VALUES (@p0, 'Test patient', @p1); INSERT INTO IP_ADMISSION VALUES (@p0, 'IP1', '2026-12-01 08:00:00');", ptNo, age)
        Return ptNo
    End Function

    Public Function LogLines() As Integer
        Dim log As String = IO.Path.Combine(IO.Path.GetDirectoryName(DbPath), "ErrorLog.txt")
        Return If(IO.File.Exists(log), IO.File.ReadAllLines(log).Length, 0)
    End Function
End Module
