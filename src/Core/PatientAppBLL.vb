Namespace Cylaza.Mediware.CAS.Core
    ''' <summary>
    ''' Reads and saves the settings of the patients' mobile app, and lists the feedback forms, in
    ''' the PostgreSQL database of the "PatientApp" connection string in web.config. The settings
    ''' are the one row of MOBILE_SETTINGS (schema.sql).
    ''' </summary>
    Public Class PatientAppBLL

        ''' <summary>
        ''' The settings row, with every column that the page reads. No row when it is missing.
        ''' </summary>
        Public Function GetPatientAppSettings() As DataTable
            ' SELECT * brings every column by its name, so a column added to MOBILE_SETTINGS
            ' reaches the page without a change here. GetTable does not catch errors, so a failed
            ' read is thrown to the caller, unlike a failed save.
            Return GetTable("SELECT * FROM MOBILE_SETTINGS LIMIT 1")
        End Function

        ''' <summary>
        ''' Every feedback form: FB_SLNO and FBC_FORMNAME.
        ''' </summary>
        Public Function GetFeedbackForms() As DataTable
            ' Ordering by FB_SLNO keeps the list in serial-number order: with the forms 1
            ' 'General' and 2 'Discharge', General comes first.
            Return GetTable("SELECT FB_SLNO, FBC_FORMNAME FROM FEEDBACK_FORMS ORDER BY FB_SLNO")
        End Function

        ''' <summary>
        ''' Writes each setting to the column that the page loads its control from. True when the
        ''' row was written; False when there was no row or the database refused, which is logged.
        ''' </summary>
        Public Function SavePatientAppSettings(ByVal _dto As Domain.PatientAppSettingsDto) As Boolean
            ' The Try covers building the values and opening the connection as well as the UPDATE.
            ' A missing connection string, a refused connection, a non-numeric FeedbackSlNo or an
            ' SQL error all end as False with a log entry.
            Try
                ' Each key serves as both the column name and the parameter name, and the UPDATE
                ' text and its parameters are built from this one dictionary, so a new setting
                ' needs only a new entry. DefCountryCode is turned into text for its MSC_ column,
                ' so 44 becomes "44". CObj makes the If yield Object: without it, If(True,
                ' Nothing, CInt(x)) would be an Integer, and Nothing would become 0 instead of
                ' staying Nothing. So "" gives NULL and "2" gives 2.
                Dim _columns As New Dictionary(Of String, Object) From {
                    {"MSC_APPTCANCELAVAILABLE", _dto.AppCancel},
                    {"MSC_MEMBEROTPREQ", _dto.MemberOtpRequired},
                    {"MSC_MARKARRIVAL", _dto.ArrivalMarking},
                    {"MSC_ENABLEBILLSSCREEN", _dto.BillScreenEnable},
                    {"MSC_PACSENABLED", _dto.PacsEnable},
                    {"MSC_ENABLEEMAILAPPOINTMENT", _dto.EnableEmailAppointment},
                    {"MSC_MRDMANDATORY", _dto.Mrdmandatory},
                    {"MSC_IMMUNIZATIONENABLED", _dto.Immunization},
                    {"MSC_ENABLEDOCTORRATING", _dto.DoctorRating},
                    {"MSC_SIGNUPMRDMANDATORY", _dto.SignUpMandatory},
                    {"MSC_APPOINMENTENABLED", _dto.EnableAppointments},
                    {"MSC_SHOWTIMEWITHTOKEN", _dto.Showtimewithtoken},
                    {"MSC_CONSULTHISTORYENABLED", _dto.ConsultHistory},
                    {"MSC_TREATMENTSUMMARYENABLED", _dto.TreatmentSummary},
                    {"MSC_PRESCRIPTIONENABLED", _dto.Prescription},
                    {"MSC_FEEDBACKFORMENABLED", _dto.FeedbackForm},
                    {"MSC_INVESTIGATIONENABLED", _dto.Investigation},
                    {"MSC_DOCUMENTSENABLED", _dto.Documents},
                    {"MSC_PASSPROTECTED", _dto.EnablePasswordProtection},
                    {"MSC_TELECONSULTENABLED", _dto.EnableTeleConsultation},
                    {"MSC_SHOWBOOKINGID", _dto.ShowBookingId},
                    {"MSC_PASSWORDHINT", _dto.PasswordHint},
                    {"MSC_CALLCENTEREMAIL", _dto.CallcenterEmail},
                    {"MSN_DATELIMIT", _dto.DateLimit},
                    {"MSC_DEFAULTCOUNTRYCODE", CStr(_dto.DefCountryCode)},
                    {"MSC_APPTOKEN", _dto.Apptoken},
                    {"MSC_MSGURL", _dto.MessageUrl},
                    {"MSC_PAYMENTGATEWAYURL", _dto.PaymentgatewayUrl},
                    {"MSC_HOSTIPADDRESS", _dto.HospitalAddress},
                    {"MSC_DESCRIPTION", _dto.AboutDescription},
                    {"MSC_WEBSITE", _dto.Website},
                    {"MSC_TCLINK", _dto.TermsnConditions},
                    {"MSC_POLICYLINK", _dto.PolicyLink},
                    {"MSC_OTPTEXTFORMAT", _dto.OtptextFormat},
                    {"MSC_APPOINTMENTHINT", _dto.AppoinmentHint},
                    {"MSC_EMERGENCYLABEL", _dto.EmergencyLbl},
                    {"MSC_LOGINSCREENLABEL1", _dto.LoginScreenLbl1},
                    {"MSC_LOGINSCREENLABEL2", _dto.LoginScreenLbl2},
                    {"MSC_LOGINSCREENLABEL3", _dto.LoginScreenLbl3},
                    {"MSC_FTPFILESPUBLICURL", _dto.FtpfilespublicUrl},
                    {"MSC_TOKENTRACKING", _dto.TokenTracking},
                    {"MSN_FBSLNO", If(String.IsNullOrEmpty(_dto.FeedbackSlNo), Nothing, CObj(CInt(_dto.FeedbackSlNo)))},
                    {"MSC_HOSTURL", _dto.HostUrl}}

                ' The UPDATE has no WHERE, so it writes every row in the table. It comes out as
                ' "MSC_APPTCANCELAVAILABLE = @MSC_APPTCANCELAVAILABLE, ...", with only the fixed
                ' keys in the SQL text. The values travel as parameters, so a quote, as in O'Neil,
                ' is stored as typed.
                Using _con As NpgsqlConnection = OpenConnection(),
                      _cmd As New NpgsqlCommand("UPDATE MOBILE_SETTINGS SET " & String.Join(", ", _columns.Keys.Select(Function(c) c & " = @" & c)), _con)
                    For Each _column In _columns
                        ' ADO.NET parameters take DBNull.Value, not Nothing, to send SQL NULL. Any
                        ' setting left as Nothing, including the empty feedback choice, is
                        ' therefore cleared in the row.
                        _cmd.Parameters.AddWithValue(_column.Key, If(_column.Value, DBNull.Value))
                    Next
                    ' ExecuteNonQuery returns the number of rows changed. With MOBILE_SETTINGS
                    ' empty it is 0, so the method returns False without raising an error.
                    Return _cmd.ExecuteNonQuery() > 0
                End Using
            Catch ex As Exception
                ' The method name comes from reflection, so the entry reads "Method :
                ' SavePatientAppSettings , Exception: ..." followed by the full exception.
                Call New GenFunction().AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message, ex, "", "")
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Each call opens its own connection and closes it when Fill is done. An error in the
        ''' query or the connection is thrown to the caller.
        ''' </summary>
        Private Function GetTable(ByVal _sql As String) As DataTable
            Dim _dt As New DataTable
            Using _con As NpgsqlConnection = OpenConnection(), _adapter As New NpgsqlDataAdapter(_sql, _con)
                _adapter.Fill(_dt)
            End Using
            Return _dt
        End Function

        ''' <summary>
        ''' The "PatientApp" connection string is read on every call. The caller owns the opened
        ''' connection and must dispose it; both callers do so with Using.
        ''' </summary>
        Private Function OpenConnection() As NpgsqlConnection
            Dim _con As New NpgsqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PatientApp").ConnectionString)
            _con.Open()
            Return _con
        End Function
    End Class
End Namespace
