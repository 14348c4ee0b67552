' Stand-in for DevExpress (navigation panes, tab panes and tab controls), written from the HR callers.

Namespace DevExpress.XtraBars.Navigation

    Public Enum ItemShowMode
        [Default]
        Image
        Text
        ImageAndText
    End Enum

    Public Class NavigationPageProperties
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject
        Public Property ShowMode As ItemShowMode
        ''' <summary>
        ''' Only stored: this stub draws no collapse or expand buttons, unlike the DevExpress
        ''' NavigationPane, which can collapse to its column of buttons.
        ''' </summary>
        Public Property ShowCollapseButton As Boolean = True
        Public Property ShowExpandButton As Boolean = True
    End Class

    Public Class NavigationButtonAppearances
        Public ReadOnly Property Normal As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Hovered As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Pressed As New DevExpress.Utils.AppearanceObject
    End Class

    ''' <summary>A page: a panel that its pane shows when it is the SelectedPage.</summary>
    Public Class NavigationPageBase
        Inherits Panel
        Private _caption As String = ""
        Private _visible As Boolean = True

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions
        Public ReadOnly Property Properties As New NavigationPageProperties
        Public Property AllowTouchScroll As Boolean

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                TryCast(Parent, PagesContainer)?.RefreshButtons()
            End Set
        End Property

        ''' <summary>False hides the page's button in the pane.</summary>
        Public Property PageVisible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                TryCast(Parent, PagesContainer)?.RefreshButtons()
            End Set
        End Property
    End Class

    Public Class NavigationPage
        Inherits NavigationPageBase
    End Class

    Public Class TabNavigationPage
        Inherits NavigationPageBase
        Public Property ItemShowMode As ItemShowMode
    End Class

    ''' <summary>
    ''' Holds pages (added to Controls and listed in Pages) and a strip of buttons, one per visible page.
    ''' Only SelectedPage is shown; a click on a button, or setting SelectedPage, shows that page.
    ''' </summary>
    Public MustInherit Class PagesContainer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize
        Private _selected As NavigationPageBase
        Private _stripSize As Integer
        Protected ReadOnly Strip As New FlowLayoutPanel With {.WrapContents = False}
        Private ReadOnly StripBar As New VScrollBar With {.Visible = False}

        Public ReadOnly Property Pages As New DevExpress.Utils.OwnedCollection(Of NavigationPageBase)(AddressOf PagesChanged)
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property RegularSize As Size
        Public Event SelectedPageChanged As EventHandler

        Protected Sub New()
            Controls.Add(Strip)
            Controls.Add(StripBar)
            AddHandler StripBar.ValueChanged, Sub() PerformLayout()
        End Sub

        ''' <summary>True: buttons in a column at the side; False: in a row on top.</summary>
        Protected MustOverride ReadOnly Property Vertical As Boolean

        Public Property SelectedPage As NavigationPageBase
            Get
                Return _selected
            End Get
            Set(value As NavigationPageBase)
                If value Is _selected Then Return
                _selected = value
                ShowSelected()
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub PagesChanged()
            If _selected Is Nothing AndAlso Pages.Count > 0 Then _selected = Pages(0)
            RefreshButtons()
            ShowSelected()
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is NavigationPageBase Then
                e.Control.Visible = e.Control Is _selected
                PerformLayout()
            End If
        End Sub

        Friend Sub RefreshButtons()
            Strip.SuspendLayout()
            Strip.Controls.Clear()
            Strip.FlowDirection = If(Vertical, FlowDirection.TopDown, If(RightToLeft = RightToLeft.Yes, FlowDirection.RightToLeft, FlowDirection.LeftToRight))
            For Each p In Pages
                If Not p.PageVisible Then Continue For
                Dim b As New Button With {.Text = p.Caption, .Tag = p, .FlatStyle = FlatStyle.Flat,
                    .Image = p.ImageOptions.Image, .TextImageRelation = TextImageRelation.ImageBeforeText}
                ' Each button shows both the page image and the caption, whatever ItemShowMode or
                ' ShowMode say, and HTML tags in a caption stay plain text even with
                ' AllowHtmlDraw; DevExpress honours these settings.
                If Vertical Then b.Size = New Size(Strip.Width - 6, 40) Else b.Size = New Size(Math.Max(90, TextRenderer.MeasureText(p.Caption, Font).Width + 24), Strip.Height - 4)
                AddHandler b.Click, Sub(s, e) SelectedPage = CType(CType(s, Button).Tag, NavigationPageBase)
                Strip.Controls.Add(b)
            Next
            Strip.ResumeLayout()
            MarkSelectedButton()
        End Sub

        Private Sub MarkSelectedButton()
            For Each b As Button In Strip.Controls
                Dim isSel = b.Tag Is _selected
                ' Buttons take system colours here and AppearanceButton or AppearanceCaption are
                ' never read, whereas DevExpress paints its navigation buttons from those
                ' appearance settings.
                b.BackColor = If(isSel, SystemColors.Highlight, SystemColors.Control)
                b.ForeColor = If(isSel, SystemColors.HighlightText, SystemColors.ControlText)
            Next
        End Sub

        Private Sub ShowSelected()
            For Each c As Control In Controls
                If TypeOf c Is NavigationPageBase Then c.Visible = c Is _selected
            Next
            MarkSelectedButton()
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim area = ClientRectangle
            Dim band = If(_stripSize > 0, _stripSize, If(Vertical, 180, 32))
            If Vertical Then
                Dim w = band
                Dim x = If(RightToLeft = RightToLeft.Yes, area.Right - w, area.Left)
                ' a column taller than the pane slides under a scroll bar on its inner side
                Dim tall = Math.Max(area.Height, Strip.PreferredSize.Height)
                StripBar.Visible = tall > area.Height
                StripBar.Maximum = tall
                StripBar.LargeChange = area.Height
                Dim bar = If(StripBar.Visible, SystemInformation.VerticalScrollBarWidth, 0)
                StripBar.SetBounds(If(RightToLeft = RightToLeft.Yes, x - bar, x + w), area.Top, bar, area.Height)
                Strip.SetBounds(x, area.Top - Math.Min(StripBar.Value, tall - area.Height), w, tall)
                area.Width -= w + bar
                If RightToLeft <> RightToLeft.Yes Then area.X += w + bar
            Else
                Strip.SetBounds(area.Left, area.Top, area.Width, band)
                area.Y += band
                area.Height -= band
            End If
            For Each b As Control In Strip.Controls
                If Vertical Then b.Width = Strip.Width - 6 Else b.Height = Strip.Height - 4
            Next
            If _selected IsNot Nothing AndAlso _selected.Parent Is Me Then _selected.Bounds = area
        End Sub

        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            _stripSize = CInt(_stripSize * If(Vertical, factor.Width, factor.Height))
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            RefreshButtons()
            ShowSelected()
        End Sub

        Protected Overrides Sub OnRightToLeftChanged(e As EventArgs)
            MyBase.OnRightToLeftChanged(e)
            Strip.RightToLeft = RightToLeft
            PerformLayout()
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            If _selected IsNot Nothing Then
                ' the strip takes the room the designer left beside (or above) the pages
                Dim room = If(Vertical, Width - _selected.Width, Height - _selected.Height)
                If room >= 24 AndAlso room <= If(Vertical, Width, Height) \ 3 Then _stripSize = room
            End If
            RefreshButtons()
            ShowSelected()
        End Sub
    End Class

    ''' <summary>Pages with their buttons in a column at the side (right side when RightToLeft).</summary>
    Public Class NavigationPane
        Inherits PagesContainer
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject(Me)
        Public ReadOnly Property AppearanceButton As New NavigationButtonAppearances
        Public ReadOnly Property PageProperties As New NavigationPageProperties
        Public Property AllowHtmlDraw As Boolean
        ''' <summary>
        ''' Only stored here, so a page change switches at once, while DevExpress animates the
        ''' switch with the chosen transition.
        ''' </summary>
        Public Property TransitionType As DevExpress.Utils.Animation.Transitions

        Protected Overrides ReadOnly Property Vertical As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    ''' <summary>Pages with their buttons in a row on top.</summary>
    Public Class TabPane
        Inherits PagesContainer

        Protected Overrides ReadOnly Property Vertical As Boolean
            Get
                Return False
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraTab

    ''' <summary>TabControl; SelectedTabPage is the shown page.</summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements System.ComponentModel.ISupportInitialize
        ''' <summary>
        ''' Only stored: tabs draw as plain Windows Forms tabs in this stub, while DevExpress paints
        ''' them with the chosen skin.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions
    End Class

End Namespace
