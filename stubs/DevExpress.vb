' Stand-in for the DevExpress controls (XtraTab, XtraEditors), which no registry serves here: a tab
' control on the Windows Forms one, an image slider that shows its current image and a progress bar
' drawn from its position. Skins and look-and-feel settings are kept but change nothing.

Namespace DevExpress.LookAndFeel
    Public Class UserLookAndFeel
        Public Property SkinName As String
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class
End Namespace

Namespace DevExpress.Utils.Drawing
    Public Enum ImageLayoutMode
        MiddleCenter = 4
    End Enum
End Namespace

Namespace DevExpress.XtraTab

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class XtraTabPage
        Inherits TabPage
    End Class

    ''' <summary>Tab control that raises SelectedPageChanged whenever the selected page changes.</summary>
    Public Class XtraTabControl
        Inherits TabControl

        Public Event SelectedPageChanged As EventHandler(Of TabPageChangedEventArgs)

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(ByVal value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return SelectedTab
            End Get
            Set(ByVal value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        ''' <summary>
        ''' Here the event args carry nothing. In DevExpress, TabPageChangedEventArgs gives the
        ''' previous and the new page.
        ''' </summary>
        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs())
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemProgressBar
        Public Property Maximum As Integer = 100
        Public Property ShowTitle As Boolean
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
    End Class
End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>A bar filled to its position (Text, EditValue) against Properties.Maximum.</summary>
    Public Class ProgressBarControl
        Inherits Control

        Public ReadOnly Property Properties As New Repository.RepositoryItemProgressBar()

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = CStr(value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim maximum As Integer = Math.Max(Properties.Maximum, 1)
            Dim position As Double = Math.Min(Math.Max(Val(Text), 0), maximum)
            e.Graphics.Clear(Color.White)
            e.Graphics.FillRectangle(Brushes.SteelBlue, 0, 0, CSng((Width - 1) * position / maximum), Height - 1)
            e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Width - 1, Height - 1)
            If Properties.ShowTitle Then
                TextRenderer.DrawText(e.Graphics, Int(100 * position / maximum) & "%", Font, ClientRectangle, Color.Black)
            End If
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    ''' <summary>Shows one of its Images at a time, the first until SlideNext moves on.</summary>
    Public Class ImageSlider
        Inherits Control

        Public ReadOnly Property Images As SliderImages
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property LayoutMode As DevExpress.Utils.Drawing.ImageLayoutMode
        Public Property AnimationTime As Integer = 700
        Public Property ScrollButtonFadeAnimationTime As Integer
        Friend Property CurrentIndex As Integer

        Public Sub New()
            Images = New SliderImages(Me)
            DoubleBuffered = True
        End Sub

        ''' <summary>
        ''' The image changes at once, centred at its natural size. AnimationTime, LayoutMode and
        ''' the scroll button settings are never used, whereas the DevExpress slider animates the
        ''' change and lays the image out by LayoutMode.
        ''' </summary>
        Public Sub SlideNext()
            If CurrentIndex < Images.Count - 1 Then
                CurrentIndex += 1
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If CurrentIndex < Images.Count Then
                Dim image As Image = Images(CurrentIndex)
                e.Graphics.DrawImage(image, (Width - image.Width) \ 2, (Height - image.Height) \ 2, image.Width, image.Height)
            End If
        End Sub
    End Class

    Public Class SliderImages
        Inherits System.Collections.ObjectModel.Collection(Of Image)

        Private ReadOnly slider As ImageSlider

        Friend Sub New(ByVal slider As ImageSlider)
            Me.slider = slider
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Image)
            MyBase.InsertItem(index, item)
            slider.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            slider.CurrentIndex = Math.Min(slider.CurrentIndex, Math.Max(Count - 1, 0))
            slider.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            slider.CurrentIndex = 0
            slider.Invalidate()
        End Sub
    End Class

End Namespace
