''' <summary>The four referral forms: a record in iformdb rendered through its local template.</summary>
Public Class ReferralTests
    <Fact>
    Public Sub SwhReferralRendersTheRecord()
        ' Each test uses its own ID from 9101 to 9109, so tests never touch each other's rows.
        ' Every device other than 'api' keeps the record visible to the form query.
        Iform("DELETE FROM _data2_swh_referral_form WHERE ID = 9101")
        Iform("INSERT INTO _data2_swh_referral_form (ID, name_please_print_your_first_and_last_name, address, referral_organization, MODIFIED_DEVICE_ID) VALUES (9101, 'Ada Lovelace', '12 Elm Street', 'Northside Clinic', 'ipad-7')")
        Dim text = Render("swh_referral_form", "9101")
        Assert.Contains("Ada Lovelace", text)
        Assert.Contains("12 Elm Street", text)
        Assert.Contains("Northside Clinic", text)
    End Sub

    <Fact>
    Public Sub PremierReferralRendersTheRecordFromTheSharedDrive()
        Iform("DELETE FROM _data2_premier_referral WHERE ID = 9102")
        Iform("INSERT INTO _data2_premier_referral (ID, last_name, first_name, date_of_birth_must_be_21_for_mltc_only, reason_for_homecare, MODIFIED_DEVICE_ID) VALUES (9102, 'Hopper', 'Grace', '1936-12-09', 'Fall at home', 'ipad-7')")
        Dim text = Render("premier_referral", "9102")
        Assert.Contains("Hopper", text)
        Assert.Contains("Grace", text)
        ' The expected date follows this machine's short date pattern, for example 12/9/1936 under
        ' en-US.
        Assert.Contains(New Date(1936, 12, 9).ToShortDateString(), text)
        Assert.Contains("Fall at home", text)
    End Sub

    <Fact>
    Public Sub SydaVexReferralRendersTheRecordFromTheSharedDrive()
        Iform("DELETE FROM _data2_sydavex_referral WHERE ID = 9103")
        Iform("INSERT INTO _data2_sydavex_referral (ID, consumer_last_name, consumer_first_name, referral_date, date_of_birth_must_be_21_for_mltc_only, contact_phone_number, MODIFIED_DEVICE_ID) VALUES (9103, 'Noether', 'Emmy', '2024-05-06', '1940-03-23', '555-0142', 'ipad-7')")
        Dim text = Render("sydavex_referral", "9103")
        Assert.Contains("Noether", text)
        Assert.Contains(New Date(2024, 5, 6).ToShortDateString(), text)
        Assert.Contains("555-0142", text)
    End Sub

    <Fact>
    Public Sub ElderServeReferralRendersTheRecord()
        Iform("DELETE FROM _data2_elderserve_referral WHERE ID = 9104")
        Iform("INSERT INTO _data2_elderserve_referral (ID, referral_date, member_name, income, em_email, MODIFIED_DEVICE_ID) VALUES (9104, '2024-07-08', 'Alan Turing', '1200', 'kin@example.org', 'ipad-7')")
        Dim text = Render("elderserve_referral", "9104")
        Assert.Contains("Alan Turing", text)
        Assert.Contains("1200", text)
        Assert.Contains("kin@example.org", text)
    End Sub

    ''' <summary>
    ''' A record the query does not return (unknown ID, or last changed by the 'api' device) is
    ''' no failure: True, and no file.
    ''' </summary>
    <Theory>
    <InlineData("9105", "ipad-7")>
    <InlineData("9106", "api")>
    Public Sub AMissingOrApiRecordWritesNoFile(ByVal ID As String, ByVal Device As String)
        ' Both IDs are cleared, and only 9106 is inserted, with the device from the test data. In
        ' the ("9105", "ipad-7") case the requested ID has no row at all. In the ("9106", "api")
        ' case the row exists but was last changed by the 'api' device.
        Iform("DELETE FROM _data2_swh_referral_form WHERE ID IN (9105, 9106)")
        Iform("INSERT INTO _data2_swh_referral_form (ID, name_please_print_your_first_and_last_name, MODIFIED_DEVICE_ID) VALUES (9106, 'Api Only', @p0)", Device)
        ' An empty string is the successful outcome with no file, which is different from the
        ' Nothing that a failure gives.
        Assert.Equal("", Render("swh_referral_form", ID))
    End Sub

    ''' <summary>A record the renderer cannot convert is logged through ErrorLog and gives False.</summary>
    <Fact>
    Public Sub AFailingRenderIsLoggedAndReturnsFalse()
        Iform("DELETE FROM _data2_sydavex_referral WHERE ID = 9107")
        ' The record has a last name but no dates, which is the case the renderer cannot convert.
        Iform("INSERT INTO _data2_sydavex_referral (ID, consumer_last_name, MODIFIED_DEVICE_ID) VALUES (9107, 'No Dates', 'ipad-7')")
        ' Counting AlphaReferral rows before and after the render requires exactly one new log
        ' entry, whatever rows earlier runs left behind.
        Dim before = CInt(Sql("iform_data", "SELECT COUNT(*) FROM ErrorLog WHERE Source = 'AlphaReferral'"))
        Assert.Null(Render("sydavex_referral", "9107"))
        Assert.Equal(before + 1, CInt(Sql("iform_data", "SELECT COUNT(*) FROM ErrorLog WHERE Source = 'AlphaReferral'")))
    End Sub

    ''' <summary>
    ''' A render over a larger earlier file, from a local template or from the report server, leaves
    ''' none of its bytes after the new PDF.
    ''' </summary>
    <Theory>
    <InlineData("swh_referral_form", "Ada Lovelace")>
    <InlineData("plan_of_care", "VisitID = 9108")>
    Public Sub ARenderReplacesALargerEarlierFile(ByVal Form As String, ByVal Expected As String)
        Iform("DELETE FROM _data2_swh_referral_form WHERE ID = 9108")
        Iform("INSERT INTO _data2_swh_referral_form (ID, name_please_print_your_first_and_last_name, MODIFIED_DEVICE_ID) VALUES (9108, 'Ada Lovelace', 'ipad-7')")
        Dim file = NewPdfPath()
        ' The file is pre-filled with a million 'x' characters, more than a rendered PDF. If the
        ' new PDF were written over it without truncating, the leftover x's would follow "%%EOF"
        ' and the end check would fail.
        IO.File.WriteAllText(file, New String("x"c, 1000000))
        ' The plan_of_care case is rendered by the report server stub. Its PDF prints each
        ' parameter as "name = value", which is why the expected text is "VisitID = 9108".
        Assert.True(New CreateFormClass().ProcessPremierForms(Form, "9108", ReportIDs(), "", False, file, False))
        ' TrimEnd allows for line breaks after the final "%%EOF" marker.
        Assert.EndsWith("%%EOF", IO.File.ReadAllText(file).TrimEnd())
        Assert.Contains(Expected, PdfText(file))
    End Sub

    ''' <summary>An unreachable iForm database is a failure, not a missing record: False, and no file.</summary>
    <Fact>
    Public Sub AnUnreachableFormsDatabaseGivesFalse()
        Iform("DELETE FROM _data2_swh_referral_form WHERE ID = 9109")
        Iform("INSERT INTO _data2_swh_referral_form (ID, name_please_print_your_first_and_last_name, MODIFIED_DEVICE_ID) VALUES (9109, 'Ada Lovelace', 'ipad-7')")
        ' The private shared iForm_DBPort field is read and overwritten through reflection. Port
        ' "1" makes the connection fail, and the Finally block restores the original value so
        ' later tests still reach the database.
        Dim port = GetType(CreateFormClass).GetField("iForm_DBPort", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        Dim reachable = port.GetValue(Nothing)
        port.SetValue(Nothing, "1")
        Try
            Assert.Null(Render("swh_referral_form", "9109"))
        Finally
            port.SetValue(Nothing, reachable)
        End Try
    End Sub

    <Fact>
    Public Sub AnUnknownFormNameGivesFalseAndNoFile()
        ' An unrecognised form name returns Nothing, the same failure result as an unreachable
        ' database.
        Assert.Null(Render("no_such_form", "1"))
    End Sub
End Class
