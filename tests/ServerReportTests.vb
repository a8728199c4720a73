''' <summary>
''' The forms rendered on the report server (its stand-in lists the report path and each
''' parameter it received), and the Clinical lookups that choose the report and its values.
''' </summary>
Public Class ServerReportTests
    ''' <summary>Visit VisitID, matched to RN visit VisitID + 1000; with a schedule, ScheduleOfVisits VisitID + 2000 holds form 95 of that definition.</summary>
    Private Sub Visit(ByVal VisitID As Integer, ByVal FormDefinitionID As Integer, ByVal InsertedOn As Date, ByVal WithSchedule As Boolean)
        ' Deleting first lets a case rerun with the same VisitID. The offsets keep the IDs apart:
        ' for VisitID 51, the RN visit is 1051, the schedule 2051 and its form row 3051. The
        ' schedule rows are cleared even when WithSchedule is False, so a False case never sees a
        ' schedule left by an earlier True case with the same ID.
        Sql("Clinical", "DELETE FROM RNVisits_processed WHERE MySQL_RNVisitID = @p0", VisitID)
        Sql("Clinical", "DELETE FROM ScheduleOfVisits WHERE ID = @p0", VisitID + 2000)
        Sql("Clinical", "DELETE FROM ScheduleOfVisits_Forms WHERE ID = @p0", VisitID + 3000)
        Sql("Clinical", "INSERT INTO RNVisits_processed (MySQL_RNVisitID, MatchedToRNVisitID, InsertedOn) VALUES (@p0, @p1, @p2)", VisitID, VisitID + 1000, InsertedOn)
        If WithSchedule Then
            ' MasterRNVisitIDCreated repeats the VisitID + 1000 stored as MatchedToRNVisitID
            ' above, so the visit row and the schedule row share that value.
            Sql("Clinical", "INSERT INTO ScheduleOfVisits (ID, MasterRNVisitIDCreated) VALUES (@p0, @p1)", VisitID + 2000, VisitID + 1000)
            Sql("Clinical", "INSERT INTO ScheduleOfVisits_Forms (ID, ScheduleOfVisitID, FormID, FormDefinitionID) VALUES (@p0, @p1, 95, @p2)", VisitID + 3000, VisitID + 2000, FormDefinitionID)
        End If
    End Sub

    ''' <summary>
    ''' Ten rows holding "1" through "10". The expected strings show which row each parameter takes;
    ''' for example, IDRS = 6 comes from row 6.
    ''' </summary>
    Private Shared ReadOnly AssessmentIDs As DataTable = ReportIDs("1", "2", "3", "4", "5", "6", "7", "8", "9", "10")

    <Theory>
    <InlineData("q1_trigger_assessment", "", "Report: /Devel/LHCSA/LHCSA IDM = 1 ID = 4711")>
    <InlineData("q1_trigger_assessment", "25", "IDM = 25 ID = 4711")>
    <InlineData("homemaker_service_report", "", "Report: /Devel/Illinois/IllinoisHomeMaker ID = 4711")>
    <InlineData("plan_of_care", "", "Report: /GaldaVo/Clinical Automation/VisitForms/PlanOfCare VisitID = 31")>
    Public Sub VisitFormsSendTheirReportAndIDs(ByVal Form As String, ByVal Meds As String, ByVal Expected As String)
        ' Every case renders visit "31" with one ID row, "4711". The Meds argument appears as IDM:
        ' "25" gives IDM = 25, while an empty Meds gives IDM = 1.
        Assert.Contains(Expected, Render(Form, "31", ReportIDs("4711"), Meds))
    End Sub

    ''' <summary>The initial visit sends row 7 as IDL only when the IDMH form answers "yes" to was_patient_recently_admitted.</summary>
    <Theory>
    <InlineData("mhc_trans_care_initial_record", "yes", "Report: /Devel/MHC/TCM/INITIAL/HAReport ID = 1 IDPA = 7 IDMM = 6 IDFRAL = 3 IDM = 1 IDTP = 2 IDHM = 4 IDMH = 5501 IDL = 8")>
    <InlineData("mhc_trans_care_initial_record", "no", "IDMH = 5501 IDL = -1")>
    <InlineData("mhc_trans_care_revisit_record", "yes", "Report: /Devel/MHC/TCM/FOLLOWUP/HAReport ID = 1 IDPA = 2 IDMM = 3 IDM = 1 IDTP = 5501 IDMH = 4")>
    <InlineData("mhc_trans_care_discharge_record", "yes", "Report: /Devel/MHC/TCM/DISCHARGE/HAReport ID = 1")>
    Public Sub TransitionalCareSendsIdlOnlyForARecentAdmission(ByVal Form As String, ByVal Answer As String, ByVal Expected As String)
        ' The rows are deleted first so each case stores only its own answer. Form 116 uses
        ' definition 9116, whose field 9117 is the one the answer row points at for schedule form
        ' 5501, which is also the fifth report ID passed below.
        Sql("Clinical", "DELETE FROM Forms WHERE ID = 116")
        Sql("Clinical", "DELETE FROM Forms_definitions_fields WHERE ID = 9117")
        Sql("Clinical", "DELETE FROM ScheduleOfVisits_Forms_data WHERE ScheduleOfVisits_FormID = 5501")
        Sql("Clinical", "INSERT INTO Forms (ID, FormDefinitionID) VALUES (116, 9116)")
        Sql("Clinical", "INSERT INTO Forms_definitions_fields (ID, FormDefinitionID, MySQL_ZCElement_Name) VALUES (9117, 9116, 'was_patient_recently_admitted')")
        Sql("Clinical", "INSERT INTO ScheduleOfVisits_Forms_data (ScheduleOfVisits_FormID, FormsDefinitionsFieldID, Value) VALUES (5501, 9117, @p0)", Answer)
        ' Parameters take IDs by row position. The rows are "1", "2", "3", "4", "5501", "6", "7",
        ' "8", so for the initial record IDPA takes row 7, IDMH row 5 ("5501") and IDL row 8.
        Assert.Contains(Expected, Render(Form, "41", ReportIDs("1", "2", "3", "4", "5501", "6", "7", "8")))
    End Sub

    ''' <summary>A definition from 543 up takes the newest report; below it, the visit date chooses, from 02/03/2017 on.</summary>
    <Theory>
    <InlineData(543, "2016-01-01", "Report: /Devel/MHC/BP/HAReport ")>
    <InlineData(542, "2017-02-03", "Report: /Devel/OLDWOLASSessor/HAReport ")>
    <InlineData(542, "2017-02-02", "Report: /Devel/HAReport ")>
    Public Sub HealthAssessmentReportFollowsDefinitionAndVisitDate(ByVal FormDefinitionID As Integer, ByVal InsertedOn As String, ByVal Expected As String)
        ' The invariant culture makes "2017-02-03" parse the same on any machine locale. The
        ' schedule is always built here, so form 95 carries the definition ID under test.
        Visit(51, FormDefinitionID, Date.Parse(InsertedOn, Globalization.CultureInfo.InvariantCulture), True)
        ' Each expected path ends with a space, so the match fails if the path continues, as in
        ' /Devel/HAReportCoded.
        Assert.Contains(Expected, Render("mhc_health_assessment_form", "51", AssessmentIDs))
    End Sub

    ''' <summary>Coded reports add the visit's schedule ID as SID, 0 when the visit has no schedule.</summary>
    <Theory>
    <InlineData(True, "IDC = 1 SID = 2052")>
    <InlineData(False, "IDC = 1 SID = 0")>
    Public Sub CodedAssessmentSendsTheScheduleID(ByVal WithSchedule As Boolean, ByVal Expected As String)
        ' Visit 52 gives schedule ID 52 + 2000 = 2052, which is the SID expected when WithSchedule
        ' is True.
        Visit(52, 500, New Date(2016, 1, 1), WithSchedule)
        Dim text = Render("mhc_health_risk_assessment_peds_03", "52", AssessmentIDs, Coded:=True)
        ' The coded report maps the same ten IDs to other names; for example, IDD takes row 2 and
        ' IDR row 9.
        Assert.Contains("Report: /Devel/HAReportCoded ID = 1 IDRS = 6 IDPA = 5 IDMM = 3 IDPHQ = 4 IDFS = 8 IDFRAL = 7 IDD = 2 IDR = 9 IDM = 1", text)
        Assert.Contains(Expected, text)
    End Sub

    <Fact>
    Public Sub OldNoLaceRendersItsOwnReport()
        ' The method is called directly rather than through Render, and its result is asserted
        ' True. The "7" argument shows up in the PDF as IDM = 7.
        Dim file = NewPdfPath()
        Assert.True(New CreateFormClass().ServerReportExecution_OldNoLace("mhc_health_assessment_form", "53", AssessmentIDs, "7", False, file, False))
        Assert.Contains("Report: /Devel/OldWOL/HAReport ID = 1 IDRS = 6", PdfText(file))
        ' PdfText reopens and rereads the file on each call, so these two asserts read it twice.
        Assert.Contains("IDM = 7 IDC = 0", PdfText(file))
    End Sub

    ''' <summary>
    ''' A refused report call gives False: ServerReportExecution logs it straight into Clinical's
    ''' ErrorLog, the assessments through ErrorLog into iform_data.
    ''' </summary>
    <Fact>
    Public Sub AFailedReportCallIsLoggedAndReturnsFalse()
        Dim file = NewPdfPath()
        ' Both counts are taken before and after the calls, so rows left by earlier runs do not
        ' matter; only the increase is checked.
        Dim clinical = "SELECT COUNT(*) FROM ErrorLog WHERE Source = 'CreatePDFForm: Function ServerReportExecution' AND Error LIKE '%/No/Such/Report%'"
        Dim iformData = "SELECT COUNT(*) FROM ErrorLog WHERE Source = 'ServerReport'"
        Dim before = {CInt(Sql("Clinical", clinical)), CInt(Sql("iform_data", iformData))}
        ' The explicit report path "/No/Such/Report" is what the Clinical count finds through LIKE
        ' on the Error column.
        Assert.False(New CreateFormClass().ServerReportExecution("plan_of_care", "54", ReportIDs(), "", False, file, "/No/Such/Report", "100"))
        ' Render returns Nothing on False, after asserting that its own file was not written.
        Assert.Null(Render("mhc_praplus_telephone_survey", "54", ReportIDs("1")))
        ' Render checks its own file for the survey; this checks that the first call left no PDF
        ' either.
        Assert.False(IO.File.Exists(file))
        ' The arrays are compared element by element, so a count that rises by zero or by two in
        ' either database fails the test.
        Assert.Equal({before(0) + 1, before(1) + 1}, {CInt(Sql("Clinical", clinical)), CInt(Sql("iform_data", iformData))})
    End Sub
End Class
