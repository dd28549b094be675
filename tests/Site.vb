''' <summary>
''' The served page, its database and its log, as the tests reach them: the addresses that
''' start.sh starts the site and PostgreSQL on.
''' </summary>
Module Site
    Public Const PageUrl As String = "http://127.0.0.1:8080/PP/PatientAppSettings.aspx"
    Public Const ConnectionString As String = "Host=127.0.0.1;Port=5433;Database=patientapp;Username=postgres"

    ''' <summary>
    ''' The page's answer to a GET, read as a browser reads it: in the charset that its header or
    ''' its markup declares, or else in windows-1252.
    ''' </summary>
    Public Function Open() As String
        Using _client As New WebClient
            Dim _bytes As Byte() = _client.DownloadData(PageUrl)
            Dim _declared As Match = Regex.Match(_client.ResponseHeaders("Content-Type") & Text.Encoding.ASCII.GetString(_bytes, 0, Math.Min(1024, _bytes.Length)), "charset=""?([\w-]+)")
            Return Text.Encoding.GetEncoding(If(_declared.Success, _declared.Groups(1).Value, "windows-1252")).GetString(_bytes)
        End Using
    End Function

    ''' <summary>
    ''' Posts the form of an opened page back as the Update button does, with the edits applied.
    ''' </summary>
    Public Function Save(ByVal _page As String, ByVal _edits As Dictionary(Of String, String)) As String
        Dim _form As New NameValueCollection
        For Each _field In Fields(_page)
            _form(_field.Key) = If(_edits.ContainsKey(_field.Key), _edits(_field.Key), _field.Value)
        Next
        _form("__EVENTTARGET") = "btnUpdate"
        Using _client As New WebClient
            Return Text.Encoding.UTF8.GetString(_client.UploadValues(PageUrl, _form))
        End Using
    End Function

    ''' <summary>
    ''' What a browser would post from the page: each named input's value and each list's selected
    ''' (or else first) option.
    ''' </summary>
    Public Function Fields(ByVal _page As String) As Dictionary(Of String, String)
        Dim _fields As New Dictionary(Of String, String)
        For Each _input As Match In Regex.Matches(_page, "<input [^>]*>")
            Dim _name As String = Attribute(_input.Value, "name")
            If _name IsNot Nothing AndAlso Attribute(_input.Value, "type") <> "button" Then _fields(_name) = If(Attribute(_input.Value, "value"), "")
        Next
        For Each _list As Match In Regex.Matches(_page, "<select [^>]*>.*?</select>", RegexOptions.Singleline)
            Dim _options = Regex.Matches(_list.Value, "<option [^>]*>").Cast(Of Match)().Select(Function(o) o.Value).ToList()
            Dim _chosen As String = If(_options.FirstOrDefault(Function(o) o.Contains("selected=")), _options.First())
            _fields(Attribute(_list.Value, "name")) = Attribute(_chosen, "value")
        Next
        Return _fields
    End Function

    Private Function Attribute(ByVal _tag As String, ByVal _name As String) As String
        Dim _match As Match = Regex.Match(_tag, "\s" & _name & "=""([^""]*)""")
        Return If(_match.Success, WebUtility.HtmlDecode(_match.Groups(1).Value), Nothing)
    End Function

    ''' <summary>The inner text of the element with this id.</summary>
    Public Function InnerText(ByVal _page As String, ByVal _id As String) As String
        Return WebUtility.HtmlDecode(Regex.Match(_page, "id=""" & _id & """[^>]*>(.*?)</", RegexOptions.Singleline).Groups(1).Value).Trim()
    End Function

    ''' <summary>The settings row with every column NULL, and two feedback forms.</summary>
    Public Sub ResetData()
        Sql("DELETE FROM MOBILE_SETTINGS; INSERT INTO MOBILE_SETTINGS (MSC_DESCRIPTION) VALUES (NULL);" &
            "DELETE FROM FEEDBACK_FORMS; INSERT INTO FEEDBACK_FORMS VALUES (1, 'General'), (2, 'Discharge')")
    End Sub

    Public Sub Sql(ByVal _text As String)
        Using _con As New NpgsqlConnection(ConnectionString), _cmd As New NpgsqlCommand(_text, _con)
            _con.Open()
            _cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The stored settings, or Nothing when there is no row.</summary>
    Public Function Settings() As DataRow
        Dim _dt As New DataTable
        Using _adapter As New NpgsqlDataAdapter("SELECT * FROM MOBILE_SETTINGS", ConnectionString)
            _adapter.Fill(_dt)
        End Using
        Return _dt.Rows.Cast(Of DataRow)().SingleOrDefault()
    End Function

    ''' <summary>
    ''' Runs the action with the settings table renamed away, so that the site cannot read or write
    ''' it, and returns what the site logged meanwhile.
    ''' </summary>
    Public Function LoggedWithoutSettingsTable(ByVal _action As Action) As String
        Dim _logged As Integer = LogText().Length
        Sql("ALTER TABLE MOBILE_SETTINGS RENAME TO MOBILE_SETTINGS_AWAY")
        Try
            _action()
        Finally
            Sql("ALTER TABLE MOBILE_SETTINGS_AWAY RENAME TO MOBILE_SETTINGS")
        End Try
        Return LogText().Substring(_logged)
    End Function

    ''' <summary>The site's error log, App_Data/ErrorLog.txt under the site folder.</summary>
    Public Function LogText() As String
        Dim _folder As New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until IO.File.Exists(IO.Path.Combine(_folder.FullName, "site", "web.config"))
            _folder = _folder.Parent
        Loop
        Dim _log As String = IO.Path.Combine(_folder.FullName, "site", "App_Data", "ErrorLog.txt")
        Return If(IO.File.Exists(_log), IO.File.ReadAllText(_log), "")
    End Function
End Module
