' Shows the drive, folder and file monitoring views of the main form from readings kept in INI
' files. Drive readings are percentages stored per drive under Scann_ keys, with their dates in
' one shared section matched by the same index. The two history handlers chart and list these
' readings, and the cleanup button removes repeated values. Folder and file sections are named by
' their paths in iniFolder and iniFile, each scan writing one size under the current scan key, and
' ZobrazitHistorii charts them. The overview fills up to ten drive panels in the order of the
' saved priority list, which the move and save buttons edit.
Imports System.IO
Imports System.Drawing.Text
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports Microsoft.WindowsAPICodePack.Shell
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.Marshal
Imports ComponentFactory.Krypton.Toolkit
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm



    ''' <summary>
    ''' Picks the icon from the first character of the form-level drive field, so the caller must
    ''' set drive before calling, as ZobrazitDetailníPřehled does. Only the upper-case letters A to
    ''' Z have their own images. Any other first character, and any exception such as drive being
    ''' Nothing, gives the generic Drive__ image.
    ''' </summary>
    Public Function GDS_DriveIcon() As Image
        Try
            Dim pismeno As String = drive.Name.Substring(0, 1)
            Select Case pismeno
                Case "A" : Return My.Resources.Drive_A
                Case "B" : Return My.Resources.Drive_B
                Case "C" : Return My.Resources.Drive_C
                Case "D" : Return My.Resources.Drive_D
                Case "E" : Return My.Resources.Drive_E
                Case "F" : Return My.Resources.Drive_F
                Case "G" : Return My.Resources.Drive_G
                Case "H" : Return My.Resources.Drive_H
                Case "I" : Return My.Resources.Drive_I
                Case "J" : Return My.Resources.Drive_J
                Case "K" : Return My.Resources.Drive_K
                Case "L" : Return My.Resources.Drive_L
                Case "M" : Return My.Resources.Drive_M
                Case "N" : Return My.Resources.Drive_N
                Case "O" : Return My.Resources.Drive_O
                Case "P" : Return My.Resources.Drive_P
                Case "Q" : Return My.Resources.Drive_Q
                Case "R" : Return My.Resources.Drive_R
                Case "S" : Return My.Resources.Drive_S
                Case "T" : Return My.Resources.Drive_T
                Case "U" : Return My.Resources.Drive_U
                Case "V" : Return My.Resources.Drive_V
                Case "W" : Return My.Resources.Drive_W
                Case "X" : Return My.Resources.Drive_X
                Case "Y" : Return My.Resources.Drive_Y
                Case "Z" : Return My.Resources.Drive_Z
                Case Else : Return My.Resources.Drive__
            End Select
        Catch ex As Exception
            Return My.Resources.Drive__
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds the usage history of the drive selected in ListOfDrives: the chart, the numbered
    ''' text list and the plain text copy. If the program is not activated, it only shows the
    ''' activation state and stops.
    ''' </summary>
    Private Sub ListOfDrives_SelectedValueChanged(sender As Object, e As EventArgs) Handles ListOfDrives.SelectedValueChanged
        If aktivováno = 0 Then
            NeaktivovánoZobrazitStav()
            Return
        End If

        Chart1.Series(0).Points.Clear()
        lbDatumScannu.Items.Clear()
        Dim cislo As Integer = 1
        KryptonRichTextBox1.Text = "" : Dim VystupTextu As String
        hdHistorieDisku.Text = "Graf historie využití disku " & ListOfDrives.Items.Item(ListOfDrives.SelectedIndex)

        Dim pocetSkenovaní As Integer = 0
        ' The first pass only counts existing readings among Scann_0 to Scann_999 so the X axis
        ' fits them. Missing keys return the "not" default and are not counted.
        For i As Integer = 0 To 999
            Try
                Dim ntext As String = ini.ReadString("DriveInfo-" & ListOfDrives.Items.Item(ListOfDrives.SelectedIndex), "Scann_" & i, "not")
                If ntext <> "not" Then
                    pocetSkenovaní += 1
                End If
            Catch ex As Exception
            End Try
        Next
        ' The Y axis is fixed at 100 because the stored values are usage percentages. The X
        ' maximum counts every stored reading, including any that the second pass skips for a bad
        ' date.
        Chart1.ChartAreas(0).AxisX.Maximum = pocetSkenovaní
        Chart1.ChartAreas(0).AxisY.Maximum = 100

        For i As Integer = 0 To 999
            Try
                Dim data As String = ini.ReadString("DriveInfo-" & ListOfDrives.Items.Item(ListOfDrives.SelectedIndex), "Scann_" & i, "not")
                If data <> "not" Then
                    ' The padding keeps the text aligned for up to three-digit numbers: 7 becomes
                    ' "7:   " and 42 becomes "42:  ", so both end at the same column.
                    If cislo < 10 Then
                        VystupTextu = cislo & ":   "
                    ElseIf cislo < 100 Then
                        VystupTextu = cislo & ":  "
                    Else
                        VystupTextu = cislo & ": "
                    End If
                    ' The date is looked up by the same index i in the shared DriveDateScann
                    ' section. The dates must therefore keep their index when readings are
                    ' deleted. If the value cannot be converted to a Date, the whole entry is
                    ' skipped, its chart point too.
                    Dim Datum As Date = ini.ReadString("DriveDateScann", "Scann_" & i, "nezjištěno")
                    ' The chart point is added before the text is built, so entries keep the same
                    ' order in the chart and in both lists.
                    Chart1.Series(0).Points.Add(data)
                    VystupTextu = VystupTextu & Datum.ToString("yyyy.MM.dd HH:mm")
                    VystupTextu = VystupTextu & " " & data & "%"
                    KryptonRichTextBox1.Text += VystupTextu & vbCrLf
                    lbDatumScannu.Items.Add(VystupTextu)
                    cislo += 1
                    ' With graphics effects on, the form repaints after each entry, so the history
                    ' appears to draw point by point.
                    If setGraphicsEffects = True Then
                        Refresh()
                    End If
                Else

                End If
            Catch ex As Exception  'nelze načíst nebo kontrola není povolena
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Same history rebuild as ListOfDrives_SelectedValueChanged, driven by lbDrive, which
    ''' panA_Click sets from an overview panel. There is no activation check here.
    ''' </summary>
    Private Sub lbDrive_SelectedValueChanged(sender As Object, e As EventArgs) Handles lbDrive.SelectedValueChanged
        Chart1.Series(0).Points.Clear()
        lbDatumScannu.Items.Clear()
        Dim cislo As Integer = 1
        KryptonRichTextBox1.Text = "" : Dim VystupTextu As String
        hdHistorieDisku.Text = "Graf historie využití disku " & lbDrive.Items.Item(lbDrive.SelectedIndex)

        Dim pocetSkenovaní As Integer = 0
        For i As Integer = 0 To 999
            Try
                Dim ntext As String = ini.ReadString("DriveInfo-" & lbDrive.Items.Item(lbDrive.SelectedIndex), "Scann_" & i, "not")
                If ntext <> "not" Then
                    pocetSkenovaní += 1
                End If
            Catch ex As Exception
            End Try
        Next
        Chart1.ChartAreas(0).AxisX.Maximum = pocetSkenovaní
        Chart1.ChartAreas(0).AxisY.Maximum = 100

        For i As Integer = 0 To 999
            Try
                Dim data As String = ini.ReadString("DriveInfo-" & lbDrive.Items.Item(lbDrive.SelectedIndex), "Scann_" & i, "not")
                If data <> "not" Then
                    If cislo < 10 Then
                        VystupTextu = cislo & ":   "
                    ElseIf cislo < 100 Then
                        VystupTextu = cislo & ":  "
                    Else
                        VystupTextu = cislo & ": "
                    End If
                    Dim Datum As Date = ini.ReadString("DriveDateScann", "Scann_" & i, "nezjištěno")
                    Chart1.Series(0).Points.Add(data)
                    VystupTextu = VystupTextu & Datum.ToString("yyyy.MM.dd HH:mm")
                    VystupTextu = VystupTextu & " " & data & "%"
                    KryptonRichTextBox1.Text += VystupTextu & vbCrLf
                    lbDatumScannu.Items.Add(VystupTextu)
                    cislo += 1
                    If setGraphicsEffects = True Then
                        Refresh()
                    End If
                Else

                End If
            Catch ex As Exception  'nelze načíst nebo kontrola není povolena
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Moves the selected priority item down one place by copying the list into a temporary
    ''' ListBox. When the loop reaches the selected index i, it adds item i+1 and then item i, and
    ''' skips i+1. Example: [C, D, E] with D selected becomes [C, E, D].
    ''' KryptonListBox1_SelectedIndexChanged disables this button on the last item, which keeps i+1
    ''' in range.
    ''' </summary>
    Private Sub KryptonButton4_Click(sender As Object, e As EventArgs) Handles KryptonButton4.Click
        Dim temp As ListBox = New ListBox
        Dim aktuální As String = KryptonListBox1.SelectedItem

        Dim i As Integer
        For i = 0 To Me.KryptonListBox1.Items.Count - 1 Step 1
            If Me.KryptonListBox1.SelectedIndex = i Then
                temp.Items.Add(KryptonListBox1.Items(i + 1))
                temp.Items.Add(KryptonListBox1.Items(i))
                i += 1
            Else
                temp.Items.Add(KryptonListBox1.Items(i))
            End If
        Next
        Me.KryptonListBox1.Items.Clear()
        For i = 0 To temp.Items.Count - 1 Step 1
            KryptonListBox1.Items.Add(temp.Items(i))
        Next

        ' Reselects by text rather than by index, so the moved item stays selected at its new
        ' place. If two items have equal text, the first one gets selected.
        For i = 0 To Me.KryptonListBox1.Items.Count - 1 Step 1
            If KryptonListBox1.Items(i) = aktuální Then
                KryptonListBox1.SetSelected(i, True)
                Exit For
            End If
        Next
    End Sub

    Private Sub KryptonListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KryptonListBox1.SelectedIndexChanged
        ' Enables the down and up buttons by position, so the swap handlers never reach past
        ' either end of the list.
        If KryptonListBox1.SelectedIndex = KryptonListBox1.Items.Count - 1 Then
            KryptonButton4.Enabled = False
        Else
            KryptonButton4.Enabled = True
        End If

        If KryptonListBox1.SelectedIndex = 0 Then
            KryptonButton5.Enabled = False
        Else
            KryptonButton5.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected item up one place. The swap happens at the item just above the selection,
    ''' where SelectedIndex = i+1. Example: [C, D, E] with E selected becomes [C, E, D]. The button
    ''' is disabled at index 0, and with no selection (-1) nothing matches and the order stays the
    ''' same.
    ''' </summary>
    Private Sub KryptonButton5_Click(sender As Object, e As EventArgs) Handles KryptonButton5.Click
        Dim temp As ListBox = New ListBox
        Dim aktuální As String = KryptonListBox1.SelectedItem

        Dim i As Integer
        For i = 0 To Me.KryptonListBox1.Items.Count - 1 Step 1
            If Me.KryptonListBox1.SelectedIndex = i + 1 Then
                temp.Items.Add(KryptonListBox1.Items(i + 1))
                temp.Items.Add(KryptonListBox1.Items(i))
                i += 1
            Else
                temp.Items.Add(KryptonListBox1.Items(i))
            End If
        Next
        Me.KryptonListBox1.Items.Clear()
        For i = 0 To temp.Items.Count - 1 Step 1
            KryptonListBox1.Items.Add(temp.Items(i))
        Next

        For i = 0 To Me.KryptonListBox1.Items.Count - 1 Step 1
            If KryptonListBox1.Items(i) = aktuální Then
                KryptonListBox1.SetSelected(i, True)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Saves the current order as keys no._0, no._1 and so on in the Priority section.
    ''' ZobrazitDetailníPřehled reads these keys back in index order.
    ''' </summary>
    Private Sub KryptonButton7_Click(sender As Object, e As EventArgs) Handles KryptonButton7.Click
        For i As Integer = 0 To Me.KryptonListBox1.Items.Count - 1 Step 1
            ini.Write("Priority", "no._" & i, Me.KryptonListBox1.Items(i))
        Next
    End Sub

    Private Sub ButtonSpecAny2_Click(sender As Object, e As EventArgs) Handles ButtonSpecAny2.Click
        ZobrazitDetailníPřehled()
    End Sub

    Private Sub KryptonButton8_Click(sender As Object, e As EventArgs) Handles KryptonButton8.Click
        ' Switches the main tab control to page index 4.
        XtraTabControl1.SelectedTabPageIndex = 4
    End Sub

    ''' <summary>
    ''' Cleans up every drive's history by deleting each reading equal to the one kept just before
    ''' it. Remaining readings keep their Scann_ indices, so their dates in DriveDateScann still
    ''' match. Example: 40, 40, 41 leaves Scann_0=40 and Scann_2=41.
    ''' </summary>
    Private Sub KryptonButton10_Click(sender As Object, e As EventArgs) Handles KryptonButton10.Click
        If aktivováno = 0 Then
            NeaktivovánoZobrazitStav()
            Return
        End If

        panProcento.Visible = True
        Dim kontrola As String = ""

        Cursor = Cursors.WaitCursor
        ' The progress maximum is the number of drives, and the Text value goes up by one per
        ' drive.
        panProcento.Properties.Maximum = ListOfDrives.Items.Count
        Refresh()

        For y As Integer = 0 To ListOfDrives.Items.Count - 1
            kontrola = ""
            For i As Integer = 0 To 999
                Try
                    Dim data As String = ini.ReadString("DriveInfo-" & ListOfDrives.Items.Item(y), "Scann_" & i, "not")
                    If data <> "not" Then
                        ' Only runs of equal consecutive readings are collapsed. A reading that
                        ' returns to an earlier value after a different one is kept. Each drive
                        ' starts its own run.
                        If data = kontrola Then
                            ini.DeleteKey("DriveInfo-" & ListOfDrives.Items.Item(y), "Scann_" & i)
                        Else
                            kontrola = data
                        End If
                    Else

                    End If
                Catch ex As Exception  'nelze načíst nebo kontrola není povolena
                End Try
            Next
            panProcento.Text += 1
            Refresh()
        Next

        Cursor = Cursors.Default
        Try
            ' Clears any taskbar progress. Failures, for example where the taskbar API is not
            ' available, are ignored.
            TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.NoProgress)
        Catch ex As Exception
        End Try
        Refresh()
        ' Selects the second drive and redraws its history directly, so the cleaned data is shown
        ' before the confirmation message.
        ListOfDrives.SelectedIndex = 1
        ListOfDrives_SelectedValueChanged(Nothing, Nothing)
        KryptonMessageBox.Show("Pročištěno", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        panProcento.Visible = False
    End Sub

    ''' <summary>
    ''' Fills the folder list with the section names of iniFolder, each a monitored folder path. The
    ''' Scan section is left out.
    ''' </summary>
    Sub SkenovanéSložky()
        lbMonitorovanéSložky.Items.Clear()
        For i As Integer = 0 To iniFolder.GetSectionNames.Count - 1 Step 1
            If iniFolder.GetSectionNames.Item(i) <> "Scan" Then
                lbMonitorovanéSložky.Items.Add(iniFolder.GetSectionNames.Item(i))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same as SkenovanéSložky, but for iniFile and the list of monitored files.
    ''' </summary>
    Sub SkenovanéSoubory()
        lbMonitorovanéSoubory.Items.Clear()
        For i As Integer = 0 To iniFile.GetSectionNames.Count - 1 Step 1
            If iniFile.GetSectionNames.Item(i) <> "Scan" Then
                lbMonitorovanéSoubory.Items.Add(iniFile.GetSectionNames.Item(i))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs a folder scan and stores each folder's size under the current scan key savekontrola.
    ''' With no folders, an interactive run shows a message and returns. A hidden run (InternCommand
    ''' "HideScann") falls through to the empty branch instead, so the done flag is not set and the
    ''' wait cursor stays.
    ''' </summary>
    Private Sub KryptonButton12_Click(sender As Object, e As EventArgs) Handles KryptonButton12.Click
        Cursor = Cursors.WaitCursor
        SkenovanéSložky()
        If lbMonitorovanéSložky.Items.Count = 0 Then
            Cursor = Cursors.Default
            If InternCommand <> "HideScann" Then
                KryptonMessageBox.Show("Kontrolu nelze spustit; nejsou zadány žádné složky", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
        End If
        panProcento2.Text = 0
        If lbMonitorovanéSložky.Items.Count = 0 Then
        Else
            panProcento2.Properties.Maximum = lbMonitorovanéSložky.Items.Count

            For i As Integer = 0 To lbMonitorovanéSložky.Items.Count - 1 Step 1
                Try
                    ' Converts bytes to MB truncated to two decimals: /1024 gives KB, /10.24 gives
                    ' hundredths of MB, Int cuts the fraction and /100 scales back. Example:
                    ' 5,000,000 bytes gives 4882.81 KB, then 476.84, then 476, then 4.76 MB.
                    Dim velikost As String = (Int((GetFolderSize(lbMonitorovanéSložky.Items.Item(i), True) / 1024) / 10.24) / 100)
                    ' A failed write is ignored silently. A failure to read the folder goes to the
                    ' outer handler, which warns unless the scan is hidden.
                    Try : iniFolder.Write(lbMonitorovanéSložky.Items.Item(i), savekontrola, velikost)  'uložení
                    Catch ex As Exception
                    End Try
                Catch exp As Exception
                    If InternCommand <> "HideScann" Then
                        KryptonMessageBox.Show("Problém s řádkem " & lbMonitorovanéSložky.Items.Item(i) & vbNewLine & exp.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                End Try
                panProcento2.Text += 1
                Refresh()
            Next
            panProcento2.Text = 100
            Cursor = Cursors.Default
            ' Set only after a scan that had at least one folder.
            kontrolaSložekHotova = True
        End If
    End Sub

    ''' <summary>
    ''' Rychlý přehled: jednotky ze seznamu priorit (jak jej načítá záložka Nastavení) se vyhledají
    ''' jako v GetAllDriveSize a každá čitelná vyplní další panel; zbylé panely se skryjí.
    ''' </summary>
    Public Sub ZobrazitDetailníPřehled()
        ' The ten panels and their controls are indexed in parallel, so index n in each array
        ' refers to the same panel.
        Dim panely() As KryptonGroup = {panA01, panA02, panA03, panA04, panA05, panA06, panA07, panA08, panA09, panA10}
        Dim názvy() As KryptonLabel = {lblName01, lblName02, lblName03, lblName04, lblName05, lblName06, lblName07, lblName08, lblName09, lblName10}
        Dim celkem() As KryptonLabel = {lblCelkem01, lblCelkem02, lblCelkem03, lblCelkem04, lblCelkem05, lblCelkem06, lblCelkem07, lblCelkem08, lblCelkem09, lblCelkem10}
        Dim obsazeno() As KryptonLabel = {lblObsazeno01, lblObsazeno02, lblObsazeno03, lblObsazeno04, lblObsazeno05, lblObsazeno06, lblObsazeno07, lblObsazeno08, lblObsazeno09, lblObsazeno10}
        Dim volné() As KryptonLabel = {lblVolné01, lblVolné02, lblVolné03, lblVolné04, lblVolné05, lblVolné06, lblVolné07, lblVolné08, lblVolné09, lblVolné10}
        Dim poměry() As ProgressBarControl = {lblPomer01, lblPomer02, lblPomer03, lblPomer04, lblPomer05, lblPomer06, lblPomer07, lblPomer08, lblPomer09, lblPomer10}
        Dim ikony() As DevExpress.XtraEditors.Controls.ImageSlider = {imgSlide01, imgSlide02, imgSlide03, imgSlide04, imgSlide05, imgSlide06, imgSlide07, imgSlide08, imgSlide09, imgSlide10}
        Dim písmena() As KryptonLabel = {lblPísmeno01, lblPísmeno02, lblPísmeno03, lblPísmeno04, lblPísmeno05, lblPísmeno06, lblPísmeno07, lblPísmeno08, lblPísmeno09, lblPísmeno10}

        Dim priority As New List(Of String)
        ' Reads the saved priorities no._0 to no._30. The K99_ default marks a missing key, so
        ' gaps in the numbering are skipped.
        For citac As Integer = 0 To 30
            Dim obsluha As String = ini.ReadString("Priority", "no._" & citac, "K99_")
            If obsluha <> "K99_" Then
                priority.Add(obsluha)
            End If
        Next
        ' With fewer than 20 saved entries, the letters A to Z are appended as a fallback, so
        ' drives missing from the list can still fill panels.
        If priority.Count < 20 Then
            For písmeno As Integer = Asc("A") To Asc("Z")
                priority.Add(Chr(písmeno))
            Next
        End If

        Dim panel As Integer = 0
        For Each jednotka As String In priority
            ' Stops once all ten panels are filled.
            If panel = panely.Length Then Exit For
            Try
                ' Sets the shared drive field, which GDS_DriveIcon reads below. An unknown or
                ' not-ready drive throws, and the catch skips it without using a panel.
                drive = My.Computer.FileSystem.GetDriveInfo(jednotka)
                Dim obsazenoBajtů As Long = drive.TotalSize - drive.TotalFreeSpace
                názvy(panel).Text = drive.VolumeLabel
                ' Sizes are shown in GB with one decimal. Example: 500,000,000,000 bytes shows as
                ' 465.7 GB.
                celkem(panel).Text = (drive.TotalSize / 1024 ^ 3).ToString("0.0") & " GB"
                obsazeno(panel).Text = (obsazenoBajtů / 1024 ^ 3).ToString("0.0") & " GB"
                volné(panel).Text = (drive.TotalFreeSpace / 1024 ^ 3).ToString("0.0") & " GB"
                ' Usage percentage, truncated. Example: 120 GB used of 480 GB gives 25.
                poměry(panel).EditValue = Int(100 * obsazenoBajtů / drive.TotalSize)
                ikony(panel).Images.Clear()
                ikony(panel).Images.Add(GDS_DriveIcon())
                písmena(panel).Text = jednotka
                panely(panel).Visible = True
                ' The panel counter only advances on success, so filled panels stay together with
                ' no hidden gaps between them.
                panel += 1
            Catch ex As Exception  'jednotka neexistuje nebo není připravena
            End Try
        Next
        ' Hides the panels left over from an earlier, longer fill.
        For zbylý As Integer = panel To panely.Length - 1
            panely(zbylý).Visible = False
        Next
    End Sub

    ''' <summary>
    ''' Klik na panel jednotky nebo na cokoli na něm otevře historii jednotky z toho panelu.
    ''' </summary>
    Private Sub panA_Click(sender As Object, e As EventArgs) Handles panA01.Click, panA02.Click, panA03.Click, panA04.Click, panA05.Click, panA06.Click, panA07.Click, _
            panA08.Click, panA09.Click, panA10.Click, imgSlide01.Click, imgSlide02.Click, imgSlide03.Click, _
            imgSlide04.Click, imgSlide05.Click, imgSlide06.Click, imgSlide07.Click, imgSlide08.Click, _
            imgSlide09.Click, imgSlide10.Click, lblName01.Click, lblName02.Click, lblName03.Click, _
            lblName04.Click, lblName05.Click, lblName06.Click, lblName07.Click, lblName08.Click, _
            lblName09.Click, lblName10.Click, lblPomer01.Click, lblPomer02.Click, lblPomer03.Click, _
            lblPomer04.Click, lblPomer05.Click, lblPomer06.Click, lblPomer07.Click, lblPomer08.Click, _
            lblPomer09.Click, lblPomer10.Click, lblObsazeno01.Click, lblObsazeno02.Click, _
            lblObsazeno03.Click, lblObsazeno04.Click, lblObsazeno05.Click, lblObsazeno06.Click, _
            lblObsazeno07.Click, lblObsazeno08.Click, lblObsazeno09.Click, lblObsazeno10.Click, _
            lblCelkem01.Click, lblCelkem03.Click, lblCelkem04.Click, lblCelkem05.Click, lblCelkem06.Click, _
            lblCelkem07.Click, lblCelkem08.Click, lblCelkem09.Click, lblCelkem10.Click, lblVolné02.Click, _
            lblVolné03.Click, lblVolné04.Click, lblVolné05.Click, lblVolné06.Click, lblVolné07.Click, _
            lblVolné08.Click, lblVolné09.Click, lblVolné10.Click, KryptonLabel20.Click, KryptonLabel21.Click, _
            KryptonLabel22.Click, KryptonLabel23.Click, KryptonLabel24.Click, KryptonLabel25.Click, _
            KryptonLabel26.Click, KryptonLabel27.Click, KryptonLabel28.Click, KryptonLabel29.Click, _
            KryptonLabel30.Click, KryptonLabel31.Click, KryptonLabel33.Click, KryptonLabel34.Click, _
            KryptonLabel35.Click, KryptonLabel37.Click, KryptonLabel40.Click, KryptonLabel41.Click, _
            KryptonLabel42.Click, KryptonLabel43.Click, KryptonLabel44.Click, KryptonLabel45.Click, _
            KryptonLabel46.Click, KryptonLabel47.Click, KryptonLabel52.Click, KryptonLabel53.Click, _
            KryptonLabel54.Click, KryptonLabel55.Click, KryptonLabel60.Click, KryptonLabel61.Click, _
            KryptonLabel62.Click, KryptonLabel63.Click, KryptonLabel68.Click, KryptonLabel69.Click, _
            KryptonLabel70.Click, KryptonLabel71.Click, KryptonLabel76.Click, KryptonLabel77.Click, _
            KryptonLabel78.Click, KryptonLabel79.Click
        ' Finds the panel that holds the clicked control. A label or slider inside the panel
        ' shares its parent with the letter label, and a click on the panel itself matches the
        ' letter label's grandparent.
        Dim ovládací As Control = sender
        For Each písmeno As KryptonLabel In {lblPísmeno01, lblPísmeno02, lblPísmeno03, lblPísmeno04, lblPísmeno05, lblPísmeno06, lblPísmeno07, lblPísmeno08, lblPísmeno09, lblPísmeno10}
            If písmeno.Parent Is ovládací.Parent OrElse písmeno.Parent.Parent Is ovládací Then
                ' Selecting the drive letter in lbDrive triggers its history redraw. This works
                ' only if the letter text equals an item in lbDrive.
                lbDrive.SelectedItem = písmeno.Text
                XtraTabControl1.SelectedTabPageIndex = 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sečte do tempsize velikosti všech souborů ve složce, s podsložkami i souborů v nich.
    ''' Složka, kterou nelze přečíst, vyvolá výjimku.
    ''' </summary>
    Public Function GetFolderSize(ByVal složka As String, ByVal podsložky As Boolean) As Long
        ' tempsize is a form field, so it is reset here and holds the same total as the return
        ' value when the call ends. With podsložky False, only files directly in the folder are
        ' counted.
        tempsize = 0
        For Each soubor As String In Directory.GetFiles(složka, "*", If(podsložky, SearchOption.AllDirectories, SearchOption.TopDirectoryOnly))
            tempsize += New FileInfo(soubor).Length
        Next
        Return tempsize
    End Function

    Private Sub KryptonButton11_Click(sender As Object, e As EventArgs) Handles KryptonButton11.Click
        ' The new folder becomes a section named by its path. SkenovanéSložky then lists it.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ' Velikost v MB jako v KryptonButton12_Click je první hodnotou nové složky.
            iniFolder.Write(FolderBrowserDialog1.SelectedPath, savekontrola, Int((GetFolderSize(FolderBrowserDialog1.SelectedPath, True) / 1024) / 10.24) / 100)
            SkenovanéSložky()
        End If
    End Sub

    Private Sub KryptonButton9_Click(sender As Object, e As EventArgs) Handles KryptonButton9.Click
        ' Deleting the section removes the folder from monitoring together with all of its stored
        ' sizes.
        iniFolder.DeleteSection(lbMonitorovanéSložky.SelectedItem)
        SkenovanéSložky()
    End Sub

    Private Sub lbMonitorovanéSložky_SelectedValueChanged(sender As Object, e As EventArgs) Handles lbMonitorovanéSložky.SelectedValueChanged
        ' The divisor is 1 because folder sizes are already stored in MB.
        ZobrazitHistorii(iniFolder, lbMonitorovanéSložky.SelectedItem, Chart2, 1)
    End Sub

    Private Sub KryptonButton17_Click(sender As Object, e As EventArgs) Handles KryptonButton17.Click
        ' The file becomes a section named by its full path, with its first size as the initial
        ' value.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Velikost souboru se ukládá v bajtech.
            iniFile.Write(OpenFileDialog1.FileName, savekontrolaFile, New FileInfo(OpenFileDialog1.FileName).Length)
            SkenovanéSoubory()
        End If
    End Sub

    Private Sub KryptonButton16_Click(sender As Object, e As EventArgs) Handles KryptonButton16.Click
        ' Removes the selected file and its whole history.
        iniFile.DeleteSection(lbMonitorovanéSoubory.SelectedItem)
        SkenovanéSoubory()
    End Sub

    Private Sub lbMonitorovanéSoubory_SelectedValueChanged(sender As Object, e As EventArgs) Handles lbMonitorovanéSoubory.SelectedValueChanged, rbKB.CheckedChanged, rbMB.CheckedChanged
        ' Přepnutí jednotek překreslí graf vybraného souboru, je-li nějaký vybrán.
        If lbMonitorovanéSoubory.SelectedIndex >= 0 Then
            ' Stored bytes are divided by 1024 for KB or by 1024² for MB. Example: 3,145,728 bytes
            ' shows as 3072 KB or 3 MB.
            ZobrazitHistorii(iniFile, lbMonitorovanéSoubory.SelectedItem, Chart3, If(rbKB.Checked, 1024, 1024 ^ 2))
        End If
    End Sub

    ''' <summary>
    ''' Vykreslí hodnoty sekce složky nebo souboru v pořadí kontrol, každou vydělenou dělitelem.
    ''' </summary>
    Private Sub ZobrazitHistorii(ByVal soubor As workIni.IniReader, ByVal sekce As String, ByVal graf As Chart, ByVal dělitel As Double)
        ' Reads the plain number keys 0 to 999 of the section in key order. Missing keys are
        ' skipped, so the chart shows only the readings found, and the X axis maximum equals their
        ' count.
        Dim hodnoty As New List(Of Double)
        For i As Integer = 0 To 999
            Dim data As String = soubor.ReadString(sekce, i, "not")
            If data <> "not" Then
                hodnoty.Add(data / dělitel)
            End If
        Next
        graf.Series(0).Points.Clear()
        graf.ChartAreas(0).AxisX.Maximum = hodnoty.Count
        For Each hodnota As Double In hodnoty
            graf.Series(0).Points.Add(hodnota)
        Next
    End Sub

    ''' <summary>
    ''' File scan, working like KryptonButton12_Click but storing each file's size in bytes under
    ''' savekontrolaFile. A hidden run with no files also leaves the wait cursor and skips the done
    ''' flag.
    ''' </summary>
    Private Sub KryptonButton18_Click(sender As Object, e As EventArgs) Handles KryptonButton18.Click
        Cursor = Cursors.WaitCursor
        SkenovanéSoubory()
        If lbMonitorovanéSoubory.Items.Count = 0 Then
            Cursor = Cursors.Default
            If InternCommand <> "HideScann" Then
                KryptonMessageBox.Show("Kontrolu nelze spustit; nejsou zadány žádné soubory", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
        End If
        panProcento3.Text = 0
        If lbMonitorovanéSoubory.Items.Count = 0 Then
        Else
            panProcento3.Properties.Maximum = lbMonitorovanéSoubory.Items.Count

            For i As Integer = 0 To lbMonitorovanéSoubory.Items.Count - 1 Step 1
                Try
                    ' Velikost souboru v bajtech se uloží pod číslem této kontroly.
                    iniFile.Write(lbMonitorovanéSoubory.Items.Item(i), savekontrolaFile, New FileInfo(lbMonitorovanéSoubory.Items.Item(i)).Length)
                Catch exp As Exception
                    If InternCommand <> "HideScann" Then
                        KryptonMessageBox.Show("Problém s řádkem " & lbMonitorovanéSoubory.Items.Item(i) & vbNewLine & exp.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                End Try
                panProcento3.Text += 1
                Refresh()
            Next
            panProcento3.Text = 100
            Cursor = Cursors.Default
            ' Set only after a scan that had at least one file.
            kontrolaSouborůHotova = True
        End If
    End Sub

End Class
