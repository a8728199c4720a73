''' <summary>The error log, the public query helpers and the typed DataSet the local reports are fed from.</summary>
Public Class LibraryTests
    <Fact>
    Public Sub LogErrorSavesARowInIformData()
        ' A fresh GUID as the error text means each lookup below finds only the row this call
        ' wrote, even though earlier runs leave their rows in the same ErrorLog table.
        Dim tag = Guid.NewGuid().ToString()
        ' The Timestamp check accepts any time from two minutes before the call to two minutes
        ' after the check, so a small difference between this machine's clock and the stored time
        ' still passes.
        Dim before = Date.Now.AddMinutes(-2)
        Call New ErrorLog().LogError("LibraryTests", tag, "tester")
        Assert.Equal("LibraryTests", Sql("iform_data", "SELECT Source FROM ErrorLog WHERE Error = @p0", tag))
        Assert.Equal("tester", Sql("iform_data", "SELECT Username FROM ErrorLog WHERE Error = @p0", tag))
        Assert.InRange(CDate(Sql("iform_data", "SELECT Timestamp FROM ErrorLog WHERE Error = @p0", tag)), before, Date.Now.AddMinutes(2))
    End Sub

    <Fact>
    Public Sub QueryHelpersAnswerFromEachDatabase()
        ' Deleting before inserting leaves exactly one row with ID 9201, however an earlier run
        ' ended. The same applies to 9202 and 9203 below.
        Iform("DELETE FROM _data2_swh_referral_form WHERE ID = 9201")
        Iform("INSERT INTO _data2_swh_referral_form (ID, gender, MODIFIED_DEVICE_ID) VALUES (9201, 'F', 'ipad-7')")
        Assert.Equal("F", CreateFormClass.iForm_QueryDB("SELECT gender FROM _data2_swh_referral_form WHERE ID = 9201").Rows(0)(0))
        Sql("Clinical", "DELETE FROM Forms WHERE ID = 9202")
        Sql("Clinical", "INSERT INTO Forms (ID, FormDefinitionID) VALUES (9202, 77)")
        ' The single-value helper returns text, so the integer FormDefinitionID 77 is compared as
        ' the string "77".
        Assert.Equal("77", New CreateFormClass().Clinical_QueryDB_SingleValue("SELECT FormDefinitionID FROM Forms WHERE ID = 9202"))
        Sql("FormViewer", "DELETE FROM data2_uas_verification_form WHERE ID = 9203")
        Sql("FormViewer", "INSERT INTO data2_uas_verification_form (ID, [Location Address]) VALUES (9203, 'Main St')")
        Assert.Equal("Main St", New CreateFormClass().Clinical_FV_QueryDB_SingleValue("SELECT [Location Address] FROM data2_uas_verification_form WHERE ID = 9203"))
        ' A query that fails, here on a missing table, gives an empty string rather than an
        ' exception.
        Assert.Equal("", New CreateFormClass().Clinical_QueryDB_SingleValue("SELECT * FROM NoSuchTable"))
    End Sub

    ''' <summary>Each table's AddRow takes its values in column order and gives them back through the typed row.</summary>
    <Fact>
    Public Sub TypedRowsGiveBackTheirValues()
        Dim dts As New IFormDS
        ' The DataSet is expected to hold exactly six tables, and the loop adds one row to each.
        Assert.Equal(6, dts.Tables.Count)
        For Each table As DataTable In dts.Tables
            ' Date columns get 1 Jan 2020 plus their ordinal in days, so ordinal 3 gives 4 Jan
            ' 2020. Other columns get "<name>-value". Every column expects a different value, so a
            ' value stored in the wrong column fails the check.
            Dim values = table.Columns.Cast(Of DataColumn)().Select(Function(c) If(c.DataType Is GetType(Date), CObj(New Date(2020, 1, 1).AddDays(c.Ordinal)), CObj(c.ColumnName & "-value"))).ToArray()
            ' The search finds the nested "<TableName>DataTable" type and its "Add<TableName>Row"
            ' overload that takes one argument per column. Single throws, and the test fails, if
            ' none or several match.
            Dim add = dts.GetType().GetNestedTypes().Single(Function(t) t.Name = table.TableName & "DataTable").GetMethods().Single(Function(m) m.Name = "Add" & table.TableName & "Row" AndAlso m.GetParameters().Length = values.Length)
            Dim row As DataRow = add.Invoke(table, values)
            For Each column As DataColumn In table.Columns
                ' Each value is read back through the typed property named after its column and
                ' compared with the value built at that column's ordinal.
                Assert.Equal(values(column.Ordinal), row.GetType().GetProperty(column.ColumnName).GetValue(row))
            Next
        Next
        ' SWH got exactly one row in the loop, so its ID is "ID-value".
        Assert.Equal("ID-value", dts.SWH.ToList().Single().ID)
    End Sub
End Class
