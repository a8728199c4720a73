''' <summary>
''' The MHC and UAS verification visits: the device location is geocoded (by the web stand-in),
''' the address stored in FormViewer, and the visit rendered through its local template.
''' </summary>
Public Class VerificationTests
    Private Sub Record(ByVal Form As String, ByVal ID As Integer, ByVal Location As String)
        Iform("DELETE FROM _data2_" & Form & " WHERE ID = @p0", ID)
        Iform("INSERT INTO _data2_" & Form & " (ID, visit_date, form_open_date, nurse_first_name, nurse_last_name, patient_first_name, patient_last_name, member_medicaid_number_cin_, patients_date_time, MODIFIED_LOCATION, MODIFIED_DEVICE_ID" &
              If(Form.StartsWith("mhc"), ", patient_dob) VALUES (@p0, '2024-09-10', '2024-09-10 14:30:00', 'Florence', 'Nightingale', 'Mary', 'Seacole', 'ab12345c', '2024-09-10 15:00:00', @p1, 'ipad-7', '1950-01-02')",
                 ") VALUES (@p0, '2024-09-10', '2024-09-10 14:30:00', 'Florence', 'Nightingale', 'Mary', 'Seacole', 'ab12345c', '2024-09-10 15:00:00', @p1, 'ipad-7')"), ID, Location)
        Sql("FormViewer", "DELETE FROM data2_" & Form & " WHERE ID = @p0", ID)
        Sql("FormViewer", "INSERT INTO data2_" & Form & " (ID, [Location Address]) VALUES (@p0, 'not looked up')", ID)
    End Sub

    <Theory>
    <InlineData("mhc_verification_form")>
    <InlineData("uas_verification_form")>
    Public Sub VerificationVisitStoresTheAddressAndRendersIt(ByVal Form As String)
        Record(Form, 61, "41.8789:-87.6359")
        Dim text = Render(Form, "61")
        Assert.Equal("233 S Wacker Dr, Chicago, IL 60606", Sql("FormViewer", "SELECT [Location Address] FROM data2_" & Form & " WHERE ID = 61"))
        Assert.Contains("233 S Wacker Dr, Chicago, IL 60606", text)
        Assert.Contains("Florence", text)
        Assert.Contains("AB12345C", text)
    End Sub

    ''' <summary>"Server" or no location skips the lookup; a location with no place near stores an empty address. Each renders the form.</summary>
    <Theory>
    <InlineData("mhc_verification_form", "Server", "not looked up")>
    <InlineData("mhc_verification_form", "", "not looked up")>
    <InlineData("mhc_verification_form", "-45.0:170.0", "")>
    <InlineData("uas_verification_form", "-45.0:170.0", "")>
    Public Sub WithoutAPlaceTheFormRendersWithNoAddress(ByVal Form As String, ByVal Location As String, ByVal Stored As String)
        Record(Form, 62, Location)
        Dim text = Render(Form, "62")
        Assert.Contains("Florence", text)
        Assert.Equal(Stored, Sql("FormViewer", "SELECT [Location Address] FROM data2_" & Form & " WHERE ID = 62"))
    End Sub
End Class
