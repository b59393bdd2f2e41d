Namespace CylazaFx40.Sysatro.CAS.Core
    ''' <summary>
    ''' Helpers the pages share: the error log, scripts that need the page's elements, and dates
    ''' typed in a fixed format.
    ''' </summary>
    Public Class GenFunction

        ''' <summary>
        ''' Appends a dated line with the message, the exception and any extra text to the site's
        ''' log file, App_Data/ErrorLog.txt.
        ''' </summary>
        Public Sub AddToLogFile(ByVal message As String, ByVal ex As Exception, ByVal extra1 As String, ByVal extra2 As String)
            Dim folder As String = Path.Combine(HttpRuntime.AppDomainAppPath, "App_Data")
            Directory.CreateDirectory(folder)
            File.AppendAllText(Path.Combine(folder, "ErrorLog.txt"), DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & " " & message & " " & extra1 & " " & extra2 & " " & ex.ToString().Replace(vbLf, " ") & vbLf)
        End Sub

        ''' <summary>
        ''' Like the page's own RunScript, where addScriptTag wraps the script in a document-ready
        ''' handler, but registered as a startup script: it runs once the page's elements exist,
        ''' after full and partial postbacks alike. Each call gets its own key, so no script
        ''' replaces another.
        ''' </summary>
        Public Sub RunScript(ByVal page As Page, ByVal script As String, ByVal addScriptTag As Boolean)
            If addScriptTag Then script = "$(document).ready(function() {   " & script & "});"
            ScriptManager.RegisterStartupScript(page, page.GetType(), Guid.NewGuid().ToString(), script, True)
        End Sub

        ''' <summary>
        ''' Parses text written exactly in the given format (invariant culture) into target.
        ''' Empty or unparsable text leaves target as it was.
        ''' </summary>
        Public Sub ConvertToDate(ByVal text As String, ByRef target As Date, ByVal format As String)
            Dim parsed As Date
            If Date.TryParseExact(text, format, CultureInfo.InvariantCulture, DateTimeStyles.None, parsed) Then
                target = parsed
            End If
        End Sub

    End Class
End Namespace
