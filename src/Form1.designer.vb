Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage()
        Me.panStavProgramu = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SlideAktualizace = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.bgwAktualizace = New System.ComponentModel.BackgroundWorker()
        Me.timAktualizace = New System.Windows.Forms.Timer(Me.components)
        Me.timStavProgramu = New System.Windows.Forms.Timer(Me.components)
        Me.SlideAktivace = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ButtonSpecAny1 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.btnVyřešit = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.SlideAktual_img = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonHeader2 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.timOProgramu = New System.Windows.Forms.Timer(Me.components)
        Me.KryptonGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.SlideAktiv_img = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonHeader3 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonGroup3 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonHeader4 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.tbActOverMail = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.tbActOverKlic = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox()
        Me.btnUložitKlíč = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton6 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnAktOnline = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.nwebbrowser = New System.Windows.Forms.WebBrowser()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnAktualizovat = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblAktualizovat = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonGroup4 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ImageSlider1 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonHeader5 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonGroup5 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.ImageSlider3 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonHeader6 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ImageSlider2 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chbGrEff = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.tbPrůhlednost = New ComponentFactory.Krypton.Toolkit.KryptonTrackBar()
        Me.chbOnTop = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chbOnTask = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblOnlineAktivace = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.KryptonGroup15 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonTextBox2 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonHeader15 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ButtonSpecAny4 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonGroup17 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.KryptonPalette1 = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.timNeaktivováno = New System.Windows.Forms.Timer(Me.components)
        Me.KryptonGroup6 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.panA01 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.imgSlide01 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.lblCelkem01 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblVolné01 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblObsazeno01 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeader7 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.lblName01 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPomer01 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.panA04 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.lblPomer04 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.KryptonLabel44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblName04 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.imgSlide04 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.lblCelkem04 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblVolné04 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblObsazeno04 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.panA03 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.lblPomer03 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblName03 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.imgSlide03 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.lblCelkem03 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblVolné03 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblObsazeno03 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.panA02 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.lblPomer02 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblName02 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.imgSlide02 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.lblCelkem02 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblVolné02 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblObsazeno02 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.panA05 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.lblPomer05 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblName05 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.imgSlide05 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.lblCelkem05 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblVolné05 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblObsazeno05 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.panA06 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.lblPomer06 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblName06 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.imgSlide06 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.lblCelkem06 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblVolné06 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblObsazeno06 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.panA07 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.lblPomer07 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.KryptonLabel52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblName07 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.imgSlide07 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.lblCelkem07 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblVolné07 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblObsazeno07 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.panA08 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.lblPomer08 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.KryptonLabel60 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel61 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel62 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel63 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblName08 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.imgSlide08 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.lblCelkem08 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblVolné08 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblObsazeno08 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.panA09 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.lblPomer09 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.KryptonLabel68 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel69 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel70 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel71 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblName09 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.imgSlide09 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.lblCelkem09 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblVolné09 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblObsazeno09 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.panA10 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.lblPomer10 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.KryptonLabel76 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel77 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel78 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel79 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblName10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.imgSlide10 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.lblCelkem10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblVolné10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblObsazeno10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ListOfDrives = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.lbDrive = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonGroup18 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonListBox1 = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
        Me.KryptonHeader8 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton7 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.ButtonSpecAny2 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lbDatumScannu = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonRichTextBox1 = New ComponentFactory.Krypton.Toolkit.KryptonRichTextBox()
        Me.KryptonGroup7 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonBorderEdge2 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonLabel48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hdHistorieDisku = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.KryptonButton8 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonGroup8 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel49 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.KryptonButton10 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonHeader9 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.panProcento = New DevExpress.XtraEditors.ProgressBarControl()
        Me.KryptonGroup9 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.lbMonitorovanéSložky = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.KryptonBorderEdge3 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonLabel51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeader10 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonButton9 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton11 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton12 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.panProcento2 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.KryptonLabel56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.KryptonGroup10 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.panProcento3 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.lbMonitorovanéSoubory = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
        Me.Chart3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.KryptonBorderEdge4 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonLabel58 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeader11 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.KryptonLabel59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel64 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.lblPísmeno01 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPísmeno02 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPísmeno03 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPísmeno04 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPísmeno05 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPísmeno06 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPísmeno07 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPísmeno08 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPísmeno09 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPísmeno10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge6 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge5 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge7 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonBorderEdge8 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonButton16 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton17 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton18 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.rbKB = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbMB = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.KryptonLabel50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel2.SuspendLayout()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage9.SuspendLayout()
        Me.XtraTabPage10.SuspendLayout()
        Me.panStavProgramu.Panel.SuspendLayout()
        Me.panStavProgramu.SuspendLayout()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        Me.KryptonGroup2.Panel.SuspendLayout()
        Me.KryptonGroup2.SuspendLayout()
        Me.KryptonGroup3.Panel.SuspendLayout()
        Me.KryptonGroup3.SuspendLayout()
        Me.KryptonGroup4.Panel.SuspendLayout()
        Me.KryptonGroup4.SuspendLayout()
        Me.KryptonGroup5.Panel.SuspendLayout()
        Me.KryptonGroup5.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        Me.KryptonGroup15.Panel.SuspendLayout()
        Me.KryptonGroup15.SuspendLayout()
        Me.KryptonGroup17.Panel.SuspendLayout()
        Me.KryptonGroup17.SuspendLayout()
        Me.KryptonGroup6.Panel.SuspendLayout()
        Me.KryptonGroup6.SuspendLayout()
        Me.panA01.Panel.SuspendLayout()
        Me.panA01.SuspendLayout()
        Me.panA04.Panel.SuspendLayout()
        Me.panA04.SuspendLayout()
        Me.panA03.Panel.SuspendLayout()
        Me.panA03.SuspendLayout()
        Me.panA02.Panel.SuspendLayout()
        Me.panA02.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.panA05.Panel.SuspendLayout()
        Me.panA05.SuspendLayout()
        Me.panA06.Panel.SuspendLayout()
        Me.panA06.SuspendLayout()
        Me.panA07.Panel.SuspendLayout()
        Me.panA07.SuspendLayout()
        Me.panA08.Panel.SuspendLayout()
        Me.panA08.SuspendLayout()
        Me.panA09.Panel.SuspendLayout()
        Me.panA09.SuspendLayout()
        Me.panA10.Panel.SuspendLayout()
        Me.panA10.SuspendLayout()
        Me.KryptonGroup18.Panel.SuspendLayout()
        Me.KryptonGroup18.SuspendLayout()
        Me.KryptonGroup7.Panel.SuspendLayout()
        Me.KryptonGroup7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.KryptonGroup8.Panel.SuspendLayout()
        Me.KryptonGroup8.SuspendLayout()
        Me.KryptonGroup9.Panel.SuspendLayout()
        Me.KryptonGroup9.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        Me.KryptonGroup10.Panel.SuspendLayout()
        Me.KryptonGroup10.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.panStavProgramu)
        Me.KryptonPanel2.Controls.Add(Me.XtraTabControl1)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(896, 474)
        Me.KryptonPanel2.TabIndex = 0
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(6, 6)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(884, 462)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage5, Me.XtraTabPage9, Me.XtraTabPage4, Me.XtraTabPage10})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.KryptonGroup6)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage1.Text = "Rychlý přehled"
        '
        'KryptonGroup6
        '
        Me.KryptonGroup6.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup6.Name = "KryptonGroup6"
        '
        'KryptonGroup6.Panel
        '
        Me.KryptonGroup6.Panel.Controls.Add(Me.FlowLayoutPanel1)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonHeader7)
        Me.KryptonGroup6.Size = New System.Drawing.Size(858, 416)
        Me.KryptonGroup6.TabIndex = 28
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Controls.Add(Me.panA01)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA02)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA03)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA04)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA05)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA06)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA07)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA08)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA09)
        Me.FlowLayoutPanel1.Controls.Add(Me.panA10)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel1)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 30)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(856, 384)
        Me.FlowLayoutPanel1.TabIndex = 1
        Me.FlowLayoutPanel1.WrapContents = False
        '
        'panA01
        '
        Me.panA01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panA01.Location = New System.Drawing.Point(5, 8)
        Me.panA01.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA01.Name = "panA01"
        '
        'panA01.Panel
        '
        Me.panA01.Panel.Controls.Add(Me.lblPísmeno01)
        Me.panA01.Panel.Controls.Add(Me.lblPomer01)
        Me.panA01.Panel.Controls.Add(Me.KryptonLabel21)
        Me.panA01.Panel.Controls.Add(Me.KryptonLabel22)
        Me.panA01.Panel.Controls.Add(Me.KryptonLabel23)
        Me.panA01.Panel.Controls.Add(Me.KryptonLabel25)
        Me.panA01.Panel.Controls.Add(Me.lblName01)
        Me.panA01.Panel.Controls.Add(Me.imgSlide01)
        Me.panA01.Panel.Controls.Add(Me.lblCelkem01)
        Me.panA01.Panel.Controls.Add(Me.lblVolné01)
        Me.panA01.Panel.Controls.Add(Me.lblObsazeno01)
        Me.panA01.Size = New System.Drawing.Size(829, 78)
        Me.panA01.TabIndex = 26
        Me.panA01.Visible = False
        '
        'lblPísmeno01
        '
        Me.lblPísmeno01.Location = New System.Drawing.Point(806, 3)
        Me.lblPísmeno01.Name = "lblPísmeno01"
        Me.lblPísmeno01.Size = New System.Drawing.Size(18, 20)
        Me.lblPísmeno01.TabIndex = 34
        Me.lblPísmeno01.Values.Text = "A"
        Me.lblPísmeno01.Visible = False
        '
        'lblPomer01
        '
        Me.lblPomer01.EditValue = "0"
        Me.lblPomer01.Location = New System.Drawing.Point(87, 51)
        Me.lblPomer01.Name = "lblPomer01"
        Me.lblPomer01.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.lblPomer01.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPomer01.Properties.ShowTitle = True
        Me.lblPomer01.Size = New System.Drawing.Size(733, 20)
        Me.lblPomer01.TabIndex = 32
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Location = New System.Drawing.Point(87, 5)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel21.TabIndex = 31
        Me.KryptonLabel21.Values.Text = "Název:"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(377, 28)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel22.TabIndex = 28
        Me.KryptonLabel22.Values.Text = "Celková velikost:"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Location = New System.Drawing.Point(87, 28)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(68, 20)
        Me.KryptonLabel23.TabIndex = 29
        Me.KryptonLabel23.Values.Text = "Obsazeno:"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Location = New System.Drawing.Point(686, 28)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel25.TabIndex = 30
        Me.KryptonLabel25.Values.Text = "Volné místo:"
        '
        'lblName01
        '
        Me.lblName01.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblName01.Location = New System.Drawing.Point(140, 5)
        Me.lblName01.Name = "lblName01"
        Me.lblName01.Size = New System.Drawing.Size(67, 20)
        Me.lblName01.TabIndex = 26
        Me.lblName01.Values.Text = "Kategorie"
        '
        'imgSlide01
        '
        Me.imgSlide01.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.imgSlide01.Enabled = False
        Me.imgSlide01.Images.Add(CType(resources.GetObject("imgSlide01.Images"), System.Drawing.Image))
        Me.imgSlide01.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.imgSlide01.Location = New System.Drawing.Point(6, 5)
        Me.imgSlide01.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.imgSlide01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.imgSlide01.Name = "imgSlide01"
        Me.imgSlide01.ScrollButtonFadeAnimationTime = 500000
        Me.imgSlide01.Size = New System.Drawing.Size(75, 66)
        Me.imgSlide01.TabIndex = 25
        Me.imgSlide01.Text = "ImageSlider1"
        '
        'lblCelkem01
        '
        Me.lblCelkem01.Location = New System.Drawing.Point(477, 28)
        Me.lblCelkem01.Name = "lblCelkem01"
        Me.lblCelkem01.Size = New System.Drawing.Size(45, 20)
        Me.lblCelkem01.TabIndex = 10
        Me.lblCelkem01.Values.Text = "0,0 GB"
        '
        'lblVolné01
        '
        Me.lblVolné01.Location = New System.Drawing.Point(760, 28)
        Me.lblVolné01.Name = "lblVolné01"
        Me.lblVolné01.Size = New System.Drawing.Size(45, 20)
        Me.lblVolné01.TabIndex = 13
        Me.lblVolné01.Values.Text = "0,0 GB"
        '
        'lblObsazeno01
        '
        Me.lblObsazeno01.Location = New System.Drawing.Point(161, 28)
        Me.lblObsazeno01.Name = "lblObsazeno01"
        Me.lblObsazeno01.Size = New System.Drawing.Size(45, 20)
        Me.lblObsazeno01.TabIndex = 15
        Me.lblObsazeno01.Values.Text = "0,0 GB"
        '
        'panA02
        '
        Me.panA02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panA02.Location = New System.Drawing.Point(5, 94)
        Me.panA02.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA02.Name = "panA02"
        '
        'panA02.Panel
        '
        Me.panA02.Panel.Controls.Add(Me.lblPísmeno02)
        Me.panA02.Panel.Controls.Add(Me.lblPomer02)
        Me.panA02.Panel.Controls.Add(Me.KryptonLabel24)
        Me.panA02.Panel.Controls.Add(Me.KryptonLabel26)
        Me.panA02.Panel.Controls.Add(Me.KryptonLabel27)
        Me.panA02.Panel.Controls.Add(Me.KryptonLabel28)
        Me.panA02.Panel.Controls.Add(Me.lblName02)
        Me.panA02.Panel.Controls.Add(Me.imgSlide02)
        Me.panA02.Panel.Controls.Add(Me.lblCelkem02)
        Me.panA02.Panel.Controls.Add(Me.lblVolné02)
        Me.panA02.Panel.Controls.Add(Me.lblObsazeno02)
        Me.panA02.Size = New System.Drawing.Size(829, 78)
        Me.panA02.TabIndex = 27
        Me.panA02.Visible = False
        '
        'lblPísmeno02
        '
        Me.lblPísmeno02.Location = New System.Drawing.Point(806, 3)
        Me.lblPísmeno02.Name = "lblPísmeno02"
        Me.lblPísmeno02.Size = New System.Drawing.Size(18, 20)
        Me.lblPísmeno02.TabIndex = 34
        Me.lblPísmeno02.Values.Text = "A"
        Me.lblPísmeno02.Visible = False
        '
        'lblPomer02
        '
        Me.lblPomer02.EditValue = "0"
        Me.lblPomer02.Location = New System.Drawing.Point(87, 51)
        Me.lblPomer02.Name = "lblPomer02"
        Me.lblPomer02.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.lblPomer02.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPomer02.Properties.ShowTitle = True
        Me.lblPomer02.Size = New System.Drawing.Size(733, 20)
        Me.lblPomer02.TabIndex = 32
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Location = New System.Drawing.Point(87, 5)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel24.TabIndex = 31
        Me.KryptonLabel24.Values.Text = "Název:"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Location = New System.Drawing.Point(377, 28)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel26.TabIndex = 28
        Me.KryptonLabel26.Values.Text = "Celková velikost:"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Location = New System.Drawing.Point(87, 28)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(68, 20)
        Me.KryptonLabel27.TabIndex = 29
        Me.KryptonLabel27.Values.Text = "Obsazeno:"
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Location = New System.Drawing.Point(686, 28)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel28.TabIndex = 30
        Me.KryptonLabel28.Values.Text = "Volné místo:"
        '
        'lblName02
        '
        Me.lblName02.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblName02.Location = New System.Drawing.Point(140, 5)
        Me.lblName02.Name = "lblName02"
        Me.lblName02.Size = New System.Drawing.Size(67, 20)
        Me.lblName02.TabIndex = 26
        Me.lblName02.Values.Text = "Kategorie"
        '
        'imgSlide02
        '
        Me.imgSlide02.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.imgSlide02.Enabled = False
        Me.imgSlide02.Images.Add(CType(resources.GetObject("imgSlide02.Images"), System.Drawing.Image))
        Me.imgSlide02.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.imgSlide02.Location = New System.Drawing.Point(6, 5)
        Me.imgSlide02.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.imgSlide02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.imgSlide02.Name = "imgSlide02"
        Me.imgSlide02.ScrollButtonFadeAnimationTime = 500000
        Me.imgSlide02.Size = New System.Drawing.Size(75, 66)
        Me.imgSlide02.TabIndex = 25
        Me.imgSlide02.Text = "ImageSlider1"
        '
        'lblCelkem02
        '
        Me.lblCelkem02.Location = New System.Drawing.Point(477, 28)
        Me.lblCelkem02.Name = "lblCelkem02"
        Me.lblCelkem02.Size = New System.Drawing.Size(45, 20)
        Me.lblCelkem02.TabIndex = 10
        Me.lblCelkem02.Values.Text = "0,0 GB"
        '
        'lblVolné02
        '
        Me.lblVolné02.Location = New System.Drawing.Point(760, 28)
        Me.lblVolné02.Name = "lblVolné02"
        Me.lblVolné02.Size = New System.Drawing.Size(45, 20)
        Me.lblVolné02.TabIndex = 13
        Me.lblVolné02.Values.Text = "0,0 GB"
        '
        'lblObsazeno02
        '
        Me.lblObsazeno02.Location = New System.Drawing.Point(161, 28)
        Me.lblObsazeno02.Name = "lblObsazeno02"
        Me.lblObsazeno02.Size = New System.Drawing.Size(45, 20)
        Me.lblObsazeno02.TabIndex = 15
        Me.lblObsazeno02.Values.Text = "0,0 GB"
        '
        'panA03
        '
        Me.panA03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panA03.Location = New System.Drawing.Point(5, 180)
        Me.panA03.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Size = New System.Drawing.Size(120, 20)
        Me.KryptonLabel11.TabIndex = 9
        Me.KryptonLabel11.Values.Text = "Kontrola aktualizací"
        '
        'SlideAktual_img
        '
        Me.SlideAktual_img.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.SlideAktual_img.Enabled = False
        Me.SlideAktual_img.Images.Add(CType(resources.GetObject("SlideAktual_img.Images"), System.Drawing.Image))
        Me.SlideAktual_img.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.SlideAktual_img.Location = New System.Drawing.Point(13, 41)
        Me.SlideAktual_img.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.SlideAktual_img.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SlideAktual_img.Name = "SlideAktual_img"
        Me.SlideAktual_img.ScrollButtonFadeAnimationTime = 500000
        Me.SlideAktual_img.Size = New System.Drawing.Size(110, 77)
        Me.SlideAktual_img.TabIndex = 8
        Me.SlideAktual_img.Text = "ImageSlider1"
        '
        'KryptonHeader2
        '
        Me.KryptonHeader2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader2.Name = "KryptonHeader2"
        Me.KryptonHeader2.Size = New System.Drawing.Size(293, 30)
        Me.KryptonHeader2.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader2.TabIndex = 0
        Me.KryptonHeader2.Values.Description = ""
        Me.KryptonHeader2.Values.Heading = "Aktualizace"
        Me.KryptonHeader2.Values.Image = Nothing
        '
        'panStavProgramu
        '
        Me.panStavProgramu.Location = New System.Drawing.Point(584, 290)
        Me.panStavProgramu.Name = "panStavProgramu"
        '
        'panStavProgramu.Panel
        '
        Me.panStavProgramu.Panel.Controls.Add(Me.KryptonButton2)
        Me.panStavProgramu.Panel.Controls.Add(Me.btnVyřešit)
        Me.panStavProgramu.Panel.Controls.Add(Me.SlideAktivace)
        Me.panStavProgramu.Panel.Controls.Add(Me.KryptonLabel3)
        Me.panStavProgramu.Panel.Controls.Add(Me.SlideAktualizace)
        Me.panStavProgramu.Panel.Controls.Add(Me.KryptonLabel2)
        Me.panStavProgramu.Panel.Controls.Add(Me.KryptonHeader1)
        Me.panStavProgramu.Size = New System.Drawing.Size(300, 170)
        Me.panStavProgramu.TabIndex = 1
        Me.panStavProgramu.Visible = False
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Location = New System.Drawing.Point(191, 134)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(95, 25)
        Me.KryptonButton2.TabIndex = 6
        Me.KryptonButton2.TabStop = False
        Me.KryptonButton2.Values.Text = "Zavřít"
        '
        'btnVyřešit
        '
        Me.btnVyřešit.Enabled = False
        Me.btnVyřešit.Location = New System.Drawing.Point(90, 134)
        Me.btnVyřešit.Name = "btnVyřešit"
        Me.btnVyřešit.Size = New System.Drawing.Size(95, 25)
        Me.btnVyřešit.TabIndex = 5
        Me.btnVyřešit.TabStop = False
        Me.btnVyřešit.Values.Text = "Vyřešit"
        '
        'SlideAktivace
        '
        Me.SlideAktivace.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.SlideAktivace.Enabled = False
        Me.SlideAktivace.Images.Add(CType(resources.GetObject("SlideAktivace.Images"), System.Drawing.Image))
        Me.SlideAktivace.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.SlideAktivace.Location = New System.Drawing.Point(13, 86)
        Me.SlideAktivace.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.SlideAktivace.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SlideAktivace.Name = "SlideAktivace"
        Me.SlideAktivace.ScrollButtonFadeAnimationTime = 500000
        Me.SlideAktivace.Size = New System.Drawing.Size(40, 40)
        Me.SlideAktivace.TabIndex = 4
        Me.SlideAktivace.Text = "ImageSlider1"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(60, 90)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(56, 20)
        Me.KryptonLabel3.TabIndex = 3
        Me.KryptonLabel3.Values.Text = "Aktivace"
        '
        'SlideAktualizace
        '
        Me.SlideAktualizace.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.SlideAktualizace.Enabled = False
        Me.SlideAktualizace.Images.Add(CType(resources.GetObject("SlideAktualizace.Images"), System.Drawing.Image))
        Me.SlideAktualizace.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.SlideAktualizace.Location = New System.Drawing.Point(13, 40)
        Me.SlideAktualizace.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.SlideAktualizace.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SlideAktualizace.Name = "SlideAktualizace"
        Me.SlideAktualizace.ScrollButtonFadeAnimationTime = 500000
        Me.SlideAktualizace.Size = New System.Drawing.Size(40, 40)
        Me.SlideAktualizace.TabIndex = 2
        Me.SlideAktualizace.Text = "ImageSlider1"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(60, 44)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(75, 20)
        Me.KryptonLabel2.TabIndex = 1
        Me.KryptonLabel2.Values.Text = "Aktualizace"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny1})
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(298, 30)
        Me.KryptonHeader1.TabIndex = 0
        Me.KryptonHeader1.Values.Description = ""
        Me.KryptonHeader1.Values.Heading = "Stav programu"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'ButtonSpecAny1
        '
        Me.ButtonSpecAny1.Style = CType(15, ComponentFactory.Krypton.Toolkit.PaletteButtonStyle)
        Me.ButtonSpecAny1.Text = "Zavřít"
        Me.ButtonSpecAny1.UniqueName = "FA901C2581D443129092A51406F920ED"
        '
        'timAktualizace
        '
        Me.timAktualizace.Enabled = True
        Me.timAktualizace.Interval = 3000
        '
        'timStavProgramu
        '
        Me.timStavProgramu.Interval = 1000
        '
        'timOProgramu
        '
        Me.timOProgramu.Interval = 1000
        '
        'timNeaktivováno
        '
        Me.timNeaktivováno.Enabled = True
        Me.timNeaktivováno.Interval = 600000
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(896, 474)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Gold! DriveSpace"
        Me.panStavProgramu.Panel.ResumeLayout(False)
        Me.panStavProgramu.Panel.PerformLayout()
        Me.panStavProgramu.ResumeLayout(False)
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        Me.KryptonGroup1.Panel.PerformLayout()
        Me.KryptonGroup1.ResumeLayout(False)
        Me.KryptonGroup2.Panel.ResumeLayout(False)
        Me.KryptonGroup2.Panel.PerformLayout()
        Me.KryptonGroup2.ResumeLayout(False)
        Me.KryptonGroup3.Panel.ResumeLayout(False)
        Me.KryptonGroup3.Panel.PerformLayout()
        Me.KryptonGroup3.ResumeLayout(False)
        Me.KryptonGroup4.Panel.ResumeLayout(False)
        Me.KryptonGroup4.Panel.PerformLayout()
        Me.KryptonGroup4.ResumeLayout(False)
        Me.KryptonGroup5.Panel.ResumeLayout(False)
        Me.KryptonGroup5.Panel.PerformLayout()
        Me.KryptonGroup5.ResumeLayout(False)
        Me.KryptonGroup15.Panel.ResumeLayout(False)
        Me.KryptonGroup15.Panel.PerformLayout()
        Me.KryptonGroup15.ResumeLayout(False)
        Me.KryptonGroup17.Panel.ResumeLayout(False)
        Me.KryptonGroup17.Panel.PerformLayout()
        Me.KryptonGroup17.ResumeLayout(False)
        Me.KryptonGroup6.Panel.ResumeLayout(False)
        Me.KryptonGroup6.Panel.PerformLayout()
        Me.KryptonGroup6.ResumeLayout(False)
        Me.panA01.Panel.ResumeLayout(False)
        Me.panA01.Panel.PerformLayout()
        Me.panA01.ResumeLayout(False)
        Me.panA04.Panel.ResumeLayout(False)
        Me.panA04.Panel.PerformLayout()
        Me.panA04.ResumeLayout(False)
        Me.panA03.Panel.ResumeLayout(False)
        Me.panA03.Panel.PerformLayout()
        Me.panA03.ResumeLayout(False)
        Me.panA02.Panel.ResumeLayout(False)
        Me.panA02.Panel.PerformLayout()
        Me.panA02.ResumeLayout(False)
        Me.panA05.Panel.ResumeLayout(False)
        Me.panA05.Panel.PerformLayout()
        Me.panA05.ResumeLayout(False)
        Me.panA06.Panel.ResumeLayout(False)
        Me.panA06.Panel.PerformLayout()
        Me.panA06.ResumeLayout(False)
        Me.panA07.Panel.ResumeLayout(False)
        Me.panA07.Panel.PerformLayout()
        Me.panA07.ResumeLayout(False)
        Me.panA08.Panel.ResumeLayout(False)
        Me.panA08.Panel.PerformLayout()
        Me.panA08.ResumeLayout(False)
        Me.panA09.Panel.ResumeLayout(False)
        Me.panA09.Panel.PerformLayout()
        Me.panA09.ResumeLayout(False)
        Me.panA10.Panel.ResumeLayout(False)
        Me.panA10.Panel.PerformLayout()
        Me.panA10.ResumeLayout(False)
        Me.KryptonGroup18.Panel.ResumeLayout(False)
        Me.KryptonGroup18.Panel.PerformLayout()
        Me.KryptonGroup18.ResumeLayout(False)
        Me.KryptonGroup7.Panel.ResumeLayout(False)
        Me.KryptonGroup7.Panel.PerformLayout()
        Me.KryptonGroup7.ResumeLayout(False)
        Me.KryptonGroup8.Panel.ResumeLayout(False)
        Me.KryptonGroup8.Panel.PerformLayout()
        Me.KryptonGroup8.ResumeLayout(False)
        Me.KryptonGroup9.Panel.ResumeLayout(False)
        Me.KryptonGroup9.Panel.PerformLayout()
        Me.KryptonGroup9.ResumeLayout(False)
        Me.KryptonGroup10.Panel.ResumeLayout(False)
        Me.KryptonGroup10.Panel.PerformLayout()
        Me.KryptonGroup10.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.XtraTabPage9.ResumeLayout(False)
        Me.XtraTabPage10.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        Me.XtraTabControl1.ResumeLayout(False)
        Me.KryptonPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'panA03
        '
        Me.panA03.Name = "panA03"
        '
        'panA03.Panel
        '
        Me.panA03.Panel.Controls.Add(Me.lblPísmeno03)
        Me.panA03.Panel.Controls.Add(Me.lblPomer03)
        Me.panA03.Panel.Controls.Add(Me.KryptonLabel33)
        Me.panA03.Panel.Controls.Add(Me.KryptonLabel34)
        Me.panA03.Panel.Controls.Add(Me.KryptonLabel35)
        Me.panA03.Panel.Controls.Add(Me.KryptonLabel37)
        Me.panA03.Panel.Controls.Add(Me.lblName03)
        Me.panA03.Panel.Controls.Add(Me.imgSlide03)
        Me.panA03.Panel.Controls.Add(Me.lblCelkem03)
        Me.panA03.Panel.Controls.Add(Me.lblVolné03)
        Me.panA03.Panel.Controls.Add(Me.lblObsazeno03)
        Me.panA03.Size = New System.Drawing.Size(829, 78)
        Me.panA03.TabIndex = 28
        Me.panA03.Visible = False
        '
        'lblPísmeno03
        '
        Me.lblPísmeno03.Location = New System.Drawing.Point(806, 3)
        Me.lblPísmeno03.Name = "lblPísmeno03"
        Me.lblPísmeno03.Size = New System.Drawing.Size(18, 20)
        Me.lblPísmeno03.TabIndex = 34
        Me.lblPísmeno03.Values.Text = "A"
        Me.lblPísmeno03.Visible = False
        '
        'lblPomer03
        '
        Me.lblPomer03.EditValue = "0"
        Me.lblPomer03.Location = New System.Drawing.Point(87, 51)
        Me.lblPomer03.Name = "lblPomer03"
        Me.lblPomer03.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.lblPomer03.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPomer03.Properties.ShowTitle = True
        Me.lblPomer03.Size = New System.Drawing.Size(733, 20)
        Me.lblPomer03.TabIndex = 32
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Location = New System.Drawing.Point(87, 5)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel33.TabIndex = 31
        Me.KryptonLabel33.Values.Text = "Název:"
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.Location = New System.Drawing.Point(377, 28)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel34.TabIndex = 28
        Me.KryptonLabel34.Values.Text = "Celková velikost:"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(87, 28)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(68, 20)
        Me.KryptonLabel35.TabIndex = 29
        Me.KryptonLabel35.Values.Text = "Obsazeno:"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Location = New System.Drawing.Point(686, 28)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel37.TabIndex = 30
        Me.KryptonLabel37.Values.Text = "Volné místo:"
        '
        'lblName03
        '
        Me.lblName03.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblName03.Location = New System.Drawing.Point(140, 5)
        Me.lblName03.Name = "lblName03"
        Me.lblName03.Size = New System.Drawing.Size(67, 20)
        Me.lblName03.TabIndex = 26
        Me.lblName03.Values.Text = "Kategorie"
        '
        'imgSlide03
        '
        Me.imgSlide03.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.imgSlide03.Enabled = False
        Me.imgSlide03.Images.Add(CType(resources.GetObject("imgSlide03.Images"), System.Drawing.Image))
        Me.imgSlide03.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.imgSlide03.Location = New System.Drawing.Point(6, 5)
        Me.imgSlide03.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.imgSlide03.LookAndFeel.UseDefaultLookAndFeel = False
        Me.imgSlide03.Name = "imgSlide03"
        Me.imgSlide03.ScrollButtonFadeAnimationTime = 500000
        Me.imgSlide03.Size = New System.Drawing.Size(75, 66)
        Me.imgSlide03.TabIndex = 25
        Me.imgSlide03.Text = "ImageSlider1"
        '
        'lblCelkem03
        '
        Me.lblCelkem03.Location = New System.Drawing.Point(477, 28)
        Me.lblCelkem03.Name = "lblCelkem03"
        Me.lblCelkem03.Size = New System.Drawing.Size(45, 20)
        Me.lblCelkem03.TabIndex = 10
        Me.lblCelkem03.Values.Text = "0,0 GB"
        '
        'lblVolné03
        '
        Me.lblVolné03.Location = New System.Drawing.Point(760, 28)
        Me.lblVolné03.Name = "lblVolné03"
        Me.lblVolné03.Size = New System.Drawing.Size(45, 20)
        Me.lblVolné03.TabIndex = 13
        Me.lblVolné03.Values.Text = "0,0 GB"
        '
        'lblObsazeno03
        '
        Me.lblObsazeno03.Location = New System.Drawing.Point(161, 28)
        Me.lblObsazeno03.Name = "lblObsazeno03"
        Me.lblObsazeno03.Size = New System.Drawing.Size(45, 20)
        Me.lblObsazeno03.TabIndex = 15
        Me.lblObsazeno03.Values.Text = "0,0 GB"
        '
        'panA04
        '
        Me.panA04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panA04.Location = New System.Drawing.Point(5, 266)
        Me.panA04.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA04.Name = "panA04"
        '
        'panA04.Panel
        '
        Me.panA04.Panel.Controls.Add(Me.lblPísmeno04)
        Me.panA04.Panel.Controls.Add(Me.lblPomer04)
        Me.panA04.Panel.Controls.Add(Me.KryptonLabel44)
        Me.panA04.Panel.Controls.Add(Me.KryptonLabel45)
        Me.panA04.Panel.Controls.Add(Me.KryptonLabel46)
        Me.panA04.Panel.Controls.Add(Me.KryptonLabel47)
        Me.panA04.Panel.Controls.Add(Me.lblName04)
        Me.panA04.Panel.Controls.Add(Me.imgSlide04)
        Me.panA04.Panel.Controls.Add(Me.lblCelkem04)
        Me.panA04.Panel.Controls.Add(Me.lblVolné04)
        Me.panA04.Panel.Controls.Add(Me.lblObsazeno04)
        Me.panA04.Size = New System.Drawing.Size(829, 78)
        Me.panA04.TabIndex = 29
        Me.panA04.Visible = False
        '
        'lblPísmeno04
        '
        Me.lblPísmeno04.Location = New System.Drawing.Point(806, 3)
        Me.lblPísmeno04.Name = "lblPísmeno04"
        Me.lblPísmeno04.Size = New System.Drawing.Size(18, 20)
        Me.lblPísmeno04.TabIndex = 34
        Me.lblPísmeno04.Values.Text = "A"
        Me.lblPísmeno04.Visible = False
        '
        'lblPomer04
        '
        Me.lblPomer04.EditValue = "0"
        Me.lblPomer04.Location = New System.Drawing.Point(87, 51)
        Me.lblPomer04.Name = "lblPomer04"
        Me.lblPomer04.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.lblPomer04.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPomer04.Properties.ShowTitle = True
        Me.lblPomer04.Size = New System.Drawing.Size(733, 20)
        Me.lblPomer04.TabIndex = 32
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.Location = New System.Drawing.Point(87, 5)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel44.TabIndex = 31
        Me.KryptonLabel44.Values.Text = "Název:"
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.Location = New System.Drawing.Point(377, 28)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel45.TabIndex = 28
        Me.KryptonLabel45.Values.Text = "Celková velikost:"
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Location = New System.Drawing.Point(87, 28)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(68, 20)
        Me.KryptonLabel46.TabIndex = 29
        Me.KryptonLabel46.Values.Text = "Obsazeno:"
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.Location = New System.Drawing.Point(686, 28)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel47.TabIndex = 30
        Me.KryptonLabel47.Values.Text = "Volné místo:"
        '
        'lblName04
        '
        Me.lblName04.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblName04.Location = New System.Drawing.Point(140, 5)
        Me.lblName04.Name = "lblName04"
        Me.lblName04.Size = New System.Drawing.Size(67, 20)
        Me.lblName04.TabIndex = 26
        Me.lblName04.Values.Text = "Kategorie"
        '
        'imgSlide04
        '
        Me.imgSlide04.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.imgSlide04.Enabled = False
        Me.imgSlide04.Images.Add(CType(resources.GetObject("imgSlide04.Images"), System.Drawing.Image))
        Me.imgSlide04.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.imgSlide04.Location = New System.Drawing.Point(6, 5)
        Me.imgSlide04.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.imgSlide04.LookAndFeel.UseDefaultLookAndFeel = False
        Me.imgSlide04.Name = "imgSlide04"
        Me.imgSlide04.ScrollButtonFadeAnimationTime = 500000
        Me.imgSlide04.Size = New System.Drawing.Size(75, 66)
        Me.imgSlide04.TabIndex = 25
        Me.imgSlide04.Text = "ImageSlider1"
        '
        'lblCelkem04
        '
        Me.lblCelkem04.Location = New System.Drawing.Point(477, 28)
        Me.lblCelkem04.Name = "lblCelkem04"
        Me.lblCelkem04.Size = New System.Drawing.Size(45, 20)
        Me.lblCelkem04.TabIndex = 10
        Me.lblCelkem04.Values.Text = "0,0 GB"
        '
        'lblVolné04
        '
        Me.lblVolné04.Location = New System.Drawing.Point(760, 28)
        Me.lblVolné04.Name = "lblVolné04"
        Me.lblVolné04.Size = New System.Drawing.Size(45, 20)
        Me.lblVolné04.TabIndex = 13
        Me.lblVolné04.Values.Text = "0,0 GB"
        '
        'lblObsazeno04
        '
        Me.lblObsazeno04.Location = New System.Drawing.Point(161, 28)
        Me.lblObsazeno04.Name = "lblObsazeno04"
        Me.lblObsazeno04.Size = New System.Drawing.Size(45, 20)
        Me.lblObsazeno04.TabIndex = 15
        Me.lblObsazeno04.Values.Text = "0,0 GB"
        '
        'panA05
        '
        Me.panA05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panA05.Location = New System.Drawing.Point(5, 352)
        Me.panA05.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA05.Name = "panA05"
        '
        'panA05.Panel
        '
        Me.panA05.Panel.Controls.Add(Me.lblPísmeno05)
        Me.panA05.Panel.Controls.Add(Me.lblPomer05)
        Me.panA05.Panel.Controls.Add(Me.KryptonLabel20)
        Me.panA05.Panel.Controls.Add(Me.KryptonLabel29)
        Me.panA05.Panel.Controls.Add(Me.KryptonLabel30)
        Me.panA05.Panel.Controls.Add(Me.KryptonLabel31)
        Me.panA05.Panel.Controls.Add(Me.lblName05)
        Me.panA05.Panel.Controls.Add(Me.imgSlide05)
        Me.panA05.Panel.Controls.Add(Me.lblCelkem05)
        Me.panA05.Panel.Controls.Add(Me.lblVolné05)
        Me.panA05.Panel.Controls.Add(Me.lblObsazeno05)
        Me.panA05.Size = New System.Drawing.Size(829, 78)
        Me.panA05.TabIndex = 30
        Me.panA05.Visible = False
        '
        'lblPísmeno05
        '
        Me.lblPísmeno05.Location = New System.Drawing.Point(806, 2)
        Me.lblPísmeno05.Name = "lblPísmeno05"
        Me.lblPísmeno05.Size = New System.Drawing.Size(18, 20)
        Me.lblPísmeno05.TabIndex = 34
        Me.lblPísmeno05.Values.Text = "A"
        Me.lblPísmeno05.Visible = False
        '
        'lblPomer05
        '
        Me.lblPomer05.EditValue = "0"
        Me.lblPomer05.Location = New System.Drawing.Point(87, 51)
        Me.lblPomer05.Name = "lblPomer05"
        Me.lblPomer05.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.lblPomer05.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPomer05.Properties.ShowTitle = True
        Me.lblPomer05.Size = New System.Drawing.Size(733, 20)
        Me.lblPomer05.TabIndex = 32
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Location = New System.Drawing.Point(87, 5)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel20.TabIndex = 31
        Me.KryptonLabel20.Values.Text = "Název:"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Location = New System.Drawing.Point(377, 28)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel29.TabIndex = 28
        Me.KryptonLabel29.Values.Text = "Celková velikost:"
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.Location = New System.Drawing.Point(87, 28)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(68, 20)
        Me.KryptonLabel30.TabIndex = 29
        Me.KryptonLabel30.Values.Text = "Obsazeno:"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Location = New System.Drawing.Point(686, 28)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel31.TabIndex = 30
        Me.KryptonLabel31.Values.Text = "Volné místo:"
        '
        'lblName05
        '
        Me.lblName05.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblName05.Location = New System.Drawing.Point(140, 5)
        Me.lblName05.Name = "lblName05"
        Me.lblName05.Size = New System.Drawing.Size(67, 20)
        Me.lblName05.TabIndex = 26
        Me.lblName05.Values.Text = "Kategorie"
        '
        'imgSlide05
        '
        Me.imgSlide05.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.imgSlide05.Enabled = False
        Me.imgSlide05.Images.Add(CType(resources.GetObject("imgSlide05.Images"), System.Drawing.Image))
        Me.imgSlide05.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.imgSlide05.Location = New System.Drawing.Point(6, 5)
        Me.imgSlide05.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.imgSlide05.LookAndFeel.UseDefaultLookAndFeel = False
        Me.imgSlide05.Name = "imgSlide05"
        Me.imgSlide05.ScrollButtonFadeAnimationTime = 500000
        Me.imgSlide05.Size = New System.Drawing.Size(75, 66)
        Me.imgSlide05.TabIndex = 25
        Me.imgSlide05.Text = "ImageSlider1"
        '
        'lblCelkem05
        '
        Me.lblCelkem05.Location = New System.Drawing.Point(477, 28)
        Me.lblCelkem05.Name = "lblCelkem05"
        Me.lblCelkem05.Size = New System.Drawing.Size(45, 20)
        Me.lblCelkem05.TabIndex = 10
        Me.lblCelkem05.Values.Text = "0,0 GB"
        '
        'lblVolné05
        '
        Me.lblVolné05.Location = New System.Drawing.Point(760, 28)
        Me.lblVolné05.Name = "lblVolné05"
        Me.lblVolné05.Size = New System.Drawing.Size(45, 20)
        Me.lblVolné05.TabIndex = 13
        Me.lblVolné05.Values.Text = "0,0 GB"
        '
        'lblObsazeno05
        '
        Me.lblObsazeno05.Location = New System.Drawing.Point(161, 28)
        Me.lblObsazeno05.Name = "lblObsazeno05"
        Me.lblObsazeno05.Size = New System.Drawing.Size(45, 20)
        Me.lblObsazeno05.TabIndex = 15
        Me.lblObsazeno05.Values.Text = "0,0 GB"
        '
        'panA06
        '
        Me.panA06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panA06.Location = New System.Drawing.Point(5, 438)
        Me.panA06.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA06.Name = "panA06"
        '
        'panA06.Panel
        '
        Me.panA06.Panel.Controls.Add(Me.lblPísmeno06)
        Me.panA06.Panel.Controls.Add(Me.lblPomer06)
        Me.panA06.Panel.Controls.Add(Me.KryptonLabel40)
        Me.panA06.Panel.Controls.Add(Me.KryptonLabel41)
        Me.panA06.Panel.Controls.Add(Me.KryptonLabel42)
        Me.panA06.Panel.Controls.Add(Me.KryptonLabel43)
        Me.panA06.Panel.Controls.Add(Me.lblName06)
        Me.panA06.Panel.Controls.Add(Me.imgSlide06)
        Me.panA06.Panel.Controls.Add(Me.lblCelkem06)
        Me.panA06.Panel.Controls.Add(Me.lblVolné06)
        Me.panA06.Panel.Controls.Add(Me.lblObsazeno06)
        Me.panA06.Size = New System.Drawing.Size(829, 78)
        Me.panA06.TabIndex = 31
        Me.panA06.Visible = False
        '
        'lblPísmeno06
        '
        Me.lblPísmeno06.Location = New System.Drawing.Point(806, 3)
        Me.lblPísmeno06.Name = "lblPísmeno06"
        Me.lblPísmeno06.Size = New System.Drawing.Size(18, 20)
        Me.lblPísmeno06.TabIndex = 34
        Me.lblPísmeno06.Values.Text = "A"
        Me.lblPísmeno06.Visible = False
        '
        'lblPomer06
        '
        Me.lblPomer06.EditValue = "0"
        Me.lblPomer06.Location = New System.Drawing.Point(87, 51)
        Me.lblPomer06.Name = "lblPomer06"
        Me.lblPomer06.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.lblPomer06.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPomer06.Properties.ShowTitle = True
        Me.lblPomer06.Size = New System.Drawing.Size(733, 20)
        Me.lblPomer06.TabIndex = 32
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(87, 5)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel40.TabIndex = 31
        Me.KryptonLabel40.Values.Text = "Název:"
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.Location = New System.Drawing.Point(377, 28)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel41.TabIndex = 28
        Me.KryptonLabel41.Values.Text = "Celková velikost:"
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.Location = New System.Drawing.Point(87, 28)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(68, 20)
        Me.KryptonLabel42.TabIndex = 29
        Me.KryptonLabel42.Values.Text = "Obsazeno:"
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.Location = New System.Drawing.Point(686, 28)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel43.TabIndex = 30
        Me.KryptonLabel43.Values.Text = "Volné místo:"
        '
        'lblName06
        '
        Me.lblName06.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblName06.Location = New System.Drawing.Point(140, 5)
        Me.lblName06.Name = "lblName06"
        Me.lblName06.Size = New System.Drawing.Size(67, 20)
        Me.lblName06.TabIndex = 26
        Me.lblName06.Values.Text = "Kategorie"
        '
        'imgSlide06
        '
        Me.imgSlide06.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.imgSlide06.Enabled = False
        Me.imgSlide06.Images.Add(CType(resources.GetObject("imgSlide06.Images"), System.Drawing.Image))
        Me.imgSlide06.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.imgSlide06.Location = New System.Drawing.Point(6, 5)
        Me.imgSlide06.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.imgSlide06.LookAndFeel.UseDefaultLookAndFeel = False
        Me.imgSlide06.Name = "imgSlide06"
        Me.imgSlide06.ScrollButtonFadeAnimationTime = 500000
        Me.imgSlide06.Size = New System.Drawing.Size(75, 66)
        Me.imgSlide06.TabIndex = 25
        Me.imgSlide06.Text = "ImageSlider1"
        '
        'lblCelkem06
        '
        Me.lblCelkem06.Location = New System.Drawing.Point(477, 28)
        Me.lblCelkem06.Name = "lblCelkem06"
        Me.lblCelkem06.Size = New System.Drawing.Size(45, 20)
        Me.lblCelkem06.TabIndex = 10
        Me.lblCelkem06.Values.Text = "0,0 GB"
        '
        'lblVolné06
        '
        Me.lblVolné06.Location = New System.Drawing.Point(760, 28)
        Me.lblVolné06.Name = "lblVolné06"
        Me.lblVolné06.Size = New System.Drawing.Size(45, 20)
        Me.lblVolné06.TabIndex = 13
        Me.lblVolné06.Values.Text = "0,0 GB"
        '
        'lblObsazeno06
        '
        Me.lblObsazeno06.Location = New System.Drawing.Point(161, 28)
        Me.lblObsazeno06.Name = "lblObsazeno06"
        Me.lblObsazeno06.Size = New System.Drawing.Size(45, 20)
        Me.lblObsazeno06.TabIndex = 15
        Me.lblObsazeno06.Values.Text = "0,0 GB"
        '
        'panA07
        '
        Me.panA07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panA07.Location = New System.Drawing.Point(5, 524)
        Me.panA07.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA07.Name = "panA07"
        '
        'panA07.Panel
        '
        Me.panA07.Panel.Controls.Add(Me.lblPísmeno07)
        Me.panA07.Panel.Controls.Add(Me.lblPomer07)
        Me.panA07.Panel.Controls.Add(Me.KryptonLabel52)
        Me.panA07.Panel.Controls.Add(Me.KryptonLabel53)
        Me.panA07.Panel.Controls.Add(Me.KryptonLabel54)
        Me.panA07.Panel.Controls.Add(Me.KryptonLabel55)
        Me.panA07.Panel.Controls.Add(Me.lblName07)
        Me.panA07.Panel.Controls.Add(Me.imgSlide07)
        Me.panA07.Panel.Controls.Add(Me.lblCelkem07)
        Me.panA07.Panel.Controls.Add(Me.lblVolné07)
        Me.panA07.Panel.Controls.Add(Me.lblObsazeno07)
        Me.panA07.Size = New System.Drawing.Size(829, 78)
        Me.panA07.TabIndex = 32
        Me.panA07.Visible = False
        '
        'lblPísmeno07
        '
        Me.lblPísmeno07.Location = New System.Drawing.Point(806, 3)
        Me.lblPísmeno07.Name = "lblPísmeno07"
        Me.lblPísmeno07.Size = New System.Drawing.Size(18, 20)
        Me.lblPísmeno07.TabIndex = 34
        Me.lblPísmeno07.Values.Text = "A"
        Me.lblPísmeno07.Visible = False
        '
        'lblPomer07
        '
        Me.lblPomer07.EditValue = "0"
        Me.lblPomer07.Location = New System.Drawing.Point(87, 51)
        Me.lblPomer07.Name = "lblPomer07"
        Me.lblPomer07.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.lblPomer07.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPomer07.Properties.ShowTitle = True
        Me.lblPomer07.Size = New System.Drawing.Size(733, 20)
        Me.lblPomer07.TabIndex = 32
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.Location = New System.Drawing.Point(87, 5)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel52.TabIndex = 31
        Me.KryptonLabel52.Values.Text = "Název:"
        '
        'KryptonLabel53
        '
        Me.KryptonLabel53.Location = New System.Drawing.Point(377, 28)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel53.TabIndex = 28
        Me.KryptonLabel53.Values.Text = "Celková velikost:"
        '
        'KryptonLabel54
        '
        Me.KryptonLabel54.Location = New System.Drawing.Point(87, 28)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.Size = New System.Drawing.Size(68, 20)
        Me.KryptonLabel54.TabIndex = 29
        Me.KryptonLabel54.Values.Text = "Obsazeno:"
        '
        'KryptonLabel55
        '
        Me.KryptonLabel55.Location = New System.Drawing.Point(686, 28)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel55.TabIndex = 30
        Me.KryptonLabel55.Values.Text = "Volné místo:"
        '
        'lblName07
        '
        Me.lblName07.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblName07.Location = New System.Drawing.Point(140, 5)
        Me.lblName07.Name = "lblName07"
        Me.lblName07.Size = New System.Drawing.Size(67, 20)
        Me.lblName07.TabIndex = 26
        Me.lblName07.Values.Text = "Kategorie"
        '
        'imgSlide07
        '
        Me.imgSlide07.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.imgSlide07.Enabled = False
        Me.imgSlide07.Images.Add(CType(resources.GetObject("imgSlide07.Images"), System.Drawing.Image))
        Me.imgSlide07.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.imgSlide07.Location = New System.Drawing.Point(6, 5)
        Me.imgSlide07.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.imgSlide07.LookAndFeel.UseDefaultLookAndFeel = False
        Me.imgSlide07.Name = "imgSlide07"
        Me.imgSlide07.ScrollButtonFadeAnimationTime = 500000
        Me.imgSlide07.Size = New System.Drawing.Size(75, 66)
        Me.imgSlide07.TabIndex = 25
        Me.imgSlide07.Text = "ImageSlider1"
        '
        'lblCelkem07
        '
        Me.lblCelkem07.Location = New System.Drawing.Point(477, 28)
        Me.lblCelkem07.Name = "lblCelkem07"
        Me.lblCelkem07.Size = New System.Drawing.Size(45, 20)
        Me.lblCelkem07.TabIndex = 10
        Me.lblCelkem07.Values.Text = "0,0 GB"
        '
        'lblVolné07
        '
        Me.lblVolné07.Location = New System.Drawing.Point(760, 28)
        Me.lblVolné07.Name = "lblVolné07"
        Me.lblVolné07.Size = New System.Drawing.Size(45, 20)
        Me.lblVolné07.TabIndex = 13
        Me.lblVolné07.Values.Text = "0,0 GB"
        '
        'lblObsazeno07
        '
        Me.lblObsazeno07.Location = New System.Drawing.Point(161, 28)
        Me.lblObsazeno07.Name = "lblObsazeno07"
        Me.lblObsazeno07.Size = New System.Drawing.Size(45, 20)
        Me.lblObsazeno07.TabIndex = 15
        Me.lblObsazeno07.Values.Text = "0,0 GB"
        '
        'panA08
        '
        Me.panA08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panA08.Location = New System.Drawing.Point(5, 610)
        Me.panA08.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA08.Name = "panA08"
        '
        'panA08.Panel
        '
        Me.panA08.Panel.Controls.Add(Me.lblPísmeno08)
        Me.panA08.Panel.Controls.Add(Me.lblPomer08)
        Me.panA08.Panel.Controls.Add(Me.KryptonLabel60)
        Me.panA08.Panel.Controls.Add(Me.KryptonLabel61)
        Me.panA08.Panel.Controls.Add(Me.KryptonLabel62)
        Me.panA08.Panel.Controls.Add(Me.KryptonLabel63)
        Me.panA08.Panel.Controls.Add(Me.lblName08)
        Me.panA08.Panel.Controls.Add(Me.imgSlide08)
        Me.panA08.Panel.Controls.Add(Me.lblCelkem08)
        Me.panA08.Panel.Controls.Add(Me.lblVolné08)
        Me.panA08.Panel.Controls.Add(Me.lblObsazeno08)
        Me.panA08.Size = New System.Drawing.Size(829, 78)
        Me.panA08.TabIndex = 33
        Me.panA08.Visible = False
        '
        'lblPísmeno08
        '
        Me.lblPísmeno08.Location = New System.Drawing.Point(806, 2)
        Me.lblPísmeno08.Name = "lblPísmeno08"
        Me.lblPísmeno08.Size = New System.Drawing.Size(18, 20)
        Me.lblPísmeno08.TabIndex = 34
        Me.lblPísmeno08.Values.Text = "A"
        Me.lblPísmeno08.Visible = False
        '
        'lblPomer08
        '
        Me.lblPomer08.EditValue = "0"
        Me.lblPomer08.Location = New System.Drawing.Point(87, 51)
        Me.lblPomer08.Name = "lblPomer08"
        Me.lblPomer08.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.lblPomer08.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPomer08.Properties.ShowTitle = True
        Me.lblPomer08.Size = New System.Drawing.Size(733, 20)
        Me.lblPomer08.TabIndex = 32
        '
        'KryptonLabel60
        '
        Me.KryptonLabel60.Location = New System.Drawing.Point(87, 5)
        Me.KryptonLabel60.Name = "KryptonLabel60"
        Me.KryptonLabel60.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel60.TabIndex = 31
        Me.KryptonLabel60.Values.Text = "Název:"
        '
        'KryptonLabel61
        '
        Me.KryptonLabel61.Location = New System.Drawing.Point(377, 28)
        Me.KryptonLabel61.Name = "KryptonLabel61"
        Me.KryptonLabel61.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel61.TabIndex = 28
        Me.KryptonLabel61.Values.Text = "Celková velikost:"
        '
        'KryptonLabel62
        '
        Me.KryptonLabel62.Location = New System.Drawing.Point(87, 28)
        Me.KryptonLabel62.Name = "KryptonLabel62"
        Me.KryptonLabel62.Size = New System.Drawing.Size(68, 20)
        Me.KryptonLabel62.TabIndex = 29
        Me.KryptonLabel62.Values.Text = "Obsazeno:"
        '
        'KryptonLabel63
        '
        Me.KryptonLabel63.Location = New System.Drawing.Point(686, 28)
        Me.KryptonLabel63.Name = "KryptonLabel63"
        Me.KryptonLabel63.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel63.TabIndex = 30
        Me.KryptonLabel63.Values.Text = "Volné místo:"
        '
        'lblName08
        '
        Me.lblName08.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblName08.Location = New System.Drawing.Point(140, 5)
        Me.lblName08.Name = "lblName08"
        Me.lblName08.Size = New System.Drawing.Size(67, 20)
        Me.lblName08.TabIndex = 26
        Me.lblName08.Values.Text = "Kategorie"
        '
        'imgSlide08
        '
        Me.imgSlide08.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.imgSlide08.Enabled = False
        Me.imgSlide08.Images.Add(CType(resources.GetObject("imgSlide08.Images"), System.Drawing.Image))
        Me.imgSlide08.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.imgSlide08.Location = New System.Drawing.Point(6, 5)
        Me.imgSlide08.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.imgSlide08.LookAndFeel.UseDefaultLookAndFeel = False
        Me.imgSlide08.Name = "imgSlide08"
        Me.imgSlide08.ScrollButtonFadeAnimationTime = 500000
        Me.imgSlide08.Size = New System.Drawing.Size(75, 66)
        Me.imgSlide08.TabIndex = 25
        Me.imgSlide08.Text = "ImageSlider1"
        '
        'lblCelkem08
        '
        Me.lblCelkem08.Location = New System.Drawing.Point(477, 28)
        Me.lblCelkem08.Name = "lblCelkem08"
        Me.lblCelkem08.Size = New System.Drawing.Size(45, 20)
        Me.lblCelkem08.TabIndex = 10
        Me.lblCelkem08.Values.Text = "0,0 GB"
        '
        'lblVolné08
        '
        Me.lblVolné08.Location = New System.Drawing.Point(760, 28)
        Me.lblVolné08.Name = "lblVolné08"
        Me.lblVolné08.Size = New System.Drawing.Size(45, 20)
        Me.lblVolné08.TabIndex = 13
        Me.lblVolné08.Values.Text = "0,0 GB"
        '
        'lblObsazeno08
        '
        Me.lblObsazeno08.Location = New System.Drawing.Point(161, 28)
        Me.lblObsazeno08.Name = "lblObsazeno08"
        Me.lblObsazeno08.Size = New System.Drawing.Size(45, 20)
        Me.lblObsazeno08.TabIndex = 15
        Me.lblObsazeno08.Values.Text = "0,0 GB"
        '
        'panA09
        '
        Me.panA09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.panA09.Location = New System.Drawing.Point(5, 696)
        Me.panA09.Margin = New System.Windows.Forms.Padding(5, 8, 5, 0)
        Me.panA09.Name = "panA09"
        '
        'panA09.Panel
        '
        Me.panA09.Panel.Controls.Add(Me.lblPísmeno09)
        Me.panA09.Panel.Controls.Add(Me.lblPomer09)
        Me.panA09.Panel.Controls.Add(Me.KryptonLabel68)
        Me.panA09.Panel.Controls.Add(Me.KryptonLabel69)
        Me.panA09.Panel.Controls.Add(Me.KryptonLabel70)
        Me.panA09.Panel.Controls.Add(Me.KryptonLabel71)
        Me.panA09.Panel.Controls.Add(Me.lblName09)
        Me.panA09.Panel.Controls.Add(Me.imgSlide09)
        Me.panA09.Panel.Controls.Add(Me.lblCelkem09)
        Me.panA09.Panel.Controls.Add(Me.lblVolné09)
        Me.panA09.Panel.Controls.Add(Me.lblObsazeno09)
        Me.panA09.Size = New System.Drawing.Size(829, 78)
        Me.panA09.TabIndex = 34
        Me.panA09.Visible = False
        '
        'lblPísmeno09
        '
        Me.lblPísmeno09.Location = New System.Drawing.Point(806, 5)
        Me.lblPísmeno09.Name = "lblPísmeno09"
        Me.lblPísmeno09.Size = New System.Drawing.Size(18, 20)
        Me.lblPísmeno09.TabIndex = 34
        Me.lblPísmeno09.Values.Text = "A"
        Me.lblPísmeno09.Visible = False
        '
        'lblPomer09
        '
        Me.lblPomer09.EditValue = "0"
        Me.lblPomer09.Location = New System.Drawing.Point(87, 51)
        Me.lblPomer09.Name = "lblPomer09"
        Me.lblPomer09.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
    End Sub

End Class
