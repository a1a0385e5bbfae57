''' <summary>
''' Tab 6 and the web, tried as a user who has not activated the program: update check, activation
''' and program status.
''' </summary>
Public Class WebTests

    <Theory>
    <InlineData("6.10", "Novější verze uvolněna", True)>
    <InlineData("5.00", "Program je aktuální", False)>
    <InlineData("6.01", "Program je aktuální", False)>
    <InlineData(Nothing, "Kontrolu nelze dokončit", False)>
    Public Sub UpdateCheckComparesTheServersVersion(version As String, result As String, offered As Boolean)
        ' When version is Nothing no WebServer is started, so the update check runs with no server
        ' answering. VB's Using accepts a Nothing resource and skips its Dispose.
        Using program As New RunningProgram(), server As WebServer = If(version Is Nothing, Nothing, New WebServer(version))
            program.CheckOnTab6()
            ' The cases show the compare: 6.10 is offered as newer, while 5.00 and 6.01 both count
            ' as current.
            Assert.Equal(result, program.Form.lblAktualizovat.Text)
            Assert.Equal(offered, program.Form.btnAktualizovat.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ASavedKeyThatIsRefusedLeavesTheProgramNotActivated()
        Using program As New RunningProgram()
            Dim form = program.Form
            program.CheckOnTab6()
            form.tbActOverMail.Text = "user@example.org"
            form.tbActOverKlic.Text = "1234567890123456"
            form.btnUložitKlíč.PerformClick()
            ' The button is disabled as soon as it is clicked. Pump then waits until it is enabled
            ' again, which shows the key check runs in the background.
            Assert.False(form.btnUložitKlíč.Enabled)
            Assert.True(RunningProgram.Pump(Function() form.btnUložitKlíč.Enabled))

            Dim ini = RunningProgram.Ini("set.ini")
            Assert.Equal("user@example.org", ini.ReadString("Activate", "Mail", ""))
            ' The key is saved in groups of four joined by dashes: 1234567890123456 becomes
            ' 1234-5678-9012-3456.
            Assert.Equal("1234-5678-9012-3456", ini.ReadString("Activate", "Key", ""))
            ' The mail and key are saved even though the check refused them, and aktivováno stays
            ' 0.
            Assert.Equal(0, form.aktivováno)
            Assert.True(form.KryptonButton6.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub OnlineActivationIsRefusedAndSaysSo()
        Using program As New RunningProgram(), server As New WebServer("6.01")
            Dim form = program.Form
            program.CheckOnTab6()
            ' AnswerDialogs runs the action and returns the text of each dialog shown. Single()
            ' requires exactly one message.
            Dim said = RunningProgram.AnswerDialogs(
                Sub()
                    form.btnAktOnline.PerformClick()
                    Assert.False(form.btnAktOnline.Visible)
                    Assert.True(RunningProgram.Pump(Function() form.btnAktOnline.Visible))
                End Sub)
            Assert.Contains("nezdařila", said.Single())
            ' The cursor must be back to default after the refusal.
            Assert.Equal(Cursors.Default, form.Cursor)
            ' The "not" default proves no Key entry was written.
            Assert.Equal("not", RunningProgram.Ini("set.ini").ReadString("Activate", "Key", "not"))
            Assert.Equal(0, form.aktivováno)
        End Using
    End Sub

    <Fact>
    Public Sub ProgramStatusShowsAfterStartLeadsToTab6AndCloses()
        Using program As New RunningProgram()
            Dim form = program.Form
            ' The status panel appears on its own after start, with no click needed.
            Assert.True(RunningProgram.Pump(Function() form.panStavProgramu.Visible))
            form.btnVyřešit.PerformClick()
            ' btnVyřešit opens tab 6 and hides the panel.
            Assert.Equal(6, form.XtraTabControl1.SelectedTabPageIndex)
            Assert.False(form.panStavProgramu.Visible)

            ' One tick of timNeaktivováno shows the panel again while the program is still not
            ' activated.
            RunningProgram.Tick(form.timNeaktivováno)
            Assert.True(form.panStavProgramu.Visible)
            form.KryptonButton2.PerformClick()
            Assert.False(form.panStavProgramu.Visible)
        End Using
    End Sub

End Class
