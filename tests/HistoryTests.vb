''' <summary>Disk history, cleaning of the chart and the drive priority.</summary>
Public Class HistoryTests

    <Fact>
    Public Sub ActiveDriveHistoryChartsAndListsTheDatedReadings()
        ' Dates sit in DriveDateScann and each drive's readings in DriveInfo- plus its letter; C
        ' has readings for scans 0 and 2 only.
        Using program As New RunningProgram(setIni:="[DriveDateScann]
Scann_0=2026-01-02 10:00
Scann_1=2026-01-03 11:30
Scann_2=2026-01-04 09:15
[DriveInfo-C]
Scann_0=40
Scann_2=52")
            Dim form = program.Form
            form.XtraTabControl1.SelectedTabPageIndex = 1
            ' The drive is put into lbDrive by hand, and selecting it charts its readings.
            form.lbDrive.Items.Add("C")
            form.lbDrive.SelectedIndex = 0

            Assert.Equal({40.0, 52.0}, form.Chart1.Series(0).Points.Select(Function(p) p.YValues(0)))
            ' The X axis ends at 2 even though only two points are charted, and the Y axis ends at
            ' 100.
            Assert.Equal(2, form.Chart1.ChartAreas(0).AxisX.Maximum)
            Assert.Equal(100, form.Chart1.ChartAreas(0).AxisY.Maximum)
            ' Each reading keeps the date of its own scan, across the gap left by a cleaned one.
            Assert.Equal({"1:   2026.01.02 10:00 40%", "2:   2026.01.04 09:15 52%"}, form.lbDatumScannu.Items.Cast(Of String)())
            Assert.Contains("C", form.hdHistorieDisku.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WhileNotActivatedAllDrivesHistoryAndCleaningShowTheStatus()
        Using program As New RunningProgram(setIni:="[DriveDateScann]
Scann_0=2026-01-02 10:00
Scann_1=2026-01-03 10:00
[DriveInfo-A]
Scann_0=10
Scann_1=10")
            Dim form = program.Form
            program.CheckOnTab6()
            ' The harness's proxy leads nowhere, so no activation is found and aktivováno stays 0.
            Assert.Equal(0, form.aktivováno)

            form.XtraTabControl1.SelectedTabPageIndex = 1
            ' While the program is not activated, choosing a drive in the all-drives list shows
            ' the status panel and charts nothing.
            form.ListOfDrives.SelectedIndex = 0
            Assert.True(form.panStavProgramu.Visible)
            Assert.Equal(0, form.Chart1.Series(0).Points.Count)

            ' The header's Zavřít button hides that panel first; KryptonButton10 on tab 4 then
            ' shows it again and leaves the reading in set.ini untouched.
            RunningProgram.HeaderButton(form.KryptonHeader1, "Zavřít").PerformClick()
            form.XtraTabControl1.SelectedTabPageIndex = 4
            form.KryptonButton10.PerformClick()
            Assert.True(form.panStavProgramu.Visible)
            Assert.Equal("10", RunningProgram.Ini("set.ini").ReadString("DriveInfo-A", "Scann_1", "not"))
        End Using
    End Sub

    <Fact>
    Public Sub DrivePriorityMovesUpAndDownAndIsSaved()
        Using program As New RunningProgram(setIni:="[Priority]
no._0=B
no._1=A")
            Dim form = program.Form
            form.XtraTabControl1.SelectedTabPageIndex = 4
            Dim list = form.KryptonListBox1
            ' Fewer than 20 saved entries are followed by the whole alphabet.
            Assert.Equal(28, list.Items.Count)
            ' Two saved entries plus 26 letters make 28, and the saved A appears again at index 2
            ' as the alphabet's first letter.
            Assert.Equal({"B", "A", "A"}, list.Items.Cast(Of String)().Take(3))

            list.SelectedIndex = 0
            ' At the top KryptonButton5 is disabled: it moves an entry up and KryptonButton4 moves
            ' it down, and the selection follows the moved entry.
            Assert.False(form.KryptonButton5.Enabled)
            form.KryptonButton4.PerformClick()
            Assert.Equal({"A", "B"}, list.Items.Cast(Of String)().Take(2))
            Assert.Equal(1, list.SelectedIndex)
            list.SelectedIndex = 2
            form.KryptonButton5.PerformClick()
            Assert.Equal({"A", "A", "B"}, list.Items.Cast(Of String)().Take(3))
            list.SelectedIndex = list.Items.Count - 1
            Assert.False(form.KryptonButton4.Enabled)

            ' KryptonButton7 saves each entry under no._ plus its position, so the last of the 28
            ' entries is no._27=Z.
            form.KryptonButton7.PerformClick()
            Dim ini = RunningProgram.Ini("set.ini")
            Assert.Equal("A", ini.ReadString("Priority", "no._0", ""))
            Assert.Equal("B", ini.ReadString("Priority", "no._2", ""))
            Assert.Equal("Z", ini.ReadString("Priority", "no._27", ""))
        End Using
    End Sub

End Class
