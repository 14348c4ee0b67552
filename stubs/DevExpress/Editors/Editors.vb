' Stand-in for DevExpress (XtraEditors controls), written from the HR callers; each is built on a Windows Forms control.

Namespace DevExpress.XtraEditors

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Enum ImageAlignToText
        None
        RightCenter
    End Enum

    Public Enum ImageLocation
        [Default]
        TopCenter
    End Enum

    Public Enum PopupFilterMode
        [Default]
        StartsWith
    End Enum

    Public Enum PopupWidthMode
        [Default]
        ContentWidth
    End Enum

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
    End Class

    ''' <summary>TextBox. EditValue is what the code set or, once the user types, the text.</summary>
    Public Class TextEdit
        Inherits TextBox
        Private _value As Object
        Private _setting As Boolean

        Public Event EditValueChanged As EventHandler
        Public ReadOnly Property Properties As New Repository.RepositoryItemTextEdit
        ''' <summary>Enter moves the focus to the next control.</summary>
        Public Property EnterMoveNextControl As Boolean

        Public Sub New()
            Properties.Attach(Me, AddressOf ApplyProperties)
        End Sub

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If Equals(value, _value) Then Return
                _setting = True
                _value = value
                Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
                _setting = False
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If _setting Then Return
            _value = Text
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso Not e.Handled Then
                FindForm()?.SelectNextControl(Me, True, True, True, True)
                e.SuppressKeyPress = True
            End If
        End Sub

        Protected Overridable Sub ApplyProperties()
            If Properties.Appearance.Options.UseTextOptions Then TextAlign = Properties.Appearance.Alignment
            If Properties.MaxLength > 0 Then MaxLength = Properties.MaxLength
            [ReadOnly] = Properties.ReadOnly
            If Properties.BorderStyle = Global.DevExpress.XtraEditors.Controls.BorderStyles.NoBorder Then BorderStyle = System.Windows.Forms.BorderStyle.None
            If Not Multiline Then AutoSize = Properties.AutoHeight
        End Sub
    End Class

    ''' <summary>Multi-line TextBox.</summary>
    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
            AcceptsReturn = True
            ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        End Sub

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            WordWrap = Properties.Appearance.TextOptions.WordWrap <> DevExpress.Utils.WordWrap.NoWrap
        End Sub
    End Class

    ''' <summary>NumericUpDown. EditValue is the Decimal value; MinValue = MaxValue = 0 means no limits.</summary>
    Public Class SpinEdit
        Inherits NumericUpDown

        Public Event EditValueChanged As EventHandler
        Public ReadOnly Property Properties As New Repository.RepositoryItemSpinEdit

        Public Sub New()
            ' Minimum and Maximum start at minus and plus one billion, so when MinValue and
            ' MaxValue are both 0 this stub still clamps every value to that range. DevExpress
            ' differs: there, both at 0 means the spin editor has no limits.
            Minimum = -1000000000D
            Maximum = 1000000000D
            Properties.Attach(Me, AddressOf ApplyProperties)
        End Sub

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(v As Object)
                Dim d As Decimal = 0D
                If v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso v.ToString() <> "" Then d = CDec(v)
                Value = Math.Min(Maximum, Math.Max(Minimum, d))
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            ' show as many decimals as the value has (up to 4), so 2.5 is not shown as 3
            Dim s = Value.ToString(Globalization.CultureInfo.InvariantCulture)
            Dim places = If(s.Contains("."), s.Length - s.IndexOf(".") - 1, 0)
            If places > DecimalPlaces Then DecimalPlaces = Math.Min(places, 4)
            MyBase.OnValueChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        ' right to left: the spin buttons go to the left, so they do not cover the number
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            UpDownAlign = If(RightToLeft = RightToLeft.Yes, LeftRightAlignment.Left, LeftRightAlignment.Right)
        End Sub

        Protected Overrides Sub OnRightToLeftChanged(e As EventArgs)
            MyBase.OnRightToLeftChanged(e)
            UpDownAlign = If(RightToLeft = RightToLeft.Yes, LeftRightAlignment.Left, LeftRightAlignment.Right)
        End Sub

        Private Sub ApplyProperties()
            If Properties.MinValue <> 0D OrElse Properties.MaxValue <> 0D Then
                Minimum = Properties.MinValue
                Maximum = Properties.MaxValue
            End If
            [ReadOnly] = Properties.ReadOnly
        End Sub
    End Class

    ''' <summary>DateTimePicker. EditValue is Nothing (shown blank) or the Date picked or set.</summary>
    Public Class DateEdit
        Inherits DateTimePicker
        Private _value As Object
        Private _setting As Boolean

        Public Event EditValueChanged As EventHandler
        Public ReadOnly Property Properties As New Repository.RepositoryItemDateEdit

        Public Sub New()
            Format = DateTimePickerFormat.Custom
            CustomFormat = " "
            Properties.Attach(Me, Nothing)
        End Sub

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(v As Object)
                If v IsNot Nothing AndAlso (IsDBNull(v) OrElse Not IsDate(v)) Then v = Nothing
                _setting = True
                If v Is Nothing Then
                    CustomFormat = " "
                Else
                    v = CDate(v)
                    Value = v
                    ' A set date always shows as yyyy/MM/dd here, whatever the culture.
                    ' DevExpress's DateEdit by default formats dates with the current culture's
                    ' short date pattern.
                    CustomFormat = "yyyy/MM/dd"
                End If
                _setting = False
                If Equals(v, _value) Then Return
                _value = v
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property DateTime As Date
            Get
                Return If(_value Is Nothing, Date.MinValue, CDate(_value))
            End Get
            Set(v As Date)
                EditValue = v
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            MyBase.OnValueChanged(e)
            If _setting Then Return
            CustomFormat = "yyyy/MM/dd"
            _value = Value.Date
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' ComboBox over Properties.DataSource (DataTable, DataView, list): shows DisplayMember, EditValue gives
    ''' the ValueMember of the chosen row; setting EditValue chooses the row with that value. Text is the shown text.
    ''' </summary>
    Public Class LookUpEdit
        Inherits ComboBox
        Private _value As Object
        Private _setting As Boolean

        Public Event EditValueChanged As EventHandler
        Public ReadOnly Property Properties As New Repository.RepositoryItemLookUpEdit
        Public Property EnterMoveNextControl As Boolean

        Public Sub New()
            AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
            AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
            Properties.Attach(Me, AddressOf ApplyProperties)
        End Sub

        Private Sub ApplyProperties()
            DropDownStyle = If(Properties.TextEditStyle = Global.DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            Dim p = Properties
            If p.DataSource Is DataSource AndAlso p.DisplayMember = DisplayMember AndAlso p.ValueMember = ValueMember Then Return
            _setting = True
            DataSource = Nothing
            DisplayMember = If(p.DisplayMember, "")
            ValueMember = If(p.ValueMember, "")
            DataSource = p.DataSource
            SelectedIndex = -1
            SelectedIndex = -1
            If _value IsNot Nothing AndAlso Bound Then SelectedValue = _value
            _setting = False
        End Sub

        Private ReadOnly Property Bound As Boolean
            Get
                Return DataSource IsNot Nothing AndAlso ValueMember <> ""
            End Get
        End Property

        Public Property EditValue As Object
            Get
                If Bound AndAlso SelectedIndex >= 0 Then Return SelectedValue
                Return _value
            End Get
            Set(v As Object)
                _setting = True
                _value = v
                If Bound Then
                    If v Is Nothing OrElse IsDBNull(v) Then SelectedIndex = -1 Else SelectedValue = v
                Else
                    Text = If(v Is Nothing OrElse IsDBNull(v), "", v.ToString())
                End If
                _setting = False
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If _setting OrElse SelectedIndex < 0 Then Return
            _value = If(Bound, SelectedValue, SelectedItem)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso Not DroppedDown Then
                FindForm()?.SelectNextControl(Me, True, True, True, True)
                e.SuppressKeyPress = True
            End If
        End Sub
    End Class

    ''' <summary>CheckBox whose text is Properties.Caption.</summary>
    Public Class CheckEdit
        Inherits CheckBox
        Public ReadOnly Property Properties As New Repository.RepositoryItemCheckEdit

        Public Sub New()
            Properties.Attach(Me, Nothing)
        End Sub
    End Class

    ''' <summary>CheckBox drawn as a toggle button.</summary>
    Public Class CheckButton
        Inherits CheckBox
        Public Shadows ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject(Me)
        Public ReadOnly Property AppearancePressed As New DevExpress.Utils.AppearanceObject

        Public Sub New()
            MyBase.Appearance = System.Windows.Forms.Appearance.Button
            TextAlign = ContentAlignment.MiddleCenter
        End Sub
    End Class

    ''' <summary>A colour swatch; a click opens the colour dialog. EditValue is a Color (a number or name is turned into one).</summary>
    Public Class ColorEdit
        Inherits Control
        Private _color As Color = Color.Empty

        Public Event EditValueChanged As EventHandler
        Public ReadOnly Property Properties As New Repository.RepositoryItemColorEdit

        Public Sub New()
            SetStyle(ControlStyles.Selectable Or ControlStyles.ResizeRedraw, True)
            TabStop = True
            BackColor = SystemColors.Window
            Properties.Attach(Me, Nothing)
        End Sub

        Public Property EditValue As Object
            Get
                Return _color
            End Get
            Set(v As Object)
                Dim c As Color = Color.Empty
                If TypeOf v Is Color Then
                    c = CType(v, Color)
                ElseIf v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso v.ToString() <> "" Then
                    If IsNumeric(v) Then
                        c = Color.FromArgb(CInt(v))
                    ElseIf v.ToString().StartsWith("Color [") Then
                        ' What Color.ToString gives, as a bound text column keeps it: "Color [Black]", "Color [A=255, R=1, G=2, B=3]".
                        Dim p As String() = v.ToString().Substring(7).TrimEnd("]"c).Split(","c)
                        If p.Length = 4 Then
                            c = Color.FromArgb(CInt(p(0).Split("="c)(1)), CInt(p(1).Split("="c)(1)), CInt(p(2).Split("="c)(1)), CInt(p(3).Split("="c)(1)))
                        Else
                            c = Color.FromName(p(0))
                        End If
                    Else
                        c = CType(New ColorConverter().ConvertFromString(v.ToString()), Color)
                    End If
                End If
                If c = _color Then Return
                _color = c
                Invalidate()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Focus()
            Using d As New ColorDialog With {.Color = _color}
                If d.ShowDialog(FindForm()) = DialogResult.OK Then EditValue = d.Color
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim box As New Rectangle(3, 3, Math.Max(1, Height - 7), Math.Max(1, Height - 7))
            If RightToLeft = RightToLeft.Yes Then box.X = Width - box.Width - 4
            Using b As New SolidBrush(If(_color.IsEmpty, BackColor, _color))
                e.Graphics.FillRectangle(b, box)
            End Using
            e.Graphics.DrawRectangle(Pens.Gray, box)
            e.Graphics.DrawRectangle(If(Focused, Pens.Black, Pens.DarkGray), 0, 0, Width - 1, Height - 1)
            Dim textRect As New Rectangle(If(RightToLeft = RightToLeft.Yes, 2, box.Right + 4), 0, Width - box.Width - 10, Height)
            TextRenderer.DrawText(e.Graphics, If(_color.IsEmpty, "", _color.Name), Font, textRect, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
        End Sub
    End Class

    ''' <summary>Radio buttons made from Properties.Items. EditValue is the chosen item's Value; SelectedIndex its place.</summary>
    Public Class RadioGroup
        Inherits Panel
        Private _value As Object
        Private ReadOnly _buttons As New List(Of RadioButton)
        Private _setting As Boolean

        Public Event EditValueChanged As EventHandler
        Public Event SelectedIndexChanged As EventHandler
        Public ReadOnly Property Properties As New Repository.RepositoryItemRadioGroup

        Public Sub New()
            Properties.Attach(Me, AddressOf Rebuild)
        End Sub

        Private Sub Rebuild()
            If _buttons.Count = Properties.Items.Count Then Return
            For Each b In _buttons
                Controls.Remove(b)
                b.Dispose()
            Next
            _buttons.Clear()
            For Each item In Properties.Items
                Dim b As New RadioButton With {.Text = item.Description, .AutoSize = False}
                AddHandler b.CheckedChanged, AddressOf ButtonChanged
                _buttons.Add(b)
                Controls.Add(b)
            Next
            ShowValue()
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim n = _buttons.Count
            If n = 0 Then Return
            Dim across = Width \ n >= 60
            For i = 0 To n - 1
                Dim b = _buttons(i)
                If across Then
                    Dim w = Width \ n
                    Dim x = If(RightToLeft = RightToLeft.Yes, Width - (i + 1) * w, i * w)
                    b.SetBounds(x, 0, w, Height)
                Else
                    Dim h = Math.Max(20, Height \ n)
                    b.SetBounds(0, i * h, Width, h)
                End If
            Next
        End Sub

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(v As Object)
                If Equals(v, _value) Then Return
                _value = v
                ShowValue()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                For i = 0 To Properties.Items.Count - 1
                    If Equals(Properties.Items(i).Value, _value) Then Return i
                Next
                Return -1
            End Get
            Set(i As Integer)
                EditValue = If(i >= 0 AndAlso i < Properties.Items.Count, Properties.Items(i).Value, Nothing)
            End Set
        End Property

        Private Sub ShowValue()
            _setting = True
            Dim k = SelectedIndex
            For i = 0 To _buttons.Count - 1
                _buttons(i).Checked = (i = k)
            Next
            _setting = False
        End Sub

        Private Sub ButtonChanged(sender As Object, e As EventArgs)
            Dim b = CType(sender, RadioButton)
            If _setting OrElse Not b.Checked Then Return
            EditValue = Properties.Items(_buttons.IndexOf(b)).Value
        End Sub
    End Class

    ''' <summary>PictureBox. EditValue takes an Image or the bytes of one (as stored in the database) and gives back what was set.</summary>
    Public Class PictureEdit
        Inherits PictureBox
        Private _value As Object

        Public Event EditValueChanged As EventHandler
        Public ReadOnly Property Properties As New Repository.RepositoryItemPictureEdit

        Public Sub New()
            SizeMode = PictureBoxSizeMode.Zoom
            Properties.Attach(Me, Nothing)
        End Sub

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(v As Object)
                _value = v
                If TypeOf v Is Image Then
                    Image = CType(v, Image)
                ElseIf TypeOf v Is Byte() AndAlso CType(v, Byte()).Length > 0 Then
                    Image = Image.FromStream(New IO.MemoryStream(CType(v, Byte())))
                Else
                    Image = Nothing
                End If
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    ''' <summary>Label; AutoSizeMode Default/Horizontal sizes to the text.</summary>
    Public Class LabelControl
        Inherits Label
        Private _mode As LabelAutoSizeMode
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject(Me)

        Public Sub New()
            AutoSize = True
        End Sub

        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _mode
            End Get
            Set(value As LabelAutoSizeMode)
                _mode = value
                ' Vertical turns AutoSize off, so in this stub the label keeps its set height. In
                ' DevExpress, Vertical wraps the text to the label's width and grows the height to
                ' fit it.
                AutoSize = value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal
            End Set
        End Property
    End Class

    ''' <summary>Button.</summary>
    Public Class SimpleButton
        Inherits Button
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject(Me)
        Public ReadOnly Property AppearanceHovered As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearancePressed As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        ''' <summary>
        ''' ButtonStyle is only stored and never drawn in this stub. In DevExpress, it sets the
        ''' button's border style.
        ''' </summary>
        Public Property ButtonStyle As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Property ImageLocation As ImageLocation

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If TypeOf ImageOptions.ImageList Is ImageList AndAlso ImageList Is Nothing Then
                ImageList = CType(ImageOptions.ImageList, ImageList)
                ImageIndex = ImageOptions.ImageIndex
            End If
            If ImageOptions.Image IsNot Nothing AndAlso Image Is Nothing Then Image = ImageOptions.Image
            ' the picture goes beside the caption, not under it
            TextImageRelation = If(ImageLocation = ImageLocation.TopCenter, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements System.ComponentModel.ISupportInitialize
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A thin line across the middle (or down the middle when LineOrientation is Vertical).</summary>
    Public Class SeparatorControl
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize
        Private _orientation As Orientation = Orientation.Horizontal

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
            TabStop = False
        End Sub

        Public Property LineOrientation As Orientation
            Get
                Return _orientation
            End Get
            Set(value As Orientation)
                _orientation = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _orientation = Orientation.Horizontal Then
                e.Graphics.DrawLine(Pens.Silver, 0, Height \ 2, Width, Height \ 2)
            Else
                e.Graphics.DrawLine(Pens.Silver, Width \ 2, 0, Width \ 2, Height)
            End If
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' This component does nothing in the stub. In DevExpress, it supplies the numeric chart that a
    ''' RangeControl draws for the user to select a range on.
    ''' </summary>
    Public Class NumericChartRangeControlClient
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
