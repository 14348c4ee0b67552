' Stand-in for DevExpress (appearance, image options, SVG images, look-and-feel), written from the HR callers.

Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseImage As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property WordWrap As WordWrap
    End Class

    ''' <summary>Colours and font a designer sets; ApplyTo copies the ones that were set onto a control.</summary>
    Public Class AppearanceObject
        Private _back, _fore As Color
        Private _font As Font
        ''' <summary>The control whose colours and font follow this appearance (none: kept only).</summary>
        Friend Target As Control

        Public Sub New()
        End Sub

        Friend Sub New(target As Control)
            Me.Target = target
        End Sub

        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                ' Setting a colour or font pushes it to Target at once, whatever the Use flags in
                ' Options say. In DevExpress a value takes effect only while its matching Use flag
                ' is set. FontStyleDelta, BorderColor and TextOptions are only kept here, though
                ' in DevExpress they also change drawing.
                _back = value
                If Target IsNot Nothing Then Target.BackColor = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value
                If Target IsNot Nothing Then Target.ForeColor = value
            End Set
        End Property

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                If Target IsNot Nothing Then Target.Font = value
            End Set
        End Property

        Public Property BorderColor As Color
        Public Property FontStyleDelta As FontStyle
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions

        Friend ReadOnly Property Alignment As HorizontalAlignment
            Get
                Select Case TextOptions.HAlignment
                    Case HorzAlignment.Center : Return HorizontalAlignment.Center
                    Case HorzAlignment.Far : Return HorizontalAlignment.Right
                    Case Else : Return HorizontalAlignment.Left
                End Select
            End Get
        End Property
    End Class

    ''' <summary>Image settings of buttons, pages and indicators.</summary>
    Public Class ImageOptions
        Public Property Image As Image
        Public Property SvgImage As Svg.SvgImage
        Public Property ImageIndex As Integer = -1
        Public Property ImageList As Object
        Public Property ImageToTextAlignment As XtraEditors.ImageAlignToText
    End Class

    ''' <summary>A list that tells its owner when items come or go.</summary>
    Public Class OwnedCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)
        Private ReadOnly _changed As Action

        Friend Sub New(changed As Action)
            _changed = changed
        End Sub

        Public Sub AddRange(items As T())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            _changed?.Invoke()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _changed?.Invoke()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            _changed?.Invoke()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _changed?.Invoke()
        End Sub
    End Class

    ''' <summary>Named SVG images; the designer adds them by name and resource address.</summary>
    Public Class SvgImageCollection
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Private ReadOnly _names As New List(Of String)
        Private ReadOnly _images As New List(Of Svg.SvgImage)

        Public Sub New()
        End Sub

        Public Sub New(container As System.ComponentModel.IContainer)
            container?.Add(Me)
        End Sub

        Public Sub Add(name As String, address As String)
            _names.Add(name)
            ' The image is recorded by its address only and never loaded, whereas DevExpress reads
            ' the SVG from that address.
            _images.Add(New Svg.SvgImage With {.Address = address})
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Svg.SvgImage
            Get
                Return _images(index)
            End Get
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Svg

    ''' <summary>An SVG picture; kept, not drawn. The forms' resources hold it as the SVG file's bytes.</summary>
    <System.ComponentModel.TypeConverter(GetType(SvgImageConverter))>
    Public Class SvgImage
        Public Property Address As String
        Public Property Data As Byte()
    End Class

    Public Class SvgImageConverter
        Inherits System.ComponentModel.TypeConverter
        Public Overrides Function CanConvertFrom(context As System.ComponentModel.ITypeDescriptorContext, sourceType As Type) As Boolean
            Return sourceType Is GetType(Byte()) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function
        Public Overrides Function ConvertFrom(context As System.ComponentModel.ITypeDescriptorContext, culture As Globalization.CultureInfo, value As Object) As Object
            If TypeOf value Is Byte() Then Return New SvgImage With {.Data = CType(value, Byte())}
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class

End Namespace

Namespace DevExpress.Utils.Animation

    Public Enum Transitions
        Flip
    End Enum

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        ''' <summary>
        ''' SkinName is kept but applies no skin, unlike DevExpress, where it selects the skin the
        ''' control paints with.
        ''' </summary>
        Public Property SkinName As String
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

End Namespace
