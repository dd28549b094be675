<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The rules that a save rests on: each control is written to the column that it is loaded from,
''' and a database that refuses the save is reported and logged.
''' </summary>
Public Class SaveRulesTests
    ''' <summary>
    ''' xUnit creates a new instance for each test, so every test starts from the reset data.
    ''' </summary>
    Public Sub New()
        ResetData()
    End Sub

    <Fact>
    Public Sub EachControlIsSavedToTheColumnItIsLoadedFrom()
        ' Each field name maps to the column it is loaded from, the same pairs that
        ' SavePatientAppSettings writes by its dictionary keys. A swapped pair on either side
        ' shows up as a mismatch.
        Dim _columns As New Dictionary(Of String, String) From {
            {"cmbAppCancel", "MSC_APPTCANCELAVAILABLE"}, {"cmbMemberOtpRequire", "MSC_MEMBEROTPREQ"},
            {"cmbArrivalMarking", "MSC_MARKARRIVAL"}, {"cmbBillScreen", "MSC_ENABLEBILLSSCREEN"},
            {"cmbPacsEnable", "MSC_PACSENABLED"}, {"cmbEmailAppointment", "MSC_ENABLEEMAILAPPOINTMENT"},
            {"cmbMrdmandatory", "MSC_MRDMANDATORY"}, {"cmbImmunization", "MSC_IMMUNIZATIONENABLED"},
            {"cmbDoctorRating", "MSC_ENABLEDOCTORRATING"}, {"cmbSignUpMandatory", "MSC_SIGNUPMRDMANDATORY"},
            {"cmbEnableAppointments", "MSC_APPOINMENTENABLED"}, {"cmbShowtimewithtoken", "MSC_SHOWTIMEWITHTOKEN"},
            {"cmbConsultHistory", "MSC_CONSULTHISTORYENABLED"}, {"cmbTreatmentSummary", "MSC_TREATMENTSUMMARYENABLED"},
            {"cmbPrescription", "MSC_PRESCRIPTIONENABLED"}, {"cmbFeedbackForm", "MSC_FEEDBACKFORMENABLED"},
            {"cmbInvestigation", "MSC_INVESTIGATIONENABLED"}, {"cmbDocuments", "MSC_DOCUMENTSENABLED"},
            {"cmbPasswordProtection", "MSC_PASSPROTECTED"}, {"cmbTeleConsultation", "MSC_TELECONSULTENABLED"},
            {"cmbShowbookingId", "MSC_SHOWBOOKINGID"}, {"txtPasswordHint", "MSC_PASSWORDHINT"},
            {"txtCallcenterEmail", "MSC_CALLCENTEREMAIL"}, {"txtDateLimits", "MSN_DATELIMIT"},
            {"txtDefCountryCode", "MSC_DEFAULTCOUNTRYCODE"}, {"txtApptoken", "MSC_APPTOKEN"},
            {"txtMessageUrl", "MSC_MSGURL"}, {"txtPaymentgatewayUrl", "MSC_PAYMENTGATEWAYURL"},
            {"txthospitalAddress", "MSC_HOSTIPADDRESS"}, {"txtAboutDescription", "MSC_DESCRIPTION"},
            {"txtWebsite", "MSC_WEBSITE"}, {"txtTermsnConditions", "MSC_TCLINK"},
            {"txtPolicyLink", "MSC_POLICYLINK"}, {"txtOtptextFormat", "MSC_OTPTEXTFORMAT"},
            {"txtAppoinmentHint", "MSC_APPOINTMENTHINT"}, {"txtEmergencyLbl", "MSC_EMERGENCYLABEL"},
            {"txtLoginScreenLbl1", "MSC_LOGINSCREENLABEL1"}, {"txtLoginScreenLbl2", "MSC_LOGINSCREENLABEL2"},
            {"txtLoginScreenLbl3", "MSC_LOGINSCREENLABEL3"}, {"txtFtpfilespublicUrl", "MSC_FTPFILESPUBLICURL"},
            {"txtTokenTracking", "MSC_TOKENTRACKING"}, {"cmbFeedBack", "MSN_FBSLNO"}, {"txtHosturl", "MSC_HOSTURL"}}
        ' "Y" for the Yes/No lists, whose NULL shows "N"; a text of its own for each text.
        Dim _values As Dictionary(Of String, String) = _columns.ToDictionary(
            Function(c) c.Key, Function(c) If(c.Key.StartsWith("cmb"), "Y", c.Value.ToLower()))
        ' Numeric fields need numbers. "12" goes to the integer MSN_DATELIMIT. "44" has no leading
        ' zero, because it passes through an Integer. "2" must be the value of a seeded feedback
        ' form.
        _values("txtDateLimits") = "12"
        _values("txtDefCountryCode") = "44"
        _values("cmbFeedBack") = "2"

        ' The answer to the save is parsed too, so each value is checked both in the database and
        ' as shown again.
        Dim _shown = Fields(Save(Open(), _values))
        Dim _row As DataRow = Settings()
        For Each _column In _columns
            ' CStr turns the stored value into text, so MSN_DATELIMIT 12 compares as "12", and the
            ' MSN_FBSLNO value 2 compares as "2".
            Assert.Equal(_values(_column.Key), CStr(_row(_column.Value)))
            Assert.Equal(_values(_column.Key), _shown(_column.Key))
        Next
    End Sub

    <Fact>
    Public Sub ASaveTheDatabaseRefusesShowsAnErrorAndIsLogged()
        ' The page is opened before the table is renamed, so that it has a form to post.
        Dim _page As String = Open()
        Dim _answer As String = Nothing
        ' With the table renamed, the UPDATE fails. SavePatientAppSettings catches the error, logs
        ' it and returns False.
        Dim _entry As String = LoggedWithoutSettingsTable(Sub() _answer = Save(_page, New Dictionary(Of String, String)))

        Assert.Contains("ShowError('Warning','Error On Updating Settings');", _answer)
        ' The entry names the method through the reflection call in the save's Catch.
        Assert.Contains("SavePatientAppSettings", _entry)
        Assert.Contains("relation ""mobile_settings"" does not exist", _entry)
    End Sub
End Class
