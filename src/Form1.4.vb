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



    Public Function GDS_DriveIcon() As Image
        Try
            ' Only an uppercase first letter picks a lettered icon. Anything else, or a missing
            ' drive, falls back to Drive__.
            Dim pismeno As String = drive.Name.ToString.Substring(0, 1)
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

    Private Sub ListOfDrivers_SelectedValueChanged(sender As Object, e As EventArgs) Handles ListOfDrivers.SelectedValueChanged
        ' When not activated, the status is shown instead of the history.
        ' lbDrive_SelectedValueChanged has no such check.
        If aktivováno = 0 Then
            NeaktivovánoZobrazitStav()
            Return
        End If

        Chart1.Series(0).Points.Clear()
        lbDatumScannu.Items.Clear()
        Dim cislo As Integer = 1
        KryptonRichTextBox1.Text = "" : Dim VystupTextu As String
        hdHistorieDisku.Text = "Graf historie využití disku " & ListOfDrivers.Items.Item(ListOfDrivers.SelectedIndex)

        Dim pocetSkenovaní As Integer = 0
        ' This first pass only counts the stored readings, so the X axis can be sized before any
        ' point is drawn. Indexes above 999 are never read.
        For i As Integer = 0 To 999
            Try
                Dim ntext As String = ini.ReadString("DriveInfo-" & ListOfDrivers.Items.Item(ListOfDrivers.SelectedIndex), "Scann_" & i, "not")
                If ntext <> "not" Then
                    pocetSkenovaní += 1
                End If
            Catch ex As Exception
            End Try
        Next
        Chart1.ChartAreas(0).AxisX.Maximum = pocetSkenovaní
        ' Readings are percentages, so the Y axis is fixed at 0 to 100.
        Chart1.ChartAreas(0).AxisY.Maximum = 100

        For i As Integer = 0 To 999
            Try
                Dim data As String = ini.ReadString("DriveInfo-" & ListOfDrivers.Items.Item(ListOfDrivers.SelectedIndex), "Scann_" & i, "not")
                If data <> "not" Then
                    Chart1.Series(0).Points.Add(data)
                    ' The padding keeps the date column aligned for numbers up to 999. For
                    ' example, "7:   ", "42:  " and "123: " all have the same width.
                    If cislo < 10 Then
                        VystupTextu = cislo & ":   "
                    ElseIf cislo < 100 Then
                        VystupTextu = cislo & ":  "
                    Else
                        VystupTextu = cislo & ": "
                    End If
                    ' The date is looked up by the same index i in the shared DriveDateScann
                    ' section. The dates must therefore keep their index when readings are
                    ' deleted. If the value cannot be converted to a Date, the rest of this entry
                    ' is skipped, but its chart point has already been added.
                    Dim Datum As Date = ini.ReadString("DriveDateScann", "Scann_" & i, "nezjištěno")
                    VystupTextu = VystupTextu & Datum.ToString("yyyy.MM.dd HH:mm")
                    VystupTextu = VystupTextu & " " & data & "%"
                    KryptonRichTextBox1.Text += VystupTextu & vbCrLf
                    lbDatumScannu.Items.Add(VystupTextu)
                    cislo += 1
                    ' With graphic effects on, the form is repainted after each point, so the
                    ' chart visibly grows. With effects off, it is drawn once at the end.
                    If setGraphicsEffects = True Then
                        Refresh()
                    End If
                Else

                End If
            Catch ex As Exception  'nelze načíst nebo kontrola není povolena
            End Try
        Next
    End Sub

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

        Dim VýstupOdDo As Integer = 1
        For i As Integer = 0 To 999
            Try
                Dim data As String = ini.ReadString("DriveInfo-" & lbDrive.Items.Item(lbDrive.SelectedIndex), "Scann_" & i, "not")
                If data <> "not" Then
                    Chart1.Series(0).Points.Add(data)
                    VýstupOdDo += 1
                    If cislo < 10 Then
                        VystupTextu = cislo & ":   "
                    ElseIf cislo < 100 Then
                        VystupTextu = cislo & ":  "
                    Else
                        VystupTextu = cislo & ": "
                    End If
                    Dim Datum As Date = ini.ReadString("DriveDateScann", "Scann_" & i, "nezjištěno")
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

    Private Sub KryptonButton4_Click(sender As Object, e As EventArgs) Handles KryptonButton4.Click
        Dim temp As ListBox = New ListBox
        Dim aktuální As String = KryptonListBox1.SelectedItem

        Dim i As Integer
        For i = 0 To Me.KryptonListBox1.Items.Count - 1 Step 1
            If Me.KryptonListBox1.SelectedIndex = i Then
                ' Swaps the selected item with the one below it. The extra i += 1 skips that item,
                ' since it has already been added. The button is disabled when the last item is
                ' selected, so i + 1 stays in range. With no selection, the list is rebuilt
                ' unchanged.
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
            ' The selection is restored by text. If items repeat, the first match gets selected.
            If KryptonListBox1.Items(i) = aktuální Then
                KryptonListBox1.SetSelected(i, True)
                Exit For
            End If
        Next
    End Sub

    Private Sub KryptonListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KryptonListBox1.SelectedIndexChanged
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

    Private Sub KryptonButton5_Click(sender As Object, e As EventArgs) Handles KryptonButton5.Click
        Dim temp As ListBox = New ListBox
        Dim aktuální As String = KryptonListBox1.SelectedItem

        Dim i As Integer
        For i = 0 To Me.KryptonListBox1.Items.Count - 1 Step 1
            ' The swap happens one step early, at the item just above the selected one. The button
            ' is disabled at index 0, so that item always exists.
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

    Private Sub KryptonButton7_Click_1(sender As Object, e As EventArgs) Handles KryptonButton7.Click
        For i As Integer = 0 To Me.KryptonListBox1.Items.Count - 1 Step 1
            ' The list position becomes the key number, so no._0 is the highest priority.
            ini.Write("Priority", "no._" & i, Me.KryptonListBox1.Items(i))
        Next
    End Sub

    Private Sub ButtonSpecAny2_Click(sender As Object, e As EventArgs) Handles ButtonSpecAny2.Click
        ZobrazitDetailníPřehled()
    End Sub

    Private Sub KryptonButton8_Click(sender As Object, e As EventArgs) Handles KryptonButton8.Click
        XtraTabControl1.SelectedTabPageIndex = 4
    End Sub

    Private Sub KryptonButton10_Click(sender As Object, e As EventArgs) Handles KryptonButton10.Click
        If aktivováno = 0 Then
            NeaktivovánoZobrazitStav()
            Return
        End If

        panProcento.Visible = True
        Dim kontrola As String = ""
        Dim pocet As Integer = 0

        Cursor = Cursors.WaitCursor
        ' Progress advances once per drive, not once per reading.
        panProcento.Properties.Maximum = ListOfDrivers.Items.Count
        Refresh()

        For y As Integer = 0 To ListOfDrivers.Items.Count - 1
            For i As Integer = 0 To 999
                Try
                    Dim data As String = ini.ReadString("DriveInfo-" & ListOfDrivers.Items.Item(y), "Scann_" & i, "not")
                    If data <> "not" Then
                        ' Only runs of equal consecutive readings are collapsed. A reading that
                        ' returns to an earlier value after a different one is kept. kontrola is
                        ' not reset when moving to the next drive.
                        If data = kontrola Then
                            ' Deleting keys leaves gaps in the Scann_ numbering. This is why the
                            ' chart handlers count the existing keys instead of using the highest
                            ' index.
                            ini.DeleteKey("DriveInfo-" & ListOfDrivers.Items.Item(y), "Scann_" & i)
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
            TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.NoProgress)
        Catch ex As Exception
        End Try
        Refresh()
        ' This needs at least two drives in the list. The handler is also called directly, because
        ' setting the same index again raises no change event.
        ListOfDrivers.SelectedIndex = 1
        ListOfDrivers_SelectedValueChanged(Nothing, Nothing)
        KryptonMessageBox.Show("Pročištěno", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        panProcento.Visible = False
    End Sub

    Sub SkenovanéSložky()
        lbMonitorovanéSložky.Items.Clear()
        For i As Integer = 0 To iniFolder.GetSectionNames.Count - 1 Step 1
            ' Every section except "Scan" is treated as a monitored folder.
            If iniFolder.GetSectionNames.Item(i) <> "Scan" Then
                lbMonitorovanéSložky.Items.Add(iniFolder.GetSectionNames.Item(i))
            End If
        Next
    End Sub

    Sub SkenovanéSoubory()
        lbMonitorovanéSoubory.Items.Clear()
        For i As Integer = 0 To iniFile.GetSectionNames.Count - 1 Step 1
            If iniFile.GetSectionNames.Item(i) <> "Scan" Then
                lbMonitorovanéSoubory.Items.Add(iniFile.GetSectionNames.Item(i))
            End If
        Next
    End Sub

    Private Sub KryptonButton12_Click(sender As Object, e As EventArgs) Handles KryptonButton12.Click
        Cursor = Cursors.WaitCursor
        SkenovanéSložky()
        If lbMonitorovanéSložky.Items.Count = 0 Then
            Cursor = Cursors.Default
            ' With HideScann set, no message is shown and execution continues. The empty-list
            ' check below then skips the scan.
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
                    ' Bytes / 1024 gives KB, and / 10.24 gives MB times 100. Int truncates, so the
                    ' result is MB cut to two decimals. Example: 1,500,000 bytes gives 1464.84 KB,
                    ' then 143.05, then 143, then 1.43. The string uses the current culture's
                    ' decimal separator.
                    Dim velikost As String = (Int((GetFolderSize(lbMonitorovanéSložky.Items.Item(i), True) / 1024) / 10.24) / 100)
                    ' The size is stored under the key savekontrola in the folder's own section. A
                    ' failed write is silently ignored, and the loop goes on.
                    Try : iniFolder.Write(lbMonitorovanéSložky.Items.Item(i), savekontrola, velikost.ToString)  'uložení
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
            ' Set only when at least one folder was processed.
            kontrolaSložekHotova = True
        End If
    End Sub

End Class
