''' <summary>
''' Form that sets only its size and title; when it closes, it re-enables MainMenu's NavTA02 item.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class TA02
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Name = "TA02"
        Me.Text = "[TA02] SYNC TIME ATTENDANCE"
    End Sub

    Private Sub TA02_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavTA02.Enabled = True
    End Sub
End Class
