Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        '
        'lblPomer09
        '
        Me.lblPomer09.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPomer09.Properties.ShowTitle = True
        Me.lblPomer09.Size = New System.Drawing.Size(733, 20)
        Me.lblPomer09.TabIndex = 32
        '
        'KryptonLabel68
        '
        Me.KryptonLabel68.Location = New System.Drawing.Point(87, 5)
        Me.KryptonLabel68.Name = "KryptonLabel68"
        Me.KryptonLabel68.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel68.TabIndex = 31
        Me.KryptonLabel68.Values.Text = "Název:"
        '
        'KryptonLabel69
        '
        Me.KryptonLabel69.Location = New System.Drawing.Point(377, 28)
        Me.KryptonLabel69.Name = "KryptonLabel69"
        Me.KryptonLabel69.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel69.TabIndex = 28
        Me.KryptonLabel69.Values.Text = "Celková velikost:"
        '
        'KryptonLabel70
        '
        Me.KryptonLabel70.Location = New System.Drawing.Point(87, 28)
        Me.KryptonLabel70.Name = "KryptonLabel70"
        Me.KryptonLabel70.Size = New System.Drawing.Size(68, 20)
        Me.KryptonLabel70.TabIndex = 29
        Me.KryptonLabel70.Values.Text = "Obsazeno:"
        '
        'KryptonLabel71
        '
        Me.KryptonLabel71.Location = New System.Drawing.Point(686, 28)
        Me.KryptonLabel71.Name = "KryptonLabel71"
        Me.KryptonLabel71.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel71.TabIndex = 30
        Me.KryptonLabel71.Values.Text = "Volné místo:"
        '
        'lblName09
        '
        Me.lblName09.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblName09.Location = New System.Drawing.Point(140, 5)
        Me.lblName09.Name = "lblName09"
        Me.lblName09.Size = New System.Drawing.Size(67, 20)
        Me.lblName09.TabIndex = 26
        Me.lblName09.Values.Text = "Kategorie"
        '
        'imgSlide09
        '
        Me.imgSlide09.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.imgSlide09.Enabled = False
        Me.imgSlide09.Images.Add(CType(resources.GetObject("imgSlide09.Images"), System.Drawing.Image))
        Me.imgSlide09.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.imgSlide09.Location = New System.Drawing.Point(6, 5)
        Me.imgSlide09.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.imgSlide09.LookAndFeel.UseDefaultLookAndFeel = False
        Me.imgSlide09.Name = "imgSlide09"
        Me.imgSlide09.ScrollButtonFadeAnimationTime = 500000
        Me.imgSlide09.Size = New System.Drawing.Size(75, 66)
        Me.imgSlide09.TabIndex = 25
        Me.imgSlide09.Text = "ImageSlider1"
        '
        'lblCelkem09
        '
        Me.lblCelkem09.Location = New System.Drawing.Point(477, 28)
        Me.lblCelkem09.Name = "lblCelkem09"
        Me.lblCelkem09.Size = New System.Drawing.Size(45, 20)
        Me.lblCelkem09.TabIndex = 10
        Me.lblCelkem09.Values.Text = "0,0 GB"
        '
        'lblVolné09
        '
        Me.lblVolné09.Location = New System.Drawing.Point(760, 28)
        Me.lblVolné09.Name = "lblVolné09"
        Me.lblVolné09.Size = New System.Drawing.Size(45, 20)
        Me.lblVolné09.TabIndex = 13
        Me.lblVolné09.Values.Text = "0,0 GB"
        '
        'lblObsazeno09
        '
        Me.lblObsazeno09.Location = New System.Drawing.Point(161, 28)
        Me.lblObsazeno09.Name = "lblObsazeno09"
        Me.lblObsazeno09.Size = New System.Drawing.Size(45, 20)
        Me.lblObsazeno09.TabIndex = 15
        Me.lblObsazeno09.Values.Text = "0,0 GB"
        '
        'panA10
        '
        Me.panA10.Cursor = System.Windows.Forms.Cursors.Default
        Me.panA10.Location = New System.Drawing.Point(5, 782)
        Me.panA10.Margin = New System.Windows.Forms.Padding(5, 8, 5, 5)
        Me.panA10.Name = "panA10"
        '
        'panA10.Panel
        '
        Me.panA10.Panel.Controls.Add(Me.lblPísmeno10)
        Me.panA10.Panel.Controls.Add(Me.lblPomer10)
        Me.panA10.Panel.Controls.Add(Me.KryptonLabel76)
        Me.panA10.Panel.Controls.Add(Me.KryptonLabel77)
        Me.panA10.Panel.Controls.Add(Me.KryptonLabel78)
        Me.panA10.Panel.Controls.Add(Me.KryptonLabel79)
        Me.panA10.Panel.Controls.Add(Me.lblName10)
        Me.panA10.Panel.Controls.Add(Me.imgSlide10)
        Me.panA10.Panel.Controls.Add(Me.lblCelkem10)
        Me.panA10.Panel.Controls.Add(Me.lblVolné10)
        Me.panA10.Panel.Controls.Add(Me.lblObsazeno10)
        Me.panA10.Size = New System.Drawing.Size(829, 78)
        Me.panA10.TabIndex = 35
        Me.panA10.Visible = False
        '
        'lblPísmeno10
        '
        Me.lblPísmeno10.Location = New System.Drawing.Point(806, 3)
        Me.lblPísmeno10.Name = "lblPísmeno10"
        Me.lblPísmeno10.Size = New System.Drawing.Size(18, 20)
        Me.lblPísmeno10.TabIndex = 34
        Me.lblPísmeno10.Values.Text = "A"
        Me.lblPísmeno10.Visible = False
        '
        'lblPomer10
        '
        Me.lblPomer10.EditValue = "0"
        Me.lblPomer10.Location = New System.Drawing.Point(87, 51)
        Me.lblPomer10.Name = "lblPomer10"
        Me.lblPomer10.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.lblPomer10.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPomer10.Properties.ShowTitle = True
        Me.lblPomer10.Size = New System.Drawing.Size(733, 20)
        Me.lblPomer10.TabIndex = 32
        '
        'KryptonLabel76
        '
        Me.KryptonLabel76.Location = New System.Drawing.Point(87, 5)
        Me.KryptonLabel76.Name = "KryptonLabel76"
        Me.KryptonLabel76.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel76.TabIndex = 31
        Me.KryptonLabel76.Values.Text = "Název:"
        '
        'KryptonLabel77
        '
        Me.KryptonLabel77.Location = New System.Drawing.Point(377, 28)
        Me.KryptonLabel77.Name = "KryptonLabel77"
        Me.KryptonLabel77.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel77.TabIndex = 28
        Me.KryptonLabel77.Values.Text = "Celková velikost:"
        '
        'KryptonLabel78
        '
        Me.KryptonLabel78.Location = New System.Drawing.Point(87, 28)
        Me.KryptonLabel78.Name = "KryptonLabel78"
        Me.KryptonLabel78.Size = New System.Drawing.Size(68, 20)
        Me.KryptonLabel78.TabIndex = 29
        Me.KryptonLabel78.Values.Text = "Obsazeno:"
        '
        'KryptonLabel79
        '
        Me.KryptonLabel79.Location = New System.Drawing.Point(686, 28)
        Me.KryptonLabel79.Name = "KryptonLabel79"
        Me.KryptonLabel79.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel79.TabIndex = 30
        Me.KryptonLabel79.Values.Text = "Volné místo:"
        '
        'lblName10
        '
        Me.lblName10.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblName10.Location = New System.Drawing.Point(140, 5)
        Me.lblName10.Name = "lblName10"
        Me.lblName10.Size = New System.Drawing.Size(67, 20)
        Me.lblName10.TabIndex = 26
        Me.lblName10.Values.Text = "Kategorie"
        '
        'imgSlide10
        '
        Me.imgSlide10.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.imgSlide10.Enabled = False
        Me.imgSlide10.Images.Add(CType(resources.GetObject("imgSlide10.Images"), System.Drawing.Image))
        Me.imgSlide10.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.imgSlide10.Location = New System.Drawing.Point(6, 5)
        Me.imgSlide10.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.imgSlide10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.imgSlide10.Name = "imgSlide10"
        Me.imgSlide10.ScrollButtonFadeAnimationTime = 500000
        Me.imgSlide10.Size = New System.Drawing.Size(75, 66)
        Me.imgSlide10.TabIndex = 25
        Me.imgSlide10.Text = "ImageSlider1"
        '
        'lblCelkem10
        '
        Me.lblCelkem10.Location = New System.Drawing.Point(477, 28)
        Me.lblCelkem10.Name = "lblCelkem10"
        Me.lblCelkem10.Size = New System.Drawing.Size(45, 20)
        Me.lblCelkem10.TabIndex = 10
        Me.lblCelkem10.Values.Text = "0,0 GB"
        '
        'lblVolné10
        '
        Me.lblVolné10.Location = New System.Drawing.Point(760, 28)
        Me.lblVolné10.Name = "lblVolné10"
        Me.lblVolné10.Size = New System.Drawing.Size(45, 20)
        Me.lblVolné10.TabIndex = 13
        Me.lblVolné10.Values.Text = "0,0 GB"
        '
        'lblObsazeno10
        '
        Me.lblObsazeno10.Location = New System.Drawing.Point(161, 28)
        Me.lblObsazeno10.Name = "lblObsazeno10"
        Me.lblObsazeno10.Size = New System.Drawing.Size(45, 20)
        Me.lblObsazeno10.TabIndex = 15
        Me.lblObsazeno10.Values.Text = "0,0 GB"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.KryptonButton8)
        Me.Panel1.Location = New System.Drawing.Point(3, 868)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(831, 33)
        Me.Panel1.TabIndex = 37
        '
        'KryptonButton8
        '
        Me.KryptonButton8.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton8.Location = New System.Drawing.Point(328, 4)
        Me.KryptonButton8.Name = "KryptonButton8"
        Me.KryptonButton8.Size = New System.Drawing.Size(174, 25)
        Me.KryptonButton8.TabIndex = 36
        Me.KryptonButton8.Values.Text = "Nastavit prioritu jednotek"
        '
        'KryptonHeader7
        '
        Me.KryptonHeader7.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny2})
        Me.KryptonHeader7.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader7.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader7.Name = "KryptonHeader7"
        Me.KryptonHeader7.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader7.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader7.TabIndex = 0
        Me.KryptonHeader7.Values.Description = ""
        Me.KryptonHeader7.Values.Heading = "Rychlý přehled"
        Me.KryptonHeader7.Values.Image = Nothing
        '
        'ButtonSpecAny2
        '
        Me.ButtonSpecAny2.Text = "Načíst znovu"
        Me.ButtonSpecAny2.UniqueName = "93354E56C080491AB8AB71AA475022F4"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.KryptonGroup7)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage2.Text = "Historie disků"
        '
        'KryptonGroup7
        '
        Me.KryptonGroup7.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup7.Name = "KryptonGroup7"
        '
        'KryptonGroup7.Panel
        '
        Me.KryptonGroup7.Panel.Controls.Add(Me.Chart1)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel56)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonRichTextBox1)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge2)
        Me.KryptonGroup7.Panel.Controls.Add(Me.ListOfDrives)
        Me.KryptonGroup7.Panel.Controls.Add(Me.lbDatumScannu)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel38)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel48)
        Me.KryptonGroup7.Panel.Controls.Add(Me.lbDrive)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel36)
        Me.KryptonGroup7.Panel.Controls.Add(Me.hdHistorieDisku)
        Me.KryptonGroup7.Size = New System.Drawing.Size(858, 416)
        Me.KryptonGroup7.TabIndex = 29
        '
        'Chart1
        '
        ChartArea3.Area3DStyle.PointDepth = 25
        ChartArea3.AxisX.LabelStyle.Enabled = False
        ChartArea3.AxisX.MajorGrid.LineWidth = 0
        ChartArea3.AxisX.Minimum = 1
        ChartArea3.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea3)
        Me.Chart1.Location = New System.Drawing.Point(-13, 41)
        Me.Chart1.Name = "Chart1"
        Series3.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(112, Byte), Integer))
        Series3.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series3.Color = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Series3.Name = "Series1"
        Series3.YValuesPerPoint = 2
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Size = New System.Drawing.Size(646, 336)
        Me.Chart1.TabIndex = 41
        Me.Chart1.Text = "Chart2"
        '
        'KryptonLabel56
        '
        Me.KryptonLabel56.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLabel56.Location = New System.Drawing.Point(17, 383)
        Me.KryptonLabel56.Name = "KryptonLabel56"
        Me.KryptonLabel56.Size = New System.Drawing.Size(290, 20)
        Me.KryptonLabel56.TabIndex = 39
        Me.KryptonLabel56.Values.Image = My.Resources.Resources._16_info
        Me.KryptonLabel56.Values.Text = "Zobrazená osa ukazuje procentické zaplnění daty"
        '
        'KryptonRichTextBox1
        '
        Me.KryptonRichTextBox1.Location = New System.Drawing.Point(649, 125)
        Me.KryptonRichTextBox1.Name = "KryptonRichTextBox1"
        Me.KryptonRichTextBox1.ReadOnly = True
        Me.KryptonRichTextBox1.Size = New System.Drawing.Size(194, 278)
        Me.KryptonRichTextBox1.StateCommon.Content.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KryptonRichTextBox1.TabIndex = 6
        Me.KryptonRichTextBox1.Text = ""
        '
        'KryptonBorderEdge2
        '
        Me.KryptonBorderEdge2.AutoSize = False
        Me.KryptonBorderEdge2.Location = New System.Drawing.Point(639, 41)
        Me.KryptonBorderEdge2.Name = "KryptonBorderEdge2"
        Me.KryptonBorderEdge2.Size = New System.Drawing.Size(1, 362)
        Me.KryptonBorderEdge2.Text = "KryptonBorderEdge2"
        '
        'ListOfDrives
        '
        Me.ListOfDrives.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ListOfDrives.DropDownWidth = 121
        Me.ListOfDrives.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.ListOfDrives.Location = New System.Drawing.Point(779, 67)
        Me.ListOfDrives.Name = "ListOfDrives"
        Me.ListOfDrives.Size = New System.Drawing.Size(66, 21)
        Me.ListOfDrives.TabIndex = 2
        Me.ListOfDrives.TabStop = False
        '
        'lbDatumScannu
        '
        Me.lbDatumScannu.DropDownWidth = 121
        Me.lbDatumScannu.Location = New System.Drawing.Point(779, 99)
        Me.lbDatumScannu.Name = "lbDatumScannu"
        Me.lbDatumScannu.Size = New System.Drawing.Size(68, 21)
        Me.lbDatumScannu.TabIndex = 6
        Me.lbDatumScannu.Visible = False
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Location = New System.Drawing.Point(664, 68)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(109, 20)
        Me.KryptonLabel38.TabIndex = 27
        Me.KryptonLabel38.Values.Text = "Všechny jednotky:"
        '
        'KryptonLabel48
        '
        Me.KryptonLabel48.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel48.Location = New System.Drawing.Point(649, 99)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(85, 20)
        Me.KryptonLabel48.TabIndex = 5
        Me.KryptonLabel48.Values.Text = "Číselný výpis"
        '
        'lbDrive
        '
        Me.lbDrive.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lbDrive.DropDownWidth = 121
        Me.lbDrive.Location = New System.Drawing.Point(779, 40)
        Me.lbDrive.Name = "lbDrive"
        Me.lbDrive.Size = New System.Drawing.Size(66, 21)
        Me.lbDrive.TabIndex = 3
        Me.lbDrive.TabStop = False
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Location = New System.Drawing.Point(672, 41)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(101, 20)
        Me.KryptonLabel36.TabIndex = 26
        Me.KryptonLabel36.Values.Text = "Aktivní jednotky:"
        '
        'hdHistorieDisku
        '
        Me.hdHistorieDisku.Dock = System.Windows.Forms.DockStyle.Top
        Me.hdHistorieDisku.Location = New System.Drawing.Point(0, 0)
        Me.hdHistorieDisku.Name = "hdHistorieDisku"
        Me.hdHistorieDisku.Size = New System.Drawing.Size(856, 30)
        Me.hdHistorieDisku.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.hdHistorieDisku.TabIndex = 0
        Me.hdHistorieDisku.Values.Description = ""
        Me.hdHistorieDisku.Values.Heading = "Graf historie využití disku" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.hdHistorieDisku.Values.Image = Nothing
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.KryptonGroup9)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage3.Text = "Historie složek"
        '
        'KryptonGroup9
        '
        Me.KryptonGroup9.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup9.Name = "KryptonGroup9"
        '
        'KryptonGroup9.Panel
        '
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel57)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonBorderEdge6)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonBorderEdge5)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel59)
        Me.KryptonGroup9.Panel.Controls.Add(Me.panProcento2)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonButton9)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonButton11)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonButton12)
        Me.KryptonGroup9.Panel.Controls.Add(Me.lbMonitorovanéSložky)
        Me.KryptonGroup9.Panel.Controls.Add(Me.Chart2)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonBorderEdge3)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel51)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonHeader10)
        Me.KryptonGroup9.Size = New System.Drawing.Size(858, 416)
        Me.KryptonGroup9.TabIndex = 30
        '
        'KryptonLabel57
        '
        Me.KryptonLabel57.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLabel57.Location = New System.Drawing.Point(17, 383)
        Me.KryptonLabel57.Name = "KryptonLabel57"
        Me.KryptonLabel57.Size = New System.Drawing.Size(185, 20)
        Me.KryptonLabel57.TabIndex = 46
        Me.KryptonLabel57.Values.Image = My.Resources.Resources._16_info
        Me.KryptonLabel57.Values.Text = "Zobrazené hodnoty jsou v MB"
        '
        'KryptonBorderEdge6
        '
        Me.KryptonBorderEdge6.AutoSize = False
        Me.KryptonBorderEdge6.Location = New System.Drawing.Point(740, 67)
        Me.KryptonBorderEdge6.Name = "KryptonBorderEdge6"
        Me.KryptonBorderEdge6.Size = New System.Drawing.Size(107, 1)
        Me.KryptonBorderEdge6.Text = "KryptonBorderEdge6"
        '
        'KryptonBorderEdge5
        '
        Me.KryptonBorderEdge5.AutoSize = False
        Me.KryptonBorderEdge5.Location = New System.Drawing.Point(740, 41)
        Me.KryptonBorderEdge5.Name = "KryptonBorderEdge5"
        Me.KryptonBorderEdge5.Size = New System.Drawing.Size(1, 53)
        Me.KryptonBorderEdge5.Text = "KryptonBorderEdge5"
        '
        'KryptonLabel59
        '
        Me.KryptonLabel59.Location = New System.Drawing.Point(653, 383)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.Size = New System.Drawing.Size(52, 20)
        Me.KryptonLabel59.TabIndex = 40
        Me.KryptonLabel59.Values.Text = "Průběh:"
        '
        'panProcento2
        '
        Me.panProcento2.EditValue = "0"
        Me.panProcento2.Location = New System.Drawing.Point(711, 383)
        Me.panProcento2.Name = "panProcento2"
        Me.panProcento2.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.panProcento2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panProcento2.Properties.ShowTitle = True
        Me.panProcento2.Size = New System.Drawing.Size(136, 20)
        Me.panProcento2.TabIndex = 36
        '
        'KryptonButton9
        '
        Me.KryptonButton9.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton9.Location = New System.Drawing.Point(741, 68)
        Me.KryptonButton9.Name = "KryptonButton9"
        Me.KryptonButton9.Size = New System.Drawing.Size(106, 26)
        Me.KryptonButton9.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton9.TabIndex = 34
        Me.KryptonButton9.TabStop = False
        Me.KryptonButton9.Values.Text = "Odebrat složku"
        '
        'KryptonButton11
        '
        Me.KryptonButton11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton11.Location = New System.Drawing.Point(741, 41)
        Me.KryptonButton11.Name = "KryptonButton11"
        Me.KryptonButton11.Size = New System.Drawing.Size(106, 26)
        Me.KryptonButton11.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton11.TabIndex = 33
        Me.KryptonButton11.TabStop = False
        Me.KryptonButton11.Values.Text = "Přidat složku"
        '
        'KryptonButton12
        '
        Me.KryptonButton12.Location = New System.Drawing.Point(653, 41)
        Me.KryptonButton12.Name = "KryptonButton12"
        Me.KryptonButton12.Size = New System.Drawing.Size(87, 53)
        Me.KryptonButton12.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton12.StateCommon.Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.KryptonButton12.TabIndex = 32
        Me.KryptonButton12.TabStop = False
        Me.KryptonButton12.Values.Text = "Spustit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kontrolu"
        '
        'lbMonitorovanéSložky
        '
        Me.lbMonitorovanéSložky.Location = New System.Drawing.Point(653, 125)
        Me.lbMonitorovanéSložky.Name = "lbMonitorovanéSložky"
        Me.lbMonitorovanéSložky.Size = New System.Drawing.Size(194, 252)
        Me.lbMonitorovanéSložky.TabIndex = 31
        Me.lbMonitorovanéSložky.TabStop = False
        '
        'Chart2
        '
        ChartArea4.Area3DStyle.PointDepth = 25
        ChartArea4.AxisX.LabelStyle.Enabled = False
        ChartArea4.AxisX.MajorGrid.LineWidth = 0
        ChartArea4.AxisX.Minimum = 1
        ChartArea4.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea4)
        Me.Chart2.Location = New System.Drawing.Point(-13, 41)
        Me.Chart2.Name = "Chart2"
        Series4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(112, Byte), Integer))
        Series4.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series4.Color = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Series4.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Series4.LabelToolTip = "#VAL"
        Series4.Name = "Series1"
        Series4.SmartLabelStyle.CalloutLineAnchorCapStyle = System.Windows.Forms.DataVisualization.Charting.LineAnchorCapStyle.None
        Series4.SmartLabelStyle.CalloutLineWidth = 0
        Series4.SmartLabelStyle.IsMarkerOverlappingAllowed = True
        Series4.SmartLabelStyle.IsOverlappedHidden = False
        Series4.SmartLabelStyle.MaxMovingDistance = 0.0R
        Series4.SmartLabelStyle.MovingDirection = System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles.Top
        Series4.YValuesPerPoint = 2
        Me.Chart2.Series.Add(Series4)
        Me.Chart2.Size = New System.Drawing.Size(650, 336)
        Me.Chart2.TabIndex = 29
        Me.Chart2.Text = "Chart2"
        '
        'KryptonBorderEdge3
        '
        Me.KryptonBorderEdge3.AutoSize = False
        Me.KryptonBorderEdge3.Location = New System.Drawing.Point(643, 41)
        Me.KryptonBorderEdge3.Name = "KryptonBorderEdge3"
        Me.KryptonBorderEdge3.Size = New System.Drawing.Size(1, 362)
        Me.KryptonBorderEdge3.Text = "KryptonBorderEdge3"
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel51.Location = New System.Drawing.Point(653, 99)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(129, 20)
        Me.KryptonLabel51.TabIndex = 5
        Me.KryptonLabel51.Values.Text = "Kontrolované složky"
        '
        'KryptonHeader10
        '
        Me.KryptonHeader10.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader10.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader10.Name = "KryptonHeader10"
        Me.KryptonHeader10.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader10.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader10.TabIndex = 0
        Me.KryptonHeader10.Values.Description = ""
        Me.KryptonHeader10.Values.Heading = "Graf historie velikosti složek" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.KryptonHeader10.Values.Image = Nothing
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.KryptonGroup10)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage5.Text = "Historie souborů"
        '
        'KryptonGroup10
        '
        Me.KryptonGroup10.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup10.Name = "KryptonGroup10"
        '
        'KryptonGroup10.Panel
        '
        Me.KryptonGroup10.Panel.Controls.Add(Me.rbKB)
        Me.KryptonGroup10.Panel.Controls.Add(Me.rbMB)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel50)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonBorderEdge7)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonBorderEdge8)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonButton16)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonButton17)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonButton18)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel64)
        Me.KryptonGroup10.Panel.Controls.Add(Me.panProcento3)
        Me.KryptonGroup10.Panel.Controls.Add(Me.lbMonitorovanéSoubory)
        Me.KryptonGroup10.Panel.Controls.Add(Me.Chart3)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonBorderEdge4)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel58)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonHeader11)
        Me.KryptonGroup10.Size = New System.Drawing.Size(858, 416)
        Me.KryptonGroup10.TabIndex = 31
        '
        'rbKB
        '
        Me.rbKB.Location = New System.Drawing.Point(201, 383)
        Me.rbKB.Name = "rbKB"
        Me.rbKB.Size = New System.Drawing.Size(37, 20)
        Me.rbKB.TabIndex = 53
        Me.rbKB.TabStop = False
        Me.rbKB.Values.Text = "KB"
        '
        'rbMB
        '
        Me.rbMB.Checked = True
        Me.rbMB.Location = New System.Drawing.Point(154, 383)
        Me.rbMB.Name = "rbMB"
        Me.rbMB.Size = New System.Drawing.Size(41, 20)
        Me.rbMB.TabIndex = 52
        Me.rbMB.TabStop = False
        Me.rbMB.Values.Text = "MB"
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.Location = New System.Drawing.Point(17, 383)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(131, 20)
        Me.KryptonLabel50.TabIndex = 51
        Me.KryptonLabel50.Values.Text = "Zobrazit v jednotkách:"
        '
        'KryptonBorderEdge7
        '
        Me.KryptonBorderEdge7.AutoSize = False
        Me.KryptonBorderEdge7.Location = New System.Drawing.Point(740, 67)
        Me.KryptonBorderEdge7.Name = "KryptonBorderEdge7"
        Me.KryptonBorderEdge7.Size = New System.Drawing.Size(107, 1)
        Me.KryptonBorderEdge7.Text = "KryptonBorderEdge7"
        '
        'KryptonBorderEdge8
        '
        Me.KryptonBorderEdge8.AutoSize = False
        Me.KryptonBorderEdge8.Location = New System.Drawing.Point(740, 41)
        Me.KryptonBorderEdge8.Name = "KryptonBorderEdge8"
        Me.KryptonBorderEdge8.Size = New System.Drawing.Size(1, 53)
        Me.KryptonBorderEdge8.Text = "KryptonBorderEdge8"
        '
        'KryptonButton16
        '
        Me.KryptonButton16.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton16.Location = New System.Drawing.Point(741, 68)
        Me.KryptonButton16.Name = "KryptonButton16"
        Me.KryptonButton16.Size = New System.Drawing.Size(106, 26)
        Me.KryptonButton16.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton16.TabIndex = 47
        Me.KryptonButton16.TabStop = False
        Me.KryptonButton16.Values.Text = "Odebrat soubor"
        '
        'KryptonButton17
        '
        Me.KryptonButton17.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton17.Location = New System.Drawing.Point(741, 41)
        Me.KryptonButton17.Name = "KryptonButton17"
        Me.KryptonButton17.Size = New System.Drawing.Size(106, 26)
        Me.KryptonButton17.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton17.TabIndex = 46
        Me.KryptonButton17.TabStop = False
        Me.KryptonButton17.Values.Text = "Přidat soubor"
        '
        'KryptonButton18
        '
        Me.KryptonButton18.Location = New System.Drawing.Point(653, 41)
        Me.KryptonButton18.Name = "KryptonButton18"
        Me.KryptonButton18.Size = New System.Drawing.Size(87, 53)
        Me.KryptonButton18.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton18.StateCommon.Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.KryptonButton18.TabIndex = 45
        Me.KryptonButton18.TabStop = False
        Me.KryptonButton18.Values.Text = "Spustit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kontrolu"
        '
        'KryptonLabel64
        '
        Me.KryptonLabel64.Location = New System.Drawing.Point(653, 383)
        Me.KryptonLabel64.Name = "KryptonLabel64"
        Me.KryptonLabel64.Size = New System.Drawing.Size(52, 20)
        Me.KryptonLabel64.TabIndex = 41
        Me.KryptonLabel64.Values.Text = "Průběh:"
        '
        'panProcento3
        '
        Me.panProcento3.EditValue = "0"
        Me.panProcento3.Location = New System.Drawing.Point(711, 383)
        Me.panProcento3.Name = "panProcento3"
        Me.panProcento3.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.panProcento3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.panProcento3.Properties.ShowTitle = True
        Me.panProcento3.Size = New System.Drawing.Size(136, 20)
        Me.panProcento3.TabIndex = 36
        '
        'lbMonitorovanéSoubory
        '
        Me.lbMonitorovanéSoubory.Location = New System.Drawing.Point(653, 125)
        Me.lbMonitorovanéSoubory.Name = "lbMonitorovanéSoubory"
        Me.lbMonitorovanéSoubory.Size = New System.Drawing.Size(194, 252)
        Me.lbMonitorovanéSoubory.TabIndex = 31
        Me.lbMonitorovanéSoubory.TabStop = False
        '
        'Chart3
        '
        ChartArea5.Area3DStyle.PointDepth = 25
        ChartArea5.AxisX.LabelStyle.Enabled = False
        ChartArea5.AxisX.MajorGrid.LineWidth = 0
        ChartArea5.AxisX.Minimum = 1
        ChartArea5.Name = "ChartArea1"
        Me.Chart3.ChartAreas.Add(ChartArea5)
        Me.Chart3.Location = New System.Drawing.Point(-13, 41)
        Me.Chart3.Name = "Chart3"
        Series5.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(112, Byte), Integer))
        Series5.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series5.Color = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Series5.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Series5.LabelToolTip = "#VAL"
        Series5.Name = "Series1"
        Series5.SmartLabelStyle.CalloutLineAnchorCapStyle = System.Windows.Forms.DataVisualization.Charting.LineAnchorCapStyle.None
        Series5.SmartLabelStyle.CalloutLineWidth = 0
        Series5.SmartLabelStyle.IsMarkerOverlappingAllowed = True
        Series5.SmartLabelStyle.IsOverlappedHidden = False
        Series5.SmartLabelStyle.MaxMovingDistance = 0.0R
        Series5.SmartLabelStyle.MovingDirection = System.Windows.Forms.DataVisualization.Charting.LabelAlignmentStyles.Top
        Series5.YValuesPerPoint = 2
        Me.Chart3.Series.Add(Series5)
        Me.Chart3.Size = New System.Drawing.Size(650, 336)
        Me.Chart3.TabIndex = 29
        Me.Chart3.Text = "Chart3"
        '
        'KryptonBorderEdge4
        '
        Me.KryptonBorderEdge4.AutoSize = False
        Me.KryptonBorderEdge4.Location = New System.Drawing.Point(643, 41)
        Me.KryptonBorderEdge4.Name = "KryptonBorderEdge4"
        Me.KryptonBorderEdge4.Size = New System.Drawing.Size(1, 362)
        Me.KryptonBorderEdge4.Text = "KryptonBorderEdge4"
        '
        'KryptonLabel58
        '
        Me.KryptonLabel58.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel58.Location = New System.Drawing.Point(653, 99)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.Size = New System.Drawing.Size(140, 20)
        Me.KryptonLabel58.TabIndex = 5
        Me.KryptonLabel58.Values.Text = "Kontrolované soubory"
        '
        'KryptonHeader11
        '
        Me.KryptonHeader11.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader11.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader11.Name = "KryptonHeader11"
        Me.KryptonHeader11.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader11.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader11.TabIndex = 0
        Me.KryptonHeader11.Values.Description = ""
        Me.KryptonHeader11.Values.Heading = "Graf historie velikosti souborů"
    End Sub
End Class
