' A Windows Forms window that reads weekly death counts from a SQLite file and shows them in a
' grid, with two tabs of summaries. On the first tab, a jurisdiction and a year select rows, and
' fifteen numeric columns are summed into labels and divided by a population figure to give
' percentages. On the second tab, the same sums for two years are set side by side with a
' percentage change. The label arrays built in the constructor tie each summed column to its
' labels, and every query result is also bound to the shared grid. Window position and colors are
' read from the user's saved settings on load and written back on close.
Imports System.Data.SQLite
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The database file sits beside the executable. The path goes to the SQLiteData constructor
    ''' and is also passed again to every GetDataTable call.
    ''' </summary>
    Private Shared ReadOnly DBNAME As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Weekly_Deaths.db")

    Private data As New SQLiteData(DBNAME)

    ''' <summary>
    ''' Filled once during Load with the distinct jurisdictions. It feeds both the single-year combo
    ''' and the comparison combo, so both offer the same choices.
    ''' </summary>
    Private Jurisdiction_list As New List(Of String)

    ''' <summary>
    ''' Each array has 16 slots, 0 to 15. Slots 0 to 14 match the fifteen summed data columns, and
    ''' slot 15 holds the difference between slot 0 and slot 1.
    ''' </summary>
    Private Labels_Total(15) As Label
    Private Labels_LowYear(15) As Label
    Private Labels_HighYear(15) As Label
    Private Labels_Change(15) As Label

    Public Sub New()
        InitializeComponent()

        For i As Integer = 0 To 15
            Labels_Total(i) = New Label()
            Labels_LowYear(i) = New Label()
            Labels_HighYear(i) = New Label()
            Labels_Change(i) = New Label()
        Next

        ' Binds the designer labels to array slots, so the loops in ProcessNewData and
        ' ProcessCompareData can write column i's result to the label at index i.
        Labels_Total(0) = lblTotal0
        Labels_Total(1) = lblTotal1
        Labels_Total(2) = lblTotal2
        Labels_Total(3) = lblTotal3
        Labels_Total(4) = lblTotal4
        Labels_Total(5) = lblTotal5
        Labels_Total(6) = lblTotal6
        Labels_Total(7) = lblTotal7
        Labels_Total(8) = lblTotal8
        Labels_Total(9) = lblTotal9
        Labels_Total(10) = lblTotal10
        Labels_Total(11) = lblTotal11
        Labels_Total(12) = lblTotal12
        Labels_Total(13) = lblTotal13
        Labels_Total(14) = lblTotal14
        Labels_Total(15) = lblTotal15

        Labels_LowYear(0) = lblLowTotal0
        Labels_LowYear(1) = lblLowTotal1
        Labels_LowYear(2) = lblLowTotal2
        Labels_LowYear(3) = lblLowTotal3
        Labels_LowYear(4) = lblLowTotal4
        Labels_LowYear(5) = lblLowTotal5
        Labels_LowYear(6) = lblLowTotal6
        Labels_LowYear(7) = lblLowTotal7
        Labels_LowYear(8) = lblLowTotal8
        Labels_LowYear(9) = lblLowTotal9
        Labels_LowYear(10) = lblLowTotal10
        Labels_LowYear(11) = lblLowTotal11
        Labels_LowYear(12) = lblLowTotal12
        Labels_LowYear(13) = lblLowTotal13
        Labels_LowYear(14) = lblLowTotal14
        Labels_LowYear(15) = lblLowTotal15

        Labels_HighYear(0) = lblHighTotal0
        Labels_HighYear(1) = lblHighTotal1
        Labels_HighYear(2) = lblHighTotal2
        Labels_HighYear(3) = lblHighTotal3
        Labels_HighYear(4) = lblHighTotal4
        Labels_HighYear(5) = lblHighTotal5
        Labels_HighYear(6) = lblHighTotal6
        Labels_HighYear(7) = lblHighTotal7
        Labels_HighYear(8) = lblHighTotal8
        Labels_HighYear(9) = lblHighTotal9
        Labels_HighYear(10) = lblHighTotal10
        Labels_HighYear(11) = lblHighTotal11
        Labels_HighYear(12) = lblHighTotal12
        Labels_HighYear(13) = lblHighTotal13
        Labels_HighYear(14) = lblHighTotal14
        Labels_HighYear(15) = lblHighTotal15

        Labels_Change(0) = lblChange0
        Labels_Change(1) = lblChange1
        Labels_Change(2) = lblChange2
        Labels_Change(3) = lblChange3
        Labels_Change(4) = lblChange4
        Labels_Change(5) = lblChange5
        Labels_Change(6) = lblChange6
        Labels_Change(7) = lblChange7
        Labels_Change(8) = lblChange8
        Labels_Change(9) = lblChange9
        Labels_Change(10) = lblChange10
        Labels_Change(11) = lblChange11
        Labels_Change(12) = lblChange12
        Labels_Change(13) = lblChange13
        Labels_Change(14) = lblChange14
        Labels_Change(15) = lblChange15

        'Set the menu strip
        MenuStrip1.Renderer = New clsMenuRenderer()
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dt As DataTable
        Dim sql As String

        'set form locations
        Me.Top = GetSetting(Application.ProductName, "Form", "Top", Me.Top.ToString)
        ' GetSetting returns a string, which is converted implicitly to the integer position.
        ' Passing the current value as the default keeps the designer position until a value has
        ' been saved.
        Me.Left = GetSetting(Application.ProductName, "Form", "Left", Me.Left.ToString)

        'Set form colors
        Me.ForeColor = System.Drawing.Color.FromArgb(GetSetting(Application.ProductName, "Form", "ForeColor", Me.ForeColor.ToArgb.ToString))
        ' Colors are stored as ARGB integers in string form and turned back into colors with
        ' FromArgb.
        Me.BackColor = System.Drawing.Color.FromArgb(GetSetting(Application.ProductName, "Form", "BackColor", Me.BackColor.ToArgb.ToString))

        ' The grid background and the tab pages are set explicitly because they do not follow the
        ' form's colors.
        dgv.BackgroundColor = Me.BackColor
        For Each tp As TabPage In TabControl1.TabPages
            tp.BackColor = Me.BackColor
            tp.ForeColor = Me.ForeColor
        Next

        ' Shows the whole table in the grid until a full selection replaces it with a filtered
        ' query.
        dt = data.GetDataTable("Select * from Weekly_Counts_of_Deaths", DBNAME, "Main")
        dgv.DataSource = dt


        sql = "select distinct [Jurisdiction of Occurrence] from Weekly_Counts_of_Deaths"
        dt = data.GetDataTable(sql, DBNAME, "Jurisdiction")

        For Each dr As DataRow In dt.Rows
            Jurisdiction_list.Add(dr(0))
        Next

        cbJurisdiction.Items.AddRange(Jurisdiction_list.ToArray)
        cbJurisdiction1.Items.AddRange(Jurisdiction_list.ToArray)
        ' Setting SelectedItem raises SelectedIndexChanged. While the year is still unselected the
        ' handler returns early, so the year assignment below is what first runs ProcessNewData.
        cbJurisdiction.SelectedItem = "United States"
        cbYear.SelectedItem = "2020"

        ' The comparison year lists copy the first tab's years, so both tabs offer the same years.
        ' The Cast requires every year item to be a string.
        cbHighYear.Items.AddRange(cbYear.Items.Cast(Of String).ToArray)
        cbLowYear.Items.AddRange(cbYear.Items.Cast(Of String).ToArray)

    End Sub
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Save locations (a minimized window saves those it restores to)
        SaveSetting(Application.ProductName, "Form", "Top", If(Me.WindowState = FormWindowState.Minimized, Me.RestoreBounds.Top, Me.Top).ToString)
        SaveSetting(Application.ProductName, "Form", "Left", If(Me.WindowState = FormWindowState.Minimized, Me.RestoreBounds.Left, Me.Left).ToString)

        'Save Colors
        SaveSetting(Application.ProductName, "Form", "ForeColor", Me.ForeColor.ToArgb.ToString)
        SaveSetting(Application.ProductName, "Form", "BackColor", Me.BackColor.ToArgb.ToString)

    End Sub

    Private Sub ProcessNewData()
        Dim Jurisdiction As String = cbJurisdiction.SelectedItem
        Dim Year As String = cbYear.SelectedItem

        ' Quotes in the jurisdiction are doubled to stay inside the SQL literal. The year is
        ' appended unquoted and compared as a number.
        Dim sql As String = "select * from Weekly_Counts_of_Deaths where [Jurisdiction of Occurrence]='" & Replace(Jurisdiction, "'", "''") & "' and [MMWR Year]=" & Year
        Dim population As Integer
        Dim dt As DataTable = data.GetDataTable(sql, DBNAME, "query")

        dgv.DataSource = dt

        Dim total(15) As Integer

        ' Adds row columns 4 to 18 into total(0) to total(14). Cells whose text is not numeric,
        ' such as empty ones, are skipped. For example, cells "120", "" and "95" in column 4 give
        ' total(0) = 215.
        For Each dr As DataRow In dt.Rows
            For i As Integer = 0 To 14
                If IsNumeric(dr(i + 4).ToString) Then
                    total(i) += CInt(dr(i + 4).ToString)
                End If
            Next
        Next

        total(15) = total(0) - total(1)

        For i As Integer = 0 To 15
            Labels_Total(i).Text = total(i).ToString
        Next

        sql = "select * from population where area='" & Replace(Jurisdiction, "'", "''") & "'"
        ' Reads the first matching population row, taking the column whose name is the selected
        ' year. For example, year "2020" reads column "2020".
        population = CInt(data.GetDataTable(sql, DBNAME, "population").Rows(0)(Year))
        lblPopulation.Text = population.ToString

        ' The / operator yields a Double, so the integer totals divide without truncation. For
        ' example, 3000 deaths over a population of 1,000,000 displays "0.300%".
        lblNatural.Text = (total(1) / population * 100).ToString("0.000") & "%"
        lblUnNatural.Text = ((total(0) - total(1)) / population * 100).ToString("0.000") & "%"

        lblAlzheimers.Text = (total(5) / population * 100).ToString("0.000") & "%"
        lblFlu.Text = (total(6) / population * 100).ToString("0.000") & "%"
        lblLowerRespiratory.Text = (total(7) / population * 100).ToString("0.000") & "%"
        lblOtherRespiratory.Text = (total(8) / population * 100).ToString("0.000") & "%"
        lblHeart.Text = (total(11) / population * 100).ToString("0.000") & "%"
        lblCovidUnder.Text = (total(14) / population * 100).ToString("0.000") & "%"
        lblCovidMultiple.Text = (total(13) / population * 100).ToString("0.000") & "%"
        ' The combined figure adds the column sums at index 13 and index 14 before dividing.
        lblCovidTotal.Text = ((total(13) + total(14)) / population * 100).ToString("0.000") & "%"

    End Sub

    Private Sub CBJurisdiction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cbYear.SelectedIndexChanged, cbJurisdiction.SelectedIndexChanged

        ' Both index events, and a switch back to the first tab, share this handler. It ignores
        ' changes until a year and a jurisdiction are both selected.
        If cbYear.SelectedIndex = -1 Or cbJurisdiction.SelectedIndex = -1 Then
            Exit Sub
        End If

        ProcessNewData()
    End Sub

    Private Sub ProcessCompareData()
        ' Returns until both years and the jurisdiction are chosen. Because of this, a tab switch
        ' or a button click with an incomplete selection does nothing.
        If cbHighYear.SelectedIndex = -1 Or cbLowYear.SelectedIndex = -1 Or cbJurisdiction1.SelectedIndex = -1 Then
            Exit Sub
        End If

        Dim Jurisdiction As String = cbJurisdiction1.SelectedItem
        Dim LowYear As String = cbLowYear.SelectedItem
        Dim HighYear As String = cbHighYear.SelectedItem

        lblHighYear1.Text = HighYear
        lblHighYear2.Text = HighYear
        lblHighYear3.Text = HighYear

        lblLowYear1.Text = LowYear
        lblLowYear2.Text = LowYear
        lblLowYear3.Text = LowYear

        Dim ltotal(15) As Integer
        Dim htotal(15) As Integer
        Dim change(15) As Double

        ' Fetches both years in a single query. The rows are then split by year in the loop below.
        Dim sql As String = "select * from Weekly_Counts_of_Deaths where [Jurisdiction of Occurrence]='" & Replace(Jurisdiction, "'", "''") & "' and [MMWR Year] in (" & LowYear & "," & HighYear & ")"
        Dim dt As DataTable = data.GetDataTable(sql, DBNAME, "query")

        dgv.DataSource = dt

        For Each dr As DataRow In dt.Rows
            For i As Integer = 0 To 14
                ' Column 1 holds the year text. A row matching LowYear goes to ltotal and any
                ' other row goes to htotal. When both years are the same, every row matches
                ' LowYear and the high totals stay zero.
                If dr(1).ToString = LowYear Then
                    If IsNumeric(dr(i + 4).ToString) Then
                        ltotal(i) += CInt(dr(i + 4).ToString)
                    End If
                Else
                    If IsNumeric(dr(i + 4).ToString) Then
                        htotal(i) += CInt(dr(i + 4).ToString)
                    End If
                End If
            Next
        Next

        ltotal(15) = ltotal(0) - ltotal(1)
        htotal(15) = htotal(0) - htotal(1)

        For i As Integer = 0 To 15
            ' The change is measured against the high year. For example, a low total of 80 and a
            ' high total of 100 give (100 - 80) / 100 * 100 = 20.00.
            change(i) = ((htotal(i) - ltotal(i)) / htotal(i)) * 100
        Next

        For i As Integer = 0 To 15
            Labels_Change(i).Text = change(i).ToString("0.00")
            Labels_HighYear(i).Text = htotal(i).ToString
            Labels_LowYear(i).Text = ltotal(i).ToString
        Next
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim frmabout As New AboutBox()

        frmabout.ShowDialog(Me)
    End Sub

    Private Sub ForegroundColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForegroundColorToolStripMenuItem.Click
        Dim cd As New ColorDialog()

        cd.Color = Me.ForeColor

        ' The new foreground color is also copied to each tab page. It is saved when the form
        ' closes.
        If cd.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Me.ForeColor = cd.Color
            For Each tp As TabPage In TabControl1.TabPages
                tp.ForeColor = cd.Color
            Next
        End If

    End Sub

    Private Sub BackgroundColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackgroundColorToolStripMenuItem.Click
        Dim cd As New ColorDialog()

        cd.Color = Me.BackColor

        If cd.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Me.BackColor = cd.Color
            ' The grid background is set separately because it does not take the form's BackColor.
            dgv.BackgroundColor = Me.BackColor
            For Each tp As TabPage In TabControl1.TabPages
                tp.BackColor = cd.Color
            Next
        End If


    End Sub

    Private Sub DisclaimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisclaimerToolStripMenuItem.Click
        Dim frmDisclaimer As New frmDisclaimer()

        ' Shown modally with this form as its owner, like the About box.
        frmDisclaimer.ShowDialog(Me)

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Clears the grid first, so that if the target tab's guard returns early, no results from
        ' the other tab are left showing.
        dgv.DataSource = Nothing
        If TabControl1.SelectedIndex = 0 Then
            ' Reuses the selection handler so its guard applies before the single-year query runs
            ' again.
            CBJurisdiction_SelectedIndexChanged(sender, e)
        Else
            ProcessCompareData()
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Runs the comparison again with the current selections. Without a full selection, the
        ' guard inside makes this click do nothing.
        ProcessCompareData()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
