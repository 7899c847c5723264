' Main window form whose partial class holds the DevExpress navigation bar controls, groups and
' items as WithEvents fields, plus a login form and SQL connection created per instance. The
' constructor builds the controls through InitializeComponent, and Dispose releases the designer's
' component container before the base form's cleanup.
Imports System.Data.SqlClient
Imports System.DirectoryServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any Handles clause on these items bind automatically whenever the field is
    ''' assigned.
    ''' </summary>
    Friend WithEvents NavBCR03_LOG_REPORT As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl11 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup10 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavPRR03C As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPRR50A As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl18 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup19 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavPRR71 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPRR72 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPRR73 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPRR74 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPRR75 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPRR76 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPER62A As DevExpress.XtraNavBar.NavBarItem

#Region "INITIALIZE VARIABLE"
    ''' <summary>
    ''' Field initializers run before the constructor body, so both objects exist before
    ''' InitializeComponent.
    ''' </summary>
    Dim FormLogin As New LoginForm
    Dim sqlconn As New SqlConnection
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skipped when called from a finalizer or when no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally guarantees base cleanup even if component disposal throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
