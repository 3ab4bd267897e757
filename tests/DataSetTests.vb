Imports TortaLor.beltavanDataSetTableAdapters

''' <summary>The typed DataSet and its TableAdapters against the test database.</summary>
Public Class DataSetTests
    ''' <summary>
    ''' xUnit builds the class anew for each test, so this assignment runs before every test in it.
    ''' </summary>
    Public Sub New()
        ' Under the test runner Mono reads application settings from the runner's own config file,
        ' so the adapters are pointed at the test database here.
        My.MySettings.Default("beltavanConnectionString") = System.Configuration.ConfigurationManager.ConnectionStrings("MySQLConn").ConnectionString
    End Sub

    <Fact>
    Public Sub AdapterFillsTypedRowsAndReadsNullsThroughIsNull()
        Ui.Run(Sub()
                   Clean("damage")
                   ' D1 has a NULL Remarks and D2 has text, so both outcomes of the null check are
                   ' covered.
                   Exec("insert into damage (Damage_ID, `Date`, Barcode, Item_Code, Item_Name, P_Rate, No_Damage, Loss_Amt, Remarks) values ('D1', '2026-03-04', 'B1', 'I1', 'CUP', 12.5, 2, 25, NULL), ('D2', '2026-03-05', 'B2', 'I2', 'MUG', 10, 1, 10, 'cracked')")
                   Dim table As New beltavanDataSet.damageDataTable
                   ' Fill returns the number of rows it loaded, which is two here.
                   Assert.Equal(2, New damageTableAdapter().Fill(table))
                   Dim cup = table.Single(Function(r) r.Damage_ID = "D1")
                   Assert.Equal(New Date(2026, 3, 4), cup._Date)
                   Assert.Equal(12.5, cup.P_Rate)
                   ' Reading Remarks from a typed row whose field is null throws, so IsRemarksNull
                   ' is the way to test for a missing value.
                   Assert.True(cup.IsRemarksNull)
                   Dim mug = table.Single(Function(r) r.Damage_ID = "D2")
                   Assert.False(mug.IsRemarksNull)
                   Assert.Equal("cracked", mug.Remarks)
               End Sub)
    End Sub

    <Fact>
    Public Sub AdapterInsertUpdateAndDeleteChangeTheDatabase()
        Ui.Run(Sub()
                   Clean("accountgroup")
                   Dim adapter As New accountgroupTableAdapter
                   ' Insert goes straight to the database and returns the number of rows affected.
                   Assert.Equal(1, adapter.Insert("AG000001", "RENT", "INDIRECT EXPENSES", "monthly"))
                   Dim table = adapter.GetData()
                   Dim row = table.Single()
                   row.Group_Name = "SHOP RENT"
                   ' Updating one changed row sends a single update, and the query confirms that
                   ' it reached the table.
                   Assert.Equal(1, adapter.Update(row))
                   Assert.Equal("SHOP RENT", Scalar("select Group_Name from accountgroup where Group_ID='AG000001'"))
                   ' Delete only marks the row. Update on the table then sends the delete. MySQL
                   ' returns count(*) as a Long, hence 0L.
                   row.Delete()
                   Assert.Equal(1, adapter.Update(table))
                   Assert.Equal(0L, Scalar("select count(*) from accountgroup"))
               End Sub)
    End Sub
End Class
