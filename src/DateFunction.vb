' Converts between day/month/year display strings and year-month-day database strings, and formats
' today's date in the display form. It also checks a lock-flag table for a given year and month,
' using the connection string built in Configuration.
Option Strict Off
Option Explicit On
Module DateFunction

    ''' <summary>
    ''' Example: "5/3/2024" splits into "5", "3" and "2024" and gives "2024-03-05"; fewer than three
    ''' parts raise an index error, which is shown as a message, and "" is returned.
    ''' </summary>
    Function ThDate2DBDate(ByVal ThDate As String) As String
        Dim TmpList() As String
        ThDate2DBDate = ""
        If ThDate = "" Then
            Exit Function
        End If
        Try
            TmpList = ThDate.ToString.Split("/")
            ThDate2DBDate = TmpList(2).PadLeft(4, "0") & "-" & TmpList(1).PadLeft(2, "0") & "-" & TmpList(0).PadLeft(2, "0")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' No padding is applied: "2024-03-05" gives "05/03/2024", and any text after the day, such as
    ''' a time, stays attached to the day part.
    ''' </summary>
    Function DBDate2ThDate(ByVal DBDate As String) As String
        Dim TmpList() As String
        DBDate2ThDate = ""
        If DBDate = "" Then
            Exit Function
        End If
        Try
            TmpList = DBDate.ToString.Split("-")
            DBDate2ThDate = TmpList(2) & "/" & TmpList(1) & "/" & TmpList(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function


    ''' <summary>
    ''' Produces the layout that ThDate2DBDate accepts, e.g. 5 March 2024 gives "05/03/2024".
    ''' </summary>
    Function THDateNow() As String
        THDateNow = DateTime.Now.Day.ToString("00") & "/" & DateTime.Now.Month.ToString("00") & "/" & DateTime.Now.Year.ToString
    End Function

    Function IsYearMonthLocked(ByVal Year As String, ByVal Month As String) As Boolean

        ' Starts as False, so a failed connection or query, after its message is shown, reports
        ' the month as unlocked.
        Dim chk As Boolean = False
        Dim ConX As New SqlClient.SqlConnection(GetSqlConnString)
        Try
            ConX.Open()
            Dim CmdTmp As SqlClient.SqlCommand = ConX.CreateCommand
            Dim Reader As SqlClient.SqlDataReader
            CmdTmp.CommandText = "select LOCK_FLAG from CS_YEARMONTH_LOCK where LOCK_YEAR = @LOCK_YEAR and LOCK_MONTH = @LOCK_MONTH"
            CmdTmp.Parameters.AddWithValue("@LOCK_YEAR", Year)
            CmdTmp.Parameters.AddWithValue("@LOCK_MONTH", Month)
            Reader = CmdTmp.ExecuteReader
            ' Only the first matching row is read; a missing row means unlocked, and only a flag
            ' of exactly "*" means locked.
            If Reader.Read Then
                If Reader.Item("LOCK_FLAG").ToString = "*" Then
                    chk = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ConX.Close()
        End Try
        Return chk

    End Function

End Module
