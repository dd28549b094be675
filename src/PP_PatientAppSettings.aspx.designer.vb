Partial Public Class PP_PatientAppSettings

    '''<summary>
    '''Scriptmanager1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Scriptmanager1 As Global.System.Web.UI.ScriptManager

    '''<summary>
    '''DivMainMsg control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DivMainMsg As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''cmbEnableAppointments control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbEnableAppointments As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbEmailAppointment control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbEmailAppointment As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbConsultHistory control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbConsultHistory As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbTeleConsultation control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbTeleConsultation As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbPrescription control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbPrescription As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbAppCancel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbAppCancel As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbInvestigation control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbInvestigation As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbArrivalMarking control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbArrivalMarking As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbImmunization control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbImmunization As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbMrdmandatory control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbMrdmandatory As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbTreatmentSummary control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbTreatmentSummary As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbDoctorRating control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbDoctorRating As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbPacsEnable control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbPacsEnable As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbShowbookingId control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbShowbookingId As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbFeedbackForm control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbFeedbackForm As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbShowtimewithtoken control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbShowtimewithtoken As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbDocuments control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbDocuments As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbMemberOtpRequire control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbMemberOtpRequire As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbPasswordProtection control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbPasswordProtection As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''cmbBillScreen control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbBillScreen As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtPasswordHint control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPasswordHint As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''cmbSignUpMandatory control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbSignUpMandatory As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtDateLimits control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDateLimits As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtDefCountryCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDefCountryCode As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtApptoken control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtApptoken As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtMessageUrl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtMessageUrl As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPaymentgatewayUrl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPaymentgatewayUrl As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txthospitalAddress control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txthospitalAddress As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtWebsite control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtWebsite As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtTermsnConditions control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtTermsnConditions As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPolicyLink control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPolicyLink As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtOtptextFormat control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtOtptextFormat As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtAppoinmentHint control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAppoinmentHint As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtLoginScreenLbl1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLoginScreenLbl1 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtEmergencyLbl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtEmergencyLbl As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtLoginScreenLbl2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLoginScreenLbl2 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtFtpfilespublicUrl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtFtpfilespublicUrl As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtLoginScreenLbl3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLoginScreenLbl3 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtTokenTracking control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtTokenTracking As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtCallcenterEmail control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtCallcenterEmail As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtHosturl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtHosturl As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''cmbFeedBack control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbFeedBack As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtAboutDescription control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAboutDescription As Global.CKEditor.NET.CKEditorControl

    '''<summary>
    '''divMessage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''btnUpdate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnUpdate As Global.System.Web.UI.HtmlControls.HtmlInputButton

    '''<summary>
    '''SvingMasg control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SvingMasg As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''updPatientAppList control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents updPatientAppList As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''formPatientAppSettings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents formPatientAppSettings As Global.System.Web.UI.HtmlControls.HtmlForm
End Class
