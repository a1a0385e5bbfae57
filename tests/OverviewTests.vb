''' <summary>The quick overview of tab 0 and the way from a drive panel to its history.</summary>
Public Class OverviewTests

    <Fact>
    Public Sub OverviewShowsThePriorityDrivesOnceTheWindowIsShown()
        ' "/" is the root of the file system these tests run on, so the first panel has a real
        ' drive to show.
        Using program As New RunningProgram(setIni:="[Priority]
no._0=/")
            Dim form = program.Form
            Assert.True(form.panA01.Visible)
            Assert.Equal("/", form.lblPísmeno01.Text)
            ' The panel's EditValue must fall between 0 and 100.
            Dim used As Integer = form.lblPomer01.EditValue
            Assert.InRange(used, 0, 100)
            Assert.EndsWith(" GB", form.lblCelkem01.Text)
            Assert.Equal(1, form.imgSlide01.Images.Count)
            ' A to Z follow the saved entries, but no lettered drive exists here.
            Assert.False(form.panA02.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ReloadRefillsThePanelsAndHidesTheRest()
        Using program As New RunningProgram(setIni:="[Priority]
no._0=/")
            Dim form = program.Form
            ' Reload reads set.ini again: with Q, which has no drive here, the first panel hides,
            ' and with / back it shows again.
            RunningProgram.Ini("set.ini").Write("Priority", "no._0", "Q")
            RunningProgram.HeaderButton(form.KryptonHeader7, "Načíst znovu").PerformClick()
            Assert.False(form.panA01.Visible)

            RunningProgram.Ini("set.ini").Write("Priority", "no._0", "/")
            RunningProgram.HeaderButton(form.KryptonHeader7, "Načíst znovu").PerformClick()
            Assert.True(form.panA01.Visible)

            ' KryptonButton8 leads to tab 4, where the drive priority is set.
            form.KryptonButton8.PerformClick()
            Assert.Equal(4, form.XtraTabControl1.SelectedTabPageIndex)
        End Using
    End Sub

    <Fact>
    Public Sub AClickOnADrivePanelOpensItsHistory()
        Using program As New RunningProgram(setIni:="[Priority]
no._0=/
[DriveDateScann]
Scann_0=2026-01-02 10:00
Scann_1=2026-01-03 10:00
[DriveInfo-/]
Scann_0=40
Scann_1=45")
            Dim form = program.Form
            ' On Windows the start lists each lettered drive as active; here the test lists "/".
            form.lbDrive.Items.Add("/")

            ' A Panel has no PerformClick, so RunningProgram.Click calls its protected OnClick.
            ' The group passes the click on, which opens tab 1 with the drive selected and
            ' charted.
            RunningProgram.Click(form.panA01.Panel)
            Assert.Equal(1, form.XtraTabControl1.SelectedTabPageIndex)
            Assert.Equal("/", form.lbDrive.SelectedItem)
            Assert.Equal({40.0, 45.0}, form.Chart1.Series(0).Points.Select(Function(p) p.YValues(0)))

            form.XtraTabControl1.SelectedTabPageIndex = 0
            ' A click on the drive's name label leads to the same history.
            RunningProgram.Click(form.lblName01)
            Assert.Equal(1, form.XtraTabControl1.SelectedTabPageIndex)
        End Using
    End Sub

End Class
