' Turns one submitted form record into a PDF file at a path the caller gives, using either
' server-side or local rendering depending on the form name. ProcessPremierForms maps the
' lower-cased form name to one worker method. The ServerReportExecution methods load a report on a
' Reporting Services endpoint, fill its parameters from fixed row positions of the ReportIDs table
' plus Meds, render it as PDF and write the bytes. The referral and verification methods read one
' row from the iForm MySQL database, copy it into a typed IFormDS table and render an .rdlc
' template locally. The workers catch their own failures, log them and return False, so callers
' mostly see only a Boolean. Shared settings serve the static MySQL helpers, while the SQL Server
' helpers use per-instance settings and record errors in EmailBody instead of throwing.
Imports System.Data
Imports System.IO
Imports MySql.Data.MySqlClient
Imports System.Linq
Imports System.Security.Principal
Imports System.Net
Imports System.Collections.Generic
Imports System.ServiceModel
Imports Microsoft.Reporting.WebForms
Imports System.Data.SqlClient
''' <summary>
''' Apart from the settings copied into fields and the EmailBody error text, nothing is kept between
''' calls. Each worker builds its own connections, service client and report viewer per call, so one
''' instance can produce many PDFs in turn. The error text keeps growing for as long as the instance
''' lives.
''' </summary>
Public Class CreateFormClass


    ''' <summary>
    ''' These Shared fields are read from My.Settings once, when the class's shared members are
    ''' first initialized, and both Shared iForm_QueryDB overloads use them. The MySQL port and
    ''' database name are fixed in code, while the server and credentials come from settings. Later
    ''' changes to the settings object are not picked up by these fields.
    ''' </summary>
    Shared iForm_DBServer As String = My.Settings.iForm_DBServer
    Shared iForm_DBPort As String = "3306"
    Shared iForm_DBName As String = "iformdb"
    Shared iForm_DBUser As String = My.Settings.iForm_DBUser
    Shared iForm_DBPass As String = My.Settings.iForm_DBPass
    ''' <summary>
    ''' These are instance fields, so every new CreateFormClass reads the Clinical and FormViewer
    ''' connection settings again. The single-value helpers and the error-logging path in
    ''' ServerReportExecution build their SQL Server connection strings from these values on every
    ''' call.
    ''' </summary>
    Dim Clinical_DBServer As String = My.Settings.Clinical_DBServer
    Dim Clinical_DBName As String = "Clinical"
    Dim Clinical_DBUser As String = My.Settings.Clinical_DBUser
    Dim Clinical_DBPass As String = My.Settings.Clinical_DBPass
    Dim FV_DBServer As String = My.Settings.FV_DBServer
    Dim FV_DBName As String = "FormViewer"
    Dim FV_DBUser As String = My.Settings.FV_DBUser
    Dim FV_DBPass As String = My.Settings.FV_DBPass
    ''' <summary>
    ''' The four single-value SQL Server helpers write their errors here. Instead of throwing, they
    ''' append an HTML-formatted entry holding the SQL text and the full exception. A failed query
    ''' therefore shows up at the call site only as an empty return value.
    ''' </summary>
    Dim EmailBody As String = ""
    ' Creates Visit Form from MySQL RNVisitID used to create the pdf.
    ' Is called when a new pdf has to be recreated, for some reason.

    Private Shared RNVisit_FormID As String = "23"
    ''' <summary>
    ''' Matching uses Form.ToLower, so the form name is not case-sensitive. A name with no case
    ''' leaves bReport False, and the method returns False without touching FileLocation. A Nothing
    ''' Form throws NullReferenceException at ToLower before any case is tried, and that exception
    ''' is not caught here. The referral and verification branches use only MySqlRN and
    ''' FileLocation. ReportIDs, Meds and Coded matter only to the server-report branches.
    ''' </summary>
    Function ProcessPremierForms(ByVal Form As String, ByVal MySqlRN As String, ByVal ReportIDs As DataTable, ByVal Meds As String, ByVal DeviceInitiated As Boolean, ByVal FileLocation As String, ByVal Coded As Boolean) As Boolean
        Dim bReport As Boolean = False
        Dim FormDefinitionSQL As String = ""
        Dim VisitDateSQL As String = ""
        Select Case Form.ToLower
            ' For the referral and verification forms, MySqlRN is the iForm row ID. The worker
            ' looks up that row and renders it with a local template.
            Case "swh_referral_form"
                bReport = SWHReferral(MySqlRN, FileLocation)
            Case "premier_referral"
                bReport = PremierReferral(MySqlRN, FileLocation)
            Case "sydavex_referral"
                bReport = SydaVexReferral(MySqlRN, FileLocation)
            Case "elderserve_referral"
                bReport = ElderServeReferral(MySqlRN, FileLocation)
            Case "uas_verification_form"
                bReport = UASVerificationVisitForm(MySqlRN, FileLocation)
            Case "mhc_verification_form"
                bReport = MHCVerificationVisitForm(MySqlRN, FileLocation)
            ' The three transitional-care cases share one worker and differ only in the VisitType
            ' string. That string picks both the report folder and which ReportIDs rows become
            ' parameters: "1" gives the initial layout, "2" the revisit layout and "3" the
            ' discharge layout.
            Case "mhc_trans_care_initial_record"
                bReport = ServerReportExecution_TCM(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, "1")
            Case "mhc_trans_care_revisit_record"
                bReport = ServerReportExecution_TCM(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, "2")
            Case "mhc_trans_care_discharge_record"
                bReport = ServerReportExecution_TCM(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, "3")
            ' For VisitType "1" through "7", ServerReportExecution uses a report path written into
            ' its own code. The empty Reppath passed for these cases is never read.
            Case "q1_trigger_assessment"
                bReport = ServerReportExecution(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, "", "1")
            Case "fhca_quarterly_visit_form"
                bReport = ServerReportExecution(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, "", "2")
            Case "dors_monthy_home_visit"
                bReport = ServerReportExecution(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, "", "3")
            Case "hca_annual_evaluation"
                bReport = ServerReportExecution(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, "", "4")
            Case "semi_annual_home_visit"
                bReport = ServerReportExecution(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, "", "5")
            Case "quarterly_care_conference"
                bReport = ServerReportExecution(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, "", "6")
            Case "homemaker_service_report"
                bReport = ServerReportExecution(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, "", "7")
            ' VisitType "100" makes ServerReportExecution render the report at the Reppath given
            ' here, with MySqlRN as its only VisitID parameter. ReportIDs is not touched for these
            ' forms. A further form of this kind needs only a new case with its own report path.
            Case "patient_acknowledgement_of_receipt"
                bReport = ServerReportExecution(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, "/GaldaVo/Clinical Automation/VisitForms/PatientAcknowledgementReceiptForm", "100")
            Case "patient_bill_of_rights"
                bReport = ServerReportExecution(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, "/GaldaVo/Clinical Automation/VisitForms/PatientBillofRightsForm", "100")
            Case "consent_for_treatment"
                bReport = ServerReportExecution(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, "/GaldaVo/Clinical Automation/VisitForms/PatientConsentforTreatmentForm", "100")
            Case "medication_profile"
                bReport = ServerReportExecution(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, "/GaldaVo/Clinical Automation/VisitForms/MedicationProfile", "100")
            Case "plan_of_care"
                bReport = ServerReportExecution(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, "/GaldaVo/Clinical Automation/VisitForms/PlanOfCare", "100")
            Case "client_service_agreement"
                bReport = ServerReportExecution(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, "/GaldaVo/Clinical Automation/VisitForms/ClientServiceAgreement", "100")
            Case "mhc_health_assessment_form"
                ' Both lookups go from the processed visit to its schedule entry and then to the
                ' scheduled forms, limited to FormID 95. If several scheduled forms match,
                ' ExecuteScalar keeps only the first column of the first row the server returns.
                FormDefinitionSQL = "select C.FormDefinitionID from RNVisits_processed A INNER JOIN ScheduleOfVisits B ON A.MatchedToRNVisitID=B.MasterRNVisitIDCreated INNER JOIN ScheduleOfVisits_Forms C ON B.ID=C.ScheduleOfVisitID where A.MySQL_RNVisitID in(@RNVisitID) and FormID in(95)"
                VisitDateSQL = "select A.InsertedOn from RNVisits_processed A INNER JOIN ScheduleOfVisits B ON A.MatchedToRNVisitID=B.MasterRNVisitIDCreated INNER JOIN ScheduleOfVisits_Forms C ON B.ID=C.ScheduleOfVisitID where A.MySQL_RNVisitID in(@RNVisitID) and FormID in(95)"
                ' If(MySqlRN, "") replaces a Nothing ID with an empty string, so the SqlParameter
                ' always has a value. The helper returns Nothing when no row matches. It returns
                ' an empty string when the query fails, with the error appended to EmailBody.
                Dim FormDefinitionID = Clinical_QueryDB_SingleValue(FormDefinitionSQL, New SqlParameter("@RNVisitID", If(MySqlRN, "")))
                ' The visit date is fetched for every health assessment, even when the definition
                ' ID alone would pick the newest layout. A failed query gives an empty string, and
                ' Convert.ToDateTime throws FormatException on it; this method does not catch that
                ' exception. A Nothing result converts to DateTime.MinValue, which counts as
                ' before the cutoff.
                Dim VisitDate As Date = Convert.ToDateTime(Clinical_QueryDB_SingleValue(VisitDateSQL, New SqlParameter("@RNVisitID", If(MySqlRN, ""))))
                ' FormDefinitionID is a String compared with an Integer, so VB converts it to a
                ' number first. For example, "560" becomes 560 and takes the newest layout, while
                ' "540" falls through to the date test. The definition ID is checked before the
                ' date, so a definition at or above the threshold wins even for an old visit.
                If FormDefinitionID >= 543 Then
                    bReport = ServerReportExecution_New(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, Coded)
                ElseIf VisitDate >= Convert.ToDateTime("02/03/2017") Then
                    bReport = ServerReportExecution_OldNoLaceAssess(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, Coded)
                Else
                    bReport = ServerReportExecution_Old(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, Coded)
                End If
            ' The pediatric risk assessments and the telephone survey go straight to the oldest HA
            ' layout, with no definition or date check.
            Case "mhc_health_risk_assessment_peds_03"
                bReport = ServerReportExecution_Old(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, Coded)
            Case "mhc_health_risk_assessment_peds_04"
                bReport = ServerReportExecution_Old(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, Coded)
            Case "mhc_health_risk_assessment_peds_56"
                bReport = ServerReportExecution_Old(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, Coded)
            Case "mhc_health_risk_assessment_peds_78"
                bReport = ServerReportExecution_Old(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, Coded)
            Case "mhc_health_risk_assessment_peds_910"
                bReport = ServerReportExecution_Old(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, Coded)
            Case "mhc_health_risk_assessment_peds_1114"
                bReport = ServerReportExecution_Old(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, Coded)
            Case "mhc_health_risk_assessment_peds_1521"
                bReport = ServerReportExecution_Old(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, Coded)
            Case "mhc_praplus_telephone_survey"
                bReport = ServerReportExecution_Old(Form, MySqlRN, ReportIDs, Meds, DeviceInitiated, FileLocation, Coded)

        End Select

        ' This passes the worker's result straight through. An unmatched form name reaches this
        ' point with bReport still False.
        If bReport = False Then
            Return False
        Else
            Return True
        End If

    End Function
