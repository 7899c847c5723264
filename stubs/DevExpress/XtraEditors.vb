' Stands in for DevExpress.XtraEditors: each editor is the matching Windows Forms control, with the
' Properties, Appearance and EditValue members the forms set and read.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Friend Module EditorKeys
        ''' <summary>Enter moves the focus on to the next control when the editor asks for it.</summary>
        Friend Sub MoveOnEnter(editor As Control, e As KeyEventArgs, enabled As Boolean)
            If Not enabled OrElse e.KeyCode <> Keys.Enter Then Return
            e.SuppressKeyPress = True
            Dim form = editor.FindForm()
            If form IsNot Nothing Then form.SelectNextControl(editor, True, True, True, True)
        End Sub
    End Module

    Public Class LabelControl
        Inherits Label

        Public Sub New()
            AutoSize = True
            Appearance = New AppearanceObject(AddressOf ApplyAppearance)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject

        Private Sub ApplyAppearance()
            Appearance.ApplyTo(Me)
            If Appearance.Options.UseTextOptions Then
                Select Case Appearance.TextOptions.HAlignment
                    Case HorzAlignment.Center : TextAlign = ContentAlignment.MiddleCenter
                    Case HorzAlignment.Far : TextAlign = ContentAlignment.MiddleRight
                    Case Else : TextAlign = ContentAlignment.MiddleLeft
                End Select
            End If
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button

        Public Sub New()
            Appearance = New AppearanceObject(Sub() Appearance.ApplyTo(Me))
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        ''' <summary>
        ''' ButtonStyle is only stored, so the button keeps the plain Windows look; in DevExpress it
        ''' sets how the button's border is drawn.
        ''' </summary>
        Public Property ButtonStyle As BorderStyles
    End Class

    Public Class TextEdit
        Inherits TextBox

        Public Sub New()
            Properties = New RepositoryItemTextEdit(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemTextEdit
        Public Property EnterMoveNextControl As Boolean

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            MoveOnEnter(Me, e, EnterMoveNextControl)
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public Sub New()
            Properties = New RepositoryItemCheckEdit(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
    End Class

    Public Class ComboBoxEdit
        Inherits ComboBox
        Private _editValue As Object
        Private _syncing As Boolean

        Public Sub New()
            Properties = New RepositoryItemComboBox(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemComboBox
        Public Property EnterMoveNextControl As Boolean

        ''' <summary>The chosen value: selects the matching item, or stays as it is when none matches yet.</summary>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                _editValue = value
                _syncing = True
                Try
                    Dim index = FindStringExact(Convert.ToString(value))
                    ' When the box is a drop-down list and no item matches, SelectedIndex becomes
                    ' -1, so the box shows nothing while EditValue keeps the value; a DevExpress
                    ' ComboBoxEdit still shows a value that is not among its items.
                    ' FindStringExact also ignores case, so the value "abc" selects an item "ABC"
                    ' while EditValue stays "abc".
                    If index >= 0 OrElse DropDownStyle = ComboBoxStyle.DropDownList Then
                        SelectedIndex = index
                    Else
                        Text = Convert.ToString(value)
                    End If
                Finally
                    _syncing = False
                End Try
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If Not _syncing AndAlso SelectedIndex >= 0 Then _editValue = SelectedItem
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _syncing AndAlso DropDownStyle <> ComboBoxStyle.DropDownList Then _editValue = Text
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            MoveOnEnter(Me, e, EnterMoveNextControl)
        End Sub
    End Class

    ''' <summary>
    ''' One radio button per item of Properties.Items, in equal columns across as many rows as the
    ''' height holds; EditValue is the checked item's Value.
    ''' </summary>
    Public Class RadioGroup
        Inherits Panel
        Private _editValue As Object
        Private _selectedIndex As Integer = -1
        Private _syncing As Boolean

        Public Sub New()
            Properties = New RepositoryItemRadioGroup(Me)
            BorderStyle = BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property Properties As RepositoryItemRadioGroup

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                _editValue = value
                _selectedIndex = -1
                For i = 0 To Properties.Items.Count - 1
                    If Convert.ToString(Properties.Items(i).Value) = Convert.ToString(value) Then _selectedIndex = i : Exit For
                Next
                ShowSelection()
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Properties.Items.Count Then value = -1
                _selectedIndex = value
                _editValue = If(value < 0, Nothing, Properties.Items(value).Value)
                ShowSelection()
            End Set
        End Property

        Friend Sub RebuildItems()
            For Each old In Controls.OfType(Of RadioButton)().ToList()
                old.Dispose()
            Next
            For Each item In Properties.Items
                Dim button As New RadioButton With {.Text = item.Description}
                AddHandler button.CheckedChanged, AddressOf ButtonCheckedChanged
                Controls.Add(button)
            Next
            EditValue = _editValue
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim count = Controls.Count
            If count = 0 Then Return
            Dim area = ClientRectangle
            Dim rows = Math.Max(1, Math.Min(count, area.Height \ (Font.Height + 8)))
            Dim columns = (count + rows - 1) \ rows
            For i = 0 To count - 1
                Controls(i).SetBounds(4 + (i Mod columns) * (area.Width - 4) \ columns, (i \ columns) * area.Height \ rows,
                                      (area.Width - 4) \ columns, area.Height \ rows)
            Next
        End Sub

        Private Sub ShowSelection()
            _syncing = True
            Try
                For i = 0 To Controls.Count - 1
                    DirectCast(Controls(i), RadioButton).Checked = (i = _selectedIndex)
                Next
            Finally
                _syncing = False
            End Try
        End Sub

        Private Sub ButtonCheckedChanged(sender As Object, e As EventArgs)
            Dim button = DirectCast(sender, RadioButton)
            If _syncing OrElse Not button.Checked Then Return
            _selectedIndex = Controls.IndexOf(button)
            _editValue = Properties.Items(_selectedIndex).Value
        End Sub
    End Class

    ''' <summary>A bordered panel whose caption bar shows Text (hidden when ShowCaption is False).</summary>
    Public Class GroupControl
        Inherits Panel
        Implements ISupportInitialize
        Private _showCaption As Boolean = True

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            AppearanceCaption = New AppearanceObject(AddressOf CaptionChanged)
            CaptionChanged()
        End Sub

        Public ReadOnly Property AppearanceCaption As AppearanceObject

        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value
                CaptionChanged()
            End Set
        End Property

        Private Function CaptionHeight() As Integer
            Return If(_showCaption, AppearanceCaption.FontOr(Font).Height + 6, 0)
        End Function

        Private Sub CaptionChanged()
            Padding = New Padding(2, CaptionHeight() + 2, 2, 2)
            Invalidate()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            CaptionChanged()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            If Not _showCaption Then Return
            Dim h = CaptionHeight()
            e.Graphics.FillRectangle(SystemBrushes.ControlLight, 1, 1, Width - 2, h - 1)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, h, Width, h)
            Dim fore = If(AppearanceCaption.Options.UseForeColor, AppearanceCaption.ForeColor, ForeColor)
            TextRenderer.DrawText(e.Graphics, Text, AppearanceCaption.FontOr(Font), New Rectangle(6, 1, Width - 12, h - 1), fore,
                                  TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Shows EditValue, an Image, as sized by Properties.SizeMode.</summary>
    Public Class PictureEdit
        Inherits PictureBox
        Private _editValue As Object

        Public Sub New()
            Properties = New RepositoryItemPictureEdit(Me)
            BorderStyle = BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                _editValue = value
                ' Only an Image is shown. Any other value, such as image bytes, which a DevExpress
                ' PictureEdit also accepts and decodes, leaves the picture empty.
                Image = TryCast(value, Drawing.Image)
            End Set
        End Property
    End Class

End Namespace
