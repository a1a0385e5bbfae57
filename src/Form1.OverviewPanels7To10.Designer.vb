Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents KryptonLabel53 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel54 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel55 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblName07 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents imgSlide07 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents lblCelkem07 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblVolné07 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblObsazeno07 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents panA08 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents lblPomer08 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents KryptonLabel60 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel61 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel62 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel63 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblName08 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents imgSlide08 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents lblCelkem08 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblVolné08 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblObsazeno08 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents panA09 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents lblPomer09 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents KryptonLabel68 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel69 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel70 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel71 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblName09 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents imgSlide09 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents lblCelkem09 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblVolné09 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblObsazeno09 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents panA10 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents lblPomer10 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents KryptonLabel76 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel77 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel78 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel79 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblName10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents imgSlide10 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents lblCelkem10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblVolné10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblObsazeno10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
