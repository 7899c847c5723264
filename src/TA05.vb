''' <summary>
''' Form that sets only its size and title; when it closes, it re-enables MainMenu's NavTA05 item.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class TA05
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Name = "TA05"
        Me.Text = "[TA05] ส่ง/รับ บันทึกการลงเวลาประจำเดือน"
    End Sub

    Private Sub TA05_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavTA05.Enabled = True
    End Sub
End Class
