Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Poznámka: Následující procedura je vyžadována programem Windows Form Designer
    'Lze ji upravovat v programu Windows Form Designer.  
    'Neupravujte ji v editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonHeader11.Values.Image = Nothing
        Me.XtraTabPage9.Controls.Add(Me.KryptonGroup8)
        Me.XtraTabPage9.Controls.Add(Me.KryptonGroup18)
        Me.XtraTabPage9.Controls.Add(Me.KryptonGroup5)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage9.Text = "Nastavení"
        '
        'KryptonGroup8
        '
        Me.KryptonGroup8.Location = New System.Drawing.Point(258, 167)
        Me.KryptonGroup8.Name = "KryptonGroup8"
        '
        'KryptonGroup8.Panel
        '
        Me.KryptonGroup8.Panel.Controls.Add(Me.panProcento)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel39)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel49)
        Me.KryptonGroup8.Panel.Controls.Add(Me.PictureBox2)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonButton10)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonHeader9)
        Me.KryptonGroup8.Size = New System.Drawing.Size(610, 260)
        Me.KryptonGroup8.TabIndex = 9
        '
        'panProcento
        '
        Me.panProcento.EditValue = "0"
        Me.panProcento.Location = New System.Drawing.Point(13, 223)
        Me.panProcento.Name = "panProcento"
        Me.panProcento.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.panProcento.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panProcento.Properties.ShowTitle = True
        Me.panProcento.Size = New System.Drawing.Size(487, 20)
        Me.panProcento.TabIndex = 33
        Me.panProcento.Visible = False
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Location = New System.Drawing.Point(13, 192)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(381, 20)
        Me.KryptonLabel39.TabIndex = 30
        Me.KryptonLabel39.Values.Image = My.Resources.Resources._16_info
        Me.KryptonLabel39.Values.Text = "Pročištění nebudete použito na historii velikosti složek a souborů"
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.Location = New System.Drawing.Point(13, 39)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(474, 20)
        Me.KryptonLabel49.TabIndex = 29
        Me.KryptonLabel49.Values.Text = "Funkce pročištění grafu odstraní z grafů stejné hodnoty, které se vyskytují vedle " & _
            "sebe."
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(13, 65)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(583, 121)
        Me.PictureBox2.TabIndex = 28
        Me.PictureBox2.TabStop = False
        '
        'KryptonButton10
        '
        Me.KryptonButton10.Location = New System.Drawing.Point(506, 221)
        Me.KryptonButton10.Name = "KryptonButton10"
        Me.KryptonButton10.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton10.TabIndex = 27
        Me.KryptonButton10.TabStop = False
        Me.KryptonButton10.Values.Text = "Spuštit"
        '
        'KryptonHeader9
        '
        Me.KryptonHeader9.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader9.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader9.Name = "KryptonHeader9"
        Me.KryptonHeader9.Size = New System.Drawing.Size(608, 30)
        Me.KryptonHeader9.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader9.TabIndex = 0
        Me.KryptonHeader9.Values.Description = ""
        Me.KryptonHeader9.Values.Heading = "Pročištění grafu"
        Me.KryptonHeader9.Values.Image = Nothing
        '
        'KryptonGroup18
        '
        Me.KryptonGroup18.Location = New System.Drawing.Point(11, 167)
        Me.KryptonGroup18.Name = "KryptonGroup18"
        '
        'KryptonGroup18.Panel
        '
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonButton7)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonButton5)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonButton4)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonListBox1)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonHeader8)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonLabel32)
        Me.KryptonGroup18.Size = New System.Drawing.Size(241, 260)
        Me.KryptonGroup18.TabIndex = 8
        '
        'KryptonButton7
        '
        Me.KryptonButton7.Location = New System.Drawing.Point(140, 223)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton7.TabIndex = 16
        Me.KryptonButton7.TabStop = False
        Me.KryptonButton7.Values.Text = "Uložit"
        '
        'KryptonButton5
        '
        Me.KryptonButton5.Location = New System.Drawing.Point(140, 96)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(40, 40)
        Me.KryptonButton5.TabIndex = 15
        Me.KryptonButton5.TabStop = False
        Me.KryptonButton5.Values.Image = CType(resources.GetObject("KryptonButton5.Values.Image"), System.Drawing.Image)
        Me.KryptonButton5.Values.Text = ""
        '
        'KryptonButton4
        '
        Me.KryptonButton4.Location = New System.Drawing.Point(140, 142)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(40, 40)
        Me.KryptonButton4.TabIndex = 14
        Me.KryptonButton4.TabStop = False
        Me.KryptonButton4.Values.Image = CType(resources.GetObject("KryptonButton4.Values.Image"), System.Drawing.Image)
        Me.KryptonButton4.Values.Text = ""
        '
        'KryptonListBox1
        '
        Me.KryptonListBox1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.KryptonListBox1.Location = New System.Drawing.Point(14, 65)
        Me.KryptonListBox1.Name = "KryptonListBox1"
        Me.KryptonListBox1.Size = New System.Drawing.Size(120, 181)
        Me.KryptonListBox1.TabIndex = 4
        Me.KryptonListBox1.TabStop = False
        '
        'KryptonHeader8
        '
        Me.KryptonHeader8.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader8.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader8.Name = "KryptonHeader8"
        Me.KryptonHeader8.Size = New System.Drawing.Size(239, 30)
        Me.KryptonHeader8.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader8.TabIndex = 0
        Me.KryptonHeader8.Values.Description = ""
        Me.KryptonHeader8.Values.Heading = "Priority jednotek"
        Me.KryptonHeader8.Values.Image = Nothing
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Location = New System.Drawing.Point(14, 39)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(200, 20)
        Me.KryptonLabel32.TabIndex = 13
        Me.KryptonLabel32.Values.Text = "Seřaďte jednotky dle vašich priorit." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'KryptonGroup5
        '
        Me.KryptonGroup5.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup5.Name = "KryptonGroup5"
        '
        'KryptonGroup5.Panel
        '
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLinkLabel1)
        Me.KryptonGroup5.Panel.Controls.Add(Me.ImageSlider3)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonHeader6)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel17)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel14)
        Me.KryptonGroup5.Panel.Controls.Add(Me.chbGrEff)
        Me.KryptonGroup5.Panel.Controls.Add(Me.tbPrůhlednost)
        Me.KryptonGroup5.Panel.Controls.Add(Me.chbOnTop)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonGroup5.Panel.Controls.Add(Me.chbOnTask)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel16)
        Me.KryptonGroup5.Size = New System.Drawing.Size(858, 150)
        Me.KryptonGroup5.TabIndex = 7
        '
        'KryptonLinkLabel1
        '
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(275, 118)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel1.TabIndex = 23
        Me.KryptonLinkLabel1.TabStop = False
        Me.KryptonLinkLabel1.Values.Image = My.Resources.Resources._16_info
        Me.KryptonLinkLabel1.Values.Text = ""
        '
        'ImageSlider3
        '
        Me.ImageSlider3.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.ImageSlider3.Enabled = False
        Me.ImageSlider3.Images.Add(CType(resources.GetObject("ImageSlider3.Images"), System.Drawing.Image))
        Me.ImageSlider3.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.ImageSlider3.Location = New System.Drawing.Point(14, 39)
        Me.ImageSlider3.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ImageSlider3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ImageSlider3.Name = "ImageSlider3"
        Me.ImageSlider3.ScrollButtonFadeAnimationTime = 500000
        Me.ImageSlider3.Size = New System.Drawing.Size(110, 98)
        Me.ImageSlider3.TabIndex = 5
        Me.ImageSlider3.Text = "ImageSlider1"
        '
        'KryptonHeader6
        '
        Me.KryptonHeader6.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader6.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader6.Name = "KryptonHeader6"
        Me.KryptonHeader6.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader6.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader6.TabIndex = 0
        Me.KryptonHeader6.Values.Description = ""
        Me.KryptonHeader6.Values.Heading = "Možnosti okna"
        Me.KryptonHeader6.Values.Image = Nothing
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(130, 39)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(122, 20)
        Me.KryptonLabel17.TabIndex = 13
        Me.KryptonLabel17.Values.Text = "Neprůhlednost okna"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(130, 117)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(139, 20)
        Me.KryptonLabel14.TabIndex = 20
        Me.KryptonLabel14.Values.Text = "Zapnout grafické efekty"
        '
        'chbGrEff
        '
        Me.chbGrEff.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbGrEff.Location = New System.Drawing.Point(347, 117)
        Me.chbGrEff.Name = "chbGrEff"
        Me.chbGrEff.Size = New System.Drawing.Size(70, 20)
        Me.chbGrEff.TabIndex = 16
        Me.chbGrEff.TabStop = False
        Me.chbGrEff.Text = "Zapnuto"
        Me.chbGrEff.Values.Text = "Zapnuto"
        '
        'tbPrůhlednost
        '
        Me.tbPrůhlednost.BackStyle = CType(20, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.tbPrůhlednost.DrawBackground = True
        Me.tbPrůhlednost.Location = New System.Drawing.Point(347, 39)
        Me.tbPrůhlednost.Maximum = 100
        Me.tbPrůhlednost.Minimum = 20
        Me.tbPrůhlednost.Name = "tbPrůhlednost"
        Me.tbPrůhlednost.Size = New System.Drawing.Size(135, 20)
        Me.tbPrůhlednost.TabIndex = 12
        Me.tbPrůhlednost.TabStop = False
        Me.tbPrůhlednost.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbPrůhlednost.TrackBarSize = ComponentFactory.Krypton.Toolkit.PaletteTrackBarSize.Small
        Me.tbPrůhlednost.Value = 99
        '
        'chbOnTop
        '
        Me.chbOnTop.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbOnTop.Location = New System.Drawing.Point(347, 65)
        Me.chbOnTop.Name = "chbOnTop"
        Me.chbOnTop.Size = New System.Drawing.Size(70, 20)
        Me.chbOnTop.TabIndex = 14
        Me.chbOnTop.TabStop = False
        Me.chbOnTop.Text = "Zapnuto"
        Me.chbOnTop.Values.Text = "Zapnuto"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(130, 91)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(159, 20)
        Me.KryptonLabel13.TabIndex = 19
        Me.KryptonLabel13.Values.Text = "Zobrazit na hlavním panelu"
        '
        'chbOnTask
        '
        Me.chbOnTask.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbOnTask.Location = New System.Drawing.Point(347, 91)
        Me.chbOnTask.Name = "chbOnTask"
        Me.chbOnTask.Size = New System.Drawing.Size(70, 20)
        Me.chbOnTask.TabIndex = 15
        Me.chbOnTask.TabStop = False
        Me.chbOnTask.Text = "Zapnuto"
        Me.chbOnTask.Values.Text = "Zapnuto"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(130, 65)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(110, 20)
        Me.KryptonLabel16.TabIndex = 17
        Me.KryptonLabel16.Values.Text = "Okno vždy nahoře"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.KryptonGroup15)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage4.Text = "Nápověda"
        '
        'KryptonGroup15
        '
        Me.KryptonGroup15.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup15.Name = "KryptonGroup15"
        '
        'KryptonGroup15.Panel
        '
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonTextBox2)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonHeader15)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonGroup17)
        Me.KryptonGroup15.Size = New System.Drawing.Size(858, 416)
        Me.KryptonGroup15.TabIndex = 15
        '
        'KryptonTextBox2
        '
        Me.KryptonTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonTextBox2.Location = New System.Drawing.Point(236, 8)
        Me.KryptonTextBox2.Name = "KryptonTextBox2"
        Me.KryptonTextBox2.Size = New System.Drawing.Size(55, 20)
        Me.KryptonTextBox2.TabIndex = 12
        Me.KryptonTextBox2.TabStop = False
        Me.KryptonTextBox2.Visible = False
        '
        'KryptonHeader15
        '
        Me.KryptonHeader15.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny4})
        Me.KryptonHeader15.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader15.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader15.Name = "KryptonHeader15"
        Me.KryptonHeader15.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader15.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader15.TabIndex = 0
        Me.KryptonHeader15.Values.Description = ""
        Me.KryptonHeader15.Values.Heading = "Online nápověda"
        Me.KryptonHeader15.Values.Image = Nothing
        '
        'ButtonSpecAny4
        '
        Me.ButtonSpecAny4.Style = CType(15, ComponentFactory.Krypton.Toolkit.PaletteButtonStyle)
        Me.ButtonSpecAny4.Text = "Otevřít v prohlížeči"
        Me.ButtonSpecAny4.UniqueName = "C21BD11B71494BB5019DE77661DFA3BF"
        '
        'KryptonGroup17
        '
        Me.KryptonGroup17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup17.Location = New System.Drawing.Point(11, 40)
        Me.KryptonGroup17.Name = "KryptonGroup17"
        '
        'KryptonGroup17.Panel
        '
        Me.KryptonGroup17.Panel.Controls.Add(Me.WebBrowser2)
        Me.KryptonGroup17.Size = New System.Drawing.Size(834, 364)
        Me.KryptonGroup17.TabIndex = 11
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(832, 362)
        Me.WebBrowser2.TabIndex = 10
        Me.WebBrowser2.TabStop = False
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup4)
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup3)
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup2)
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup1)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage10.Text = "O programu"
        '
        'KryptonGroup4
        '
        Me.KryptonGroup4.Location = New System.Drawing.Point(13, 281)
        Me.KryptonGroup4.Name = "KryptonGroup4"
        '
        'KryptonGroup4.Panel
        '
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonButton1)
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonGroup4.Panel.Controls.Add(Me.ImageSlider1)
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonHeader5)
        Me.KryptonGroup4.Size = New System.Drawing.Size(295, 142)
        Me.KryptonGroup4.TabIndex = 7
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(162, 103)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(117, 25)
        Me.KryptonButton1.TabIndex = 11
        Me.KryptonButton1.TabStop = False
        Me.KryptonButton1.Values.Text = "Přejít na web"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(128, 41)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(173, 52)
        Me.KryptonLabel12.TabIndex = 10
        Me.KryptonLabel12.Values.Text = "V připadě dotazů, připomínek " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "či problémů využijte prosím " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "webový formulář. "
        '
        'ImageSlider1
        '
        Me.ImageSlider1.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.ImageSlider1.Enabled = False
        Me.ImageSlider1.Images.Add(CType(resources.GetObject("ImageSlider1.Images"), System.Drawing.Image))
        Me.ImageSlider1.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.ImageSlider1.Location = New System.Drawing.Point(13, 41)
        Me.ImageSlider1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ImageSlider1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ImageSlider1.Name = "ImageSlider1"
        Me.ImageSlider1.ScrollButtonFadeAnimationTime = 500000
        Me.ImageSlider1.Size = New System.Drawing.Size(110, 87)
        Me.ImageSlider1.TabIndex = 4
        Me.ImageSlider1.Text = "ImageSlider1"
        '
        'KryptonHeader5
        '
        Me.KryptonHeader5.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader5.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader5.Name = "KryptonHeader5"
        Me.KryptonHeader5.Size = New System.Drawing.Size(293, 30)
        Me.KryptonHeader5.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader5.TabIndex = 0
        Me.KryptonHeader5.Values.Description = ""
        Me.KryptonHeader5.Values.Heading = "Kontakt"
        Me.KryptonHeader5.Values.Image = Nothing
        '
        'KryptonGroup3
        '
        Me.KryptonGroup3.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup3.Name = "KryptonGroup3"
        '
        'KryptonGroup3.Panel
        '
        Me.KryptonGroup3.Panel.Controls.Add(Me.PictureBox1)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel15)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel18)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel19)
        Me.KryptonGroup3.Panel.Controls.Add(Me.ImageSlider2)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonHeader4)
        Me.KryptonGroup3.Size = New System.Drawing.Size(858, 126)
        Me.KryptonGroup3.TabIndex = 6
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(466, 31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(390, 93)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel15.Location = New System.Drawing.Point(130, 41)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(190, 20)
        Me.KryptonLabel15.TabIndex = 15
        Me.KryptonLabel15.Values.Text = "Detailní informace o programu"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(240, 60)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(122, 52)
        Me.KryptonLabel18.TabIndex = 14
        Me.KryptonLabel18.Values.Text = "Gold! DriveSpace" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6.0.1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GDS-0601" & _
            "-0734-017"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(130, 60)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(104, 52)
        Me.KryptonLabel19.TabIndex = 13
        Me.KryptonLabel19.Values.Text = "Název programu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Verze programu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interní" & _
            " označení:"
        '
        'ImageSlider2
        '
        Me.ImageSlider2.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.ImageSlider2.Enabled = False
        Me.ImageSlider2.Images.Add(CType(resources.GetObject("ImageSlider2.Images"), System.Drawing.Image))
        Me.ImageSlider2.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.ImageSlider2.Location = New System.Drawing.Point(14, 41)
        Me.ImageSlider2.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ImageSlider2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ImageSlider2.Name = "ImageSlider2"
        Me.ImageSlider2.ScrollButtonFadeAnimationTime = 500000
        Me.ImageSlider2.Size = New System.Drawing.Size(110, 71)
        Me.ImageSlider2.TabIndex = 5
        Me.ImageSlider2.Text = "ImageSlider1"
        '
        'KryptonHeader4
        '
        Me.KryptonHeader4.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader4.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader4.Name = "KryptonHeader4"
        Me.KryptonHeader4.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader4.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader4.TabIndex = 0
        Me.KryptonHeader4.Values.Description = ""
        Me.KryptonHeader4.Values.Heading = "O programu"
        Me.KryptonHeader4.Values.Image = Nothing
        '
        'KryptonGroup2
        '
        Me.KryptonGroup2.Location = New System.Drawing.Point(313, 143)
        Me.KryptonGroup2.Name = "KryptonGroup2"
        '
        'KryptonGroup2.Panel
        '
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel8)
        Me.KryptonGroup2.Panel.Controls.Add(Me.nwebbrowser)
        Me.KryptonGroup2.Panel.Controls.Add(Me.btnUložitKlíč)
        Me.KryptonGroup2.Panel.Controls.Add(Me.tbActOverMail)
        Me.KryptonGroup2.Panel.Controls.Add(Me.tbActOverKlic)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel6)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel7)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel5)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonBorderEdge1)
        Me.KryptonGroup2.Panel.Controls.Add(Me.btnAktOnline)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel1)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonButton6)
        Me.KryptonGroup2.Panel.Controls.Add(Me.SlideAktiv_img)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel4)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonHeader3)
        Me.KryptonGroup2.Panel.Controls.Add(Me.lblOnlineAktivace)
        Me.KryptonGroup2.Size = New System.Drawing.Size(556, 280)
        Me.KryptonGroup2.TabIndex = 5
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(129, 200)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(244, 20)
        Me.KryptonLabel8.TabIndex = 13
        Me.KryptonLabel8.Values.Text = "Zadejte získané údaje z aktivačního emailu:"
        '
        'nwebbrowser
        '
        Me.nwebbrowser.Location = New System.Drawing.Point(396, 37)
        Me.nwebbrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.nwebbrowser.Name = "nwebbrowser"
        Me.nwebbrowser.Size = New System.Drawing.Size(146, 20)
        Me.nwebbrowser.TabIndex = 4
        Me.nwebbrowser.Visible = False
        '
        'btnUložitKlíč
        '
        Me.btnUložitKlíč.Enabled = False
        Me.btnUložitKlíč.Location = New System.Drawing.Point(425, 241)
        Me.btnUložitKlíč.Name = "btnUložitKlíč"
        Me.btnUložitKlíč.Size = New System.Drawing.Size(117, 25)
        Me.btnUložitKlíč.TabIndex = 3
        Me.btnUložitKlíč.TabStop = False
        Me.btnUložitKlíč.Values.Text = "Uložit klíč"
        '
        'tbActOverMail
        '
        Me.tbActOverMail.Enabled = False
        Me.tbActOverMail.Location = New System.Drawing.Point(217, 226)
        Me.tbActOverMail.Name = "tbActOverMail"
        Me.tbActOverMail.Size = New System.Drawing.Size(136, 20)
        Me.tbActOverMail.TabIndex = 1
        Me.tbActOverMail.TabStop = False
        '
        'tbActOverKlic
        '
        Me.tbActOverKlic.Enabled = False
        Me.tbActOverKlic.Location = New System.Drawing.Point(217, 246)
        Me.tbActOverKlic.Mask = "0000-0000-0000-0000"
        Me.tbActOverKlic.Name = "tbActOverKlic"
        Me.tbActOverKlic.Size = New System.Drawing.Size(136, 20)
        Me.tbActOverKlic.TabIndex = 2
        Me.tbActOverKlic.TabStop = False
        Me.tbActOverKlic.Text = "    -    -    -"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel6.Location = New System.Drawing.Point(277, 174)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel6.TabIndex = 12
        Me.KryptonLabel6.Values.Text = "64607"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel7.Location = New System.Drawing.Point(129, 116)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(102, 20)
        Me.KryptonLabel7.TabIndex = 11
        Me.KryptonLabel7.Values.Text = "Offline aktivace"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(129, 246)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(84, 20)
        Me.KryptonLabel10.TabIndex = 7
        Me.KryptonLabel10.Values.Text = "Aktivační klíč:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(129, 67)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(249, 36)
        Me.KryptonLabel5.TabIndex = 9
        Me.KryptonLabel5.Values.Text = "Online aktivace proběhne během pár vteřin." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Není potřeba zadávat e" & _
            "malovou adresu."
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(129, 226)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel9.TabIndex = 6
        Me.KryptonLabel9.Values.Text = "Email:"
        '
        'KryptonBorderEdge1
        '
        Me.KryptonBorderEdge1.AutoSize = False
        Me.KryptonBorderEdge1.Location = New System.Drawing.Point(129, 109)
        Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
        Me.KryptonBorderEdge1.Size = New System.Drawing.Size(413, 1)
        Me.KryptonBorderEdge1.Text = "KryptonBorderEdge1"
        '
        'btnAktOnline
        '
        Me.btnAktOnline.Enabled = False
        Me.btnAktOnline.Location = New System.Drawing.Point(425, 78)
        Me.btnAktOnline.Name = "btnAktOnline"
        Me.btnAktOnline.Size = New System.Drawing.Size(117, 25)
        Me.btnAktOnline.TabIndex = 0
        Me.btnAktOnline.TabStop = False
        Me.btnAktOnline.Values.Text = "Online aktivace"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel1.Location = New System.Drawing.Point(129, 41)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel1.TabIndex = 3
        Me.KryptonLabel1.Values.Text = "Online aktivace"
        '
        'KryptonButton6
        '
        Me.KryptonButton6.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton6.Enabled = False
        Me.KryptonButton6.Location = New System.Drawing.Point(425, 132)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.Size = New System.Drawing.Size(117, 25)
        Me.KryptonButton6.TabIndex = 0
        Me.KryptonButton6.TabStop = False
        Me.KryptonButton6.Values.Text = "Otevřít formulář"
        '
        'SlideAktiv_img
        '
        Me.SlideAktiv_img.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.SlideAktiv_img.Enabled = False
        Me.SlideAktiv_img.Images.Add(CType(resources.GetObject("SlideAktiv_img.Images"), System.Drawing.Image))
        Me.SlideAktiv_img.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.SlideAktiv_img.Location = New System.Drawing.Point(13, 41)
        Me.SlideAktiv_img.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.SlideAktiv_img.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SlideAktiv_img.Name = "SlideAktiv_img"
        Me.SlideAktiv_img.ScrollButtonFadeAnimationTime = 500000
        Me.SlideAktiv_img.Size = New System.Drawing.Size(110, 225)
        Me.SlideAktiv_img.TabIndex = 4
        Me.SlideAktiv_img.Text = "ImageSlider1"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(129, 142)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(382, 52)
        Me.KryptonLabel4.TabIndex = 3
        Me.KryptonLabel4.Values.Text = "Přejděte na aktivační formulář, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kde po vyplnění údajů obdržíte do e" & _
            "mailové schránky aktivační data. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Jako ID programu zadejte:"
        '
        'KryptonHeader3
        '
        Me.KryptonHeader3.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader3.Name = "KryptonHeader3"
        Me.KryptonHeader3.Size = New System.Drawing.Size(554, 30)
        Me.KryptonHeader3.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader3.TabIndex = 0
        Me.KryptonHeader3.Values.Description = "Aktivace odemkne všechny funkce"
        Me.KryptonHeader3.Values.Heading = "Aktivace"
        Me.KryptonHeader3.Values.Image = Nothing
        '
        'lblOnlineAktivace
        '
        Me.lblOnlineAktivace.AutoSize = False
        Me.lblOnlineAktivace.Location = New System.Drawing.Point(428, 80)
        Me.lblOnlineAktivace.Name = "lblOnlineAktivace"
        Me.lblOnlineAktivace.Size = New System.Drawing.Size(110, 21)
        Me.lblOnlineAktivace.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.lblOnlineAktivace.TabIndex = 15
        Me.lblOnlineAktivace.Values.Text = "Ověřování klíče"
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Location = New System.Drawing.Point(12, 143)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnAktualizovat)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lblAktualizovat)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonGroup1.Panel.Controls.Add(Me.SlideAktual_img)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonHeader2)
        Me.KryptonGroup1.Size = New System.Drawing.Size(295, 132)
        Me.KryptonGroup1.TabIndex = 4
        '
        'btnAktualizovat
        '
        Me.btnAktualizovat.Location = New System.Drawing.Point(163, 93)
        Me.btnAktualizovat.Name = "btnAktualizovat"
        Me.btnAktualizovat.Size = New System.Drawing.Size(117, 25)
        Me.btnAktualizovat.TabIndex = 11
        Me.btnAktualizovat.TabStop = False
        Me.btnAktualizovat.Values.Text = "Aktualizovat"
        Me.btnAktualizovat.Visible = False
        '
        'lblAktualizovat
        '
        Me.lblAktualizovat.Location = New System.Drawing.Point(129, 67)
        Me.lblAktualizovat.Name = "lblAktualizovat"
        Me.lblAktualizovat.Size = New System.Drawing.Size(158, 20)
        Me.lblAktualizovat.TabIndex = 10
        Me.lblAktualizovat.Values.Text = "Probíhá hledání nové verze"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel11.Location = New System.Drawing.Point(129, 41)
        Me.KryptonLabel11.Name = "KryptonLabel11"
    End Sub
End Class