#Region "ServerReportExecution Tests"
    ''' <summary>
    ''' Renders a non-HA server report. VisitType chooses the report path and the parameter array
    ''' size. The method then loads the report, sets the parameters, renders a PDF and writes it to
    ''' FileLocation. It returns True only after the file has been written. Failures inside the Try
    ''' are written straight to the Clinical ErrorLog table, and the method returns False.
    ''' </summary>
    Function ServerReportExecution(ByVal Form As String, ByVal MySqlRN As String, ByVal ReportIDs As DataTable, ByVal Meds As String, ByVal DeviceInitiated As Boolean, ByVal FileLocation As String, ByVal Reppath As String, ByVal VisitType As String) As Boolean
        ' argCount becomes the upper bound of parameters1. VB arrays declared as (n) have indexes
        ' 0 through n, so argCount 1 gives slots 0 and 1.
        Dim argCount As Integer = 0
        Dim rLocation As String = ""
        ' A VisitType not listed below leaves rLocation empty and argCount at 0, and the report
        ' load then runs with that empty path.
        If VisitType = "1" Then
            argCount = 2
            rLocation = "/Devel/LHCSA/LHCSA"

        ElseIf VisitType = "2" Then
            argCount = 1
            rLocation = "/Devel/Illinois/IllinoisQuarterly"
        ElseIf VisitType = "3" Then
            argCount = 1
            rLocation = "/Devel/Illinois/IllinoisMonthly"
        ElseIf VisitType = "4" Then
            argCount = 1
            rLocation = "/Devel/Illinois/IllinoisAnnual"
        ElseIf VisitType = "5" Then
            argCount = 1
            rLocation = "/Devel/Illinois/IllinoisSemiAnnual"
        ElseIf VisitType = "6" Then
            argCount = 1
            rLocation = "/Devel/Illinois/IllinoisQuarterlyCareConference"
        ElseIf VisitType = "7" Then
            argCount = 1
            rLocation = "/Devel/Illinois/IllinoisHomeMaker"
        ElseIf VisitType = "100" Then
            argCount = 1
            rLocation = Reppath
        End If


        ' An empty Meds becomes "1", and so does a Nothing Meds, because VB string equality treats
        ' Nothing as equal to "". In this method Meds is sent only as the IDM parameter for
        ' VisitType "1".
        If Meds = "" Then
            Meds = "1"
        End If

        ' TransportCredentialOnly with NTLM sends Windows credentials at the HTTP transport level,
        ' with no TLS and no message-level security.
        Dim basicBinding As BasicHttpBinding = New BasicHttpBinding
        basicBinding.Security.Mode = BasicHttpSecurityMode.TransportCredentialOnly
        basicBinding.Security.Transport.ClientCredentialType =
            HttpClientCredentialType.Ntlm
        ' The send timeout covers the whole request and reply, so each call to the report server
        ' may run up to ten minutes before it fails with a timeout.
        basicBinding.SendTimeout = New System.TimeSpan(0, 10, 0)
        ' Create a new endpoint address.
        Dim endpointAddress As EndpointAddress = New _
            EndpointAddress("http://clinical-sql.example/ReportServer/ReportExecution2005.asmx")

        'Setting for large text
        basicBinding.MaxReceivedMessageSize = Int32.MaxValue
        ' Both limits are raised together because a buffered binding requires MaxBufferSize to
        ' equal MaxReceivedMessageSize. The default limit of 65,536 bytes would reject most
        ' rendered PDFs.
        basicBinding.MaxBufferSize = Int32.MaxValue

        Try
            ' Create a session and set the credentials
            Dim rs As New CreatePdfForm.ReportExecution.ReportExecutionServiceSoapClient(basicBinding, endpointAddress)
            ' The client authenticates as the running process's Windows identity through
            ' DefaultNetworkCredentials, and the server is allowed to impersonate that identity.
            rs.ClientCredentials.Windows.AllowedImpersonationLevel =
                TokenImpersonationLevel.Impersonation
            rs.ChannelFactory.Credentials.Windows.ClientCredential =
                 CredentialCache.DefaultNetworkCredentials
            ' The user name comes from the current Windows session. It is set on the client
            ' credentials, but the NTLM transport above carries the actual authentication.
            rs.ClientCredentials.UserName.UserName = Environment.UserName

            '' Load the report
            Dim execInfo = New CreatePdfForm.ReportExecution.ExecutionInfo()
            Dim execHeader As CreatePdfForm.ReportExecution.ExecutionHeader
            Dim trustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader = New CreatePdfForm.ReportExecution.TrustedUserHeader()
            ' The trusted-user and server-info headers are sent empty. serInfo is filled by
            ' LoadReport and not read afterwards.
            Dim serInfo As CreatePdfForm.ReportExecution.ServerInfoHeader = New CreatePdfForm.ReportExecution.ServerInfoHeader()

            execHeader = New CreatePdfForm.ReportExecution.ExecutionHeader()
            ' LoadReport returns the server's ExecutionID in execInfo. Copying that ID into
            ' execHeader is what ties the later SetExecutionParameters and Render calls to this
            ' loaded report. The three calls must therefore run in this order.
            rs.LoadReport(trustedUserHeader, rLocation, Nothing, serInfo, execInfo)
            execHeader.ExecutionID = execInfo.ExecutionID


            '' Prepare report parameter.
            '' Set the parameters for each subreport
            Dim parameters1(argCount) As CreatePdfForm.ReportExecution.ParameterValue
            ' For VisitType "1", Meds goes out as IDM and the first ReportIDs row's ID goes out as
            ' ID. An empty ReportIDs table throws IndexOutOfRangeException at Rows(0), which the
            ' Catch logs before the method returns False.
            If VisitType = "1" Then
                Dim parameters2 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters2.Name = "IDM"
                parameters2.Value = Meds
                parameters1(0) = parameters2

                Dim parameters3 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters3.Name = "ID"
                parameters3.Value = ReportIDs.Rows(0).Item("ID")
                parameters1(1) = parameters3


            ElseIf VisitType = "100" Then
                Dim parameters2 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters2.Name = "VisitID"
                parameters2.Value = MySqlRN
                parameters1(0) = parameters2
            Else


                ' The remaining Illinois-path reports each receive one value: the ID from the
                ' first ReportIDs row.
                Dim parameters3 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters3.Name = "ID"
                parameters3.Value = ReportIDs.Rows(0).Item("ID")
                parameters1(0) = parameters3
            End If


            ' Prepare report parameter.
            rs.SetExecutionParameters(execHeader, trustedUserHeader, parameters1, "en-us", execInfo)

            '' Render the report
            Dim Extension As String = Nothing, MimeType As String = Nothing, Encoding As String = Nothing, Warnings() As CreatePdfForm.ReportExecution.Warning = Nothing, StreamIDs() As String = Nothing
            ' The format name tells the server which rendering extension to use. With Nothing
            ' device info, the server applies its default PDF settings.
            Dim format As String = "PDF"

            Dim strDeviceInfo As String = Nothing
            Dim results() As Byte
            ' Render returns the whole document in results. The extension, MIME type, encoding,
            ' warnings and stream IDs are received but not checked.
            rs.Render(execHeader, Nothing, format, strDeviceInfo, results, Extension, MimeType, Encoding, Warnings, StreamIDs)


            ' File.Create creates the file, or truncates an existing one, so no bytes of an earlier
            ' file remain after the new PDF.
            Using fs As FileStream = File.Create(FileLocation)
                fs.Write(results, 0, results.Length)
            End Using
        Catch ex As Exception
            ' On failure, a row is inserted directly into the Clinical ErrorLog table with the
            ' exception message and the process user. This logging runs outside any Try, so a
            ' failure while logging propagates to the caller instead of returning False.
            Dim connectionString1 As String = "Data Source=" & Clinical_DBServer & ";Initial Catalog=Clinical;user id=" & Clinical_DBUser & ";pwd=" & Clinical_DBPass & ";Persist Security Info=False"
            Dim sqlConnection1 As New SqlConnection(connectionString1)
            sqlConnection1.Open()
            ' The INSERT lists no columns, so its values must follow the table's column order:
            ' source, error, timestamp, username. The parameters are added in a different order,
            ' which is fine because they bind by name.
            Dim queryString As String = "INSERT INTO [ErrorLog] VALUES (@source,@error,@timestamp,@username)"
            Dim command As New SqlCommand(queryString, sqlConnection1)
            command.Parameters.Add("@source", SqlDbType.VarChar)
            command.Parameters("@source").Value = "CreatePDFForm: Function ServerReportExecution"
            command.Parameters.Add("@error", SqlDbType.VarChar)
            command.Parameters("@error").Value = ex.Message
            command.Parameters.Add("@username", SqlDbType.VarChar)
            command.Parameters("@username").Value = Environment.UserName
            command.Parameters.Add("@timestamp", SqlDbType.DateTime)
            command.Parameters("@timestamp").Value = DateTime.Now
            command.ExecuteNonQuery()
            sqlConnection1.Close()
            Return False
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Renders the oldest HA layout from nine ReportIDs rows plus Meds and the coded flag. Rows 0
    ''' through 8 are read at fixed positions, so ReportIDs must hold at least nine rows in the
    ''' order the report expects. A shorter table fails at the first missing row; the error is
    ''' logged and the method returns False.
    ''' </summary>
    Function ServerReportExecution_Old(ByVal Form As String, ByVal MySqlRN As String, ByVal ReportIDs As DataTable, ByVal Meds As String, ByVal DeviceInitiated As Boolean, ByVal FileLocation As String, ByVal Coded As Boolean) As Boolean
        Dim argCount As Integer = 0
        Dim rLocation As String = ""
        Dim SQL As String = ""
        Dim ID As String = "0"
        ' Coded picks the coded report and sets the array size. argCount 11 gives slots 0 to 11,
        ' covering the ten shared parameters plus IDC and SID. argCount 10 gives slots 0 to 10,
        ' for the shared parameters plus IDC alone. Either way every slot is filled.
        If Coded = True Then
            argCount = 11
            rLocation = "/Devel/HAReportCoded"
        Else
            argCount = 10
            rLocation = "/Devel/HAReport"
        End If

        If Meds = "" Then
            Meds = "1"
        End If

        Dim basicBinding As BasicHttpBinding = New BasicHttpBinding
        basicBinding.Security.Mode = BasicHttpSecurityMode.TransportCredentialOnly
        basicBinding.Security.Transport.ClientCredentialType =
            HttpClientCredentialType.Ntlm
        basicBinding.SendTimeout = New System.TimeSpan(0, 10, 0)
        ' Create a new endpoint address.
        Dim endpointAddress As EndpointAddress = New _
            EndpointAddress("http://clinical-sql.example/ReportServer/ReportExecution2005.asmx")

        'Setting for large text
        basicBinding.MaxReceivedMessageSize = Int32.MaxValue
        basicBinding.MaxBufferSize = Int32.MaxValue

        Try
            ' Create a session and set the credentials
            Dim rs As New CreatePdfForm.ReportExecution.ReportExecutionServiceSoapClient(basicBinding, endpointAddress)
            rs.ClientCredentials.Windows.AllowedImpersonationLevel =
                TokenImpersonationLevel.Impersonation
            rs.ChannelFactory.Credentials.Windows.ClientCredential =
                 CredentialCache.DefaultNetworkCredentials
            rs.ClientCredentials.UserName.UserName = Environment.UserName

            '' Load the report
            Dim execInfo = New CreatePdfForm.ReportExecution.ExecutionInfo()
            Dim execHeader As CreatePdfForm.ReportExecution.ExecutionHeader
            Dim trustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader = New CreatePdfForm.ReportExecution.TrustedUserHeader()
            Dim serInfo As CreatePdfForm.ReportExecution.ServerInfoHeader = New CreatePdfForm.ReportExecution.ServerInfoHeader()

            execHeader = New CreatePdfForm.ReportExecution.ExecutionHeader()
            ' The report path is the only part of the load step that differs from the other
            ' variants. It depends only on Coded.
            rs.LoadReport(trustedUserHeader, rLocation, Nothing, serInfo, execInfo)
            execHeader.ExecutionID = execInfo.ExecutionID

            '' Prepare report parameter.
            '' Set the parameters for each subreport
            Dim parameters1(argCount) As CreatePdfForm.ReportExecution.ParameterValue

            ' Row positions do not follow slot positions. Row 0 feeds ID, 1 IDD, 2 IDMM, 3 IDPHQ,
            ' 4 IDPA, 5 IDRS, 6 IDFRAL, 7 IDFS and 8 IDR. A change in how callers order ReportIDs
            ' has to be matched here.
            Dim parameters2 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters2.Name = "ID"
            parameters2.Value = ReportIDs.Rows(0).Item("ID")
            parameters1(0) = parameters2

            Dim parameters3 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters3.Name = "IDRS"
            parameters3.Value = ReportIDs.Rows(5).Item("ID")
            parameters1(1) = parameters3

            Dim parameters4 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters4.Name = "IDPA"
            parameters4.Value = ReportIDs.Rows(4).Item("ID")
            parameters1(2) = parameters4

            Dim parameters5 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters5.Name = "IDMM"
            parameters5.Value = ReportIDs.Rows(2).Item("ID")
            parameters1(3) = parameters5

            Dim parameters6 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters6.Name = "IDPHQ"
            parameters6.Value = ReportIDs.Rows(3).Item("ID")
            parameters1(4) = parameters6

            Dim parameters7 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters7.Name = "IDFS"
            parameters7.Value = ReportIDs.Rows(7).Item("ID")
            parameters1(5) = parameters7

            Dim parameters8 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters8.Name = "IDFRAL"
            parameters8.Value = ReportIDs.Rows(6).Item("ID")
            parameters1(6) = parameters8

            Dim parameters9 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters9.Name = "IDD"
            parameters9.Value = ReportIDs.Rows(1).Item("ID")
            parameters1(7) = parameters9

            Dim parameters10 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters10.Name = "IDR"
            parameters10.Value = ReportIDs.Rows(8).Item("ID")
            parameters1(8) = parameters10

            Dim parameters11 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters11.Name = "IDM"
            ' Meds has already been defaulted to "1" if it was empty. It occupies slot 9 in every
            ' run of this method.
            parameters11.Value = Meds
            parameters1(9) = parameters11

            If Coded = True Then
                ' SID is the schedule-of-visits ID linked to this processed visit. If several rows
                ' match, only the first row returned is used.
                SQL = "SELECT DISTINCT B.ID from RNVisits_processed A INNER JOIN ScheduleOfVisits B ON A.MatchedToRNVisitID=B.MasterRNVisitIDCreated where A.MySQL_RNVisitID=@RNVisitID "
                ID = Clinical_QueryDB_SingleValue(SQL, New SqlParameter("@RNVisitID", If(MySqlRN, "")))
                ' ID is a String, so the 0 assigned when no row matches is stored as "0". A failed
                ' query leaves the helper's empty string instead, and that empty string is sent as
                ' SID unchanged.
                If ID Is Nothing Then ID = 0
                Dim parameters12 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters12.Name = "IDC"
                ' IDC tells the report whether this is a coded run: "1" in this branch, "0" in the
                ' other.
                parameters12.Value = "1"
                parameters1(10) = parameters12

                Dim parameters13 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters13.Name = "SID"
                parameters13.Value = ID
                parameters1(11) = parameters13
            Else

                Dim parameters12 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters12.Name = "IDC"
                parameters12.Value = "0"
                parameters1(10) = parameters12
            End If

            ' Prepare report parameter.
            rs.SetExecutionParameters(execHeader, trustedUserHeader, parameters1, "en-us", execInfo)

            '' Render the report
            Dim Extension As String = Nothing, MimeType As String = Nothing, Encoding As String = Nothing, Warnings() As CreatePdfForm.ReportExecution.Warning = Nothing, StreamIDs() As String = Nothing
            Dim format As String = "PDF"
            Dim strDeviceInfo As String = Nothing
            Dim results() As Byte
            rs.Render(execHeader, Nothing, format, strDeviceInfo, results, Extension, MimeType, Encoding, Warnings, StreamIDs)


            Using fs As FileStream = File.Create(FileLocation)
                fs.Write(results, 0, results.Length)
            End Using
        Catch ex As Exception
            Dim err As New ErrorLog()
            ' Failures here go through ErrorLog.LogError rather than a direct INSERT. The inner
            ' exception's text, when present, is placed before the message.
            err.LogError("ServerReport", If(ex.InnerException Is Nothing, "", ex.InnerException.ToString()) & " " & ex.Message, "SYSTEM/CreateFormClass")
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Uses the same parameter layout, row mapping and coded handling as ServerReportExecution_Old;
    ''' only the report folder differs. ProcessPremierForms picks this method for health assessments
    ''' whose definition ID is below the threshold and whose visit falls on or after the cutoff.
    ''' </summary>
    Function ServerReportExecution_OldNoLaceAssess(ByVal Form As String, ByVal MySqlRN As String, ByVal ReportIDs As DataTable, ByVal Meds As String, ByVal DeviceInitiated As Boolean, ByVal FileLocation As String, ByVal Coded As Boolean) As Boolean
        Dim argCount As Integer = 0
        Dim rLocation As String = ""
        Dim SQL As String = ""
        Dim ID As String = "0"
        If Coded = True Then
            argCount = 11
            rLocation = "/Devel/OLDWOLASSessor/HAReportCoded"
        Else
            argCount = 10
            rLocation = "/Devel/OLDWOLASSessor/HAReport"
        End If

        If Meds = "" Then
            Meds = "1"
        End If

        Dim basicBinding As BasicHttpBinding = New BasicHttpBinding
        basicBinding.Security.Mode = BasicHttpSecurityMode.TransportCredentialOnly
        basicBinding.Security.Transport.ClientCredentialType =
            HttpClientCredentialType.Ntlm
        basicBinding.SendTimeout = New System.TimeSpan(0, 10, 0)
        ' Create a new endpoint address.
        Dim endpointAddress As EndpointAddress = New _
            EndpointAddress("http://clinical-sql.example/ReportServer/ReportExecution2005.asmx")

        'Setting for large text
        basicBinding.MaxReceivedMessageSize = Int32.MaxValue
        basicBinding.MaxBufferSize = Int32.MaxValue

        Try
            ' Create a session and set the credentials
            Dim rs As New CreatePdfForm.ReportExecution.ReportExecutionServiceSoapClient(basicBinding, endpointAddress)
            rs.ClientCredentials.Windows.AllowedImpersonationLevel =
                TokenImpersonationLevel.Impersonation
            rs.ChannelFactory.Credentials.Windows.ClientCredential =
                 CredentialCache.DefaultNetworkCredentials
            rs.ClientCredentials.UserName.UserName = Environment.UserName

            '' Load the report
            Dim execInfo = New CreatePdfForm.ReportExecution.ExecutionInfo()
            Dim execHeader As CreatePdfForm.ReportExecution.ExecutionHeader
            Dim trustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader = New CreatePdfForm.ReportExecution.TrustedUserHeader()
            Dim serInfo As CreatePdfForm.ReportExecution.ServerInfoHeader = New CreatePdfForm.ReportExecution.ServerInfoHeader()

            execHeader = New CreatePdfForm.ReportExecution.ExecutionHeader()
            rs.LoadReport(trustedUserHeader, rLocation, Nothing, serInfo, execInfo)
            execHeader.ExecutionID = execInfo.ExecutionID

            '' Prepare report parameter.
            '' Set the parameters for each subreport
            Dim parameters1(argCount) As CreatePdfForm.ReportExecution.ParameterValue

            Dim parameters2 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters2.Name = "ID"
            ' The rows read here are the same as in ServerReportExecution_Old: 0 ID, 1 IDD, 2
            ' IDMM, 3 IDPHQ, 4 IDPA, 5 IDRS, 6 IDFRAL, 7 IDFS and 8 IDR.
            parameters2.Value = ReportIDs.Rows(0).Item("ID")
            parameters1(0) = parameters2

            Dim parameters3 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters3.Name = "IDRS"
            parameters3.Value = ReportIDs.Rows(5).Item("ID")
            parameters1(1) = parameters3

            Dim parameters4 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters4.Name = "IDPA"
            parameters4.Value = ReportIDs.Rows(4).Item("ID")
            parameters1(2) = parameters4

            Dim parameters5 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters5.Name = "IDMM"
            parameters5.Value = ReportIDs.Rows(2).Item("ID")
            parameters1(3) = parameters5

            Dim parameters6 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters6.Name = "IDPHQ"
            parameters6.Value = ReportIDs.Rows(3).Item("ID")
            parameters1(4) = parameters6

            Dim parameters7 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters7.Name = "IDFS"
            parameters7.Value = ReportIDs.Rows(7).Item("ID")
            parameters1(5) = parameters7

            Dim parameters8 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters8.Name = "IDFRAL"
            parameters8.Value = ReportIDs.Rows(6).Item("ID")
            parameters1(6) = parameters8

            Dim parameters9 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters9.Name = "IDD"
            parameters9.Value = ReportIDs.Rows(1).Item("ID")
            parameters1(7) = parameters9

            Dim parameters10 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters10.Name = "IDR"
            parameters10.Value = ReportIDs.Rows(8).Item("ID")
            parameters1(8) = parameters10

            Dim parameters11 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters11.Name = "IDM"
            parameters11.Value = Meds
            parameters1(9) = parameters11

            If Coded = True Then
                SQL = "SELECT DISTINCT B.ID from RNVisits_processed A INNER JOIN ScheduleOfVisits B ON A.MatchedToRNVisitID=B.MasterRNVisitIDCreated where A.MySQL_RNVisitID=@RNVisitID "
                ' This is the same SID lookup as in the Old variant. No match yields "0", and a
                ' failed query yields an empty string.
                ID = Clinical_QueryDB_SingleValue(SQL, New SqlParameter("@RNVisitID", If(MySqlRN, "")))
                If ID Is Nothing Then ID = 0
                Dim parameters12 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters12.Name = "IDC"
                parameters12.Value = "1"
                parameters1(10) = parameters12

                Dim parameters13 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters13.Name = "SID"
                parameters13.Value = ID
                parameters1(11) = parameters13
            Else

                Dim parameters12 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters12.Name = "IDC"
                parameters12.Value = "0"
                parameters1(10) = parameters12
            End If

            ' Prepare report parameter.
            rs.SetExecutionParameters(execHeader, trustedUserHeader, parameters1, "en-us", execInfo)

            '' Render the report
            Dim Extension As String = Nothing, MimeType As String = Nothing, Encoding As String = Nothing, Warnings() As CreatePdfForm.ReportExecution.Warning = Nothing, StreamIDs() As String = Nothing
            Dim format As String = "PDF"
            Dim strDeviceInfo As String = Nothing
            Dim results() As Byte
            rs.Render(execHeader, Nothing, format, strDeviceInfo, results, Extension, MimeType, Encoding, Warnings, StreamIDs)


            Using fs As FileStream = File.Create(FileLocation)
                fs.Write(results, 0, results.Length)
            End Using
        Catch ex As Exception
            Dim err As New ErrorLog()
            err.LogError("ServerReport", If(ex.InnerException Is Nothing, "", ex.InnerException.ToString()) & " " & ex.Message, "SYSTEM/CreateFormClass")
            Return False
        End Try

        Return True

    End Function


    ''' <summary>
    ''' Another copy of the Old layout, pointing at the OldWOL report folder. It takes the same
    ''' arguments and ReportIDs rows as the other older HA methods. No case in ProcessPremierForms
    ''' calls it.
    ''' </summary>
    Function ServerReportExecution_OldNoLace(ByVal Form As String, ByVal MySqlRN As String, ByVal ReportIDs As DataTable, ByVal Meds As String, ByVal DeviceInitiated As Boolean, ByVal FileLocation As String, ByVal Coded As Boolean) As Boolean
        Dim argCount As Integer = 0
        Dim rLocation As String = ""
        Dim SQL As String = ""
        Dim ID As String = "0"
        If Coded = True Then
            argCount = 11
            rLocation = "/Devel/OldWOL/HAReportCoded"
        Else
            argCount = 10
            rLocation = "/Devel/OldWOL/HAReport"
        End If

        If Meds = "" Then
            Meds = "1"
        End If

        Dim basicBinding As BasicHttpBinding = New BasicHttpBinding
        basicBinding.Security.Mode = BasicHttpSecurityMode.TransportCredentialOnly
        basicBinding.Security.Transport.ClientCredentialType =
            HttpClientCredentialType.Ntlm
        basicBinding.SendTimeout = New System.TimeSpan(0, 10, 0)
        ' Create a new endpoint address.
        Dim endpointAddress As EndpointAddress = New _
            EndpointAddress("http://clinical-sql.example/ReportServer/ReportExecution2005.asmx")

        'Setting for large text
        basicBinding.MaxReceivedMessageSize = Int32.MaxValue
        basicBinding.MaxBufferSize = Int32.MaxValue

        Try
            ' Create a session and set the credentials
            Dim rs As New CreatePdfForm.ReportExecution.ReportExecutionServiceSoapClient(basicBinding, endpointAddress)
            rs.ClientCredentials.Windows.AllowedImpersonationLevel =
                TokenImpersonationLevel.Impersonation
            rs.ChannelFactory.Credentials.Windows.ClientCredential =
                 CredentialCache.DefaultNetworkCredentials
            rs.ClientCredentials.UserName.UserName = Environment.UserName

            '' Load the report
            Dim execInfo = New CreatePdfForm.ReportExecution.ExecutionInfo()
            Dim execHeader As CreatePdfForm.ReportExecution.ExecutionHeader
            Dim trustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader = New CreatePdfForm.ReportExecution.TrustedUserHeader()
            Dim serInfo As CreatePdfForm.ReportExecution.ServerInfoHeader = New CreatePdfForm.ReportExecution.ServerInfoHeader()

            execHeader = New CreatePdfForm.ReportExecution.ExecutionHeader()
            rs.LoadReport(trustedUserHeader, rLocation, Nothing, serInfo, execInfo)
            execHeader.ExecutionID = execInfo.ExecutionID

            '' Prepare report parameter.
            '' Set the parameters for each subreport
            Dim parameters1(argCount) As CreatePdfForm.ReportExecution.ParameterValue

            ' The row-to-name mapping below is identical to ServerReportExecution_Old's, so nine
            ' ReportIDs rows are required here too.
            Dim parameters2 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters2.Name = "ID"
            parameters2.Value = ReportIDs.Rows(0).Item("ID")
            parameters1(0) = parameters2

            Dim parameters3 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters3.Name = "IDRS"
            parameters3.Value = ReportIDs.Rows(5).Item("ID")
            parameters1(1) = parameters3

            Dim parameters4 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters4.Name = "IDPA"
            parameters4.Value = ReportIDs.Rows(4).Item("ID")
            parameters1(2) = parameters4

            Dim parameters5 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters5.Name = "IDMM"
            parameters5.Value = ReportIDs.Rows(2).Item("ID")
            parameters1(3) = parameters5

            Dim parameters6 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters6.Name = "IDPHQ"
            parameters6.Value = ReportIDs.Rows(3).Item("ID")
            parameters1(4) = parameters6

            Dim parameters7 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters7.Name = "IDFS"
            parameters7.Value = ReportIDs.Rows(7).Item("ID")
            parameters1(5) = parameters7

            Dim parameters8 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters8.Name = "IDFRAL"
            parameters8.Value = ReportIDs.Rows(6).Item("ID")
            parameters1(6) = parameters8

            Dim parameters9 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters9.Name = "IDD"
            parameters9.Value = ReportIDs.Rows(1).Item("ID")
            parameters1(7) = parameters9

            Dim parameters10 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters10.Name = "IDR"
            parameters10.Value = ReportIDs.Rows(8).Item("ID")
            parameters1(8) = parameters10

            Dim parameters11 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters11.Name = "IDM"
            parameters11.Value = Meds
            parameters1(9) = parameters11

            If Coded = True Then
                SQL = "SELECT DISTINCT B.ID from RNVisits_processed A INNER JOIN ScheduleOfVisits B ON A.MatchedToRNVisitID=B.MasterRNVisitIDCreated where A.MySQL_RNVisitID=@RNVisitID "
                ID = Clinical_QueryDB_SingleValue(SQL, New SqlParameter("@RNVisitID", If(MySqlRN, "")))
                If ID Is Nothing Then ID = 0
                Dim parameters12 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters12.Name = "IDC"
                parameters12.Value = "1"
                parameters1(10) = parameters12

                Dim parameters13 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters13.Name = "SID"
                parameters13.Value = ID
                parameters1(11) = parameters13
            Else

                Dim parameters12 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters12.Name = "IDC"
                parameters12.Value = "0"
                parameters1(10) = parameters12
            End If

            ' Prepare report parameter.
            rs.SetExecutionParameters(execHeader, trustedUserHeader, parameters1, "en-us", execInfo)

            '' Render the report
            Dim Extension As String = Nothing, MimeType As String = Nothing, Encoding As String = Nothing, Warnings() As CreatePdfForm.ReportExecution.Warning = Nothing, StreamIDs() As String = Nothing
            Dim format As String = "PDF"
            Dim strDeviceInfo As String = Nothing
            Dim results() As Byte
            rs.Render(execHeader, Nothing, format, strDeviceInfo, results, Extension, MimeType, Encoding, Warnings, StreamIDs)


            Using fs As FileStream = File.Create(FileLocation)
                fs.Write(results, 0, results.Length)
            End Using
        Catch ex As Exception
            Dim err As New ErrorLog()
            err.LogError("ServerReport", If(ex.InnerException Is Nothing, "", ex.InnerException.ToString()) & " " & ex.Message, "SYSTEM/CreateFormClass")
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Renders the current HA layout, which ProcessPremierForms chooses when the scheduled form's
    ''' definition ID is at or above its threshold. It expects ten ReportIDs rows, indexes 0 to 9.
    ''' It sends IDD1 from row 9 in both coded and plain runs.
    ''' </summary>
    Function ServerReportExecution_New(ByVal Form As String, ByVal MySqlRN As String, ByVal ReportIDs As DataTable, ByVal Meds As String, ByVal DeviceInitiated As Boolean, ByVal FileLocation As String, ByVal Coded As Boolean) As Boolean
        Dim argCount As Integer = 0
        Dim rLocation As String = ""
        Dim SQL As String = ""
        Dim ID As String = "0"
        ' The coded run sends thirteen parameters in slots 0 to 12: nine row-based values, IDM,
        ' IDC, SID and IDD1. The plain run drops SID and fills slots 0 to 11.
        If Coded = True Then
            argCount = 12
            rLocation = "/Devel/MHC/BP/HAReportCoded"
        Else
            argCount = 11
            rLocation = "/Devel/MHC/BP/HAReport"
        End If

        If Meds = "" Then
            Meds = "1"
        End If

        Dim basicBinding As BasicHttpBinding = New BasicHttpBinding
        basicBinding.Security.Mode = BasicHttpSecurityMode.TransportCredentialOnly
        basicBinding.Security.Transport.ClientCredentialType =
            HttpClientCredentialType.Ntlm
        basicBinding.SendTimeout = New System.TimeSpan(0, 10, 0)
        ' Create a new endpoint address.
        Dim endpointAddress As EndpointAddress = New _
            EndpointAddress("http://clinical-sql.example/ReportServer/ReportExecution2005.asmx")

        'Setting for large text
        basicBinding.MaxReceivedMessageSize = Int32.MaxValue
        basicBinding.MaxBufferSize = Int32.MaxValue

        Try
            ' Create a session and set the credentials
            Dim rs As New CreatePdfForm.ReportExecution.ReportExecutionServiceSoapClient(basicBinding, endpointAddress)
            rs.ClientCredentials.Windows.AllowedImpersonationLevel =
                TokenImpersonationLevel.Impersonation
            rs.ChannelFactory.Credentials.Windows.ClientCredential =
                 CredentialCache.DefaultNetworkCredentials
            rs.ClientCredentials.UserName.UserName = Environment.UserName

            '' Load the report
            Dim execInfo = New CreatePdfForm.ReportExecution.ExecutionInfo()
            Dim execHeader As CreatePdfForm.ReportExecution.ExecutionHeader
            Dim trustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader = New CreatePdfForm.ReportExecution.TrustedUserHeader()
            Dim serInfo As CreatePdfForm.ReportExecution.ServerInfoHeader = New CreatePdfForm.ReportExecution.ServerInfoHeader()

            execHeader = New CreatePdfForm.ReportExecution.ExecutionHeader()
            rs.LoadReport(trustedUserHeader, rLocation, Nothing, serInfo, execInfo)
            execHeader.ExecutionID = execInfo.ExecutionID

            '' Prepare report parameter.
            '' Set the parameters for each subreport
            Dim parameters1(argCount) As CreatePdfForm.ReportExecution.ParameterValue

            Dim parameters2 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters2.Name = "ID"
            parameters2.Value = ReportIDs.Rows(0).Item("ID")
            parameters1(0) = parameters2

            ' Compared with the older variants, every section except IDD is read one row earlier.
            ' The mapping is: 0 ID, 1 IDMM, 2 IDPHQ, 3 IDPA, 4 IDRS, 5 IDFRAL, 6 IDFS, 7 IDR and 8
            ' IDD, with IDD1 taken from row 9 below.
            Dim parameters3 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters3.Name = "IDRS"
            parameters3.Value = ReportIDs.Rows(4).Item("ID")
            parameters1(1) = parameters3

            Dim parameters4 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters4.Name = "IDPA"
            parameters4.Value = ReportIDs.Rows(3).Item("ID")
            parameters1(2) = parameters4

            Dim parameters5 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters5.Name = "IDMM"
            parameters5.Value = ReportIDs.Rows(1).Item("ID")
            parameters1(3) = parameters5

            Dim parameters6 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters6.Name = "IDPHQ"
            parameters6.Value = ReportIDs.Rows(2).Item("ID")
            parameters1(4) = parameters6

            Dim parameters7 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters7.Name = "IDFS"
            parameters7.Value = ReportIDs.Rows(6).Item("ID")
            parameters1(5) = parameters7

            Dim parameters8 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters8.Name = "IDFRAL"
            parameters8.Value = ReportIDs.Rows(5).Item("ID")
            parameters1(6) = parameters8

            Dim parameters9 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters9.Name = "IDD"
            parameters9.Value = ReportIDs.Rows(8).Item("ID")
            parameters1(7) = parameters9

            Dim parameters10 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters10.Name = "IDR"
            parameters10.Value = ReportIDs.Rows(7).Item("ID")
            parameters1(8) = parameters10

            Dim parameters11 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            parameters11.Name = "IDM"
            parameters11.Value = Meds
            parameters1(9) = parameters11

            If Coded = True Then
                SQL = "SELECT DISTINCT B.ID from RNVisits_processed A INNER JOIN ScheduleOfVisits B ON A.MatchedToRNVisitID=B.MasterRNVisitIDCreated where A.MySQL_RNVisitID=@RNVisitID "
                ID = Clinical_QueryDB_SingleValue(SQL, New SqlParameter("@RNVisitID", If(MySqlRN, "")))
                If ID Is Nothing Then ID = 0
                Dim parameters12 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                ' IDD1 goes in the last slot: 12 when coded and 11 otherwise. This keeps IDC at 10
                ' in both runs and SID at 11 in the coded run, matching the older variants.
                parameters12.Name = "IDD1"
                parameters12.Value = ReportIDs.Rows(9).Item("ID")
                parameters1(12) = parameters12

                Dim parameters13 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters13.Name = "IDC"
                parameters13.Value = "1"
                parameters1(10) = parameters13

                Dim parameters14 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters14.Name = "SID"
                parameters14.Value = ID
                parameters1(11) = parameters14
            Else

                Dim parameters12 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters12.Name = "IDD1"
                parameters12.Value = ReportIDs.Rows(9).Item("ID")
                parameters1(11) = parameters12

                Dim parameters13 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
                parameters13.Name = "IDC"
                parameters13.Value = "0"
                parameters1(10) = parameters13
            End If

            ' Prepare report parameter.
            rs.SetExecutionParameters(execHeader, trustedUserHeader, parameters1, "en-us", execInfo)

            '' Render the report
            Dim Extension As String = Nothing, MimeType As String = Nothing, Encoding As String = Nothing, Warnings() As CreatePdfForm.ReportExecution.Warning = Nothing, StreamIDs() As String = Nothing
            Dim format As String = "PDF"
            Dim strDeviceInfo As String = Nothing
            Dim results() As Byte
            rs.Render(execHeader, Nothing, format, strDeviceInfo, results, Extension, MimeType, Encoding, Warnings, StreamIDs)


            Using fs As FileStream = File.Create(FileLocation)
                fs.Write(results, 0, results.Length)
            End Using
        Catch ex As Exception
            Dim err As New ErrorLog()
            err.LogError("ServerReport", If(ex.InnerException Is Nothing, "", ex.InnerException.ToString()) & " " & ex.Message, "SYSTEM/CreateFormClass")
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Renders a transitional-care report whose folder and parameter set depend on VisitType: "1"
    ''' is initial, "2" follow-up, and any other value discharge. The initial form reads eight
    ''' ReportIDs rows and makes one extra database lookup to decide IDL. Follow-up and discharge
    ''' read the same five rows with the same mapping.
    ''' </summary>
    Function ServerReportExecution_TCM(ByVal Form As String, ByVal MySqlRN As String, ByVal ReportIDs As DataTable, ByVal Meds As String, ByVal DeviceInitiated As Boolean, ByVal FileLocation As String, ByVal VisitType As String) As Boolean
        Dim argCount As Integer = 0
        Dim rLocation As String = ""
        Dim SQL As String = ""
        ' A VisitType other than "1" or "2", including an empty one, gets the discharge report.
        If VisitType = "1" Then
            argCount = 12
            rLocation = "/Devel/MHC/TCM/INITIAL/HAReport"
        ElseIf VisitType = "2" Then
            argCount = 11
            rLocation = "/Devel/MHC/TCM/FOLLOWUP/HAReport"
        Else
            argCount = 11
            rLocation = "/Devel/MHC/TCM/DISCHARGE/HAReport"
        End If

        If Meds = "" Then
            Meds = "1"
        End If

        Dim basicBinding As BasicHttpBinding = New BasicHttpBinding
        basicBinding.Security.Mode = BasicHttpSecurityMode.TransportCredentialOnly
        basicBinding.Security.Transport.ClientCredentialType =
            HttpClientCredentialType.Ntlm
        basicBinding.SendTimeout = New System.TimeSpan(0, 10, 0)
        ' Create a new endpoint address.
        Dim endpointAddress As EndpointAddress = New _
            EndpointAddress("http://clinical-sql.example/ReportServer/ReportExecution2005.asmx")

        'Setting for large text
        basicBinding.MaxReceivedMessageSize = Int32.MaxValue
        basicBinding.MaxBufferSize = Int32.MaxValue

        Try
            ' Create a session and set the credentials
            Dim rs As New CreatePdfForm.ReportExecution.ReportExecutionServiceSoapClient(basicBinding, endpointAddress)
            rs.ClientCredentials.Windows.AllowedImpersonationLevel =
                TokenImpersonationLevel.Impersonation
            rs.ChannelFactory.Credentials.Windows.ClientCredential =
                 CredentialCache.DefaultNetworkCredentials
            rs.ClientCredentials.UserName.UserName = Environment.UserName

            '' Load the report
            Dim execInfo = New CreatePdfForm.ReportExecution.ExecutionInfo()
            Dim execHeader As CreatePdfForm.ReportExecution.ExecutionHeader
            Dim trustedUserHeader As CreatePdfForm.ReportExecution.TrustedUserHeader = New CreatePdfForm.ReportExecution.TrustedUserHeader()
            Dim serInfo As CreatePdfForm.ReportExecution.ServerInfoHeader = New CreatePdfForm.ReportExecution.ServerInfoHeader()

            execHeader = New CreatePdfForm.ReportExecution.ExecutionHeader()
            rs.LoadReport(trustedUserHeader, rLocation, Nothing, serInfo, execInfo)
            execHeader.ExecutionID = execInfo.ExecutionID

            '' Prepare report parameter.
            '' Set the parameters for each subreport
            Dim parameters1(argCount) As CreatePdfForm.ReportExecution.ParameterValue



            ' All the ParameterValue objects are created before the branch, and each branch fills
            ' only the ones it needs. The server matches each parameter by its Name rather than by
            ' its position in the array.
            Dim parameters2 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            Dim parameters3 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            Dim parameters4 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            Dim parameters5 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            Dim parameters6 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            Dim parameters7 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            Dim parameters8 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            Dim parameters9 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            Dim parameters10 As CreatePdfForm.ReportExecution.ParameterValue = New CreatePdfForm.ReportExecution.ParameterValue()
            ' Initial-visit rows map as follows: 0 ID, 1 IDTP, 2 IDFRAL, 3 IDHM, 4 IDMH, 5 IDMM, 6
            ' IDPA, and 7 IDL when IDL applies.
            If VisitType = "1" Then
                parameters2.Name = "ID"
                parameters2.Value = ReportIDs.Rows(0).Item("ID")
                parameters1(0) = parameters2

                parameters3.Name = "IDPA"
                parameters3.Value = ReportIDs.Rows(6).Item("ID")
                parameters1(1) = parameters3

                parameters4.Name = "IDMM"
                parameters4.Value = ReportIDs.Rows(5).Item("ID")
                parameters1(2) = parameters4


                ' Meds goes out as IDM in slot 4 for every visit type, after the empty-to-"1"
                ' default applied above.
                parameters6.Name = "IDM"
                parameters6.Value = Meds
                parameters1(4) = parameters6

                parameters7.Name = "IDTP"
                parameters7.Value = ReportIDs.Rows(1).Item("ID")
                parameters1(5) = parameters7

                parameters8.Name = "IDMH"
                parameters8.Value = ReportIDs.Rows(4).Item("ID")
                parameters1(7) = parameters8

                parameters9.Name = "IDHM"
                parameters9.Value = ReportIDs.Rows(3).Item("ID")
                parameters1(6) = parameters9

                parameters5.Name = "IDFRAL"
                parameters5.Value = ReportIDs.Rows(2).Item("ID")
                parameters1(3) = parameters5
                ' Looks up the 'was_patient_recently_admitted' answer on the scheduled form whose
                ' ID is the IDMH value just read from row 4. The search is limited to fields of
                ' the form definition used by Forms ID 116.
                SQL = "select Value from ScheduleOfVisits_Forms_data where  ScheduleOfVisits_FormID in(@FormID)  and FormsDefinitionsFieldID iN( select ID from Forms_definitions_fields where FormDefinitionID in(select FormDefinitionID from Forms where ID in(116)) and MySQL_ZCElement_Name in('was_patient_recently_admitted') ) "
                ' Only an answer equal to "yes" passes row 7's ID as IDL. A "no", no row (Nothing)
                ' or a failed query (an empty string) sends -1 instead, and row 7 is then never
                ' read. A five-row table therefore works for the initial visit only when the
                ' answer is not "yes".
                If Clinical_QueryDB_SingleValue(SQL, New SqlParameter("@FormID", parameters8.Value)) = "yes" Then
                    parameters10.Name = "IDL"
                    parameters10.Value = ReportIDs.Rows(7).Item("ID")
                    parameters1(8) = parameters10
                Else
                    parameters10.Name = "IDL"
                    parameters10.Value = -1
                    parameters1(8) = parameters10
                End If
            ElseIf VisitType = "2" Then
                ' Follow-up and discharge share one mapping: 0 ID, 1 IDPA, 2 IDMM, 3 IDMH and 4
                ' IDTP. IDFRAL, IDHM and IDL are not sent for these.
                parameters2.Name = "ID"
                parameters2.Value = ReportIDs.Rows(0).Item("ID")
                parameters1(0) = parameters2

                parameters3.Name = "IDPA"
                parameters3.Value = ReportIDs.Rows(1).Item("ID")
                parameters1(1) = parameters3

                parameters4.Name = "IDMM"
                parameters4.Value = ReportIDs.Rows(2).Item("ID")
                parameters1(2) = parameters4

                parameters6.Name = "IDM"
                parameters6.Value = Meds
                parameters1(4) = parameters6

                parameters7.Name = "IDTP"
                parameters7.Value = ReportIDs.Rows(4).Item("ID")
                parameters1(5) = parameters7

                parameters8.Name = "IDMH"
                parameters8.Value = ReportIDs.Rows(3).Item("ID")
                parameters1(7) = parameters8
            Else
                parameters2.Name = "ID"
                parameters2.Value = ReportIDs.Rows(0).Item("ID")
                parameters1(0) = parameters2

                parameters3.Name = "IDPA"
                parameters3.Value = ReportIDs.Rows(1).Item("ID")
                parameters1(1) = parameters3

                parameters4.Name = "IDMM"
                parameters4.Value = ReportIDs.Rows(2).Item("ID")
                parameters1(2) = parameters4

                parameters6.Name = "IDM"
                parameters6.Value = Meds
                parameters1(4) = parameters6

                parameters7.Name = "IDTP"
                parameters7.Value = ReportIDs.Rows(4).Item("ID")
                parameters1(5) = parameters7

                parameters8.Name = "IDMH"
                parameters8.Value = ReportIDs.Rows(3).Item("ID")
                parameters1(7) = parameters8
            End If

            ' Prepare report parameter.
            rs.SetExecutionParameters(execHeader, trustedUserHeader, parameters1, "en-us", execInfo)

            '' Render the report
            Dim Extension As String = Nothing, MimeType As String = Nothing, Encoding As String = Nothing, Warnings() As CreatePdfForm.ReportExecution.Warning = Nothing, StreamIDs() As String = Nothing
            Dim format As String = "PDF"
            Dim strDeviceInfo As String = Nothing
            Dim results() As Byte
            rs.Render(execHeader, Nothing, format, strDeviceInfo, results, Extension, MimeType, Encoding, Warnings, StreamIDs)


            ' The PDF is written only after Render has returned every byte, so a render failure
            ' leaves any existing file at FileLocation as it was.
            Using fs As FileStream = File.Create(FileLocation)
                fs.Write(results, 0, results.Length)
            End Using
        Catch ex As Exception
            Dim err As New ErrorLog()
            err.LogError("ServerReport", If(ex.InnerException Is Nothing, "", ex.InnerException.ToString()) & " " & ex.Message, "SYSTEM/CreateFormClass")
            Return False
        End Try

        Return True

    End Function
#End Region

    ''' <summary>
    ''' Renders the SWH referral. It reads the iForm row by ID, copies every column as text into one
    ''' IFormDS.SWH row, and renders SWH.rdlc from the program's startup folder into a PDF at
    ''' FileLocation. Query or render errors are logged and return False.
    ''' </summary>
    Function SWHReferral(ByVal ID As String, ByVal FileLocation As String) As Boolean

        Dim IDT As DataTable
        ' Rows whose MODIFIED_DEVICE_ID is 'api' are filtered out. In SQL a NULL device ID also
        ' fails the <> test, so those rows are skipped too. Of up to 1000 rows returned, only the
        ' first is used.
        Dim SQL As String = "select   ID,name_please_print_your_first_and_last_name,citystatezip,address,dob, gender,phone, language_spoken,medicaid_number,medicare, ss,emergency_contact_number,relationship,telephone, current_service_in_the_home,if_yes_vendor,pcp_name_optional,referring_agent_name,signature,referral_organization,referral_telephone,referral_name,referral_address,ref_email,referral_fax,ref_date from _data2_swh_referral_form where MODIFIED_DEVICE_ID <> 'api' and ID = @ID limit 1000"

        Try
            ' iForm_QueryDB rethrows connection and query errors, so a database failure ends up in
            ' this method's Catch and returns False.
            IDT = iForm_QueryDB(SQL, New MySqlParameter("@ID", ID))
            ' When there is no row, rendering is skipped and the method still returns True with no
            ' file written.
            If IDT.Rows.Count > 0 Then
                Dim row As DataRow = IDT.Rows(0)
                Dim dts As New IFormDS
                ' DBNull columns become "" through ToString, so missing answers render blank
                ' instead of failing. The arguments are positional and must follow the column
                ' order of the SWH table in IFormDS.
                dts.SWH.AddSWHRow(row("ID").ToString, row("name_please_print_your_first_and_last_name").ToString, row("citystatezip").ToString, row("address").ToString, row("dob").ToString, row("gender").ToString, row("phone").ToString, row("language_spoken").ToString, row("medicaid_number").ToString, row("medicare").ToString _
                , row("ss").ToString, row("emergency_contact_number").ToString, row("relationship").ToString, row("telephone").ToString, row("current_service_in_the_home").ToString, row("if_yes_vendor").ToString, row("pcp_name_optional").ToString, row("referring_agent_name").ToString, row("signature").ToString, row("referral_organization").ToString, row("referral_telephone").ToString _
                , row("referral_name").ToString, row("referral_address").ToString, row("ref_email").ToString, row("referral_fax").ToString, row("ref_date").ToString)

                ' ToList over the typed table uses System.Linq. The name "SWHDataSet" must match
                ' the dataset name inside SWH.rdlc; if no source with that name is supplied,
                ' rendering fails.
                Dim rptDS As New ReportDataSource("SWHDataSet", dts.SWH.ToList)

                ' A ReportViewer control is created only to reach its LocalReport.
                ' EnableExternalImages lets the template display images it references by path or
                ' URL.
                Dim localReport As New Microsoft.Reporting.WebForms.ReportViewer()
                localReport.LocalReport.EnableExternalImages = True
                localReport.LocalReport.DataSources.Clear()

                ' StartupPath is the folder of the running executable, so SWH.rdlc has to be
                ' deployed next to it.
                localReport.LocalReport.ReportPath = System.Windows.Forms.Application.StartupPath & "\SWH.rdlc"
                localReport.LocalReport.DataSources.Add(rptDS)
                localReport.LocalReport.Refresh()
                Dim Warnings As Microsoft.Reporting.WebForms.Warning()
                Dim StreamIds As String()
                ' Rendering happens in memory, and the PDF is written only after the full byte
                ' array exists. The warnings and stream IDs are returned but not inspected.
                Dim results As Byte() = localReport.LocalReport.Render("PDF", Nothing, Nothing, Nothing, Nothing, StreamIds, Warnings)

                Using fs As FileStream = File.Create(FileLocation)
                    fs.Write(results, 0, results.Length)
                End Using
            End If
        Catch ex As Exception
            Dim err As New ErrorLog()
            err.LogError("SWHReferral", If(ex.InnerException Is Nothing, "", ex.InnerException.ToString()) & " " & ex.Message, "SYSTEM/CreateFormClass")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Renders one SydaVex referral through a local template. With no matching row it returns
    ''' True without writing a file.
    ''' </summary>
    Function SydaVexReferral(ByVal ID As String, ByVal FileLocation As String)

        Dim IDT As DataTable
        Dim SQL As String = "SELECT ID,consumer_last_name, consumer_first_name, user_name, referral_date, ref_name, ref_referring_agencyorganization, ref_telephone, ref_email, middle_initial, address, city, state_state,zip_code, date_of_birth_must_be_21_for_mltc_only, primary_care_provider, gender, ec_last_name, ec_first_name, ec_relationship,contact_phone_number, pcp_telephone,please_select_insurance, medicaid_no, medicare_no, current_services, consumer_location, other_comments, consumer_language, consumer_aware,consumer_phone, social_security_, living_with, other_insurance_if_applicable, pcp_email_address, lic, pcp, npi, what_are_the_consumers_conditions,does_the_consumer_require_assistance, what_is_the_consumer_requesting, is_the_consumer_currently_receiving_home_care_services, from_where, hc_phone,contract_information, hc_contact_person, apt_number FROM _data2_sydavex_referral where MODIFIED_DEVICE_ID <> 'api' and ID = @ID limit 1000"
        Try
            ' The ID is bound as a MySQL parameter. A connection or query error is rethrown by
            ' iForm_QueryDB and handled by this method's Catch.
            IDT = iForm_QueryDB(SQL, New MySqlParameter("@ID", ID))
            If IDT.Rows.Count > 0 Then
                Dim row As DataRow = IDT.Rows(0)
                Dim dts As New IFormDS
                ' referral_date and the birth date go through Convert.ToDateTime, so a NULL in
                ' either throws InvalidCastException and the method returns False.
                ' ToShortDateString formats with the current culture. contact_phone_number is
                ' passed last, after apt_number, because the arguments follow the SydaVex table's
                ' column order rather than the SELECT list.
                dts.SydaVex.AddSydaVexRow(row("ID").ToString, row("consumer_last_name").ToString, row("consumer_first_name").ToString, row("user_name").ToString, Convert.ToDateTime(row("referral_date")).ToShortDateString, row("ref_name").ToString, row("ref_referring_agencyorganization").ToString, row("ref_telephone").ToString, row("ref_email").ToString, row("middle_initial").ToString, row("address").ToString, row("city").ToString, row("state_state").ToString, row("zip_code").ToString, Convert.ToDateTime(row("date_of_birth_must_be_21_for_mltc_only")).ToShortDateString, row("primary_care_provider").ToString, row("gender").ToString, row("ec_last_name").ToString, row("ec_first_name").ToString, row("ec_relationship").ToString, row("pcp_telephone").ToString, row("please_select_insurance").ToString, row("medicaid_no").ToString, row("medicare_no").ToString, row("current_services").ToString, row("consumer_location").ToString, row("other_comments").ToString, row("consumer_language").ToString, row("consumer_aware").ToString, row("consumer_phone").ToString, row("social_security_").ToString, row("living_with").ToString, row("other_insurance_if_applicable").ToString, row("pcp_email_address").ToString, row("lic").ToString, row("pcp").ToString, row("npi").ToString, row("what_are_the_consumers_conditions").ToString, row("does_the_consumer_require_assistance").ToString, row("what_is_the_consumer_requesting").ToString, row("is_the_consumer_currently_receiving_home_care_services").ToString, row("from_where").ToString, row("hc_phone").ToString, row("contract_information").ToString, row("hc_contact_person").ToString, row("apt_number").ToString, row("contact_phone_number").ToString)

                ' The data source name must match the dataset name inside SydaVex.rdlc exactly
                ' as spelled.
                Dim rptDS As New ReportDataSource("AplhaCareDS", dts.SydaVex.ToList)

                Dim localReport As New Microsoft.Reporting.WebForms.ReportViewer()
                localReport.LocalReport.EnableExternalImages = True
                localReport.LocalReport.DataSources.Clear()
                ' The template is loaded from this fixed path, so it does not depend on where the
                ' executable runs.
                localReport.LocalReport.ReportPath = "U:\\Shared Applications\\CreatePdfForm\\CreatePdfForm\\SydaVex.rdlc"
                localReport.LocalReport.DataSources.Add(rptDS)
                localReport.LocalReport.Refresh()
                Dim Warnings As Microsoft.Reporting.WebForms.Warning()
                Dim StreamIds As String()
                Dim results As Byte() = localReport.LocalReport.Render("PDF", Nothing, Nothing, Nothing, Nothing, StreamIds, Warnings)

                Using fs As FileStream = File.Create(FileLocation)
                    fs.Write(results, 0, results.Length)
                End Using
            End If
        Catch ex As Exception
            Dim err As New ErrorLog()
            ' Errors from this method are logged under the source name "AlphaReferral".
            err.LogError("AlphaReferral", If(ex.InnerException Is Nothing, "", ex.InnerException.ToString()) & " " & ex.Message, "SYSTEM/CreateFormClass")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Renders the Premier referral from the fixed-path Premier.rdlc. Only the birth date is
    ''' converted to a date. Every other field, including visit_date and the appointment and
    ''' facility dates, passes through as raw text.
    ''' </summary>
    Function PremierReferral(ByVal ID As String, ByVal FileLocation As String)

        Dim IDT As DataTable
        Dim SQL As String = "SELECT ID,last_name, middle_initial, first_name, address, city, telephone, date_of_birth_must_be_21_for_mltc_only, gender, ec_last_name, ec_first_name, ec_relationship, ec_telephone_home, ec_telephone_work, ec_telephone_cell,medicaid_no, medicare_no, physician_first_name, pcp_address, pcp_city, pcp_telephone, please_select_insurance, fax_number, email_address, user_name, client_last_name, client_first_name,visit_date, delivery_type, email, pcp_state, zip_code, pcp_zip_code1, state_state, marital_status, alt_telephone, ss, medicare_managed_care, medicaid_managed_care, address__zip,is_same_as_primary_md,physician_last_name,npi,lic, dr_telephone, dr_fax, communityprimary_md, dr_community_telephone, dr_community_fax, reason_for_homecare, reason_for_homecare_other, diagnosis_w_codes_if_known,facility__admit_date, last_md_appt, facility_pending_dc_date, next_md_appt, office_contact_or_case_mgr, telephone_number, other_instructions FROM _data2_premier_referral where MODIFIED_DEVICE_ID <> 'api' and ID = @ID limit 1000"
        Try
            IDT = iForm_QueryDB(SQL, New MySqlParameter("@ID", ID))
            If IDT.Rows.Count > 0 Then
                Dim row As DataRow = IDT.Rows(0)
                Dim dts As New IFormDS
                ' reason_for_homecare appears before reason_for_homecare_other in the SELECT list
                ' but is passed last, because the positional order follows the Premier table's
                ' columns. A NULL birth date throws here, and the method returns False.
                dts.Premier.AddPremierRow(row("ID").ToString, row("last_name").ToString, row("middle_initial").ToString, row("first_name").ToString, row("address").ToString, row("city").ToString, row("telephone").ToString, Convert.ToDateTime(row("date_of_birth_must_be_21_for_mltc_only")).ToShortDateString, row("gender").ToString, row("ec_last_name").ToString, row("ec_first_name").ToString, row("ec_relationship").ToString, row("ec_telephone_home").ToString, row("ec_telephone_work").ToString, row("ec_telephone_cell").ToString, row("medicaid_no").ToString, row("medicare_no").ToString, row("physician_first_name").ToString, row("pcp_address").ToString, row("pcp_city").ToString, row("pcp_telephone").ToString, row("please_select_insurance").ToString, row("fax_number").ToString, row("email_address").ToString, row("user_name").ToString, row("client_last_name").ToString, row("client_first_name").ToString, row("visit_date").ToString, row("delivery_type").ToString, row("email").ToString, row("pcp_state").ToString, row("zip_code").ToString, row("pcp_zip_code1").ToString, row("state_state").ToString, row("marital_status").ToString, row("alt_telephone").ToString, row("ss").ToString, row("medicare_managed_care").ToString, row("medicaid_managed_care").ToString, row("address__zip").ToString, row("is_same_as_primary_md").ToString, row("physician_last_name").ToString, row("npi").ToString, row("lic").ToString, row("dr_telephone").ToString, row("dr_fax").ToString, row("communityprimary_md").ToString, row("dr_community_telephone").ToString, row("dr_community_fax").ToString, row("reason_for_homecare_other").ToString, row("diagnosis_w_codes_if_known").ToString, row("facility__admit_date").ToString, row("last_md_appt").ToString, row("facility_pending_dc_date").ToString, row("next_md_appt").ToString, row("office_contact_or_case_mgr").ToString, row("telephone_number").ToString, row("other_instructions").ToString, row("reason_for_homecare").ToString)

                ' "PremierDataSet" must match the dataset name defined in Premier.rdlc.
                Dim rptDS As New ReportDataSource("PremierDataSet", dts.Premier.ToList)

                Dim localReport As New Microsoft.Reporting.WebForms.ReportViewer()
                localReport.LocalReport.EnableExternalImages = True
                localReport.LocalReport.DataSources.Clear()
                ' Like SydaVex, this template comes from a fixed U: drive path rather than the
                ' startup folder.
                localReport.LocalReport.ReportPath = "U:\\Shared Applications\\CreatePdfForm\\CreatePdfForm\\Premier.rdlc"
                localReport.LocalReport.DataSources.Add(rptDS)
                localReport.LocalReport.Refresh()
                Dim Warnings As Microsoft.Reporting.WebForms.Warning()
                Dim StreamIds As String()
                Dim results As Byte() = localReport.LocalReport.Render("PDF", Nothing, Nothing, Nothing, Nothing, StreamIds, Warnings)

                Using fs As FileStream = File.Create(FileLocation)
                    fs.Write(results, 0, results.Length)
                End Using
            End If
        Catch ex As Exception
            Dim err As New ErrorLog()
            err.LogError("PremierReferral", If(ex.InnerException Is Nothing, "", ex.InnerException.ToString()) & " " & ex.Message, "SYSTEM/CreateFormClass")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Renders the ElderServe referral from ElderServe.rdlc in the startup folder. The single-row
    ''' and error handling match SWHReferral.
    ''' </summary>
    Function ElderServeReferral(ByVal ID As String, ByVal FileLocation As String)

        Dim IDT As DataTable
        Dim SQL As String = "SELECT ID, referral_date, staff_name, referral_source, member_name, member_id, member_address, income, member_email, member_dob, ethnicity, medicaid, medicare, em_name, caregiver_name, care_address, next_of_kin, member_phone, sex, ref_email, marital_status, primary_language_spoken, understands_english, ss, lives_with, em_phone, care_phone, delivery_type, email_address, other_insurance, relationship, insurance_other, em_address, em_email  FROM _data2_elderserve_referral where MODIFIED_DEVICE_ID <> 'api' and ID = @ID limit 1000"
        Try
            IDT = iForm_QueryDB(SQL, New MySqlParameter("@ID", ID))
            If IDT.Rows.Count > 0 Then
                Dim row As DataRow = IDT.Rows(0)
                Dim dts As New IFormDS
                ' referral_date is converted with Convert.ToDateTime, so a NULL there makes the
                ' render fail. income is passed as the raw column object, so how it converts
                ' depends on the parameter type of the Elder row. member_dob stays as text.
                dts.Elder.AddElderRow(row("ID").ToString, Convert.ToDateTime(row("referral_date")).ToShortDateString, row("staff_name").ToString, row("referral_source").ToString, row("member_name").ToString, row("member_id").ToString, row("member_address").ToString, row("income"), row("member_email").ToString, row("member_dob").ToString, row("ethnicity").ToString, row("medicaid").ToString, row("medicare").ToString, row("em_name").ToString, row("caregiver_name").ToString, row("care_address").ToString, row("next_of_kin").ToString, row("member_phone").ToString, row("sex").ToString, row("ref_email").ToString, row("marital_status").ToString, row("primary_language_spoken").ToString, row("understands_english").ToString, row("ss").ToString, row("lives_with").ToString, row("em_phone").ToString, row("care_phone").ToString, row("delivery_type").ToString, row("email_address").ToString, row("other_insurance").ToString, row("relationship").ToString, row("insurance_other").ToString, row("em_address").ToString, row("em_email").ToString)

                ' The data source is named "ElderServe", which must match the dataset name in
                ' ElderServe.rdlc.
                Dim rptDS As New ReportDataSource("ElderServe", dts.Elder.ToList)

                Dim localReport As New Microsoft.Reporting.WebForms.ReportViewer()
                localReport.LocalReport.EnableExternalImages = True
                localReport.LocalReport.DataSources.Clear()
                localReport.LocalReport.ReportPath = System.Windows.Forms.Application.StartupPath & "\ElderServe.rdlc" 'select the rdlc file name
                localReport.LocalReport.DataSources.Add(rptDS)
                localReport.LocalReport.Refresh()
                Dim Warnings As Microsoft.Reporting.WebForms.Warning()
                Dim StreamIds As String()
                Dim results As Byte() = localReport.LocalReport.Render("PDF", Nothing, Nothing, Nothing, Nothing, StreamIds, Warnings)

                Using fs As FileStream = File.Create(FileLocation)
                    fs.Write(results, 0, results.Length)
                End Using
            End If
        Catch ex As Exception
            Dim err As New ErrorLog()
            err.LogError("ElderServeReferral", If(ex.InnerException Is Nothing, "", ex.InnerException.ToString()) & " " & ex.Message, "SYSTEM/CreateFormClass")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Renders the MHC verification visit. When the record carries a device location, it first
    ''' turns that location into a street address through GetLocation and writes the address back to
    ''' the FormViewer database, then renders. The write-back uses a helper that records errors
    ''' instead of throwing, so a failed update does not stop the PDF.
    ''' </summary>
    Function MHCVerificationVisitForm(ByVal ID As String, ByVal FileLocation As String)
        Dim IDT As DataTable
        Dim Long_Start As String = ""
        Dim Lat_Start As String = ""
        Dim Fulladdress As String = ""
        Dim updSQL As String = ""



        Dim SQL As String = "SELECT  visit_date,form_open_date,nurse_first_name,nurse_last_name,nurse_license_number, " & _
        "patient_first_name,patient_last_name,UPPER(member_medicaid_number_cin_) as member_medicaid_number_cin_, patients_signature, nurses_signature, patients_date_time, " & _
        "is_the_member_available_to_sign_the_forms_, if_not_then_please_describe_the_reason_below,patient_dob, " & _
        "CREATED_LOCATION,MODIFIED_LOCATION " & _
        "FROM _data2_mhc_verification_form where MODIFIED_DEVICE_ID <> 'api' and ID = @ID limit 1000"

        Try
            IDT = iForm_QueryDB(SQL, New MySqlParameter("@ID", ID))
            If IDT.Rows.Count > 0 Then
                Dim row As DataRow = IDT.Rows(0)
                Dim dts As New IFormDS
                ' A location of "Server" or an empty location means no coordinates were captured.
                ' The address and both coordinate fields stay empty, and no web request or
                ' database update is made.
                If row("MODIFIED_LOCATION").ToString = "Server" Or row("MODIFIED_LOCATION").ToString = "" Then
                    Long_Start = ""
                    Lat_Start = ""
                    Fulladdress = ""
                Else
                    ' MODIFIED_LOCATION is split on ':'. For example, "12.5:-45.25" gives
                    ' Long_Start "12.5" and Lat_Start "-45.25". A value with no colon has no
                    ' element 1, so IndexOutOfRangeException is thrown, caught, and the method
                    ' returns False.
                    Long_Start = row("MODIFIED_LOCATION").ToString.Split(":")(0)
                    Lat_Start = row("MODIFIED_LOCATION").ToString.Split(":")(1)
                    ' Long_Start is GetLocation's first argument, so it becomes the first number
                    ' in the latlng query.
                    Fulladdress = GetLocation(Long_Start, Lat_Start)
                    ' GetLocation returns Nothing when it finds no address; that is stored and
                    ' shown as an empty address. Double quotes are removed because the extracted
                    ' text begins with the JSON value's opening quote.
                    Fulladdress = If(Fulladdress, "").Replace("""", "")
                    ' The bracketed column name is SQL Server syntax, and the update targets the
                    ' FormViewer record with the same ID. It runs on every render that has
                    ' coordinates, overwriting any address stored earlier.
                    updSQL = "Update data2_mhc_verification_form SET [Location Address]=@Address where ID=@ID"
                    Clinical_FV_QueryDB_SingleValue(updSQL, New SqlParameter("@Address", Fulladdress), New SqlParameter("@ID", ID))
                End If
                ' An empty patients_date_time is replaced with a fixed placeholder date before
                ' conversion. Both it and form_open_date are then moved back four hours, so 14:30
                ' becomes 10:30. visit_date and patient_dob are used as stored. form_open_date
                ' uses a late-bound Subtract on the column object, so a NULL there throws and the
                ' method returns False.
                dts.MHCVerificationVisit.AddMHCVerificationVisitRow(row("nurse_license_number").ToString, row("member_medicaid_number_cin_").ToString, row("patients_signature").ToString, row("nurses_signature").ToString, Convert.ToDateTime(IIf(row("patients_date_time").ToString = "", "01/01/1900", row("patients_date_time"))).Subtract(New TimeSpan(4, 0, 0)), row("is_the_member_available_to_sign_the_forms_").ToString, row("if_not_then_please_describe_the_reason_below").ToString, IIf(row("CREATED_LOCATION").ToString Is Nothing, "", row("CREATED_LOCATION").ToString), IIf(row("MODIFIED_LOCATION").ToString Is Nothing, "", row("MODIFIED_LOCATION").ToString), row("nurse_first_name").ToString, row("nurse_last_name").ToString _
                                                    , row("patient_first_name").ToString, row("patient_last_name").ToString, Fulladdress, Long_Start, Lat_Start, Convert.ToDateTime(row("patient_dob")), Convert.ToDateTime(row("form_open_date").Subtract(New TimeSpan(4, 0, 0))), Convert.ToDateTime(row("visit_date")))


                ' The data source name must equal the dataset name in MHCVerificationVisit.rdlc.
                Dim rptDS As New ReportDataSource("MHCVerificationVisit", dts.MHCVerificationVisit.ToList)

                Dim localReport As New Microsoft.Reporting.WebForms.ReportViewer()
                localReport.LocalReport.EnableExternalImages = True
                localReport.LocalReport.DataSources.Clear()
                localReport.LocalReport.ReportPath = System.Windows.Forms.Application.StartupPath & "\MHCVerificationVisit.rdlc"
                localReport.LocalReport.DataSources.Add(rptDS)
                localReport.LocalReport.Refresh()
                Dim Warnings As Microsoft.Reporting.WebForms.Warning()
                Dim StreamIds As String()
                Dim results As Byte() = localReport.LocalReport.Render("PDF", Nothing, Nothing, Nothing, Nothing, StreamIds, Warnings)

                ' The file is created only after rendering succeeds. When no row matches, nothing
                ' is written and the method still returns True.
                Using fs As FileStream = File.Create(FileLocation)
                    fs.Write(results, 0, results.Length)
                End Using
            End If


        Catch ex As Exception
            ' The console line includes the inner exception, but the logged entry records only the
            ' message. Inner exception details therefore appear only in console output.
            Console.WriteLine(FileLocation & "                 " & If(ex.InnerException Is Nothing, "", ex.InnerException.ToString) & ex.Message)
            Dim err As New ErrorLog()
            err.LogError("MHCVerificationVisit", " " & ex.Message, "SYSTEM/CreateFormClass")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Follows the same steps as MHCVerificationVisitForm against the UAS table: split the
    ''' location, look up the address, write it back to FormViewer, then render locally. The query
    ''' and the typed row leave out patient_dob, so the UAS row takes one argument fewer.
    ''' </summary>
    Function UASVerificationVisitForm(ByVal ID As String, ByVal FileLocation As String)
        Dim IDT As DataTable
        Dim Long_Start As String = ""
        Dim Lat_Start As String = ""
        Dim Fulladdress As String = ""
        Dim updSQL As String = ""

        Dim SQL As String = "SELECT  visit_date,form_open_date,nurse_first_name,nurse_last_name,nurse_license_number, " &
        "patient_first_name,patient_last_name,UPPER(member_medicaid_number_cin_) as member_medicaid_number_cin_, patients_signature, nurses_signature, patients_date_time, " &
        "is_the_member_available_to_sign_the_forms_, if_not_then_please_describe_the_reason_below, " &
        "CREATED_LOCATION,MODIFIED_LOCATION " &
        "FROM _data2_uas_verification_form where MODIFIED_DEVICE_ID <> 'api' and ID = @ID limit 1000"
        Try
            IDT = iForm_QueryDB(SQL, New MySqlParameter("@ID", ID))
            If IDT.Rows.Count > 0 Then
                Dim row As DataRow = IDT.Rows(0)
                Dim dts As New IFormDS
                ' As in the MHC form, "Server" or an empty location skips both the geocoding
                ' request and the FormViewer update.
                If row("MODIFIED_LOCATION").ToString = "Server" Or row("MODIFIED_LOCATION").ToString = "" Then
                    Long_Start = ""
                    Lat_Start = ""
                    Fulladdress = ""
                Else
                    Long_Start = row("MODIFIED_LOCATION").ToString.Split(":")(0)
                    Lat_Start = row("MODIFIED_LOCATION").ToString.Split(":")(1)
                    Fulladdress = GetLocation(Long_Start, Lat_Start)
                    Fulladdress = If(Fulladdress, "").Replace("""", "")
                    updSQL = "Update data2_uas_verification_form SET [Location Address]=@Address where ID=@ID"
                    ' This address write-back targets the UAS table in FormViewer. Errors go to
                    ' EmailBody and do not stop the render.
                    Clinical_FV_QueryDB_SingleValue(updSQL, New SqlParameter("@Address", Fulladdress), New SqlParameter("@ID", ID))
                End If
                ' The empty-date placeholder and the four-hour shift work as in the MHC form.
                ' visit_date is converted directly, so a NULL there makes the render fail.
                dts.UASVerificationVisit.AddUASVerificationVisitRow(row("nurse_license_number").ToString, row("member_medicaid_number_cin_").ToString, row("patients_signature").ToString, row("nurses_signature").ToString, Convert.ToDateTime(IIf(row("patients_date_time").ToString = "", "01/01/1900", row("patients_date_time"))).Subtract(New TimeSpan(4, 0, 0)), row("is_the_member_available_to_sign_the_forms_").ToString, row("if_not_then_please_describe_the_reason_below").ToString, IIf(row("CREATED_LOCATION").ToString Is Nothing, "", row("CREATED_LOCATION").ToString), IIf(row("MODIFIED_LOCATION").ToString Is Nothing, "", row("MODIFIED_LOCATION").ToString), row("nurse_first_name").ToString, row("nurse_last_name").ToString _
                                                    , row("patient_first_name").ToString, row("patient_last_name").ToString, Fulladdress, Long_Start, Lat_Start, Convert.ToDateTime(row("form_open_date").Subtract(New TimeSpan(4, 0, 0))), Convert.ToDateTime(row("visit_date")))


                Dim rptDS As New ReportDataSource("UASVerificationVisit", dts.UASVerificationVisit.ToList)

                Dim localReport As New Microsoft.Reporting.WebForms.ReportViewer()
                localReport.LocalReport.EnableExternalImages = True
                localReport.LocalReport.DataSources.Clear()
                ' UASVerificationVisit.rdlc is read from the startup folder, and its dataset must
                ' be named "UASVerificationVisit" to match the source above.
                localReport.LocalReport.ReportPath = System.Windows.Forms.Application.StartupPath & "\UASVerificationVisit.rdlc" 'select the rdlc file name
                localReport.LocalReport.DataSources.Add(rptDS)
                localReport.LocalReport.Refresh()
                Dim Warnings As Microsoft.Reporting.WebForms.Warning()
                Dim StreamIds As String()
                Dim results As Byte() = localReport.LocalReport.Render("PDF", Nothing, Nothing, Nothing, Nothing, StreamIds, Warnings)

                Using fs As FileStream = File.Create(FileLocation)
                    fs.Write(results, 0, results.Length)
                End Using
            End If


        Catch ex As Exception
            Console.WriteLine(FileLocation & "                 " & If(ex.InnerException Is Nothing, "", ex.InnerException.ToString) & ex.Message)
            Dim err As New ErrorLog()
            err.LogError("UASVerificationVisit", " " & ex.Message, "SYSTEM/CreateFormClass")
            Return False
        End Try

        Return True
    End Function
    ''' <summary>
    ''' Reverse-geocodes a coordinate pair through the Google Maps Geocoding web service. It cuts
    ''' the first formatted_address out of the JSON text by string search, without parsing the JSON.
    ''' It returns that address with a leading quote and without the trailing ", USA". It returns
    ''' Nothing when the response has no address, lacks ", USA", or any step throws. Errors are
    ''' written only to debug output.
    ''' </summary>
    Private Function GetLocation(ByVal Lat As String, ByVal Longn As String) As String
        ' Step 1: Create HttpWebRequest and its response as HttpWebResponse for a particular URL
        Dim geoRequest As HttpWebRequest
        Dim webResponse As HttpWebResponse = Nothing
        Dim readStream As StreamReader
        Dim ReturnString As String = Nothing
        Dim FinalAddress As String = Nothing

        Try
            ' The two strings are placed in the latlng value in argument order, separated by a
            ' comma.
            geoRequest = DirectCast(WebRequest.Create("http://maps.googleapis.com/maps/api/geocode/json?latlng=" & Lat & "," & Longn & "&sensor=false"), HttpWebRequest)
            ' GetResponse throws WebException for HTTP error statuses. That lands in the Catch,
            ' and the method returns Nothing.
            webResponse = DirectCast(geoRequest.GetResponse(), HttpWebResponse)

            ' Step 2: Get data from the HttpWebResponse.GetResponseStream stream
            readStream = New StreamReader(webResponse.GetResponseStream())

            ' Step 3: Load the stream data into a string using a StreamReader
            ReturnString = readStream.ReadToEnd()
            ' The response is closed right after reading. The Finally closes it again on every
            ' path, including when reading throws.
            webResponse.Close()
            Console.WriteLine(ReturnString)
            ' ZERO_RESULTS is only reported on the console. The address check below then finds
            ' nothing, and the method returns Nothing.
            If ReturnString.Contains("ZERO_RESULTS") Then
                Console.WriteLine("No Address Available")
            End If
            If ReturnString.Contains("formatted_address") Then
                ' IndexOf searches the whole body, so when there are several results the first
                ' formatted_address wins.
                Dim AddressIndex As Integer = ReturnString.IndexOf("formatted_address")
                Dim USAIndex As Integer = ReturnString.IndexOf(", USA")
                ' Skipping 21 characters passes the 17-character key plus the '" : ' that follows
                ' it in the service's formatting, landing on the value's opening quote. For
                ' '"formatted_address" : "<street>, <city>, USA", ...', FromAddress starts at
                ' '"<street>'. FromUSA runs from ', USA' to the end of the body, and removing it
                ' leaves '"<street>, <city>'.
                Dim FromAddress As String = ReturnString.Substring(AddressIndex + 21)
                ' If ", USA" is absent, IndexOf returns -1 and Substring throws
                ' ArgumentOutOfRangeException. Addresses without that suffix therefore come back
                ' as Nothing.
                Dim FromUSA As String = ReturnString.Substring(USAIndex)
                FinalAddress = FromAddress.Replace(FromUSA, "")
                Console.WriteLine(FinalAddress)
            End If

        Catch e As Exception
            Debug.WriteLine("Error: " & e.ToString())
        Finally
            If webResponse IsNot Nothing Then
                webResponse.Close()
            End If
        End Try

        Return FinalAddress
    End Function
    ''' <summary>
    ''' Runs SQL against the iForm MySQL database and returns every row in a new DataTable. A
    ''' connection is opened and closed for each call.
    ''' </summary>
    Shared Function iForm_QueryDB(ByVal SQL As String) As DataTable

        Dim QDT As New DataTable
        ' The connection string is built from the Shared fields on every call, which is why this
        ' method can be Shared.
        Dim setCon As String = "Server=" & iForm_DBServer & ";Port=" & iForm_DBPort & ";Database=" & iForm_DBName & ";uid=" & iForm_DBUser & ";password=" & iForm_DBPass & ""
        Dim con As New MySqlConnection(setCon)
        Dim qcmd As New MySqlCommand(SQL, con)
        Dim da As New MySqlDataAdapter(qcmd)
        Try
            con.Open()
            da.Fill(QDT)
        Catch ex As Exception
            ' Throw with no argument keeps the original stack trace. The Finally still closes the
            ' connection before the exception leaves.
            Throw
        Finally
            con.Close()
        End Try
        Return QDT
    End Function
    ''' <summary>
    ''' Any open or query error is thrown on to the caller, so an empty table means no matching
    ''' row.
    ''' </summary>
    Private Shared Function iForm_QueryDB(ByVal SQL As String, ByVal ParamArray Params() As MySqlParameter) As DataTable

        Dim QDT As New DataTable
        Dim setCon As String = "Server=" & iForm_DBServer & ";Port=" & iForm_DBPort & ";Database=" & iForm_DBName & ";uid=" & iForm_DBUser & ";password=" & iForm_DBPass & ""
        Dim con As New MySqlConnection(setCon)
        Dim qcmd As New MySqlCommand(SQL, con)
        ' The parameters are added exactly as given. A call with none behaves like the plain
        ' overload.
        qcmd.Parameters.AddRange(Params)
        Dim da As New MySqlDataAdapter(qcmd)
        Try
            con.Open()
            da.Fill(QDT)
        Catch ex As Exception
            Throw
        Finally
            con.Close()
        End Try
        Return QDT
    End Function
    ''' <summary>
    ''' Returns the first column of the first row from the Clinical database as a string. It returns
    ''' Nothing when the query yields no rows, and "" when opening or running the query fails. A
    ''' failure is appended to EmailBody instead of being thrown.
    ''' </summary>
    Function Clinical_QueryDB_SingleValue(ByVal SQL As String) As String
        Dim Single_Value As String = ""
        Dim setCon As String = "Server=" & Clinical_DBServer & ";Database=" & Clinical_DBName & ";uid=" & Clinical_DBUser & ";password=" & Clinical_DBPass & ""
        Dim con As New SqlConnection(setCon)
        Dim qcmd As New SqlCommand(SQL, con)
        Try
            con.Open()
            Single_Value = qcmd.ExecuteScalar
        Catch ex As Exception
            ' The SQL text and the full exception are appended with HTML line breaks. Nothing in
            ' this class sends or clears EmailBody.
            EmailBody = EmailBody & "Clinical DB Error<br><br>SQL: " & SQL & "<br><br>Error: " & ex.ToString & "<br>"
        Finally
            con.Close()
        End Try
        Return Single_Value
    End Function
    ''' <summary>
    ''' Works like the overload above but binds the given parameters. A SqlParameter can belong to
    ''' only one command's collection, which is why callers create new ones for every call.
    ''' </summary>
    Private Function Clinical_QueryDB_SingleValue(ByVal SQL As String, ByVal ParamArray Params() As SqlParameter) As String
        Dim Single_Value As String = ""
        Dim setCon As String = "Server=" & Clinical_DBServer & ";Database=" & Clinical_DBName & ";uid=" & Clinical_DBUser & ";password=" & Clinical_DBPass & ""
        Dim con As New SqlConnection(setCon)
        Dim qcmd As New SqlCommand(SQL, con)
        qcmd.Parameters.AddRange(Params)
        Try
            con.Open()
            Single_Value = qcmd.ExecuteScalar
        Catch ex As Exception
            EmailBody = EmailBody & "Clinical DB Error<br><br>SQL: " & SQL & "<br><br>Error: " & ex.ToString & "<br>"
        Finally
            con.Close()
        End Try
        Return Single_Value
    End Function
    ''' <summary>
    ''' FormViewer counterpart of the Clinical helper. It follows the same return and error rules,
    ''' with the connection built from the FV settings.
    ''' </summary>
    Function Clinical_FV_QueryDB_SingleValue(ByVal SQL As String) As String
        Dim Single_Value As String = ""
        Dim setCon As String = "Server=" & FV_DBServer & ";Database=" & FV_DBName & ";uid=" & FV_DBUser & ";password=" & FV_DBPass & ""
        Dim con As New SqlConnection(setCon)
        Dim qcmd As New SqlCommand(SQL, con)
        Try
            con.Open()
            Single_Value = qcmd.ExecuteScalar
        Catch ex As Exception
            EmailBody = EmailBody & "Clinical DB Error<br><br>SQL: " & SQL & "<br><br>Error: " & ex.ToString & "<br>"
        Finally
            con.Close()
        End Try
        Return Single_Value
    End Function
    ''' <summary>
    ''' Used for the address write-backs. An UPDATE returns no result set, so ExecuteScalar yields
    ''' Nothing here, and the callers ignore the return value.
    ''' </summary>
    Private Function Clinical_FV_QueryDB_SingleValue(ByVal SQL As String, ByVal ParamArray Params() As SqlParameter) As String
        Dim Single_Value As String = ""
        Dim setCon As String = "Server=" & FV_DBServer & ";Database=" & FV_DBName & ";uid=" & FV_DBUser & ";password=" & FV_DBPass & ""
        Dim con As New SqlConnection(setCon)
        Dim qcmd As New SqlCommand(SQL, con)
        qcmd.Parameters.AddRange(Params)
        Try
            con.Open()
            Single_Value = qcmd.ExecuteScalar
        Catch ex As Exception
            EmailBody = EmailBody & "Clinical DB Error<br><br>SQL: " & SQL & "<br><br>Error: " & ex.ToString & "<br>"
        Finally
            con.Close()
        End Try
        Return Single_Value
    End Function
End Class
