Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents KryptonLinkLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblOnlineAktivace As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents KryptonGroup15 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonTextBox2 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonHeader15 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents ButtonSpecAny4 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonGroup17 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents KryptonPalette1 As ComponentFactory.Krypton.Toolkit.KryptonPalette
    Friend WithEvents timNeaktivováno As System.Windows.Forms.Timer
    Friend WithEvents KryptonGroup6 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents panA01 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents imgSlide01 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents lblCelkem01 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblVolné01 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblObsazeno01 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonHeader7 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents lblName01 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel22 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel23 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblPomer01 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents panA04 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents lblPomer04 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents KryptonLabel44 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel45 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel46 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel47 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblName04 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents imgSlide04 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents lblCelkem04 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblVolné04 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblObsazeno04 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents panA03 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents lblPomer03 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents KryptonLabel33 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel34 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel35 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel37 As ComponentFactory.Krypton.Toolkit.KryptonLabel

End Class
