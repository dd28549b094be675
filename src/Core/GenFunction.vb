Namespace Cylaza.Mediware.CAS.Core
    ''' <summary>
    ''' Functions that the site's pages share: browser scripts and the error log.
    ''' </summary>
    Public Class GenFunction

        ''' <summary>
        ''' Runs the script in the browser when the response arrives, on a full load and on an
        ''' UpdatePanel's async postback alike. Each call has its own key, so none replaces another.
        ''' </summary>
        Public Sub RunScript(ByVal _page As System.Web.UI.Page, ByVal _script As String, ByVal _addScriptTags As Boolean)
            System.Web.UI.ScriptManager.RegisterStartupScript(_page, _page.GetType(), Guid.NewGuid().ToString(), _script, _addScriptTags)
        End Sub

        ''' <summary>
        ''' Appends an entry to App_Data/ErrorLog.txt of the site: the time, the message, the two
        ''' strings and the exception with its type, message and stack trace.
        ''' </summary>
        Public Sub AddToLogFile(ByVal _message As String, ByVal ex As Exception, ByVal _info1 As String, ByVal _info2 As String)
            Dim _folder As String = IO.Path.Combine(System.Web.HttpRuntime.AppDomainAppPath, "App_Data")
            IO.Directory.CreateDirectory(_folder)
            IO.File.AppendAllText(IO.Path.Combine(_folder, "ErrorLog.txt"),
                DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & _message & " | " & _info1 & " | " & _info2 & Environment.NewLine &
                ex.ToString() & Environment.NewLine & Environment.NewLine)
        End Sub
    End Class
End Namespace
