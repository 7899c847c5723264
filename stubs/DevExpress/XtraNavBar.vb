' Stands in for DevExpress.XtraNavBar: a scrolling panel that shows each group's caption as a
' header and under it one link button per item link; clicking an enabled link raises LinkClicked.
Imports DevExpress.Utils

Namespace DevExpress.XtraNavBar

    Public Enum NavBarDragDrop
        None
    End Enum

    Public Class NavBarLinkEventArgs
        Inherits EventArgs

        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub

        Public ReadOnly Property Link As NavBarItemLink
    End Class

    Public Class NavBarItem
        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visible As Boolean = True

        Public Event LinkClicked As EventHandler(Of NavBarLinkEventArgs)
        ''' <summary>Raised when Caption, Enabled, Visible or Appearance change, so the links follow at once.</summary>
        Friend Event Changed As Action

        Public Sub New()
            Appearance = New AppearanceObject(Sub() RaiseEvent Changed())
        End Sub

        Public Property Name As String
        Public ReadOnly Property Appearance As AppearanceObject

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                RaiseEvent Changed()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                RaiseEvent Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                RaiseEvent Changed()
            End Set
        End Property

        Friend Sub OnLinkClicked(link As NavBarItemLink)
            If _enabled Then RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(link))
        End Sub
    End Class

    Public Class NavBarItemLink
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As NavBarItem
    End Class

    Public Class NavBarGroup
        Private _caption As String = ""
        Private _expanded As Boolean = True
        Private _visible As Boolean = True

        Public Sub New()
            ItemLinks = New ItemCollection(Of NavBarItemLink)(AddressOf OnChanged)
        End Sub

        Friend Property NavBar As NavBarControl
        Public Property Name As String
        Public ReadOnly Property ItemLinks As ItemCollection(Of NavBarItemLink)

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                OnChanged()
            End Set
        End Property

        ''' <summary>A collapsed group shows its header only.</summary>
        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value
                OnChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                OnChanged()
            End Set
        End Property

        Private Sub OnChanged()
            If NavBar IsNot Nothing Then NavBar.Rebuild()
        End Sub
    End Class

    Public Class NavBarAppearances
        Friend Sub New(changed As Action)
            GroupHeader = New AppearanceObject(changed)
            Item = New AppearanceObject(changed)
            ' Only GroupHeader and Item changes rebuild the bar. ItemPressed and
            ' NavigationPaneHeader are never used, and only the font of ItemHotTracked is used;
            ' DevExpress draws with all of them.
            ItemHotTracked = New AppearanceObject()
            ItemPressed = New AppearanceObject()
            NavigationPaneHeader = New AppearanceObject()
        End Sub

        Public ReadOnly Property GroupHeader As AppearanceObject
        Public ReadOnly Property Item As AppearanceObject
        Public ReadOnly Property ItemHotTracked As AppearanceObject
        Public ReadOnly Property ItemPressed As AppearanceObject
        Public ReadOnly Property NavigationPaneHeader As AppearanceObject
    End Class

    ''' <summary>
    ''' Lays out, top-down, a header label per visible group (Tag = the group) and, under an
    ''' expanded group, a link Button per item link (Tag = the item); what does not fit scrolls.
    ''' </summary>
    Public Class NavBarControl
        Inherits FlowLayoutPanel
        Implements ISupportInitialize
        Private _initializing As Boolean

        Public Sub New()
            Groups = New ItemCollection(Of NavBarGroup)(AddressOf Rebuild)
            Items = New ItemCollection(Of NavBarItem)()
            Appearance = New NavBarAppearances(AddressOf Rebuild)
            FlowDirection = FlowDirection.TopDown
            WrapContents = False
            AutoScroll = True
            BorderStyle = BorderStyle.FixedSingle
            BackColor = Color.White
        End Sub

        Public ReadOnly Property Groups As ItemCollection(Of NavBarGroup)
        Public ReadOnly Property Items As ItemCollection(Of NavBarItem)
        Public ReadOnly Property Appearance As NavBarAppearances
        ''' <summary>
        ''' ActiveGroup is only stored and changes nothing on screen, unlike in DevExpress.
        ''' </summary>
        Public Property ActiveGroup As NavBarGroup
        Public Property DragDropFlags As NavBarDragDrop

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Rebuild()
        End Sub

        Friend Sub Rebuild()
            If _initializing Then Return
            SuspendLayout()
            For Each old In Controls.Cast(Of Control)().ToList()
                old.Dispose()
            Next
            For Each group In Groups
                group.NavBar = Me
                If Not group.Visible Then Continue For
                ' The header takes only the GroupHeader font, and its colours are fixed, so
                ' GroupHeader's colour options have no effect. Clicking the header does not
                ' collapse the group as a DevExpress group header does.
                Dim header As New Label With {
                    .Text = group.Caption, .Tag = group, .AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft,
                    .Font = Appearance.GroupHeader.FontOr(Font), .BackColor = Color.FromArgb(221, 230, 243),
                    .ForeColor = Color.FromArgb(21, 66, 139), .Margin = New Padding(0, 0, 0, 2)}
                header.Height = header.Font.Height + 8
                Controls.Add(header)
                If group.Expanded Then
                    For Each link In group.ItemLinks
                        Controls.Add(New NavLinkButton(link, Me))
                    Next
                End If
            Next
            FitWidths()
            ResumeLayout()
        End Sub

        ''' <summary>Headers span the width and links end within it, so only the height scrolls.</summary>
        Private Sub FitWidths()
            For Each c As Control In Controls
                Dim link = TryCast(c, NavLinkButton)
                If link Is Nothing Then c.Width = LinkAreaWidth Else link.FitWidth()
            Next
        End Sub

        ''' <summary>The client width less a shown vertical scroll bar (Mono keeps it inside ClientSize).</summary>
        Friend ReadOnly Property LinkAreaWidth As Integer
            Get
                Return ClientSize.Width - If(VerticalScroll.Visible, SystemInformation.VerticalScrollBarWidth, 0)
            End Get
        End Property

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            FitWidths()
            MyBase.OnLayout(e)
            FitWidths()
        End Sub
    End Class

    ''' <summary>A Button drawn as a link (text only, in the hot-tracked font while the mouse is over it) that follows its item.</summary>
    Friend Class NavLinkButton
        Inherits Button
        Private ReadOnly _link As NavBarItemLink
        Private ReadOnly _navBar As NavBarControl
        Private _hot As Boolean

        Public Sub New(link As NavBarItemLink, navBar As NavBarControl)
            _link = link
            _navBar = navBar
            Tag = link.Item
            FlatStyle = FlatStyle.Flat
            FlatAppearance.BorderSize = 0
            ' The link colour is fixed, so the ForeColor of the item's appearance or of the bar's
            ' Item appearance is ignored; only their fonts apply, through FollowItem.
            ForeColor = Color.FromArgb(0, 70, 170)
            Cursor = Cursors.Hand
            Margin = New Padding(14, 0, 2, 2)
            AddHandler link.Item.Changed, AddressOf FollowItem
            FollowItem()
        End Sub

        Private Sub FollowItem()
            Dim item = _link.Item
            Text = item.Caption
            Enabled = item.Enabled
            Visible = item.Visible
            Font = item.Appearance.FontOr(_navBar.Appearance.Item.FontOr(_navBar.Font))
            Height = Font.Height + 6
            FitWidth()
        End Sub

        Friend Sub FitWidth()
            Width = Math.Max(20, Math.Min(TextRenderer.MeasureText(Text, Font).Width + 8, _navBar.LinkAreaWidth - Margin.Horizontal))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(_navBar.BackColor)
            Dim textFont = If(_hot AndAlso Enabled, _navBar.Appearance.ItemHotTracked.FontOr(Font), Font)
            TextRenderer.DrawText(e.Graphics, Text, textFont, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis)
            If Focused AndAlso ShowFocusCues Then ControlPaint.DrawFocusRectangle(e.Graphics, ClientRectangle)
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            _hot = True
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            _hot = False
            Invalidate()
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            _link.Item.OnLinkClicked(_link)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then RemoveHandler _link.Item.Changed, AddressOf FollowItem
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
