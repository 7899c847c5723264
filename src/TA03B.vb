''' <summary>
''' Form that sets only its size and title; when it closes, it re-enables both MainMenu items
''' NavTA03B and NavTA03B2.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class TA03B
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Name = "TA03B"
        Me.Text = "[TA03B]  บันทึกการลงเวลาทั้งเดือน"
    End Sub

    Private Sub TA03B_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavTA03B.Enabled = True
        My.Forms.MainMenu.NavTA03B2.Enabled = True
    End Sub
End Class
