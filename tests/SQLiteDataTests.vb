''' <summary>
''' Checks SQLiteData against a throwaway database that holds one table t with three rows, two of
''' them with a null in column c. The constructor builds that table through the class itself.
''' Dispose closes the connection before deleting both temporary files. Calls that report failure in
''' a message box are answered by CloseNextMessage, which hands back a function for reading the
''' caption once the call has returned. The tests cover row counts, scalar values, column checks,
''' clearing a table, reopening after CloseConnection, and partial tables on error.
''' </summary>
Public Class SQLiteDataTests
    Implements IDisposable

    ' Each test works on a database file of its own, never on the shipped Weekly_Deaths.db.
    Private ReadOnly db As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".db")
    ''' <summary>
    ''' Nothing creates this file, so a call that opens it finds no table t, which shows which
    ''' database a freshly opened connection uses.
    ''' </summary>
    Private ReadOnly otherDb As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".db")
    Private ReadOnly data As SQLiteData

    Public Sub New()
        data = New SQLiteData(db)
        data.ExecuteNonQuery("create table t (a integer, b text, c integer)", db)
        ' Rows a = 1 and a = 2 have c null, and row a = 3 has c = 30; the assertions below depend
        ' on these exact values.
        data.ExecuteNonQuery("insert into t values (1, 'x', null), (2, 'y', null), (3, 'z', 30)", db)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        data.CloseConnection()
        File.Delete(db)
        File.Delete(otherDb)
    End Sub

    ''' <summary>Closes the next message box with its OK button, and keeps its caption.</summary>
    Private Function CloseNextMessage() As Func(Of String)
        ' The timer fills the caption in later, so the caller reads it through the returned
        ' function after the failing call is done.
        Dim caption As String = Nothing
        AnswerNextDialog(Sub(d)
                             caption = d.Text
                             ClickButton(d, "OK")
                         End Sub)
        Return Function() caption
    End Function

    <Fact>
    Sub ExecuteNonQueryGivesRowsAffectedAndMinusOneWithAMessageOnFailure()
        ' Only rows 1 and 2 match a < 3, so two rows are affected.
        Assert.Equal(2, data.ExecuteNonQuery("update t set b = 'w' where a < 3", db))
        Dim message = CloseNextMessage()
        Assert.Equal(-1, data.ExecuteNonQuery("update nosuch set b = 1", db))
        Assert.Equal("Exception", message())
    End Sub

    <Fact>
    Sub ExecuteScalarGivesTheValueOrEmptyForNoRowAndNullAndLetsErrorsThrough()
        Assert.Equal("30", data.ExecuteScalar("select c from t where a = 3", db))
        ' A missing row and a null cell both come back as an empty string, so the result cannot
        ' tell them apart.
        Assert.Equal("", data.ExecuteScalar("select c from t where a = 9", db))
        Assert.Equal("", data.ExecuteScalar("select c from t where a = 1", db))
        ' Here an error is thrown instead of shown in a message box, so no dialog answer is armed.
        Assert.ThrowsAny(Of Exception)(Function() data.ExecuteScalar("select nosuch from t", db))
    End Sub

    <Fact>
    Sub CheckForColumnIsTrueWhenTheSelectRunsAndFalseWithAMessageOtherwise()
        Assert.True(data.CheckForColumn("b", "t", db))
        Dim message = CloseNextMessage()
        Assert.False(data.CheckForColumn("nosuch", "t", db))
        Assert.Equal("Exception", message())
    End Sub

    <Fact>
    Sub GetColumnNamesGivesTheColumnsInOrderAndEmptyForAnUnknownTable()
        Assert.Equal({"a", "b", "c"}, data.GetColumnNames("t", db))
        Assert.Empty(data.GetColumnNames("nosuch", db))
    End Sub

    <Fact>
    Sub ClearTableDeletesOnlyWhenTheUserAnswersYes()
        ' The No answer must leave all three rows in place.
        AnswerNextDialog(Sub(d) ClickButton(d, "No"))
        data.ClearTable("t", db)
        Assert.Equal("3", data.ExecuteScalar("select count(*) from t", db))
        AnswerNextDialog(Sub(d) ClickButton(d, "Yes"))
        data.ClearTable("t", db)
        Assert.Equal("0", data.ExecuteScalar("select count(*) from t", db))
    End Sub

    <Fact>
    Sub AfterCloseConnectionTheNextCallOpensTheDatabaseItIsGiven()
        ' While the connection is open, the database argument is not used.
        Assert.Equal({"a", "b", "c"}, data.GetColumnNames("t", otherDb))
        ' After closing, the next call opens otherDb, which has no table t, so no columns come
        ' back.
        data.CloseConnection()
        Assert.Empty(data.GetColumnNames("t", otherDb))
        ' Closing again lets the following call reopen the original file with its table.
        data.CloseConnection()
        Assert.Equal({"a", "b", "c"}, data.GetColumnNames("t", db))
    End Sub

    <Fact>
    Sub GetDataTableShowsAMessageOnAnErrorAndGivesTheTableSoFar()
        Dim dt = data.GetDataTable("select a, b from t order by a", db, "log")
        ' The table takes the name passed in, and its rows keep the order given by the order by
        ' clause.
        Assert.Equal({"log", "1", "z"}, {dt.TableName, dt.Rows(0)(0).ToString, dt.Rows(2)(1).ToString})
        Dim message = CloseNextMessage()
        dt = data.GetDataTable("select nosuch from t", db, "log")
        ' A failing select still returns a table, here with no rows, after the message is shown.
        Assert.Equal(0, dt.Rows.Count)
        Assert.Equal("Exception", message())
    End Sub

End Class
