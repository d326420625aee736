''' <summary>
''' Exercises both tabs of Form1 on the shipped database and checks every total, rate and change
''' against figures that FromDatabase reads separately. Setting a combo box's SelectedItem raises
''' SelectedIndexChanged at once, so each choice on the first tab reloads it straight away. The
''' comparison tab loads only through Button1 or a tab switch. The tests cover single-year sums and
''' shares, a two-year comparison, skipped empty cells, the same year chosen twice, and incomplete
''' comparison choices.
''' </summary>
Public Class TabTests

    <Fact>
    Sub JurisdictionByYearShowsTotalsPopulationAndShares()
        Dim f = ShowForm1()
        Try
            ' Changing the jurisdiction alone already reloads, because the year is still 2020 from
            ' startup.
            f.cbJurisdiction.SelectedItem = "Texas"
            f.cbYear.SelectedItem = "2020"

            Dim texas = FromDatabase("Texas", 2020)
            Dim t = texas.Sums
            ' The share mirrors the program's formula: the count over the population times 100,
            ' with three decimals and a percent sign.
            Dim share = Function(n As Long) (n / texas.Population * 100).ToString("0.000") & "%"
            Assert.Equal(texas.Rows, GridRows(f))
            For i As Integer = 0 To 14
                Assert.Equal(t(i).ToString, LabelText(f, "lblTotal" & i))
            Next
            ' Slot 15 is not among FromDatabase's sums; it is the first sum less the second.
            Assert.Equal((t(0) - t(1)).ToString, f.lblTotal15.Text)
            Assert.Equal(texas.Population.ToString, f.lblPopulation.Text)
            Assert.Equal({share(t(1)), share(t(0) - t(1)), share(t(5)), share(t(6)), share(t(7)), share(t(8)), share(t(11)), share(t(14)), share(t(13)), share(t(13) + t(14))},
                         {f.lblNatural.Text, f.lblUnNatural.Text, f.lblAlzheimers.Text, f.lblFlu.Text, f.lblLowerRespiratory.Text, f.lblOtherRespiratory.Text, f.lblHeart.Text, f.lblCovidUnder.Text, f.lblCovidMultiple.Text, f.lblCovidTotal.Text})
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Sub ComparisonByYearsShowsBothYearsAndTheChange()
        Dim f = ShowForm1()
        Try
            ' Switching to the comparison tab first calls ProcessCompareData with nothing chosen,
            ' so it returns without a query.
            f.TabControl1.SelectedIndex = 1
            f.cbJurisdiction1.SelectedItem = "California"
            f.cbLowYear.SelectedItem = "2019"
            f.cbHighYear.SelectedItem = "2020"
            f.Button1.PerformClick()

            Dim low = FromDatabase("California", 2019)
            Dim high = FromDatabase("California", 2020)
            ' One query returns both years, so the grid holds the rows of each.
            Assert.Equal(low.Rows + high.Rows, GridRows(f))
            Assert.Equal({"2019", "2019", "2019", "2020", "2020", "2020"},
                         {f.lblLowYear1.Text, f.lblLowYear2.Text, f.lblLowYear3.Text, f.lblHighYear1.Text, f.lblHighYear2.Text, f.lblHighYear3.Text})
            For i As Integer = 0 To 15
                Dim l = If(i = 15, low.Sums(0) - low.Sums(1), low.Sums(i))
                Dim h = If(i = 15, high.Sums(0) - high.Sums(1), high.Sums(i))
                Assert.Equal(l.ToString, LabelText(f, "lblLowTotal" & i))
                Assert.Equal(h.ToString, LabelText(f, "lblHighTotal" & i))
                ' The expected change divides by the high total, as the program does; for example,
                ' low 90 and high 100 give 10.00.
                Assert.Equal(((h - l) / h * 100).ToString("0.00"), LabelText(f, "lblChange" & i))
            Next
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Sub EmptyCellsAreSkippedNotCounted()
        ' California 2016 has one suppressed Septicemia count, and no COVID-19 counts before 2020.
        Dim f = ShowForm1()
        Try
            f.cbJurisdiction.SelectedItem = "California"
            f.cbYear.SelectedItem = "2016"
            ' Choosing 2016 as the low year and 2017 as the high year puts every 2016 row into the
            ' low totals, so both tabs must show the same skipped cells.
            f.TabControl1.SelectedIndex = 1
            f.cbJurisdiction1.SelectedItem = "California"
            f.cbLowYear.SelectedItem = "2016"
            f.cbHighYear.SelectedItem = "2017"
            f.Button1.PerformClick()

            Dim sums = FromDatabase("California", 2016).Sums
            ' Slots 13 and 14 have no numbers for 2016, so their totals stay 0 instead of failing
            ' the numeric conversion.
            Assert.Equal({sums(2).ToString, "0", "0"}, {f.lblTotal2.Text, f.lblTotal13.Text, f.lblTotal14.Text})
            Assert.Equal({sums(2).ToString, "0", "0"}, {f.lblLowTotal2.Text, f.lblLowTotal13.Text, f.lblLowTotal14.Text})
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Sub RowsAreSplitByTheirYearAndTheSameYearTwiceFillsTheLowTotals()
        Dim f = ShowForm1()
        Try
            f.TabControl1.SelectedIndex = 1
            f.cbJurisdiction1.SelectedItem = "Texas"
            f.cbLowYear.SelectedItem = "2018"
            ' With both years equal, every row matches the low year by text.
            f.cbHighYear.SelectedItem = "2018"
            f.Button1.PerformClick()

            Dim texas = FromDatabase("Texas", 2018)
            Assert.Equal(texas.Rows, GridRows(f))
            Assert.Equal(texas.Sums(0).ToString, f.lblLowTotal0.Text)
            ' Nothing reaches the high totals, so they stay at zero.
            Assert.Equal("0", f.lblHighTotal0.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Sub AnIncompleteComparisonChangesNothingAndTabSwitchesShowTheChosenTab()
        Dim f = ShowForm1()
        Try
            f.cbJurisdiction1.SelectedItem = "Texas"
            f.cbLowYear.SelectedItem = "2019"
            ' The high year is still unset, so the tab switch clears the grid and the comparison
            ' returns early.
            f.TabControl1.SelectedIndex = 1
            Assert.Null(f.dgv.DataSource)
            f.Button1.PerformClick()
            ' The labels still hold their initial text, which shows that no comparison has run.
            Assert.Equal({"0", "0", "0", "2019", "2020"}, {f.lblLowTotal0.Text, f.lblHighTotal0.Text, f.lblChange0.Text, f.lblLowYear1.Text, f.lblHighYear1.Text})
            Assert.Null(f.dgv.DataSource)

            f.cbHighYear.SelectedItem = "2020"
            ' Back on the first tab, the shared handler reloads the still-selected United States
            ' 2020.
            f.TabControl1.SelectedIndex = 0
            Assert.Equal(FromDatabase("United States", 2020).Rows, GridRows(f))
            ' With all three choices made, the tab switch alone runs the comparison, without
            ' Button1.
            f.TabControl1.SelectedIndex = 1
            Assert.Equal(FromDatabase("Texas", 2019).Sums(0).ToString, f.lblLowTotal0.Text)
            Assert.Equal(FromDatabase("Texas", 2019).Rows + FromDatabase("Texas", 2020).Rows, GridRows(f))
        Finally
            f.Dispose()
        End Try
    End Sub

End Class
