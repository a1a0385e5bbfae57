Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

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
        Me.panA03.Panel.Controls.Add(Me.lnlPísmeno03)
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
        'lnlPísmeno03
        '
        Me.lnlPísmeno03.Location = New System.Drawing.Point(806, 3)
        Me.lnlPísmeno03.Name = "lnlPísmeno03"
        Me.lnlPísmeno03.Size = New System.Drawing.Size(18, 20)
        Me.lnlPísmeno03.TabIndex = 34
        Me.lnlPísmeno03.Values.Text = "A"
        Me.lnlPísmeno03.Visible = False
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
        Me.panA04.Panel.Controls.Add(Me.lnlPísmeno04)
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
        'lnlPísmeno04
        '
        Me.lnlPísmeno04.Location = New System.Drawing.Point(806, 3)
        Me.lnlPísmeno04.Name = "lnlPísmeno04"
        Me.lnlPísmeno04.Size = New System.Drawing.Size(18, 20)
        Me.lnlPísmeno04.TabIndex = 34
        Me.lnlPísmeno04.Values.Text = "A"
        Me.lnlPísmeno04.Visible = False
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
        Me.panA05.Panel.Controls.Add(Me.lnlPísmeno05)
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
        'lnlPísmeno05
        '
        Me.lnlPísmeno05.Location = New System.Drawing.Point(806, 2)
        Me.lnlPísmeno05.Name = "lnlPísmeno05"
        Me.lnlPísmeno05.Size = New System.Drawing.Size(18, 20)
        Me.lnlPísmeno05.TabIndex = 34
        Me.lnlPísmeno05.Values.Text = "A"
        Me.lnlPísmeno05.Visible = False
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
        Me.panA06.Panel.Controls.Add(Me.lnlPísmeno06)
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
        'lnlPísmeno06
        '
        Me.lnlPísmeno06.Location = New System.Drawing.Point(806, 3)
        Me.lnlPísmeno06.Name = "lnlPísmeno06"
        Me.lnlPísmeno06.Size = New System.Drawing.Size(18, 20)
        Me.lnlPísmeno06.TabIndex = 34
        Me.lnlPísmeno06.Values.Text = "A"
        Me.lnlPísmeno06.Visible = False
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
        Me.panA07.Panel.Controls.Add(Me.lnlPísmeno07)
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
        'lnlPísmeno07
        '
        Me.lnlPísmeno07.Location = New System.Drawing.Point(806, 3)
        Me.lnlPísmeno07.Name = "lnlPísmeno07"
        Me.lnlPísmeno07.Size = New System.Drawing.Size(18, 20)
        Me.lnlPísmeno07.TabIndex = 34
        Me.lnlPísmeno07.Values.Text = "A"
        Me.lnlPísmeno07.Visible = False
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
        Me.panA08.Panel.Controls.Add(Me.lnlPísmeno08)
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
        'lnlPísmeno08
        '
        Me.lnlPísmeno08.Location = New System.Drawing.Point(806, 2)
        Me.lnlPísmeno08.Name = "lnlPísmeno08"
        Me.lnlPísmeno08.Size = New System.Drawing.Size(18, 20)
        Me.lnlPísmeno08.TabIndex = 34
        Me.lnlPísmeno08.Values.Text = "A"
        Me.lnlPísmeno08.Visible = False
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
        Me.panA09.Panel.Controls.Add(Me.lnlPísmeno09)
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
        'lnlPísmeno09
        '
        Me.lnlPísmeno09.Location = New System.Drawing.Point(806, 5)
        Me.lnlPísmeno09.Name = "lnlPísmeno09"
        Me.lnlPísmeno09.Size = New System.Drawing.Size(18, 20)
        Me.lnlPísmeno09.TabIndex = 34
        Me.lnlPísmeno09.Values.Text = "A"
        Me.lnlPísmeno09.Visible = False
        '
        'lblPomer09
        '
        Me.lblPomer09.EditValue = "0"
        Me.lblPomer09.Location = New System.Drawing.Point(87, 51)
        Me.lblPomer09.Name = "lblPomer09"
        Me.lblPomer09.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
    End Sub

End Class
