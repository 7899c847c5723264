''' <summary>
''' Form that sets only its size and title; when it closes, it re-enables MainMenu's NavTA03 item.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class TA03
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Name = "TA03"
        Me.Text = "[TA03] AUTOMATIC REGISTER TIME ATTENDANCE"
    End Sub

    Private Sub TA03_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavTA03.Enabled = True
    End Sub
End Class
