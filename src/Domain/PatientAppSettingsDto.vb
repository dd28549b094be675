Namespace Cylaza.Mediware.CAS.Domain
    ''' <summary>
    ''' The patient app settings as PP_PatientAppSettings saves them, one property for each control.
    ''' The Yes/No switches hold "Y" or "N"; FeedbackSlNo is "" when no feedback form is chosen.
    ''' </summary>
    Public Class PatientAppSettingsDto
        ''' <summary>
        ''' Each switch from AppCancel to ShowBookingId is written as it stands to its own MSC_
        ''' column by SavePatientAppSettings, and Nothing is written as NULL.
        ''' </summary>
        Public Property AppCancel As String
        Public Property MemberOtpRequired As String
        Public Property ArrivalMarking As String
        Public Property BillScreenEnable As String
        Public Property PacsEnable As String
        Public Property EnableEmailAppointment As String
        Public Property Mrdmandatory As String
        Public Property Immunization As String
        Public Property DoctorRating As String
        Public Property SignUpMandatory As String
        Public Property EnableAppointments As String
        Public Property Showtimewithtoken As String
        Public Property ConsultHistory As String
        Public Property TreatmentSummary As String
        Public Property Prescription As String
        Public Property FeedbackForm As String
        Public Property Investigation As String
        Public Property Documents As String
        Public Property EnablePasswordProtection As String
        Public Property EnableTeleConsultation As String
        Public Property ShowBookingId As String
        Public Property PasswordHint As String
        Public Property CallcenterEmail As String
        ''' <summary>
        ''' As an Integer, DateLimit cannot be Nothing, so a save never clears MSN_DATELIMIT. An
        ''' unset value is written as 0.
        ''' </summary>
        Public Property DateLimit As Integer
        ''' <summary>
        ''' The number goes through CStr into a text column, so leading zeros do not survive: 091 is
        ''' held as 91 and stored as "91".
        ''' </summary>
        Public Property DefCountryCode As Integer
        Public Property Apptoken As String
        Public Property MessageUrl As String
        Public Property PaymentgatewayUrl As String
        Public Property HospitalAddress As String
        Public Property AboutDescription As String
        Public Property Website As String
        Public Property TermsnConditions As String
        Public Property PolicyLink As String
        Public Property OtptextFormat As String
        Public Property AppoinmentHint As String
        Public Property EmergencyLbl As String
        Public Property LoginScreenLbl1 As String
        Public Property LoginScreenLbl2 As String
        Public Property LoginScreenLbl3 As String
        Public Property FtpfilespublicUrl As String
        Public Property TokenTracking As String
        ''' <summary>
        ''' SavePatientAppSettings writes "" or Nothing as NULL and otherwise applies CInt. A
        ''' non-numeric value throws inside the save's Try, which then returns False and logs.
        ''' </summary>
        Public Property FeedbackSlNo As String
        Public Property HostUrl As String
    End Class
End Namespace
