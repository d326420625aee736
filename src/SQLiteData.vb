' Keeps one SQLite connection, opened by the constructor, and runs SQL text on it to fill tables,
' change rows, read single values and check columns. The isOpen flag is shared: after
' CloseConnection, each query method reopens using its database argument. GetDataTable,
' ExecuteNonQuery and CheckForColumn show exceptions in a message box instead of throwing them.
Imports System.Data.SQLite
Class SQLiteData
    Private isOpen As Boolean = False
    Private cnn As SQLiteConnection

    Sub New(db As String)
        OpenConnection(db)
    End Sub

    Private Sub OpenConnection(db As String)
        cnn = New SQLiteConnection("Data Source=" + db)
        cnn.Open()
        isOpen = True
    End Sub
    Sub CloseConnection()
        If isOpen Then
            cnn.Close()
            isOpen = False
        End If
    End Sub

    Public Function GetDataTable(sql As String, database As String, logname As String) As DataTable
        Dim dt As New DataTable
        Try
            ' The database argument is used only when the connection is closed; otherwise the
            ' already open file is queried.
            If Not isOpen Then OpenConnection(database)
            Dim cmd As SQLiteCommand = New SQLiteCommand(cnn)
            cmd.CommandText = sql
            Dim reader As SQLiteDataReader = cmd.ExecuteReader()
            dt.Load(reader)
            ' The table is named after logname, so callers can tell results apart.
            dt.TableName = logname
            reader.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Exception", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

        Return dt
    End Function

    Public Function ExecuteNonQuery(sql As String, database As String) As Integer
        If Not isOpen Then OpenConnection(database)
        Dim n As Integer
        Dim cmd As New SQLiteCommand(cnn)
        cmd.CommandText = sql
        Try
            n = cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Exception", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' -1 marks failure; on success the count of affected rows is returned.
            n = -1
        End Try

        Return n
    End Function

    Function ExecuteScalar(sql As String, database As String) As String
        If Not isOpen Then OpenConnection(database)

        Dim cmd As New SQLiteCommand(cnn)
        cmd.CommandText = sql

        Dim obj As Object = cmd.ExecuteScalar
        ' Both a missing result and a database NULL come back as an empty string.
        If obj IsNot Nothing AndAlso Not IsDBNull(obj) Then
            Return obj.ToString
        Else
            Return ""
        End If
    End Function

    Sub ClearTable(LogName As String, database As String)
        ' Rows are deleted only when the user answers Yes.
        If MessageBox.Show("This action will delete all records in the table.  Are you sure?",
                                "Delete Records", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            Dim sql As String = "delete from " + LogName
            ExecuteNonQuery(sql, database)
        End If
    End Sub

    Function CheckForColumn(col As String, logname As String, database As String) As Boolean
        Dim sqlquery As String = "select " + col + " from " + logname
        If Not isOpen Then OpenConnection(database)
        Dim cmd As New SQLiteCommand(cnn)
        cmd.CommandText = sqlquery
        Try
            ' The select runs only to see whether it fails; an unknown column raises an error and
            ' yields False.
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Exception", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try

    End Function
    Public Function GetColumnNames(Tb As String, Database As String) As String()
        Dim cols() As String = {}
        Dim sql As String = "pragma table_info(" + Tb + ")"
        Dim dt As DataTable = GetDataTable(sql, Database, Tb)
        ReDim cols(dt.Rows.Count - 1)
        For i As Integer = 0 To cols.Length - 1
            cols(i) = dt.Rows(i).Item("name")
        Next
        Return cols
    End Function

End Class
