''' <summary>Folder history (FSize.ini) and file history (FiSize.ini).</summary>
Public Class FolderFileTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance works in its own folder under the temporary path, named by a new GUID, so
    ''' runs never share files; Dispose deletes it with all it holds.
    ''' </summary>
    Private ReadOnly work As String = Path.Combine(Path.GetTempPath(), "gds-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly folder As String = Path.Combine(work, "data")
    Private ReadOnly file As String = Path.Combine(work, "data", "a.bin")

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(folder, "sub"))
        ' New Byte(499999) is 500,000 zero bytes and b.bin below gets 1,000,000, so the folder and
        ' its subfolder hold 1,500,000 bytes in all.
        IO.File.WriteAllBytes(file, New Byte(499999) {})
        IO.File.WriteAllBytes(Path.Combine(folder, "sub", "b.bin"), New Byte(999999) {})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(work, True)
    End Sub

    ''' <summary>
    ''' Y values of the chart's first series in point order, for comparing with the stored readings.
    ''' </summary>
    Private Shared Function Readings(chart As DataVisualization.Charting.Chart) As IEnumerable(Of Double)
        Return chart.Series(0).Points.Select(Function(p) p.YValues(0))
    End Function

    <Fact>
    Public Sub FolderCheckStoresTheSizeUnderThisStartsScanAndChartsIt()
        ' The folder starts with one reading, 1 under key 0, and the scan list with one date under
        ' Scann_0, so the check is expected to add reading 1 and date Scann_1.
        Using program As New RunningProgram(fSizeIni:="[Scan]
Scann_0=2026-01-02 10:00
[" & folder & "]
0=1")
            Dim form = program.Form
            form.XtraTabControl1.SelectedTabPageIndex = 2
            ' KryptonButton12 on tab 2 runs the folder check; 1,500,000 / 1,048,576 = 1.4305, and
            ' the stored text parses to exactly 1.43, so sizes are kept in MB to two decimal
            ' places.
            form.KryptonButton12.PerformClick()
            ' 1,500,000 bytes in the folder and its subfolder are 1.43 MB.
            Assert.Equal(1.43, CDbl(RunningProgram.Ini("FSize.ini").ReadString(folder, "1", "not")))
            Assert.NotEqual("not", RunningProgram.Ini("FSize.ini").ReadString("Scan", "Scann_1", "not"))

            ' Selecting the folder charts its history: the reading 1 from the settings file, then
            ' the new 1.43.
            form.lbMonitorovanéSložky.SelectedIndex = 0
            Assert.Equal({1, 1.43}, Readings(form.Chart2))
        End Using
    End Sub

    <Fact>
    Public Sub FolderIsAddedWithItsSizeAndRemoved()
        ' No settings files are given, so FSize.ini starts absent and the added folder becomes its
        ' first section.
        Using program As New RunningProgram()
            Dim form = program.Form
            form.XtraTabControl1.SelectedTabPageIndex = 2
            ' The path is set on the dialog before the click, and AnswerDialogs answers any modal
            ' form the click opens, so the add runs without input.
            form.FolderBrowserDialog1.SelectedPath = folder
            RunningProgram.AnswerDialogs(Sub() form.KryptonButton11.PerformClick())
            Assert.Equal({folder}, form.lbMonitorovanéSložky.Items.Cast(Of String)())
            ' Adding a folder stores its current size at once as reading 0.
            Assert.Equal(1.43, CDbl(RunningProgram.Ini("FSize.ini").ReadString(folder, "0", "not")))

            form.lbMonitorovanéSložky.SelectedIndex = 0
            ' With the folder selected, KryptonButton9 removes it from the list and its whole
            ' section from FSize.ini.
            form.KryptonButton9.PerformClick()
            Assert.Equal(0, form.lbMonitorovanéSložky.Items.Count)
            Assert.DoesNotContain(folder, RunningProgram.Ini("FSize.ini").GetSectionNames())
        End Using
    End Sub

    <Fact>
    Public Sub FolderCheckReportsNoFoldersAndAVanishedFolder()
        Using program As New RunningProgram()
            Dim form = program.Form
            form.XtraTabControl1.SelectedTabPageIndex = 2
            ' With no folders stored, the check shows exactly one message.
            Dim said = RunningProgram.AnswerDialogs(Sub() form.KryptonButton12.PerformClick())
            Assert.StartsWith("Kontrolu nelze spustit", said.Single())
            ' Setting InternCommand to HideScann makes the same click show no message at all.
            form.InternCommand = "HideScann"
            Assert.Empty(RunningProgram.AnswerDialogs(Sub() form.KryptonButton12.PerformClick()))
        End Using

        ' This folder is never created, so its section stands for a folder that has vanished since
        ' its reading of 5.
        Dim gone As String = Path.Combine(work, "gone")
        Using program As New RunningProgram(fSizeIni:="[" & gone & "]
0=5
[" & folder & "]
0=1")
            Dim form = program.Form
            form.XtraTabControl1.SelectedTabPageIndex = 2
            Dim said = RunningProgram.AnswerDialogs(Sub() form.KryptonButton12.PerformClick())
            ' The vanished folder gives one message naming it, and the check still goes on to
            ' store the size of the folder listed after it.
            Assert.StartsWith("Problém s řádkem " & gone, said.Single())
            Assert.Equal(1.43, CDbl(RunningProgram.Ini("FSize.ini").ReadString(folder, "0", "not")))
        End Using
    End Sub

    <Fact>
    Public Sub FileIsAddedCheckedAndChartedInKBOrMB()
        Using program As New RunningProgram()
            Dim form = program.Form
            ' Tab 3 holds the file history: KryptonButton17 adds a file, 18 checks all files, 16
            ' removes the selected one.
            form.XtraTabControl1.SelectedTabPageIndex = 3
            form.OpenFileDialog1.FileName = file
            RunningProgram.AnswerDialogs(Sub() form.KryptonButton17.PerformClick())
            Assert.Equal({file}, form.lbMonitorovanéSoubory.Items.Cast(Of String)())
            ' Unlike folders, files are stored as a plain count of bytes.
            Assert.Equal("500000", RunningProgram.Ini("FiSize.ini").ReadString(file, "0", "not"))
        End Using

        ' The file grows to 1,048,576 bytes, exactly 1 MB, and the second program starts from the
        ' FiSize.ini the first one wrote, so the check adds reading 1.
        IO.File.WriteAllBytes(file, New Byte(1048575) {})
        Using program As New RunningProgram(fiSizeIni:=IO.File.ReadAllText(Path.Combine(RunningProgram.ProgramFolder, "FiSize.ini")))
            Dim form = program.Form
            form.XtraTabControl1.SelectedTabPageIndex = 3
            form.KryptonButton18.PerformClick()
            Assert.Equal("1048576", RunningProgram.Ini("FiSize.ini").ReadString(file, "1", "not"))

            form.lbMonitorovanéSoubory.SelectedIndex = 0
            ' In MB the chart shows 500000 / 1048576 ≈ 0.477 and then 1; with rbKB checked, the
            ' same readings become 500000 / 1024 ≈ 488.3 and 1024.
            Assert.Equal({500000 / 1048576, 1}, Readings(form.Chart3))
            form.rbKB.Checked = True
            Assert.Equal({500000 / 1024, 1024}, Readings(form.Chart3))

            ' The file is still selected, so removing it clears the list and its section in
            ' FiSize.ini.
            form.KryptonButton16.PerformClick()
            Assert.Equal(0, form.lbMonitorovanéSoubory.Items.Count)
            Assert.DoesNotContain(file, RunningProgram.Ini("FiSize.ini").GetSectionNames())
        End Using
    End Sub

    <Fact>
    Public Sub FileCheckReportsNoFilesAndAVanishedFile()
        ' gone.bin is never written; its entry goes into FiSize.ini while the program runs, and
        ' the next check reads it and reports it by its path.
        Dim gone As String = Path.Combine(work, "gone.bin")
        Using program As New RunningProgram()
            Dim form = program.Form
            form.XtraTabControl1.SelectedTabPageIndex = 3
            Dim said = RunningProgram.AnswerDialogs(Sub() form.KryptonButton18.PerformClick())
            Assert.StartsWith("Kontrolu nelze spustit", said.Single())

            RunningProgram.Ini("FiSize.ini").Write(gone, "0", "5")
            said = RunningProgram.AnswerDialogs(Sub() form.KryptonButton18.PerformClick())
            Assert.StartsWith("Problém s řádkem " & gone, said.Single())
        End Using
    End Sub

End Class
