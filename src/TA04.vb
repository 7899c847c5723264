''' <summary>
''' Form that sets only its size and title; when it closes, it re-enables both MainMenu items
''' NavTA04 and NavTA04_1.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class TA04
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Name = "TA04"
        Me.Text = "[TA04] SYNC TIME ATTENDANCE IN MONTH"
    End Sub

    Private Sub TA04_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavTA04.Enabled = True
        My.Forms.MainMenu.NavTA04_1.Enabled = True
    End Sub
End Class
