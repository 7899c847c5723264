' Stands in for DevExpress.XtraTab: a Windows Forms TabControl and its pages.
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Private _wantedPage As XtraTabPage

        Public Sub New()
            AppearancePage = New PageAppearances(Sub() AppearancePage.Header.ApplyTo(Me))
        End Sub

        ''' <summary>Header styles the tab headers only: the pages keep the font of the control's parent.</summary>
        Public ReadOnly Property AppearancePage As PageAppearances

        ''' <summary>May be set before the page is added (as designers do); it is selected once added.</summary>
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                _wantedPage = value
                If value IsNot Nothing AndAlso TabPages.Contains(value) Then SelectedTab = value
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control Is _wantedPage Then SelectedTab = _wantedPage
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PageAppearances
        Friend Sub New(changed As Action)
            Header = New AppearanceObject(changed)
        End Sub

        Public ReadOnly Property Header As AppearanceObject
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Private _ownFont As Font

        ''' <summary>Unless set, the font of the tab control's parent, not the tab header font.</summary>
        Public Overrides Property Font As Font
            Get
                If _ownFont IsNot Nothing OrElse Parent Is Nothing OrElse Parent.Parent Is Nothing Then Return MyBase.Font
                Return Parent.Parent.Font
            End Get
            Set(value As Font)
                _ownFont = value
                MyBase.Font = value
            End Set
        End Property
    End Class

End Namespace
