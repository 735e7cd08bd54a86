Imports System.Data.SqlClient

''' <summary>The SQL Server stand-in as the program reaches it, through System.Data.SqlClient.</summary>
<Collection("UI")>
Public Class SqlServerStandInTests
    ''' <summary>
    ''' Each test opens its own connection and disposes of it with Using.
    ''' </summary>
    Private Function Open() As SqlConnection
        UseLocalServer()
        Dim conn As New SqlConnection(GetAccountSqlConnString())
        conn.Open()
        Return conn
    End Function

    <Fact>
    Public Sub ParameterisedSelectKeepsTheQuerysColumnSpelling()
        Using conn As SqlConnection = Open()
            ' The alias is written without AS and the text is joined with +. Both columns must
            ' come back spelled exactly as in the query, and type 1's description must start with
            ' "1. ".
            Dim da As New SqlDataAdapter("select ASSET_TYPE, ASSET_TYPE+'. ' + DESC_THAI ASSET_DESC from AS_ASSET_TYPE where ASSET_TYPE = @ASSET_TYPE", conn)
            da.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", "1")
            Dim dt As New DataTable
            da.Fill(dt)
            Assert.Equal(New String() {"ASSET_TYPE", "ASSET_DESC"}, dt.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
            Assert.StartsWith("1. ", dt.Rows(0)("ASSET_DESC").ToString)
        End Using
    End Sub

    <Fact>
    Public Sub TSqlFormsAreRewritten()
        Using conn As SqlConnection = Open()
            Dim cmd As SqlCommand = conn.CreateCommand
            cmd.CommandText = "delete CS_EMPLOYEE where PCODE like 'RW%'"
            cmd.ExecuteNonQuery()
            ' Two inserts in one command; ExecuteNonQuery returns the sum of their row counts, 1 +
            ' 1 = 2.
            cmd.CommandText = "insert into CS_EMPLOYEE (PCODE, PNAME) values ('RW1', 'b'); insert into CS_EMPLOYEE (PCODE, PNAME) values ('RW2', null)"
            Assert.Equal(2, cmd.ExecuteNonQuery())
            ' TOP, square brackets, ISNULL, CONVERT style 103 (dd/mm/yyyy) and @p + '%' must all
            ' work. The pattern becomes RW%, descending order puts RW2 first, and its null name
            ' reads as none.
            cmd.CommandText = "select top 1 [PCODE], ISNULL(PNAME, 'none') N, CONVERT(VARCHAR(10), GETDATE(), 103) D from CS_EMPLOYEE where PCODE like @p + '%' order by PCODE desc"
            cmd.Parameters.AddWithValue("@p", "RW")
            Using r As SqlDataReader = cmd.ExecuteReader
                Assert.True(r.Read)
                Assert.Equal("RW2", r("PCODE"))
                Assert.Equal("none", r("N"))
                Assert.Equal(DateTime.Now.ToString("dd/MM/yyyy"), r("D"))
                ' TOP 1 leaves exactly one row.
                Assert.False(r.Read)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub StoredProcedureReturnsItsOutputParameter()
        Using conn As SqlConnection = Open()
            Dim cmd As SqlCommand = conn.CreateCommand
            ' A SQL function with an out parameter. The doubled quotes are single quotes inside
            ' its quoted body, so it returns the prefix followed by -0001.
            cmd.CommandText = "create or replace function test_next_code(prefix text, out asset_code text) as 'select prefix || ''-0001''' language sql"
            cmd.ExecuteNonQuery()
            cmd = conn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            ' Called by its bracketed upper-case name as a stored procedure, with the result read
            ' from the output parameter @ASSET_CODE.
            cmd.CommandText = "[TEST_NEXT_CODE]"
            cmd.Parameters.AddWithValue("@PREFIX", "11COMPUTER")
            cmd.Parameters.Add("@ASSET_CODE", SqlDbType.VarChar, 15).Direction = ParameterDirection.Output
            cmd.ExecuteNonQuery()
            ' 11COMPUTER (10 characters) plus -0001 (5 characters) makes 15, exactly the output
            ' parameter's size.
            Assert.Equal("11COMPUTER-0001", cmd.Parameters("@ASSET_CODE").Value)
        End Using
    End Sub

    <Fact>
    Public Sub RolledBackTransactionLeavesNothing()
        Using conn As SqlConnection = Open()
            Dim tx As SqlTransaction = conn.BeginTransaction
            Dim cmd As SqlCommand = conn.CreateCommand
            cmd.Transaction = tx
            cmd.CommandText = "insert into CS_EMPLOYEE (PCODE, PNAME) values (@PCODE, @PNAME)"
            cmd.Parameters.AddWithValue("@PCODE", "TX1")
            cmd.Parameters.AddWithValue("@PNAME", "ทดสอบ")
            Assert.Equal(1, cmd.ExecuteNonQuery())
            ' The rollback must undo the insert counted above. The count then runs on a fresh
            ' command outside the transaction.
            tx.Rollback()
            cmd = conn.CreateCommand
            cmd.CommandText = "select count(*) from CS_EMPLOYEE where PCODE = 'TX1'"
            ' Convert.ToInt64 keeps the check independent of the integer type the count comes back
            ' as.
            Assert.Equal(0L, Convert.ToInt64(cmd.ExecuteScalar()))
        End Using
    End Sub

    <Fact>
    Public Sub DatabaseErrorSurfacesAsSqlException()
        Using conn As SqlConnection = Open()
            Dim cmd As SqlCommand = conn.CreateCommand
            cmd.CommandText = "select NO_SUCH_COLUMN from CS_EMPLOYEE"
            Dim ex As SqlException = Assert.Throws(Of SqlException)(Sub() cmd.ExecuteScalar())
            ' The unquoted column name is expected in the message in lower case.
            Assert.Contains("no_such_column", ex.Message)
        End Using
    End Sub

    <Fact>
    Public Sub PhotoBytesAndDatesRoundTrip()
        ' 20000 bytes cycling from 0 to 250. i Mod 251 keeps each value within a byte; for
        ' example, i = 251 gives 0.
        Dim photo As Byte() = Enumerable.Range(0, 20000).Select(Function(i) CByte(i Mod 251)).ToArray()
        Using conn As SqlConnection = Open()
            Dim cmd As SqlCommand = conn.CreateCommand
            ' Delete and insert run in one command so that a rerun starts with no PHOTO001 row.
            ' The bytes are sent as SqlDbType.Image.
            cmd.CommandText = "delete AS_ASSET_GROUP where ASSET_GROUP = 'PHOTO001'; insert into AS_ASSET_GROUP (ASSET_TYPE, ASSET_GROUP, PHOTO_ASSET, UPDATE_DATE) values ('1', 'PHOTO001', @PHOTO, @DATE)"
            cmd.Parameters.Add("@PHOTO", SqlDbType.Image).Value = photo
            cmd.Parameters.AddWithValue("@DATE", New DateTime(2024, 3, 5, 10, 30, 0))
            cmd.ExecuteNonQuery()
            cmd = conn.CreateCommand
            cmd.CommandText = "select PHOTO_ASSET, UPDATE_DATE from AS_ASSET_GROUP where ASSET_GROUP = 'PHOTO001'"
            Using r As SqlDataReader = cmd.ExecuteReader
                Assert.True(r.Read)
                Assert.Equal(photo, CType(r("PHOTO_ASSET"), Byte()))
                ' The date and time must come back equal to the value written, down to the second.
                Assert.Equal(New DateTime(2024, 3, 5, 10, 30, 0), r("UPDATE_DATE"))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub DateColumnReadsBackAsDateTime()
        Using conn As SqlConnection = Open()
            Dim cmd As SqlCommand = conn.CreateCommand
            ' The date is given as text. It must read back as a DateTime at midnight, and
            ' END_DATE, left out of the insert, must read as DBNull.
            cmd.CommandText = "delete AS_ASSET_ITEM where ASSET_CODE = 'DATE-0001'; insert into AS_ASSET_ITEM (ASSET_CODE, ASSET_TYPE, BUY_DATE) values ('DATE-0001', '1', '2020-01-15')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "select BUY_DATE, END_DATE from AS_ASSET_ITEM where ASSET_CODE = 'DATE-0001'"
            Using r As SqlDataReader = cmd.ExecuteReader
                Assert.True(r.Read)
                Assert.Equal(New DateTime(2020, 1, 15), r("BUY_DATE"))
                Assert.True(r.IsDBNull(1))
            End Using
        End Using
    End Sub
End Class
