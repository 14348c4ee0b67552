' Stand-in for DevExpress XtraReports report controls and bands, written from HR's report designers and forms.

Namespace DevExpress.XtraReports
    Public Enum ScriptLanguage
        CSharp
        VisualBasic
    End Enum
End Namespace

Namespace DevExpress.XtraReports.UI
    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
    End Enum

    Public Enum RightToLeft
        Inherit
        No
        Yes
    End Enum

    Public Enum XRColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum SummaryFunc
        Sum
        Avg
        Count
        Min
        Max
        RecordNumber
    End Enum

    Public Enum SummaryRunning
        None
        Group
        Page
        Report
    End Enum

    Public Enum HorizontalAnchorStyles
        None
        Left
        Right
        Both
    End Enum

    Public Enum VerticalAnchorStyles
        None
        Top
        Bottom
        Both
    End Enum

    Public Class XRSummary
        Public Property Func As SummaryFunc = SummaryFunc.Sum
        Public Property Running As SummaryRunning
        Public Property IgnoreNullValues As Boolean
    End Class

    ''' <summary>Binds a control property to a column; dataMember is "Table.Column".</summary>
    Public Class XRBinding
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String
        Public ReadOnly Property FormatString As String
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.New(propertyName, dataSource, dataMember, Nothing)
        End Sub
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
        Friend ReadOnly Property FieldName As String
            Get
                Return If(DataMember, "").Substring(If(DataMember, "").LastIndexOf("."c) + 1)
            End Get
        End Property
    End Class

    Public Class XRBindingCollection
        Inherits ObjectModel.Collection(Of XRBinding)
        Default Public Overloads ReadOnly Property Item(propertyName As String) As XRBinding
            Get
                Return Me.LastOrDefault(Function(b) String.Equals(b.PropertyName, propertyName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UseForeColor As Boolean = True
    End Class

    Public Class DrawEventArgs
        Inherits EventArgs
    End Class

    Public Class GroupField
        Public Property FieldName As String
        Public Property SortOrder As XRColumnSortOrder = XRColumnSortOrder.Ascending
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String, sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class HierarchyPrintOptions
        Public Property Indent As Single
    End Class

    ''' <summary>Appearance values that can be set on a control or a style; unset values come from the style, then the parent.</summary>
    Public MustInherit Class XRAppearanceObject
        Inherits Component
        Friend ReadOnly Values As New Dictionary(Of String, Object)
        Private Shared ReadOnly DefaultFont As New Font("Arial", 9.75!)

        Friend Overridable Function Effective(key As String, def As Object) As Object
            Dim v As Object = Nothing
            If Values.TryGetValue(key, v) Then Return v
            Return def
        End Function

        Public Property Font As Font
            Get
                Return Effective("Font", DefaultFont)
            End Get
            Set(value As Font)
                Values("Font") = value
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return Effective("ForeColor", Color.Black)
            End Get
            Set(value As Color)
                Values("ForeColor") = value
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return Effective("BackColor", Color.Transparent)
            End Get
            Set(value As Color)
                Values("BackColor") = value
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return Effective("BorderColor", Color.Black)
            End Get
            Set(value As Color)
                Values("BorderColor") = value
            End Set
        End Property
        Public Property Borders As BorderSide
            Get
                Return Effective("Borders", BorderSide.None)
            End Get
            Set(value As BorderSide)
                Values("Borders") = value
            End Set
        End Property
        Public Property BorderWidth As Single
            Get
                Return Effective("BorderWidth", 1.0!)
            End Get
            Set(value As Single)
                Values("BorderWidth") = value
            End Set
        End Property
        Public Property Padding As PaddingInfo
            Get
                Return Effective("Padding", New PaddingInfo(0, 0, 0, 0, 100))
            End Get
            Set(value As PaddingInfo)
                Values("Padding") = value
            End Set
        End Property
        Public Property TextAlignment As TextAlignment
            Get
                Return Effective("TextAlignment", TextAlignment.TopLeft)
            End Get
            Set(value As TextAlignment)
                Values("TextAlignment") = value
            End Set
        End Property
    End Class

    Public Class XRControlStyle
        Inherits XRAppearanceObject
        Public Property Name As String
    End Class

    Public Class XRControlStyleSheet
        Inherits ObjectModel.Collection(Of XRControlStyle)
        Public Sub AddRange(styles As XRControlStyle())
            For Each s In styles : Add(s) : Next
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As XRControlStyle
            Get
                Return Me.FirstOrDefault(Function(s) s.Name = name)
            End Get
        End Property
    End Class

    ''' <summary>Child list of a control, band or report; sets each item's parent.</summary>
    Public Class XRCollection(Of T As XRControl)
        Inherits ObjectModel.Collection(Of T)
        Private ReadOnly owner As XRControl
        Friend Sub New(owner As XRControl)
            Me.owner = owner
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Parent = owner
            MyBase.InsertItem(index, item)
        End Sub
        Public Sub AddRange(items As T())
            For Each i In items : Add(i) : Next
        End Sub
    End Class

    Public Class XRControl
        Inherits XRAppearanceObject

        Public Event BeforePrint As PrintEventHandler

        Public Sub New()
            Controls = New XRCollection(Of XRControl)(Me)
        End Sub

        Public Property Name As String
        Public Property Dpi As Single = 100
        Public Property LocationFloat As PointFloat
        Public Property SizeF As SizeF
        Public Overridable Property Text As String = ""
        Public Property TextFormatString As String
        Public Property Multiline As Boolean
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property KeepTogether As Boolean
        Public Property Visible As Boolean = True
        Public Property RightToLeft As RightToLeft
        Public Property StyleName As String
        Public Property AnchorHorizontal As HorizontalAnchorStyles
        Public Property AnchorVertical As VerticalAnchorStyles
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property DataBindings As New XRBindingCollection
        Public ReadOnly Property Controls As XRCollection(Of XRControl)
        Private parentControl As XRControl
        Public Property Parent As XRControl
            Get
                Return parentControl
            End Get
            Friend Set(value As XRControl)
                parentControl = value
            End Set
        End Property

        Public Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(value As Single)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property
        Public Property WidthF As Single
            Get
                Return SizeF.Width
            End Get
            Set(value As Single)
                SizeF = New SizeF(value, SizeF.Height)
            End Set
        End Property
        Public Property Left As Single
            Get
                Return LocationFloat.X
            End Get
            Set(value As Single)
                LocationFloat = New PointFloat(value, LocationFloat.Y)
            End Set
        End Property
        Public Property Top As Single
            Get
                Return LocationFloat.Y
            End Get
            Set(value As Single)
                LocationFloat = New PointFloat(LocationFloat.X, value)
            End Set
        End Property
        Public Property Width As Single
            Get
                Return WidthF
            End Get
            Set(value As Single)
                WidthF = value
            End Set
        End Property
        Public Property Height As Single
            Get
                Return HeightF
            End Get
            Set(value As Single)
                HeightF = value
            End Set
        End Property
        Public Property Size As Size
            Get
                Return System.Drawing.Size.Round(SizeF)
            End Get
            Set(value As Size)
                SizeF = value
            End Set
        End Property

        ''' <summary>The report this control belongs to (the top of the parent chain).</summary>
        Friend ReadOnly Property RootReport As XtraReport
            Get
                Dim c As XRControl = Me
                While c.Parent IsNot Nothing : c = c.Parent : End While
                Return TryCast(c, XtraReport)
            End Get
        End Property

        Friend Overrides Function Effective(key As String, def As Object) As Object
            Dim v As Object = Nothing
            ' A value set on the control itself wins here whatever StylePriority says. In
            ' DevExpress, a False StylePriority flag lets the named style's value replace the
            ' control's own.
            If Values.TryGetValue(key, v) Then Return v
            If Not String.IsNullOrEmpty(StyleName) AndAlso RootReport IsNot Nothing Then
                Dim st = RootReport.StyleSheet(StyleName)
                If st IsNot Nothing AndAlso st.Values.TryGetValue(key, v) Then Return v
            End If
            If Parent IsNot Nothing Then Return Parent.Effective(key, def)
            Return def
        End Function

        ''' <summary>Raises BeforePrint; False when a handler cancelled printing of this control.</summary>
        Friend Function OnBeforePrint() As Boolean
            Dim e As New PrintEventArgs()
            RaiseEvent BeforePrint(Me, e)
            Return Not e.Cancel
        End Function
    End Class

    Public Class XRFieldEmbeddableControl
        Inherits XRControl
    End Class

    Public Class XRLabel
        Inherits XRFieldEmbeddableControl
        Public Property Summary As XRSummary
    End Class

    Public Class XRPageInfo
        Inherits XRFieldEmbeddableControl
        Public Property PageInfo As PageInfo = PageInfo.NumberOfTotal
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property Sizing As ImageSizeMode
    End Class

    Public Class XRTable
        Inherits XRControl
        Public ReadOnly Property Rows As XRCollection(Of XRTableRow)
        Public Sub New()
            Rows = New XRCollection(Of XRTableRow)(Me)
        End Sub
        Public Sub BeginInit()
        End Sub
        Public Sub EndInit()
        End Sub
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As XRCollection(Of XRTableCell)
        Public Sub New()
            Cells = New XRCollection(Of XRTableCell)(Me)
        End Sub
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class Band
        Inherits XRControl
        Public Property SnapLinePadding As PaddingInfo
        Public Property KeepTogetherWithDetailReports As Boolean
        Public Property LockedInUserDesigner As Boolean
        Public ReadOnly Property SubBands As XRCollection(Of SubBand)
        Public Sub New()
            SubBands = New XRCollection(Of SubBand)(Me)
        End Sub
    End Class

    Public Class SubBand
        Inherits Band
    End Class

    Public Class DetailBand
        Inherits Band
        Public ReadOnly Property SortFields As New List(Of GroupField)
        Public ReadOnly Property HierarchyPrintOptions As New HierarchyPrintOptions
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
        Public ReadOnly Property GroupFields As New List(Of GroupField)
        Public Property Level As Integer
    End Class

    Public Class GroupFooterBand
        Inherits Band
        Public Property Level As Integer
    End Class

    ''' <summary>Bands with their own rows: a report, or a detail report inside one.</summary>
    Public Class XtraReportBase
        Inherits Band
        Public ReadOnly Property Bands As XRCollection(Of Band)
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property DataAdapter As Object
        Public Sub New()
            Bands = New XRCollection(Of Band)(Me)
        End Sub
    End Class

    Public Class DetailReportBand
        Inherits XtraReportBase
        Public Property Level As Integer
    End Class
End Namespace
