''' <summary>Start, the drive scan at start and the window options on the settings tab.</summary>
Public Class WindowTests

    <Fact>
    Public Sub StartRestoresTheWindowFromSetIni()
        ' This text is used as set.ini before the program starts.
        Using program As New RunningProgram(setIni:="[General]
LocX=200
LocY=120
SizX=950
SizY=600
Opac=85
OnTop=True
OnTask=False
GrEff=False")
            Dim form = program.Form
            Assert.Equal(New Drawing.Point(200, 120), form.Location)
            Assert.Equal(New Drawing.Size(950, 600), form.Size)
            ' Opac=85 gives opacity 0.85, compared to two decimals.
            Assert.Equal(0.85, form.Opacity, 2)
            Assert.True(form.TopMost)
            Assert.False(form.ShowInTaskbar)
            Assert.False(form.chbGrEff.Checked)
            ' With GrEff=False the slide animation time is expected to be 1.
            Assert.Equal(1, form.SlideAktual_img.AnimationTime)
            ' Seven pages means indices 0 to 6, so tab 6 is the last one.
            Assert.Equal(7, form.XtraTabControl1.TabPages.Count)
            ' Leaving the taskbar makes the window anew, yet the start records a single scan.
            Assert.Equal("not", RunningProgram.Ini("set.ini").ReadString("DriveDateScann", "Scann_1", "not"))
        End Using
    End Sub

    <Fact>
    Public Sub AWindowOffTheScreenStartsAtTheCorner()
        Using program As New RunningProgram(setIni:="[General]
LocX=-40
LocY=100")
            ' A negative LocX puts the window at (0, 0). LocY=100 is dropped too, even though it
            ' is on the screen.
            Assert.Equal(New Drawing.Point(0, 0), program.Form.Location)
        End Using
    End Sub

    <Fact>
    Public Sub StartRecordsTheScanTimeInTheFirstFreeSlot()
        Using program As New RunningProgram(setIni:="[DriveDateScann]
Scann_0=2026-01-01 08:00
Scann_1=2026-01-02 08:00")
            Dim ini = RunningProgram.Ini("set.ini")
            ' Scann_0 and Scann_1 are taken, so the start writes Scann_2. The "not" default shows
            ' that Scann_3 stays absent.
            Assert.NotEqual("not", ini.ReadString("DriveDateScann", "Scann_2", "not"))
            Assert.Equal("not", ini.ReadString("DriveDateScann", "Scann_3", "not"))
            ' Drive letters do not exist on this machine, so no drive is read or listed as active.
            Assert.Empty(ini.GetSectionNames().Where(Function(s) s.StartsWith("DriveInfo-")))
            Assert.Equal(0, program.Form.lbDrive.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub WindowOptionsApplyAtOnceAndAreSaved()
        Using program As New RunningProgram(setIni:="[General]
Opac=70")
            Dim form = program.Form
            ' Opening tab 4 loads the saved Opac=70 into the transparency slider.
            form.XtraTabControl1.SelectedTabPageIndex = 4
            Assert.Equal(70, form.tbPrůhlednost.Value)

            ' Each option takes effect and is written to set.ini as soon as it is changed, with no
            ' save step.
            form.chbOnTop.Checked = True
            form.chbOnTask.Checked = False
            form.chbGrEff.Checked = False
            Assert.True(form.TopMost)
            Assert.False(form.ShowInTaskbar)
            Dim ini = RunningProgram.Ini("set.ini")
            ' Each ReadBoolean default is the opposite of the expected value, so a missing key
            ' fails the test.
            Assert.True(ini.ReadBoolean("General", "OnTop", False))
            Assert.False(ini.ReadBoolean("General", "OnTask", True))
            Assert.False(ini.ReadBoolean("General", "GrEff", True))
        End Using
    End Sub

End Class
