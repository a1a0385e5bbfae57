Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents lblName03 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents imgSlide03 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents lblCelkem03 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblVolné03 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblObsazeno03 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents panA02 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents lblPomer02 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents KryptonLabel24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel26 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel27 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel28 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblName02 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents imgSlide02 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents lblCelkem02 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblVolné02 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblObsazeno02 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents panA05 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents lblPomer05 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents KryptonLabel20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel29 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel30 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel31 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblName05 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents imgSlide05 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents lblCelkem05 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblVolné05 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblObsazeno05 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents panA06 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents lblPomer06 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents KryptonLabel40 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel41 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel42 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel43 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblName06 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents imgSlide06 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents lblCelkem06 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblVolné06 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblObsazeno06 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents panA07 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents lblPomer07 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents KryptonLabel52 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
