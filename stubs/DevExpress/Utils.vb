' Stands in for DevExpress.Utils, DevExpress.LookAndFeel and DevExpress.XtraGrid: the appearance
' objects the designers fill, and the few small types the forms name.
Imports System.Collections.ObjectModel

Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    ''' <summary>Font and colours of one part of a control; each applies only while its Use... option is set.</summary>
    Public Class AppearanceObject
        Private ReadOnly _changed As Action
        Private _font As Font
        Private _foreColor As Color
        Private _backColor As Color

        Friend Sub New(Optional changed As Action = Nothing)
            _changed = changed
            Options = New AppearanceOptions(Me)
            TextOptions = New TextOptions(Me)
        End Sub

        Public ReadOnly Property Options As AppearanceOptions
        Public ReadOnly Property TextOptions As TextOptions

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                OnChanged()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                OnChanged()
            End Set
        End Property

        Friend Sub OnChanged()
            If _changed IsNot Nothing Then _changed()
        End Sub

        ''' <summary>The font to draw with: this one when UseFont is set, else the given one.</summary>
        Friend Function FontOr(fallback As Font) As Font
            Return If(Options.UseFont AndAlso _font IsNot Nothing, _font, fallback)
        End Function

        ''' <summary>Puts the font and colours whose Use... option is set on a control.</summary>
        Friend Sub ApplyTo(c As Control)
            If Options.UseFont AndAlso _font IsNot Nothing Then c.Font = _font
            If Options.UseForeColor Then c.ForeColor = _foreColor
            If Options.UseBackColor Then c.BackColor = _backColor
        End Sub
    End Class

    Public Class AppearanceOptions
        Private ReadOnly _owner As AppearanceObject
        Private _useFont, _useForeColor, _useBackColor, _useTextOptions As Boolean

        Friend Sub New(owner As AppearanceObject)
            _owner = owner
        End Sub

        Public Property UseFont As Boolean
            Get
                Return _useFont
            End Get
            Set(value As Boolean)
                _useFont = value
                _owner.OnChanged()
            End Set
        End Property

        Public Property UseForeColor As Boolean
            Get
                Return _useForeColor
            End Get
            Set(value As Boolean)
                _useForeColor = value
                _owner.OnChanged()
            End Set
        End Property

        Public Property UseBackColor As Boolean
            Get
                Return _useBackColor
            End Get
            Set(value As Boolean)
                _useBackColor = value
                _owner.OnChanged()
            End Set
        End Property

        Public Property UseTextOptions As Boolean
            Get
                Return _useTextOptions
            End Get
            Set(value As Boolean)
                _useTextOptions = value
                _owner.OnChanged()
            End Set
        End Property
    End Class

    Public Class TextOptions
        Private ReadOnly _owner As AppearanceObject
        Private _hAlignment As HorzAlignment

        Friend Sub New(owner As AppearanceObject)
            _owner = owner
        End Sub

        Public Property HAlignment As HorzAlignment
            Get
                Return _hAlignment
            End Get
            Set(value As HorzAlignment)
                _hAlignment = value
                _owner.OnChanged()
            End Set
        End Property
    End Class

    ''' <summary>A list with AddRange that tells its owner when items are added.</summary>
    Public Class ItemCollection(Of T)
        Inherits Collection(Of T)
        Private ReadOnly _changed As Action
        Private _adding As Boolean

        Friend Sub New(Optional changed As Action = Nothing)
            _changed = changed
        End Sub

        Public Sub AddRange(items As T())
            _adding = True
            Try
                For Each entry In items
                    Add(entry)
                Next
            Finally
                _adding = False
            End Try
            OnChanged()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub

        Private Sub OnChanged()
            If Not _adding AndAlso _changed IsNot Nothing Then _changed()
        End Sub
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    ''' <summary>Holds the application's skin name; the stand-in draws every control in the plain Windows look.</summary>
    Public Class DefaultLookAndFeel
        Inherits Component
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
    End Class

End Namespace

Namespace DevExpress.XtraGrid

    ''' <summary>The grid control; MainMenu only imports this namespace, so a plain DataGridView stands in.</summary>
    Public Class GridControl
        Inherits DataGridView
    End Class

End Namespace
