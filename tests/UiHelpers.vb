<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared steps for the tests: Form1 as the program makes it, and answers to modal dialogs.
''' </summary>
Module UiHelpers

    ''' <summary>
    ''' Makes and shows Form1 from the output folder, whatever folder an earlier test moved to, as
    ''' My.Application does with its main form.
    ''' </summary>
    Function ShowForm1() As Form1
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim f As New Form1()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Answers the next modal dialog from a timer on this thread, so that no test waits for a person.
    ''' </summary>
    Sub AnswerNextDialog(answer As Action(Of Form))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Modal)
                               If dialog Is Nothing Then Return
                               t.Dispose()
                               answer(dialog)
                           End Sub
        t.Start()
    End Sub

    Function LabelText(f As Form1, name As String) As String
        Return f.Controls.Find(name, True)(0).Text
    End Function

    ''' <summary>The grid's rows, less the empty row for a new entry.</summary>
    Function GridRows(f As Form1) As Integer
        Return f.dgv.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow)
    End Function

    Sub ClickButton(dialog As Form, text As String)
        dialog.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = text).PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks the first of the base colours in the colour dialog (Mono's own controls), then the button.
    ''' </summary>
    Sub PickColor(dialog As Form, button As String)
        Dim baseColors = dialog.Controls.Cast(Of Control).First(Function(c) c.GetType().Name = "BaseColorControl")
        Dim swatch = baseColors.Controls.Cast(Of Control).First(Function(c) c.GetType().Name = "SmallColorControl" AndAlso c.Top < 160)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(swatch, {EventArgs.Empty})
        ClickButton(dialog, button)
    End Sub

    ''' <summary>
    ''' Reads the shipped database apart from the program: the sums of the fifteen cause columns of
    ''' one jurisdiction and year, empty cells left out, the number of its rows, and its population.
    ''' </summary>
    Function FromDatabase(jurisdiction As String, year As Integer) As (Sums As Long(), Rows As Integer, Population As Long)
        Using cnn As New System.Data.SQLite.SQLiteConnection("Data Source=" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Weekly_Deaths.db"))
            cnn.Open()
            Dim cmd = cnn.CreateCommand()
            cmd.CommandText = "select * from Weekly_Counts_of_Deaths where [Jurisdiction of Occurrence] = @j and [MMWR Year] = @y"
            cmd.Parameters.AddWithValue("@j", jurisdiction)
            cmd.Parameters.AddWithValue("@y", year)
            Dim sums(14) As Long
            Dim rows As Integer
            Using reader = cmd.ExecuteReader()
                While reader.Read()
                    For i As Integer = 0 To 14
                        If Not reader.IsDBNull(i + 4) Then sums(i) += reader.GetInt64(i + 4)
                    Next
                    rows += 1
                End While
            End Using
            cmd.CommandText = "select * from population where area = @j"
            Using reader = cmd.ExecuteReader()
                reader.Read()
                Return (sums, rows, reader.GetInt64(reader.GetOrdinal(year.ToString())))
            End Using
        End Using
    End Function

End Module
