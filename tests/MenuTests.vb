''' <summary>
''' Drives Form1's menu items through the user interface and checks their effects on colours, saved
''' window settings, the disclaimer, the about box and closing. Each test shows a fresh Form1 and
''' arms AnswerNextDialog before the click that opens a modal dialog, so a timer can answer the
''' dialog while PerformClick waits. Each test also disposes the form in Finally. xUnit makes a new
''' instance for every test, so the field holds the settings from before that test, and Dispose puts
''' them back afterwards. AssertColors is the shared check that the form, the grid background and
''' every tab page carry the expected colours.
''' </summary>
Public Class MenuTests
    Implements IDisposable

    ' Closing Form1 saves its settings under the program's name; each test leaves them as it found them.
    Private ReadOnly savedSettings As String(,) = GetAllSettings("CDCDeaths", "Form")

    Public Sub Dispose() Implements IDisposable.Dispose
        ' GetAllSettings gives a two-column array of key and value, or Nothing when the section
        ' held no keys before the test.
        If savedSettings IsNot Nothing Then
            For i As Integer = 0 To savedSettings.GetUpperBound(0)
                SaveSetting("CDCDeaths", "Form", savedSettings(i, 0), savedSettings(i, 1))
            Next
        ElseIf GetAllSettings("CDCDeaths", "Form") IsNot Nothing Then
            ' With nothing saved beforehand, deleting the program's whole settings section returns
            ' it to that empty state.
            DeleteSetting("CDCDeaths")
        End If
    End Sub

    Private Shared Sub AssertColors(f As Form1, fore As Color, back As Color)
        Assert.Equal({fore, back, back}, {f.ForeColor, f.BackColor, f.dgv.BackgroundColor})
        For Each tp As TabPage In f.TabControl1.TabPages
            Assert.Equal({fore, back}, {tp.ForeColor, tp.BackColor})
        Next
    End Sub

    <Fact>
    Sub ColorMenusRecolorTheFormTabPagesAndGrid()
        Dim f = ShowForm1()
        Try
            Dim fore = f.ForeColor
            ' The answer must be armed before the click, because PerformClick stays in ShowDialog
            ' until the timer closes the dialog.
            AnswerNextDialog(Sub(d) PickColor(d, "OK"))
            f.ForegroundColorToolStripMenuItem.PerformClick()
            ' This holds only while the first base colour differs from the colour the form started
            ' with.
            Assert.NotEqual(fore, f.ForeColor)
            AssertColors(f, f.ForeColor, f.BackColor)

            Dim back = f.BackColor
            AnswerNextDialog(Sub(d) PickColor(d, "OK"))
            f.BackgroundColorToolStripMenuItem.PerformClick()
            Assert.NotEqual(back, f.BackColor)
            AssertColors(f, f.ForeColor, f.BackColor)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Sub CancelInTheColorDialogChangesNothing()
        Dim f = ShowForm1()
        Try
            Dim fore = f.ForeColor, back = f.BackColor
            AnswerNextDialog(Sub(d) PickColor(d, "Cancel"))
            f.ForegroundColorToolStripMenuItem.PerformClick()
            AnswerNextDialog(Sub(d) PickColor(d, "Cancel"))
            f.BackgroundColorToolStripMenuItem.PerformClick()
            AssertColors(f, fore, back)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Sub ClosingKeepsPositionAndColorsForTheNextStart()
        Dim f = ShowForm1()
        Try
            f.Left = 40
            f.Top = 30
            f.ForeColor = Color.Navy
            f.BackColor = Color.Honeydew
            f.Close()

            f = ShowForm1()
            Assert.Equal({40, 30}, {f.Left, f.Top})
            ' Colours reloaded from ARGB integers are not named colours, and Color equality also
            ' compares names, so the expected values are built the same way.
            AssertColors(f, Color.FromArgb(Color.Navy.ToArgb), Color.FromArgb(Color.Honeydew.ToArgb))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Sub DisclaimerShowsMortalityRtfWithTheDataLink()
        Dim f = ShowForm1()
        Try
            ' The working folder is moved away from the output folder first, so the text checked
            ' below must be found without help from the working folder.
            Environment.CurrentDirectory = Path.GetTempPath()
            Dim text As String = Nothing
            AnswerNextDialog(Sub(d)
                                 text = CType(d, frmDisclaimer).RichTextBox1.Text
                                 ' Closing the dialog from the callback ends ShowDialog, so
                                 ' PerformClick returns and the assertions run.
                                 d.Close()
                             End Sub)
            f.DisclaimerToolStripMenuItem.PerformClick()
            Assert.Contains("sample figures", text)
            Assert.Contains("https://data.cdc.gov/", text)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Sub AboutShowsTheProgramsDetailsAndClosesWithOK()
        Dim f = ShowForm1()
        Try
            Dim about As AboutBox = Nothing
            AnswerNextDialog(Sub(d)
                                 about = CType(d, AboutBox)
                                 about.OKButton.PerformClick()
                             End Sub)
            f.AboutToolStripMenuItem.PerformClick()
            Assert.False(about.Visible)
            Assert.Equal("CDCDeaths", about.LabelProductName.Text)
            Assert.Equal("Version " & GetType(AboutBox).Assembly.GetName().Version.ToString, about.LabelVersion.Text)
            Assert.StartsWith("Copyright", about.LabelCopyright.Text)
            Assert.Equal("Weekly counts of deaths by jurisdiction, year and cause", about.TextBoxDescription.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Sub FileExitClosesTheWindow()
        Dim f = ShowForm1()
        Try
            f.ExitToolStripMenuItem.PerformClick()
            ' Closing a form that was shown without ShowDialog disposes it, and the later Dispose
            ' in Finally does nothing more.
            Assert.True(f.IsDisposed)
        Finally
            f.Dispose()
        End Try
    End Sub

End Class
