' Stands in for DevExpress.XtraEditors.Repository and DevExpress.XtraEditors.Controls: the
' Properties objects of the editors (each passes its settings on to its editor) and their enums.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        HotFlat
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
    End Enum

    Public Enum PictureSizeMode
        Clip
        Zoom
    End Enum

    Public Enum ButtonPredefines
        Combo
    End Enum

    ''' <summary>A button of a button editor; the combo box draws its own drop-down button.</summary>
    Public Class EditorButton
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Property Kind As ButtonPredefines
    End Class

    Public Class RadioGroupItem
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub

        Public Property Value As Object
        Public Property Description As String
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Settings shared by every editor; Appearance applies to the editor at once.</summary>
    Public MustInherit Class RepositoryItem
        Implements ISupportInitialize

        Friend Sub New(owner As Control)
            Me.Owner = owner
            Appearance = New AppearanceObject(Sub() Appearance.ApplyTo(owner))
        End Sub

        Protected ReadOnly Property Owner As Control
        Public ReadOnly Property Appearance As AppearanceObject
        ''' <summary>
        ''' AppearanceDisabled is never applied here, so a disabled editor keeps its normal look;
        ''' DevExpress draws a disabled editor with it.
        ''' </summary>
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        ''' <summary>
        ''' BorderStyle is only stored and does not change how the editor is drawn, unlike in
        ''' DevExpress.
        ''' </summary>
        Public Property BorderStyle As BorderStyles

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Friend Sub New(owner As TextBox)
            MyBase.New(owner)
        End Sub

        Public Property MaxLength As Integer
            Get
                Return DirectCast(Owner, TextBox).MaxLength
            End Get
            Set(value As Integer)
                ' A MaxLength of 0 or less sets the TextBox limit to 32767, and the getter then
                ' reads back 32767; in DevExpress, 0 means no limit and reads back as 0.
                DirectCast(Owner, TextBox).MaxLength = If(value > 0, value, 32767)
            End Set
        End Property

        Public Property PasswordChar As Char
            Get
                Return DirectCast(Owner, TextBox).PasswordChar
            End Get
            Set(value As Char)
                DirectCast(Owner, TextBox).PasswordChar = value
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return DirectCast(Owner, TextBox).ReadOnly
            End Get
            Set(value As Boolean)
                DirectCast(Owner, TextBox).ReadOnly = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Friend Sub New(owner As CheckBox)
            MyBase.New(owner)
        End Sub

        Public Property Caption As String
            Get
                Return Owner.Text
            End Get
            Set(value As String)
                Owner.Text = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItem
        Private _textEditStyle As TextEditStyles

        Friend Sub New(owner As ComboBox)
            MyBase.New(owner)
        End Sub

        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return DirectCast(Owner, ComboBox).Items
            End Get
        End Property

        Public ReadOnly Property Buttons As New List(Of EditorButton)

        ''' <summary>DisableTextEditor makes the editor a drop-down list.</summary>
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(value As TextEditStyles)
                _textEditStyle = value
                DirectCast(Owner, ComboBox).DropDownStyle = If(value = TextEditStyles.DisableTextEditor, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Friend Sub New(owner As RadioGroup)
            MyBase.New(owner)
            Items = New ItemCollection(Of RadioGroupItem)(AddressOf owner.RebuildItems)
        End Sub

        Public ReadOnly Property Items As ItemCollection(Of RadioGroupItem)
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private _sizeMode As PictureSizeMode

        Friend Sub New(owner As PictureBox)
            MyBase.New(owner)
        End Sub

        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As PictureSizeMode)
                _sizeMode = value
                DirectCast(Owner, PictureBox).SizeMode = If(value = PictureSizeMode.Zoom, PictureBoxSizeMode.Zoom, PictureBoxSizeMode.Normal)
            End Set
        End Property
    End Class

End Namespace
