' Stand-in for DevExpress (editor "Properties" objects and editor buttons), written from the HR callers.

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Office2003
        HotFlat
    End Enum

    Public Enum ButtonPredefines
        Glyph
        Combo
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
    End Enum

    Public Enum CameraMenuItemVisibility
        [Auto]
        Always
        Never
    End Enum

    Public Class EditorButton
        Public Property Kind As ButtonPredefines

        Public Sub New()
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

    Public Class RadioGroupItem
        Public Property Value As Object
        Public Property Description As String

        Public Sub New()
        End Sub

        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls.StepProgressBar

    Public Enum ProgressMode
        SingleStep
        Items
    End Enum

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>An editor's settings. Owner is the editor; Changed asks it to take them up again.</summary>
    Public Class RepositoryItem
        Implements System.ComponentModel.ISupportInitialize
        Friend Owner As Control
        Friend Changed As Action
        Private _readOnly As Boolean

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public Property BorderStyle As Controls.BorderStyles
        Public Property AutoHeight As Boolean = True

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                Changed?.Invoke()
            End Set
        End Property

        Friend Sub Attach(owner As Control, changed As Action)
            Me.Owner = owner
            Me.Changed = changed
            Appearance.Target = owner
        End Sub

        ''' <summary>
        ''' Empty here, so the setters below call Changed even during initialization; DevExpress's
        ''' RepositoryItem holds property-change notification until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Changed?.Invoke()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _maxLength As Integer

        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                Changed?.Invoke()
            End Set
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property Buttons As New DevExpress.Utils.OwnedCollection(Of Controls.EditorButton)(Nothing)
        Public Property TextEditStyle As Controls.TextEditStyles
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
    End Class

    Public Class RepositoryItemColorEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemButtonEdit
    End Class

    ''' <summary>The list a LookUpEdit shows: rows of DataSource, DisplayMember shown, ValueMember given back.</summary>
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit
        Private _dataSource As Object
        Private _display, _value As String

        Public Property PopupFilterMode As PopupFilterMode
        Public Property PopupWidthMode As PopupWidthMode
        Public Property ShowHeader As Boolean = True

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Changed?.Invoke()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _display
            End Get
            Set(value As String)
                _display = value
                Changed?.Invoke()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _value
            End Get
            Set(value As String)
                _value = value
                Changed?.Invoke()
            End Set
        End Property
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Public Property ShowCameraMenuItem As Controls.CameraMenuItemVisibility
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public ReadOnly Property Items As New DevExpress.Utils.OwnedCollection(Of Controls.RadioGroupItem)(Sub() Changed?.Invoke())
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Public Property Caption As String
            Get
                ' With no Owner, a caption that is set is lost and Nothing is read back in this
                ' stub, unlike DevExpress's RepositoryItemCheckEdit, which keeps its caption on
                ' the item itself.
                Return Owner?.Text
            End Get
            Set(value As String)
                If Owner IsNot Nothing Then Owner.Text = value
            End Set
        End Property
    End Class

End Namespace
