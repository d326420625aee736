''' <summary>
''' Checks the state Form1 reaches on its own at startup: both jurisdiction lists, the default
''' United States and 2020 selections, and the figures they load. Each figure is compared with
''' FromDatabase's separate reading of the shipped database. The second test starts from another
''' working folder to show that the database beside the program is the one opened.
''' </summary>
Public Class StartTests

    <Fact>
    Sub MainWindowOpensOnUnitedStates2020WithItsTotals()
        Dim f = ShowForm1()
        Try
            Dim jurisdictions = {"California", "Texas", "United States"}
            ' Items are sorted before the comparison because the distinct query fixes no order.
            Assert.Equal(jurisdictions, f.cbJurisdiction.Items.Cast(Of String).OrderBy(Function(j) j))
            Assert.Equal(jurisdictions, f.cbJurisdiction1.Items.Cast(Of String).OrderBy(Function(j) j))
            Assert.Equal("United States", f.cbJurisdiction.SelectedItem)
            Assert.Equal("2020", f.cbYear.SelectedItem)

            Dim expected = FromDatabase("United States", 2020)
            Assert.Equal(expected.Rows, GridRows(f))
            For i As Integer = 0 To 14
                Assert.Equal(expected.Sums(i).ToString, LabelText(f, "lblTotal" & i))
            Next
            Assert.Equal(expected.Population.ToString, f.lblPopulation.Text)
            Assert.Equal((expected.Sums(1) / expected.Population * 100).ToString("0.000") & "%", f.lblNatural.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Sub StartedFromAnotherFolderItOpensTheDatabaseBesideIt()
        ' A shortcut or another program may start it in any working folder.
        Environment.CurrentDirectory = Path.GetTempPath()
        ' Removing any stray copy from the temporary folder means a pass cannot come from a
        ' database found through the working folder.
        File.Delete("Weekly_Deaths.db")
        Dim f As New Form1()
        Try
            Assert.False(File.Exists("Weekly_Deaths.db"))
            f.Show()
            Application.DoEvents()
            Assert.Equal(FromDatabase("United States", 2020).Population.ToString, f.lblPopulation.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

End Class
