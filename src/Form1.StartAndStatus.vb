' Handles start-up and program status in the main window: it restores window placement and options
' from the ini file, records drive usage for each run, and checks activation and updates. Opening
' tab 6, saving a key, or a tick of timAktualizace starts bgwAktualizace. Its DoWork checks the
' stored key and downloads the online version number into the shared fields aktivováno and
' netverze. RunWorkerCompleted turns these into Aktualizovat, status images and a button text,
' then FinKontrolaAktivace starts timStavProgramu, which advances the slides and turns that button
' text into the final label. Online activation runs on a tick of timOProgramu and keeps a
' downloaded key only if KontrolaAktivace accepts it.
Imports System.ComponentModel
Imports System.IO
Imports Gold_DriveSpace.workIni
Imports System.Windows
Imports System.Windows.Forms.Control
Imports ComponentFactory.Krypton

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Deklarace proměných pro celý program (form)

    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        'moduly asynchroního načítání jsou vypnuty při změně záložky a kursor útočí na zobrazovaný modul
        timOProgramu.Enabled = False
        ' Any tab change stops timOProgramu, so an online activation that was requested but has
        ' not ticked yet is cancelled, and its wait cursor is reset.
        MyBase.Cursor = Cursors.Default

        'Pokud navolena záložka spravovat programy, vyplní se aktualizační modul informacemi o aktivaci a aktualizaci spolu s čerstvými informacemi z internetu a kontroluje se stavový obraz programu
        If XtraTabControl1.SelectedTabPageIndex = 6 Then
            '#Aktualizační modul'

            lblAktualizovat.Text = "Probíhá hledání nové verze"
            ' The controls are put into a waiting state: key entry and online activation stay
            ' disabled until timStavProgramu or FinKontrolaAktivace enables them again after the
            ' check.
            btnAktualizovat.Visible = False
            btnAktOnline.Visible = True
            btnAktOnline.Enabled = False
            KryptonButton6.Enabled = False
            btnUložitKlíč.Enabled = False
            tbActOverMail.Enabled = False
            tbActOverKlic.Enabled = False
            panStavProgramu.Visible = False

            ' btnUložitKlíč was disabled just above, so this branch runs every time. Both slides
            ' restart from a single loading image, and the check result is added after it as the
            ' second image.
            If btnUložitKlíč.Enabled = False Then
                SlideAktual_img.Images.Clear()
                SlideAktual_img.Images.Add(My.Resources.Gen_load_2)
                SlideAktiv_img.Images.Clear()
                SlideAktiv_img.Images.Add(My.Resources.Gen_load_2)
            End If

            ' RunWorkerAsync throws while the worker is still busy. The empty Catch drops this
            ' second start, and the check that is already running finishes and updates the page.
            Try
                'Aktualizace verze bude probíhat za běhu programu 
                bgwAktualizace.RunWorkerAsync()
            Catch ex As Exception

            End Try

        'Pokud je vybraná záložka prohlížeč WEB
        ElseIf XtraTabControl1.SelectedTabPageIndex = 5 Then
            WebBrowser2.Url = New Uri("http://vyrobce.example/onlinehelp/gds60.html")

        'po kliknutí na záložku MyComputer skenuje složky
        ElseIf XtraTabControl1.SelectedTabPageIndex = 2 Then
            SkenovanéSložky()

        'po kliknutí na záložku MyComputer skenuje soubory
        ElseIf XtraTabControl1.SelectedTabPageIndex = 3 Then
            SkenovanéSoubory()

        'načte nastavení barevného seznamu
        ElseIf XtraTabControl1.SelectedTabPageIndex = 4 Then
            ' The trackbar takes the stored opacity percentage, the same value Form1_Load divides
            ' by 100 for Me.Opacity.
            tbPrůhlednost.Value = ini.ReadInteger("General", "Opac", 100)

            'zruší všechny položky vyskytující se v ListBox
            KryptonListBox1.Items.Clear()

            'načte více jak 20 sekcí v ini soubor a vloží do KryptonListBox
            Dim citac As Integer
            ' Keys no._0 through no._30 are read, 31 in all. The default "K99_" marks a missing
            ' key, so only entries that exist reach the list, in key order.
            For citac = 0 To 30
                Dim obsluha As String
                obsluha = ini.ReadString("Priority", "no._" & citac, "K99_")
                If obsluha = "K99_" Then
                Else
                    KryptonListBox1.Items.Add(obsluha)
                End If
            Next

            'pokud je z ini načteno méně než 20 položek, obsah listboxu je doplněn 26 písmeny abecedy
            If KryptonListBox1.Items.Count < 20 Then
                '-----------Vytvoření objektu listbox s prioritami
                'Doplnění všemi možnými písmeny
                KryptonListBox1.Items.Add("A")
                ' Example: if 5 entries come from the ini, the list ends with 5 + 26 = 31 items.
                ' The letters are appended after the stored entries, not merged with them, so a
                ' letter can appear twice.
                KryptonListBox1.Items.Add("B")
                KryptonListBox1.Items.Add("C")
                KryptonListBox1.Items.Add("D")
                KryptonListBox1.Items.Add("E")
                KryptonListBox1.Items.Add("F")
                KryptonListBox1.Items.Add("G")
                KryptonListBox1.Items.Add("H")
                KryptonListBox1.Items.Add("I")
                KryptonListBox1.Items.Add("J")
                KryptonListBox1.Items.Add("K")
                KryptonListBox1.Items.Add("L")
                KryptonListBox1.Items.Add("M")
                KryptonListBox1.Items.Add("N")
                KryptonListBox1.Items.Add("O")
                KryptonListBox1.Items.Add("P")
                KryptonListBox1.Items.Add("Q")
                KryptonListBox1.Items.Add("R")
                KryptonListBox1.Items.Add("S")
                KryptonListBox1.Items.Add("T")
                KryptonListBox1.Items.Add("U")
                KryptonListBox1.Items.Add("V")
                KryptonListBox1.Items.Add("W")
                KryptonListBox1.Items.Add("X")
                KryptonListBox1.Items.Add("Y")
                KryptonListBox1.Items.Add("Z")
            End If

        End If

    End Sub
    ''' <summary>
    ''' Kontrola aktualizace
    ''' </summary>
    Public Sub KontrolaAktualizace()
        ' The old dwn.txt is deleted first, so a failed download cannot leave the previous version
        ' number to be read again.
        Try
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn.txt") = True Then
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt")
            End If
            ' Arguments are: no credentials, no progress dialog, a connection timeout of 99999 ms,
            ' and overwrite of an existing file. The download goes to "dwn" and is renamed only if
            ' it arrived.
            My.Computer.Network.DownloadFile("http://vyrobce.example/aktual/vergds.txt", My.Application.Info.DirectoryPath & "\dwn", Nothing, Nothing, False, 99999, True)
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn") = True Then
                My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\dwn", "dwn.txt")
            End If
            Try
                FileOpen(1, My.Application.Info.DirectoryPath & "\dwn.txt", OpenMode.Input)
                ' Only the first line of the file is used as the online version.
                netverze = LineInput(1)
                FileClose(1)
            Catch ex As Exception
                ' "0.01" is the failure value that bgwAktualizace_RunWorkerCompleted tests for to
                ' show that the check could not be completed.
                netverze = "0.01"
                FileClose(1)
            End Try

        Catch ex As Exception
            netverze = "0.01"
            Try
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt")
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Sets aktivováno to 1 or 0 from the Key stored in the ini. It is called on the background
    ''' worker and also directly from timOProgramu_Tick.
    ''' </summary>
    Public Sub KontrolaAktivace()
        ' Overeni aktivace
        Dim klic As String
        klic = ini.ReadString("Activate", "Key", "0100-1000-0000-1111")
        Try
            klic = klic.Replace("-", "")
            ' With the dashes removed, the first two digits are the divisor and the rest the
            ' dividend. The quotient is stored back into klic as text. Example: "02" +
            ' "24691357802" gives 12345678901, which is 11 characters.
            klic = Int(klic.Remove(0, 2)) / Int(klic.Substring(0, 2))
            Dim rozhodnout As String
            ' The quotient is left-padded with zeros to 12 characters, so the 11-character example
            ' becomes "012345678901". A result shorter than 9 characters stays unpadded, and
            ' Substring(8, 4) then throws, which lands in the Catch.
            If klic.Length = 11 Then
                klic = "0" & klic
            Else
                If klic.Length = 10 Then
                    klic = "00" & klic
                Else
                    If klic.Length = 9 Then
                        klic = "000" & klic
                    End If
                End If
            End If
            ' Characters 8 to 11 of the padded text decide activation; in the example they are
            ' "8901". They must equal oznaceniprogramu or "9999".
            rozhodnout = klic.Substring(8, 4)
            If rozhodnout = oznaceniprogramu Or rozhodnout = "9999" Then
                aktivováno = 1
            Else
                aktivováno = 0
            End If
        Catch
            ' Any parse, division or substring error leaves the program not activated.
            aktivováno = 0
        End Try
        'Konec overeni aktivace
    End Sub

    ''' <summary>
    ''' Both checks run off the UI thread, because the download can block for up to the 99999 ms
    ''' timeout. They only set fields, and the controls are updated in RunWorkerCompleted.
    ''' </summary>
    Private Sub bgwAktualizace_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwAktualizace.DoWork
        KontrolaAktivace()
        KontrolaAktualizace()
    End Sub

    ''' <summary>
    ''' Runs after the update result has set Aktualizovat. It adds the activation result image and
    ''' starts timStavProgramu, which slides to the newly added images.
    ''' </summary>
    Public Sub FinKontrolaAktivace()
        If aktivováno = 1 Then
            SlideAktivace.Images.Add(My.Resources.Gen_ok_2)
            SlideAktiv_img.Images.Add(My.Resources.Gen_ok_2)
        Else
            SlideAktivace.Images.Add(My.Resources.Gen_ko_2)
            SlideAktiv_img.Images.Add(My.Resources.Gen_ko_2)
        End If
        timStavProgramu.Enabled = True
        ' radaPokud becomes True when an update is available or the program is not activated, and
        ' only then is the status panel offered.
        Dim radaPokud As Boolean = False
        If Aktualizovat = 1 Then
            radaPokud = True
        End If
        If aktivováno = 0 Then
            radaPokud = True
            KryptonButton6.Enabled = True
            tbActOverMail.Enabled = True
            tbActOverKlic.Enabled = True
        End If
        If radaPokud = True Then
            btnVyřešit.Enabled = True
            ' Tab 6 already shows the same details, so the floating panel appears only on other
            ' tabs.
            If Not XtraTabControl1.SelectedTabPageIndex = 6 Then
                panStavProgramu.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork. netverze is reduced to one of three outcomes, each with
    ''' an image and a btnAktualizovat text that timStavProgramu_Tick reads later.
    ''' </summary>
    Private Sub bgwAktualizace_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwAktualizace.RunWorkerCompleted

        ' Text longer than 10 characters is not accepted as a version number. It is reset to
        ' "0.01" and treated like a failed download.
        If netverze.Length > 10 Then
            netverze = "0.01"
            btnAktualizovat.Text = "Kontrolu nelze dokončit"
        Else
            If netverze = "0.01" Then
                btnAktualizovat.Text = "Kontrolu nelze dokončit"
            Else
                ' A newer online version sets Aktualizovat = 1, which FinKontrolaAktivace then
                ' counts as a reason to show the status panel.
                If netverze > pcverze Then
                    Aktualizovat = 1
                    SlideAktualizace.Images.Add(My.Resources.Gen_ko_2)
                    SlideAktual_img.Images.Add(My.Resources.Gen_ko_2)
                    btnAktualizovat.Text = "Novější verze uvolněna"
                Else
                    If netverze <= pcverze Then
                        Aktualizovat = 0
                        SlideAktualizace.Images.Add(My.Resources.Gen_ok_2)
                        SlideAktual_img.Images.Add(My.Resources.Gen_ok_2)
                        btnAktualizovat.Text = "Program je aktuální"
                    End If
                End If
            End If
        End If
        FinKontrolaAktivace()
    End Sub

    Private Sub timAktualizace_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timAktualizace.Tick
        Try
            ' The timer turns itself off first, so each time it is enabled it starts at most one
            ' background check.
            timAktualizace.Enabled = False
            bgwAktualizace.RunWorkerAsync()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One-shot timer: it is enabled by FinKontrolaAktivace and disables itself, so the slides
    ''' advance once for each finished check.
    ''' </summary>
    Private Sub timStavProgramu_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timStavProgramu.Tick
        timStavProgramu.Enabled = False

        SlideAktualizace.SlideNext()
        SlideAktiv_img.SlideNext()
        SlideAktivace.SlideNext()
        SlideAktual_img.SlideNext()

        ' Key saving and online activation are enabled again only while the program is not
        ' activated.
        If aktivováno = 0 Then
            btnAktOnline.Enabled = True
            btnUložitKlíč.Enabled = True
        End If

        ' When SlideAktiv_img holds three images, the third one is removed.
        If SlideAktiv_img.Images.Count = 3 Then
            SlideAktiv_img.Images.RemoveAt(2)
        End If

        ' The label still shows the searching text only on the first tick after a check.
        ' btnAktualizovat.Text carries the result here, and the button is then relabelled
        ' "Aktualizovat" and shown only when a newer version exists.
        If lblAktualizovat.Text = "Probíhá hledání nové verze" Then
            'vyhodnotí zpávu programu zda je uvolněna nová verze nebo zda je hledání nové verze ukončeno
            If btnAktualizovat.Text = "Novější verze uvolněna" Then
                lblAktualizovat.Text = btnAktualizovat.Text
                btnAktualizovat.Visible = True
                btnAktualizovat.Text = "Aktualizovat"
            Else
                If btnAktualizovat.Text = "Program je aktuální" Then
                    btnAktualizovat.Visible = False
                    lblAktualizovat.Text = "Program je aktuální"
                Else
                    btnAktualizovat.Visible = False
                    lblAktualizovat.Text = "Kontrolu nelze dokončit"
                End If
            End If
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sub byl přidán protože bylo nutné nahradit load screen aplikace a také upravit pozici a velikost okna
        Me.Location = New Drawing.Point(ini.ReadInteger("General", "LocX", 150), ini.ReadInteger("General", "LocY", 150))

        ' A saved position outside the working area, for example after a screen change, moves the
        ' window to the top-left corner.
        If Me.Location.X < 0 Or Me.Location.X > My.Computer.Screen.WorkingArea.Width Or Me.Location.Y < 0 Or Me.Location.Y > My.Computer.Screen.WorkingArea.Height Then
            Me.Location = New Drawing.Point(0, 0)
        End If
        ' Missing size keys keep the designer size, because the current Width and Height are the
        ' defaults.
        Me.Size = New Drawing.Size(ini.ReadInteger("General", "SizX", Me.Size.Width), ini.ReadInteger("General", "SizY", Me.Size.Height))
        ' The ini stores a percentage, so a stored 85 gives Opacity 0.85.
        Me.Opacity = ini.ReadInteger("General", "Opac", 100) / 100
        chbOnTop.Checked = ini.ReadBoolean("General", "OnTop", False)
        ' Setting Checked raises CheckedChanged only when the value changes. The direct call
        ' applies TopMost even when the stored value equals the designer value, and writes the
        ' value back to the ini.
        chbOnTop_CheckedChanged(Nothing, Nothing)
        chbOnTask.Checked = ini.ReadBoolean("General", "OnTask", True)
        chbOnTask_CheckedChanged(Nothing, Nothing)

        chbGrEff.Checked = ini.ReadBoolean("General", "GrEff", True)
        'Přidán do systému pro snadnější využití v programu a zjednodušení vypínání 
        setGraphicsEffects = chbGrEff.Checked
        ' With effects off, every status slide animates in 1 time unit, so the result images
        ' appear at once.
        If setGraphicsEffects = False Then
            SlideAktual_img.AnimationTime = 1
            SlideAktiv_img.AnimationTime = 1
            SlideAktualizace.AnimationTime = 1
            SlideAktivace.AnimationTime = 1
        End If
        GetAllDriveSize()
    End Sub

    ''' <summary>
    ''' Writes the used-space percentage of each single-letter drive in ListOfDrives under
    ''' "DriveInfo-&lt;letter&gt;". Every drive uses the same key Scann_N, where N is the run index
    ''' that ZapsatKontrolu has just stamped in DriveDateScann.
    ''' </summary>
    Public Sub GetAllDriveSize()
        Dim citac As Integer = 0
        citac = ZapsatKontrolu(ini, "DriveDateScann")

        Dim citac2 As Integer = 0
        Dim _drive As String
        ' The loop runs one index past the last item. Reading that index throws and exits the Sub,
        ' which is how the loop ends.
        For citac2 = 0 To ListOfDrives.Items.Count

            Try
                _drive = ListOfDrives.Items.Item(citac2)
            Catch ex As Exception
                Exit Sub
            End Try


            ' Only single-character entries are queried. A drive whose information cannot be read,
            ' for example one that is not ready, is skipped silently and not added to lbDrive.
            If _drive.Length = 1 Then
                Try
                    drive = My.Computer.FileSystem.GetDriveInfo(_drive)
                    ' Example: TotalSize 500 GB and free space 125 GB give Int(100 * 375 / 500) =
                    ' 75.
                    ini.Write("DriveInfo-" & _drive, "Scann_" & citac, Int(100 * (drive.TotalSize - drive.TotalFreeSpace) / drive.TotalSize))
                    Dim Diskk As Integer = Int(100 * (drive.TotalSize - drive.TotalFreeSpace) / drive.TotalSize)
                    lbDrive.Items.Add(_drive)
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub

    Private Sub ButtonSpecAny1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecAny1.Click, KryptonButton2.Click
        panStavProgramu.Visible = False
    End Sub

    Private Sub btnVyřešit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVyřešit.Click
        panStavProgramu.Visible = False
        ' Switching to tab 6 raises SelectedPageChanged, which starts the activation and update
        ' check.
        XtraTabControl1.SelectedTabPageIndex = 6
    End Sub

    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ZobrazitDetailníPřehled()
        ' Čísla kontrol složek a souborů se určí jednou za spuštění, jako u disků v GetAllDriveSize.
        savekontrola = ZapsatKontrolu(iniFolder, "Scan")
        savekontrolaFile = ZapsatKontrolu(iniFile, "Scan")
    End Sub

    ''' <summary>
    ''' Zapíše čas kontroly do prvního volného klíče Scann_N sekce a vrátí N.
    ''' </summary>
    Private Function ZapsatKontrolu(ByVal soubor As IniReader, ByVal sekce As String) As Integer
        ' Looks for the first free index from 0 to 999. Example: if Scann_0 to Scann_2 exist, the
        ' current time goes into Scann_3 and 3 is returned. If all 1000 keys are taken, nothing is
        ' written and 1000 is returned.
        Dim citac As Integer
        For citac = 0 To 999
            If soubor.ReadString(sekce, "Scann_" & citac, "not") = "not" Then
                soubor.Write(sekce, "Scann_" & citac, Now)
                Exit For
            End If
        Next
        Return citac
    End Function

    Private Sub chbOnTop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbOnTop.CheckedChanged
        ' Both this handler and chbOnTask's save their state immediately, so Form1_Load's direct
        ' calls also write the loaded values back.
        Me.TopMost = chbOnTop.Checked
        ini.Write("General", "OnTop", chbOnTop.Checked)
    End Sub

    Private Sub chbOnTask_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbOnTask.CheckedChanged
        Me.ShowInTaskbar = chbOnTask.Checked
        ini.Write("General", "OnTask", chbOnTask.Checked)
    End Sub

    Private Sub chbGrEff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbGrEff.CheckedChanged
        ' setGraphicsEffects is updated at once, but the slide animation times are only set in
        ' Form1_Load, so a change reaches them on the next start.
        setGraphicsEffects = chbGrEff.Checked
        ini.Write("General", "GrEff", chbGrEff.Checked)
    End Sub

    ''' <summary>
    ''' Zobrazí stav programu, aby uživatel viděl, proč je funkce zamčená, a mohl ji vyřešit.
    ''' </summary>
    Public Sub NeaktivovánoZobrazitStav()
        btnVyřešit.Enabled = True
        panStavProgramu.Visible = True
    End Sub

    ''' <summary>
    ''' While the program stays unactivated, each tick shows the status panel again, even after the
    ''' user has closed it.
    ''' </summary>
    Private Sub timNeaktivováno_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timNeaktivováno.Tick
        If aktivováno = 0 Then
            NeaktivovánoZobrazitStav()
        End If
    End Sub

    Private Sub btnAktualizovat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAktualizovat.Click
        Process.Start("http://vyrobce.example/aktual/")
    End Sub

    Private Sub KryptonButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton6.Click
        ' actPointPage is also the address timOProgramu_Tick downloads the key from.
        Process.Start(actPointPage)
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Process.Start("http://vyrobce.example/")
    End Sub

    Private Sub ButtonSpecAny4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecAny4.Click
        Process.Start("http://vyrobce.example/onlinehelp/gds60.html")
    End Sub

    ''' <summary>
    ''' The mail and key are saved before the re-run, so KontrolaAktivace on the worker reads the
    ''' new Key.
    ''' </summary>
    Private Sub btnUložitKlíč_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUložitKlíč.Click
        ini.Write("Activate", "Mail", tbActOverMail.Text)
        ini.Write("Activate", "Key", tbActOverKlic.Text)
        ' Kontrola aktivace a aktualizace proběhne znovu, jako při otevření záložky.
        XtraTabControl1_SelectedPageChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The download is deferred to the timer tick, so this click returns first and the hidden
    ''' button and wait cursor show before the blocking download.
    ''' </summary>
    Private Sub btnAktOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAktOnline.Click
        btnAktOnline.Visible = False
        MyBase.Cursor = Cursors.WaitCursor
        timOProgramu.Enabled = True
    End Sub

    Private Sub timOProgramu_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timOProgramu.Tick
        timOProgramu.Enabled = False
        ' The message code starts at 2 (failure) and becomes 1 only when the downloaded key passes
        ' KontrolaAktivace. An exception from the download therefore shows the warning and leaves
        ' the stored key unchanged.
        timOProgramu_ID_mess = 2
        Try
            ' Klíč od aktivačního serveru zůstane uložen, jen když jej přijme KontrolaAktivace.
            My.Computer.Network.DownloadFile(actPointPage, My.Application.Info.DirectoryPath & "\act.txt", Nothing, Nothing, False, 99999, True)
            Dim původníKlíč As String = ini.ReadString("Activate", "Key", "0100-1000-0000-1111")
            ' The trimmed file content temporarily replaces the stored Key, because
            ' KontrolaAktivace reads the key only from the ini.
            ini.Write("Activate", "Key", My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\act.txt").Trim())
            KontrolaAktivace()
            If aktivováno = 1 Then
                timOProgramu_ID_mess = 1
            Else
                ' A rejected key is replaced by the previous one, so a failed online attempt does
                ' not overwrite a key the user entered.
                ini.Write("Activate", "Key", původníKlíč)
            End If
        Catch ex As Exception
        End Try
        If timOProgramu_ID_mess = 1 Then
            Toolkit.KryptonMessageBox.Show("Program byl úspěšně aktivován", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Toolkit.KryptonMessageBox.Show("Online aktivace se nezdařila, klíč nebyl ověřen", Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        ' The cursor and button are restored on every path, after success or failure.
        MyBase.Cursor = Cursors.Default
        btnAktOnline.Visible = True
    End Sub

End Class
