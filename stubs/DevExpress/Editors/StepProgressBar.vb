' Stand-in for DevExpress (step progress bar), written from the HR callers: a control that draws its items as steps.

Namespace DevExpress.XtraEditors

    Public Enum StepProgressBarItemState
        None
        Active
        Inactive
    End Enum

    Public Enum IndicatorDrawMode
        [Default]
        Glyph
        Image
    End Enum

    Public Class StepProgressBarIndicatorOptions
        Public ReadOnly Property ActiveStateImageOptions As New DevExpress.Utils.ImageOptions
        Public Property InactiveStateDrawMode As IndicatorDrawMode
        Public Property Width As Integer
    End Class

    Public Class StepProgressBarItemOptions
        Public ReadOnly Property Indicator As New StepProgressBarIndicatorOptions
    End Class

    Public Class StepProgressBarItemAppearance
        Public Property ActiveIndicatorColor As Color
    End Class

    Public Class StepProgressBarContentBlock
        Public Property Caption As String = ""
        Public Property Description As String = ""
    End Class

    Public Class StepProgressBarContentBlockAppearance
        Public ReadOnly Property Caption As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Description As New DevExpress.Utils.AppearanceObject
    End Class

    Public Class StepProgressBarAppearances
        Public ReadOnly Property FirstContentBlockAppearance As New StepProgressBarContentBlockAppearance
        Public ReadOnly Property SecondContentBlockAppearance As New StepProgressBarContentBlockAppearance
    End Class

    ''' <summary>One step: the text given to New is drawn in its circle, ContentBlock1 above and ContentBlock2 below.</summary>
    Public Class StepProgressBarItem
        Inherits System.ComponentModel.Component

        Public Property Name As String
        Public Property Text As String = ""
        Public Property State As StepProgressBarItemState
        Public ReadOnly Property Appearance As New StepProgressBarItemAppearance
        Public ReadOnly Property ContentBlock1 As New StepProgressBarContentBlock
        Public ReadOnly Property ContentBlock2 As New StepProgressBarContentBlock
        Public ReadOnly Property Options As New StepProgressBarItemOptions

        Public Sub New()
        End Sub

        Public Sub New(text As String)
            Me.Text = text
        End Sub
    End Class

    ''' <summary>Draws Items left to right (right to left when RightToLeft); items up to SelectedItemIndex are filled.</summary>
    Public Class StepProgressBar
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize
        Private _selected As Integer = -1

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject(Me)
        Public ReadOnly Property Appearances As New StepProgressBarAppearances
        Public ReadOnly Property ItemOptions As New StepProgressBarItemOptions
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public ReadOnly Property Items As New DevExpress.Utils.OwnedCollection(Of StepProgressBarItem)(AddressOf Invalidate)
        Public Property ContentAlignment As ContentAlignment
        ''' <summary>
        ''' IndentBetweenItems and ContentAlignment are kept, but OnPaint never reads them. It gives
        ''' each item an equal slot of Width / n and centres the indicator in that slot. In
        ''' DevExpress these properties set the gap between items and where the items sit in the
        ''' control.
        ''' </summary>
        Public Property IndentBetweenItems As Integer
        Public Property IndicatorLineThickness As Integer = 2
        Public Property ProgressMode As Global.DevExpress.XtraEditors.Controls.StepProgressBar.ProgressMode

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub

        Public Property SelectedItemIndex As Integer
            Get
                Return _selected
            End Get
            Set(value As Integer)
                _selected = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim n = Items.Count
            If n = 0 Then Return
            Dim g = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim d = If(ItemOptions.Indicator.Width > 0, ItemOptions.Indicator.Width, 24)
            Dim slot = Width / n
            Dim cy = Height \ 2
            Dim rtl = RightToLeft = RightToLeft.Yes
            Dim cx = Function(i As Integer) CInt(If(rtl, Width - (i + 0.5) * slot, (i + 0.5) * slot))
            Using line As New Pen(Color.Silver, Math.Max(1, IndicatorLineThickness))
                g.DrawLine(line, cx(0), cy, cx(n - 1), cy)
            End Using
            Dim captionFont = If(Appearances.SecondContentBlockAppearance.Caption.Font, Font)
            Dim flags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis
            For i = 0 To n - 1
                Dim it = Items(i)
                Dim x = cx(i)
                Dim r As New Rectangle(x - d \ 2, cy - d \ 2, d, d)
                ' Only the index compared with SelectedItemIndex decides whether a step is filled
                ' here. Each item's State and the control's ProgressMode are ignored, unlike
                ' DevExpress, where they also decide which steps show as active.
                Dim active = i <= _selected
                Dim col = If(it.Appearance.ActiveIndicatorColor.IsEmpty, Color.SteelBlue, it.Appearance.ActiveIndicatorColor)
                Using b As New SolidBrush(If(active, col, Color.White))
                    g.FillEllipse(b, r)
                End Using
                Using p As New Pen(If(active, col, Color.Gray), 2)
                    g.DrawEllipse(p, r)
                End Using
                TextRenderer.DrawText(g, it.Text, Font, r, If(active, Color.White, ForeColor), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                Dim w = CInt(slot) - 4
                Dim top As New Rectangle(x - w \ 2, 0, w, r.Top - 2)
                TextRenderer.DrawText(g, it.ContentBlock1.Caption & vbCrLf & it.ContentBlock1.Description, Font, top, ForeColor, flags Or TextFormatFlags.Bottom)
                Dim bottom As New Rectangle(x - w \ 2, r.Bottom + 2, w, Height - r.Bottom - 2)
                TextRenderer.DrawText(g, it.ContentBlock2.Caption & vbCrLf & it.ContentBlock2.Description, captionFont, bottom, ForeColor, flags)
            Next
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
