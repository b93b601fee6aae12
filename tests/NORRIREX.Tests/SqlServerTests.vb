Imports System.Data.SqlClient
Imports NORRIREX

''' <summary>The requests the program sends to its database, as its screens send them.</summary>
Public Class SqlServerTests
    Public Sub New()
        ' xUnit makes a new instance for each test, so each test runs after its own login as this
        ' user.
        LogIn("account", "acc123")
    End Sub

    <Fact>
    Public Sub ParametersProceduresTransactionsAndDatesReachTheDatabase()
        Using connection As New SqlConnection(assetModule.getSqlConnectionStr())
            connection.Open()
            Dim employee As New SqlCommand("SELECT PNAME FROM CS_EMPLOYEE WHERE PCODE = @PCODE", connection)
            employee.Parameters.AddWithValue("@PCODE", "E0002")
            Assert.Equal("สมศรี บัญชี", employee.ExecuteScalar())

            ' The insert and the procedure call both join this transaction, so the rollback undoes
            ' their rows and the group code TRX001 is free again on the next run.
            Dim transaction As SqlTransaction = connection.BeginTransaction()
            Dim group As New SqlCommand("INSERT INTO SOLDEVO_GROUP (ASSET_GROUP, ASSET_TYPE, ASSET_GROUP_DESC) VALUES (@G, '5', @D)", connection, transaction)
            group.Parameters.AddWithValue("@G", "TRX001")
            group.Parameters.Add("@D", SqlDbType.VarChar).Value = "เก้าอี้"
            group.ExecuteNonQuery()
            Dim save As New SqlCommand("[ASSET_SAVE]", connection, transaction) With {.CommandType = CommandType.StoredProcedure}
            save.Parameters.AddWithValue("@ASSET_CODE", "2403-A01-TRX001-0001")
            save.Parameters.AddWithValue("@ASSET_GROUP", "TRX001")
            save.Parameters.AddWithValue("@ASSET_TYPE", "5")
            ' Price, life and buy date all go as strings, leaving the server to convert them to
            ' the procedure's own parameter types.
            save.Parameters.AddWithValue("@PRICE", "100")
            save.Parameters.AddWithValue("@LIFE", "5")
            save.Parameters.AddWithValue("@BUY_DATE", "2024-03-05")
            save.ExecuteNonQuery()
            Dim read As New SqlCommand("SELECT CONVERT(VARCHAR(10), AI.BUY_DATE, 103) BUY_DATE, AG.ASSET_GROUP_DESC FROM SOLDEVO_ITEM AI, SOLDEVO_GROUP AG WHERE AI.ASSET_GROUP *= AG.ASSET_GROUP AND AI.ASSET_CODE = @asset_code", connection, transaction)
            read.Parameters.AddWithValue("@asset_code", "2403-A01-TRX001-0001")
            Using reader As SqlDataReader = read.ExecuteReader()
                Assert.True(reader.Read())
                ' Style 103 of CONVERT gives dd/mm/yyyy, so the saved 2024-03-05 reads back as
                ' 05/03/2024.
                Assert.Equal("05/03/2024", reader("BUY_DATE"))
                Assert.Equal("เก้าอี้", reader("ASSET_GROUP_DESC"))
            End Using
            transaction.Rollback()
        End Using
        ' Query opens its own connection after the rollback, so zero rows shows the procedure's
        ' insert was undone too.
        Assert.Equal(0, Query("SELECT ASSET_CODE FROM SOLDEVO_ITEM WHERE ASSET_GROUP = 'TRX001'").Rows.Count)
    End Sub
End Class
