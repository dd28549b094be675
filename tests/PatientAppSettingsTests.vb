''' <summary>
''' The page's jobs through the served site: open, save, and the answers when a save or a load
''' fails. Each test starts from the settings row with every column NULL and two feedback forms.
''' </summary>
Public Class PatientAppSettingsTests
    ''' <summary>
    ''' The page adds this script only when a load succeeds. Its presence marks a page that showed
    ''' its settings, and its absence marks a failed load.
    ''' </summary>
    Private Const Loaded As String = "$('#DivMain').slideDown(300);"

    ''' <summary>
    ''' xUnit creates a new instance for each test, so the data is reset before every test.
    ''' </summary>
    Public Sub New()
        ResetData()
    End Sub

    <Fact>
    Public Sub OpenShowsStoredSettingsAndFallbacksForNull()
        ' The first Open reads the row with every column NULL, so each value checked here is the
        ' page's fallback, such as "N" for a switch and "091" for the country code.
        Dim _fallbacks = Fields(Open())
        Assert.Equal("N", _fallbacks("cmbAppCancel"))
        Assert.Equal("N", _fallbacks("cmbMrdmandatory"))
        Assert.Equal("", _fallbacks("txtTokenTracking"))
        Assert.Equal("0", _fallbacks("txtDateLimits"))
        Assert.Equal("091", _fallbacks("txtDefCountryCode"))
        Assert.Equal("", _fallbacks("cmbFeedBack"))

        ' MSN_FBSLNO = 2 picks 'Discharge', the second form that ResetData inserts.
        Sql("UPDATE MOBILE_SETTINGS SET MSC_APPOINMENTENABLED = 'Y', MSC_TOKENTRACKING = 'nextToken', MSN_DATELIMIT = 45, MSN_FBSLNO = 2")
        Dim _page As String = Open()
        Dim _stored = Fields(_page)
        Assert.Contains(Loaded, _page)
        Assert.Equal("Y", _stored("cmbEnableAppointments"))
        Assert.Equal("nextToken", _stored("txtTokenTracking"))
        Assert.Equal("45", _stored("txtDateLimits"))
        Assert.Equal("2", _stored("cmbFeedBack"))
        Assert.Contains(">Discharge</option>", _page)
    End Sub

    <Fact>
    Public Sub SaveStoresTheEditsAndShowsThemAgain()
        ' The About text is the editor's HTML, and the page refuses a request that posts markup;
        ' the label is not ASCII. Both are saved again as they are stored.
        Sql("UPDATE MOBILE_SETTINGS SET MSN_FBSLNO = 1, MSC_DESCRIPTION = '<p>Open <b>24</b> hours</p>', MSC_EMERGENCYLABEL = 'Notfall: Café'")
        ' "O'Neil" checks that a quote survives the save. "30 days" must be stored as 30 and shown
        ' as "30". An empty cmbFeedBack must clear MSN_FBSLNO to NULL.
        Dim _answer As String = Save(Open(), New Dictionary(Of String, String) From {
            {"txtPasswordHint", "O'Neil"}, {"txtDateLimits", "30 days"}, {"cmbFeedBack", ""}})

        Dim _row As DataRow = Settings()
        Assert.Equal("O'Neil", _row("MSC_PASSWORDHINT"))
        Assert.Equal(30, _row("MSN_DATELIMIT"))
        Assert.True(IsDBNull(_row("MSN_FBSLNO")))
        Assert.Equal("<p>Open <b>24</b> hours</p>", _row("MSC_DESCRIPTION"))
        Assert.Equal("Notfall: Café", _row("MSC_EMERGENCYLABEL"))
        Assert.Contains("ShowError('Info','Data Updated Successfully');", _answer)
        Assert.Contains(Loaded, _answer)
        Dim _shown = Fields(_answer)
        Assert.Equal("O'Neil", _shown("txtPasswordHint"))
        Assert.Equal("30", _shown("txtDateLimits"))
    End Sub

    <Fact>
    Public Sub SaveRefusesAnAboutDescriptionOver250Characters()
        ' 251 characters is one over the limit. The password hint is edited as well, so the NULL
        ' still present afterwards proves that nothing was written.
        Dim _answer As String = Save(Open(), New Dictionary(Of String, String) From {
            {"txtAboutDescription", New String("a"c, 251)}, {"txtPasswordHint", "changed"}})

        Assert.Contains("ShowError('Warning','About Description Character Limit Exceeded');", _answer)
        Assert.True(IsDBNull(Settings()("MSC_PASSWORDHINT")))
    End Sub

    <Fact>
    Public Sub SaveWithoutTheSettingsRowShowsAnError()
        ' The page is opened while the row still exists, so there is a form to post. The UPDATE
        ' then changes 0 rows, and the save reports False.
        Dim _page As String = Open()
        Sql("DELETE FROM MOBILE_SETTINGS")

        Assert.Contains("ShowError('Warning','Error On Updating Settings');", Save(_page, New Dictionary(Of String, String)))
    End Sub

    <Fact>
    Public Sub OpenWhenTheSettingsCannotBeReadWarnsAndLogs()
        Dim _page As String = Nothing
        ' _page is assigned inside the action so that the page is read while the table is renamed
        ' away.
        Dim _entry As String = LoggedWithoutSettingsTable(Sub() _page = Open())

        Assert.Contains("ShowError('Warning','Failed To Load Patient App Settings ');", _page)
        Assert.DoesNotContain(Loaded, _page)
        Assert.Contains("FillPatientAppSettings", _entry)
        Assert.Contains("PostgresException", _entry)
        Assert.Contains("relation ""mobile_settings"" does not exist", _entry)
    End Sub

    <Fact>
    Public Sub SaveShowsTheMessageOfAnException()
        ' 99999999999 is above Integer's maximum of 2,147,483,647, which the Integer
        ' DefCountryCode cannot hold. The test expects the overflow message in divMessage and the
        ' hint still NULL.
        Dim _answer As String = Save(Open(), New Dictionary(Of String, String) From {
            {"txtDefCountryCode", "99999999999"}, {"txtPasswordHint", "changed"}})

        Assert.Contains("overflow", InnerText(_answer, "divMessage"), StringComparison.OrdinalIgnoreCase)
        Assert.Contains("$('#divMessage').show();", _answer)
        Assert.True(IsDBNull(Settings()("MSC_PASSWORDHINT")))
    End Sub
End Class
