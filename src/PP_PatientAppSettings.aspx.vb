' Backs an admin page that loads one row of patient-app settings into dropdowns and inputs and
' writes them back through PatientAppBLL. On the first request Page_Load calls
' FillPatientAppSettings, which first rebinds the feedback-form list through FillFeedbackForms and
' then copies each column of the first row into its control, using a default when the column is
' DBNull. btnUpdate_ServerClick does the reverse: after a length check on the about text it copies
' every control into a PatientAppSettingsDto, saves it, and on success reloads the form. Both
' fields are created with the page object and shared by all its methods. Each method catches its
' own exceptions and logs them through GenFunction; some also report to the browser with an
' injected script.
Imports System.Web.UI.WebControls
Imports Cylaza.Mediware.CAS.Core
Imports Cylaza.Mediware.CAS.Domain

Partial Public Class PP_PatientAppSettings
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Helper used here for logging and for queuing client script; a new instance comes with each
    ''' page object, so with each request.
    ''' </summary>
    Dim _genFun As New GenFunction
    ''' <summary>
    ''' Data access for the settings row and the feedback-form list; its save call reports success
    ''' as a Boolean.
    ''' </summary>
    Dim _PatientAppBll As New PatientAppBLL

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Only the first request loads from the store. On postbacks the controls keep the
            ' user's edits through view state and posted values, and reloading here would
            ' overwrite them before btnUpdate_ServerClick reads them.
            If IsPostBack = False Then
                FillPatientAppSettings()
            End If

        Catch ex As Exception
            ' The error is logged with the method name, message and raw URL and then swallowed, so
            ' the page still renders, possibly with unfilled controls.
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & Web.HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try

    End Sub
    Protected Sub btnUpdate_ServerClick(sender As Object, e As EventArgs) Handles btnUpdate.ServerClick
        Try
            ' Server-side status text: the failure branch replaces it with Error, while the
            ' success branch leaves it as set here.
            SvingMasg.InnerText = "Saving..."

            Dim _PatientAppSettingsDto As New PatientAppSettingsDto
            ' The editor's Text is its HTML, so markup counts toward the 250.
            If txtAboutDescription.Text.Length > 250 Then
                ' The save is refused here. The DTO built above is dropped, and the user's text
                ' stays in the editor because the form is not reloaded.
                _genFun.RunScript(Me, "ShowError('Warning','About Description Character Limit Exceeded');", True)
                txtAboutDescription.Focus()
                Exit Sub
            End If

            ' Each dropdown's SelectedValue string and each input's Value go straight into the
            ' DTO. A dropdown left on an item whose value is empty passes an empty string, as
            ' cmbFeedBack does on its placeholder.
            With _PatientAppSettingsDto
                .AppCancel = cmbAppCancel.SelectedValue
                .MemberOtpRequired = cmbMemberOtpRequire.SelectedValue
                .ArrivalMarking = cmbArrivalMarking.SelectedValue
                .BillScreenEnable = cmbBillScreen.SelectedValue
                .PacsEnable = cmbPacsEnable.SelectedValue
                .EnableEmailAppointment = cmbEmailAppointment.SelectedValue
                .Mrdmandatory = cmbMrdmandatory.SelectedValue
                .Immunization = cmbImmunization.SelectedValue
                .DoctorRating = cmbDoctorRating.SelectedValue
                .SignUpMandatory = cmbSignUpMandatory.SelectedValue
                .EnableAppointments = cmbEnableAppointments.SelectedValue
                .Showtimewithtoken = cmbShowtimewithtoken.SelectedValue
                .ConsultHistory = cmbConsultHistory.SelectedValue
                .TreatmentSummary = cmbTreatmentSummary.SelectedValue
                .Prescription = cmbPrescription.SelectedValue
                .FeedbackForm = cmbFeedbackForm.SelectedValue
                .Investigation = cmbInvestigation.SelectedValue
                .Documents = cmbDocuments.SelectedValue
                .EnablePasswordProtection = cmbPasswordProtection.SelectedValue
                .EnableTeleConsultation = cmbTeleConsultation.SelectedValue
                .PasswordHint = txtPasswordHint.Value
                .CallcenterEmail = txtCallcenterEmail.Value
                ' Val reads the leading number and ignores the rest. So " 30 days" gives 30, and
                ' blank or non-numeric text gives 0 rather than an error.
                .DateLimit = Val(txtDateLimits.Value.Trim)
                ' CInt rounds the Double from Val, and the leading zero is lost. The load default
                ' "091" is saved as 91, and "91.5" becomes 92 under banker's rounding.
                .DefCountryCode = CInt(Val(txtDefCountryCode.Value.Trim))
                .Apptoken = txtApptoken.Value
                .MessageUrl = txtMessageUrl.Value
                .PaymentgatewayUrl = txtPaymentgatewayUrl.Value
                .HospitalAddress = txthospitalAddress.Value
                .AboutDescription = txtAboutDescription.Text
                .Website = txtWebsite.Value
                .TermsnConditions = txtTermsnConditions.Value
                .PolicyLink = txtPolicyLink.Value
                .OtptextFormat = txtOtptextFormat.Value
                .AppoinmentHint = txtAppoinmentHint.Value
                .EmergencyLbl = txtEmergencyLbl.Value
                .LoginScreenLbl1 = txtLoginScreenLbl1.Value
                .LoginScreenLbl2 = txtLoginScreenLbl2.Value
                .LoginScreenLbl3 = txtLoginScreenLbl3.Value
                .FtpfilespublicUrl = txtFtpfilespublicUrl.Value
                .TokenTracking = txtTokenTracking.Value
                .ShowBookingId = cmbShowbookingId.SelectedValue
                .FeedbackSlNo = cmbFeedBack.SelectedValue
                .HostUrl = txtHosturl.Value
            End With

            ' A False result and an exception are handled on separate paths: False shows a
            ' warning, while an exception goes to the catch below.
            Dim _Status As Boolean = _PatientAppBll.SavePatientAppSettings(_PatientAppSettingsDto)
            If _Status = True Then
                ' Reloading after a successful save makes the form show what the store now returns
                ' rather than what was typed.
                FillPatientAppSettings()
                _genFun.RunScript(Me, "ShowError('Info','Data Updated Successfully');", True)
            Else
                SvingMasg.InnerText = "Error"
                _genFun.RunScript(Me, "ShowError('Warning','Error On Updating Settings');", True)
                Exit Sub
            End If

        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            ' The raw exception message is written into divMessage, which the injected jQuery call
            ' then unhides.
            divMessage.InnerText = ex.Message
            _genFun.RunScript(Me, "$('#divMessage').show();", True)
        End Try
    End Sub

    Private Sub FillPatientAppSettings()
        Try
            ' Only the first row is read. If the table is empty, every control keeps its markup or
            ' view-state value, yet DivMain is still revealed.
            Dim dt As DataTable = _PatientAppBll.GetPatientAppSettings()
            ' The 300 ms slide is queued before any control is filled, so it still runs when a
            ' later step throws and the load-failure warning is shown.
            _genFun.RunScript(Me, "$('#DivMain').slideDown(300);", True)
            ' This must run before the MSN_FBSLNO step, because cmbFeedBack needs its data-bound
            ' items in place before a stored form number can be matched as SelectedValue.
            FillFeedbackForms()

            If dt.Rows.Count > 0 Then

                ' A DBNull flag falls back to SelectedIndex 1, which is the second item in the
                ' dropdown's markup order, whatever its value.
                If IsDBNull(dt.Rows(0).Item("MSC_APPTCANCELAVAILABLE")) Then
                    cmbAppCancel.SelectedIndex = 1
                Else
                    ' If a stored value has no matching item, the SelectedValue setter throws.
                    ' That stops the rest of the form from being filled and shows the load-failure
                    ' warning.
                    cmbAppCancel.SelectedValue = dt.Rows(0).Item("MSC_APPTCANCELAVAILABLE")
                End If

                If IsDBNull(dt.Rows(0).Item("MSC_MEMBEROTPREQ")) Then
                    cmbMemberOtpRequire.SelectedIndex = 1
                Else
                    cmbMemberOtpRequire.SelectedValue = dt.Rows(0).Item("MSC_MEMBEROTPREQ")
                End If
                If IsDBNull(dt.Rows(0).Item("MSC_MARKARRIVAL")) Then
                    cmbArrivalMarking.SelectedIndex = 1
                Else
                    cmbArrivalMarking.SelectedValue = dt.Rows(0).Item("MSC_MARKARRIVAL")
                End If
                If IsDBNull(dt.Rows(0).Item("MSC_ENABLEBILLSSCREEN")) Then
                    cmbBillScreen.SelectedIndex = 1
                Else
                    cmbBillScreen.SelectedValue = dt.Rows(0).Item("MSC_ENABLEBILLSSCREEN")
                End If

                If IsDBNull(dt.Rows(0).Item("MSC_PACSENABLED")) Then
                    cmbPacsEnable.SelectedIndex = 1
                Else
                    cmbPacsEnable.SelectedValue = dt.Rows(0).Item("MSC_PACSENABLED")
                End If
                If IsDBNull(dt.Rows(0).Item("MSC_ENABLEEMAILAPPOINTMENT")) Then
                    cmbEmailAppointment.SelectedIndex = 1
                Else
                    cmbEmailAppointment.SelectedValue = dt.Rows(0).Item("MSC_ENABLEEMAILAPPOINTMENT")
                End If

                If IsDBNull(dt.Rows(0).Item("MSC_MRDMANDATORY")) Then
                    ' Unlike the index-based fallbacks above, this one and most that follow use
                    ' SelectedValue = 1, which picks the item whose value is "1" rather than the
                    ' second item. If no such item exists, the setter throws and the catch below
                    ' ends the fill.
                    cmbMrdmandatory.SelectedValue = 1
                Else
                    cmbMrdmandatory.SelectedValue = dt.Rows(0).Item("MSC_MRDMANDATORY")
                End If
                ' Immunization and doctor rating go back to the index-based fallback.
                If IsDBNull(dt.Rows(0).Item("MSC_IMMUNIZATIONENABLED")) Then
                    cmbImmunization.SelectedIndex = 1
                Else
                    cmbImmunization.SelectedValue = dt.Rows(0).Item("MSC_IMMUNIZATIONENABLED")
                End If
                If IsDBNull(dt.Rows(0).Item("MSC_ENABLEDOCTORRATING")) Then
                    cmbDoctorRating.SelectedIndex = 1
                Else
                    cmbDoctorRating.SelectedValue = dt.Rows(0).Item("MSC_ENABLEDOCTORRATING")
                End If
                If IsDBNull(dt.Rows(0).Item("MSC_SIGNUPMRDMANDATORY")) Then
                    cmbSignUpMandatory.SelectedValue = 1
                Else
                    cmbSignUpMandatory.SelectedValue = dt.Rows(0).Item("MSC_SIGNUPMRDMANDATORY")
                End If

                If IsDBNull(dt.Rows(0).Item("MSC_APPOINMENTENABLED")) Then
                    cmbEnableAppointments.SelectedValue = 1
                Else
                    cmbEnableAppointments.SelectedValue = dt.Rows(0).Item("MSC_APPOINMENTENABLED")
                End If

                If IsDBNull(dt.Rows(0).Item("MSC_SHOWTIMEWITHTOKEN")) Then
                    cmbShowtimewithtoken.SelectedValue = 1
                Else
                    cmbShowtimewithtoken.SelectedValue = dt.Rows(0).Item("MSC_SHOWTIMEWITHTOKEN")
                End If
                If IsDBNull(dt.Rows(0).Item("MSC_CONSULTHISTORYENABLED")) Then
                    cmbConsultHistory.SelectedValue = 1
                Else
                    cmbConsultHistory.SelectedValue = dt.Rows(0).Item("MSC_CONSULTHISTORYENABLED")
                End If
                If IsDBNull(dt.Rows(0).Item("MSC_TREATMENTSUMMARYENABLED")) Then
                    cmbTreatmentSummary.SelectedValue = 1
                Else
                    cmbTreatmentSummary.SelectedValue = dt.Rows(0).Item("MSC_TREATMENTSUMMARYENABLED")
                End If
                If IsDBNull(dt.Rows(0).Item("MSC_PRESCRIPTIONENABLED")) Then
                    cmbPrescription.SelectedValue = 1
                Else
                    cmbPrescription.SelectedValue = dt.Rows(0).Item("MSC_PRESCRIPTIONENABLED")
                End If
                If IsDBNull(dt.Rows(0).Item("MSC_FEEDBACKFORMENABLED")) Then
                    cmbFeedbackForm.SelectedValue = 1
                Else
                    cmbFeedbackForm.SelectedValue = dt.Rows(0).Item("MSC_FEEDBACKFORMENABLED")
                End If
                If IsDBNull(dt.Rows(0).Item("MSC_INVESTIGATIONENABLED")) Then
                    cmbInvestigation.SelectedValue = 1
                Else
                    cmbInvestigation.SelectedValue = dt.Rows(0).Item("MSC_INVESTIGATIONENABLED")
                End If
                If IsDBNull(dt.Rows(0).Item("MSC_DOCUMENTSENABLED")) Then
                    cmbDocuments.SelectedValue = 1
                Else
                    cmbDocuments.SelectedValue = dt.Rows(0).Item("MSC_DOCUMENTSENABLED")
                End If
                If IsDBNull(dt.Rows(0).Item("MSC_PASSPROTECTED")) Then
                    cmbPasswordProtection.SelectedValue = 1
                Else
                    cmbPasswordProtection.SelectedValue = dt.Rows(0).Item("MSC_PASSPROTECTED")
                End If
                If IsDBNull(dt.Rows(0).Item("MSC_TELECONSULTENABLED")) Then
                    cmbTeleConsultation.SelectedValue = 1
                Else
                    cmbTeleConsultation.SelectedValue = dt.Rows(0).Item("MSC_TELECONSULTENABLED")
                End If
                If IsDBNull(dt.Rows(0).Item("MSC_SHOWBOOKINGID")) Then
                    cmbShowbookingId.SelectedValue = 1
                Else
                    cmbShowbookingId.SelectedValue = dt.Rows(0).Item("MSC_SHOWBOOKINGID")
                End If
                If IsDBNull(dt.Rows(0).Item("MSN_DATELIMIT")) Then
                    ' A missing date limit shows 0, the same number Val produces on save for blank
                    ' input.
                    txtDateLimits.Value = 0
                Else
                    txtDateLimits.Value = dt.Rows(0).Item("MSN_DATELIMIT")
                End If
                If IsDBNull(dt.Rows(0).Item("MSC_DEFAULTCOUNTRYCODE")) Then
                    ' The default is a string with a leading zero, unlike the integer the save
                    ' path builds from this box.
                    txtDefCountryCode.Value = "091"
                Else
                    txtDefCountryCode.Value = dt.Rows(0).Item("MSC_DEFAULTCOUNTRYCODE")
                End If
                ' Free-text fields from here on fall back to an empty string, so a DBNull column
                ' is saved back as an empty string on the next update.
                If Not IsDBNull(dt.Rows(0).Item("MSC_PASSWORDHINT")) Then
                    txtPasswordHint.Value = dt.Rows(0).Item("MSC_PASSWORDHINT")
                Else
                    txtPasswordHint.Value = ""
                End If
                If Not IsDBNull(dt.Rows(0).Item("MSC_CALLCENTEREMAIL")) Then
                    txtCallcenterEmail.Value = dt.Rows(0).Item("MSC_CALLCENTEREMAIL")
                Else
                    txtCallcenterEmail.Value = ""
                End If
                If Not IsDBNull(dt.Rows(0).Item("MSC_APPTOKEN")) Then
                    txtApptoken.Value = dt.Rows(0).Item("MSC_APPTOKEN")
                Else
                    txtApptoken.Value = ""
                End If
                If Not IsDBNull(dt.Rows(0).Item("MSC_MSGURL")) Then
                    txtMessageUrl.Value = dt.Rows(0).Item("MSC_MSGURL")
                Else
                    txtMessageUrl.Value = ""
                End If
                If Not IsDBNull(dt.Rows(0).Item("MSC_PAYMENTGATEWAYURL")) Then
                    txtPaymentgatewayUrl.Value = dt.Rows(0).Item("MSC_PAYMENTGATEWAYURL")
                Else
                    txtPaymentgatewayUrl.Value = ""
                End If
                If Not IsDBNull(dt.Rows(0).Item("MSC_HOSTIPADDRESS")) Then
                    ' This box is filled from MSC_HOSTIPADDRESS and saved through the DTO's
                    ' HospitalAddress property.
                    txthospitalAddress.Value = dt.Rows(0).Item("MSC_HOSTIPADDRESS")
                Else
                    txthospitalAddress.Value = ""
                End If
                If Not IsDBNull(dt.Rows(0).Item("MSC_DESCRIPTION")) Then
                    ' Stored markup is loaded as-is. A description already over 250 characters of
                    ' HTML will block the next save until it is shortened.
                    txtAboutDescription.Text = dt.Rows(0).Item("MSC_DESCRIPTION")
                Else
                    txtAboutDescription.Text = ""
                End If
                If Not IsDBNull(dt.Rows(0).Item("MSC_WEBSITE")) Then
                    txtWebsite.Value = dt.Rows(0).Item("MSC_WEBSITE")
                Else
                    txtWebsite.Value = ""
                End If
                If Not IsDBNull(dt.Rows(0).Item("MSC_TCLINK")) Then
                    txtTermsnConditions.Value = dt.Rows(0).Item("MSC_TCLINK")
                Else
                    txtTermsnConditions.Value = ""
                End If
                If Not IsDBNull(dt.Rows(0).Item("MSC_POLICYLINK")) Then
                    txtPolicyLink.Value = dt.Rows(0).Item("MSC_POLICYLINK")
                Else
                    txtPolicyLink.Value = ""
                End If
                If Not IsDBNull(dt.Rows(0).Item("MSC_OTPTEXTFORMAT")) Then
                    txtOtptextFormat.Value = dt.Rows(0).Item("MSC_OTPTEXTFORMAT")
                Else
                    txtOtptextFormat.Value = ""
                End If
                If Not IsDBNull(dt.Rows(0).Item("MSC_APPOINTMENTHINT")) Then
                    txtAppoinmentHint.Value = dt.Rows(0).Item("MSC_APPOINTMENTHINT")
                Else
                    txtAppoinmentHint.Value = ""
                End If

                If Not IsDBNull(dt.Rows(0).Item("MSC_LOGINSCREENLABEL1")) Then
                    txtLoginScreenLbl1.Value = dt.Rows(0).Item("MSC_LOGINSCREENLABEL1")
                Else
                    txtLoginScreenLbl1.Value = ""
                End If
                If Not IsDBNull(dt.Rows(0).Item("MSC_EMERGENCYLABEL")) Then
                    txtEmergencyLbl.Value = dt.Rows(0).Item("MSC_EMERGENCYLABEL")
                Else
                    txtEmergencyLbl.Value = ""
                End If
                If Not IsDBNull(dt.Rows(0).Item("MSC_LOGINSCREENLABEL2")) Then
                    txtLoginScreenLbl2.Value = dt.Rows(0).Item("MSC_LOGINSCREENLABEL2")
                Else
                    txtLoginScreenLbl2.Value = ""
                End If

                If Not IsDBNull(dt.Rows(0).Item("MSC_LOGINSCREENLABEL3")) Then
                    txtLoginScreenLbl3.Value = dt.Rows(0).Item("MSC_LOGINSCREENLABEL3")
                Else
                    txtLoginScreenLbl3.Value = ""
                End If

                If Not IsDBNull(dt.Rows(0).Item("MSC_FTPFILESPUBLICURL")) Then
                    txtFtpfilespublicUrl.Value = dt.Rows(0).Item("MSC_FTPFILESPUBLICURL")
                Else
                    txtFtpfilespublicUrl.Value = ""
                End If

                If Not IsDBNull(dt.Rows(0).Item("MSC_TOKENTRACKING")) Then
                    txtTokenTracking.Value = dt.Rows(0).Item("MSC_TOKENTRACKING")
                Else
                    txtTokenTracking.Value = ""
                End If

                ' With no stored form number, no item is selected, so the dropdown shows its first
                ' entry, the empty-valued placeholder. Saving then sends an empty FeedbackSlNo.
                If Not IsDBNull(dt.Rows(0).Item("MSN_FBSLNO")) Then
                    cmbFeedBack.SelectedValue = dt.Rows(0).Item("MSN_FBSLNO")
                End If
                ' Host URL is the last field; after it, an empty table and a full one both end
                ' with no further action.
                If Not IsDBNull(dt.Rows(0).Item("MSC_HOSTURL")) Then
                    txtHosturl.Value = dt.Rows(0).Item("MSC_HOSTURL")
                Else
                    txtHosturl.Value = ""
                End If

            End If
        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            ' The same warning covers a failed query and a stored value that no dropdown item
            ' matches.
            _genFun.RunScript(Me, "ShowError('Warning','Failed To Load Patient App Settings ');", True)

        End Try
    End Sub
    Private Sub FillFeedbackForms()
        Try
            ' The empty value makes the placeholder distinguishable from any bound FB_SLNO when
            ' the form is saved.
            Dim _itemDefault As New ListItem("------Select------", "")

            Dim _dtFeedbackForms As DataTable

            _dtFeedbackForms = _PatientAppBll.GetFeedbackForms()
            cmbFeedBack.DataSource = _dtFeedbackForms
            cmbFeedBack.DataTextField = "FBC_FORMNAME"
            cmbFeedBack.DataValueField = "FB_SLNO"
            ' DataBind replaces the items, so each fill rebuilds the list from GetFeedbackForms.
            ' FB_SLNO becomes the value matched against the stored MSN_FBSLNO.
            cmbFeedBack.DataBind()

            ' The placeholder is inserted after DataBind because binding would clear it. It takes
            ' index 0 and shifts the bound forms down by one.
            cmbFeedBack.Items.Insert(0, _itemDefault)
        Catch ex As Exception
            ' Failures here are only logged, and FillPatientAppSettings goes on to fill the rest
            ' of the form.
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & Web.HttpContext.Current.Request.RawUrl, ex, "", "")

        End Try
    End Sub
End Class
