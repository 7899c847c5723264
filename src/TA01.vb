''' <summary>
''' Form that sets only its size and title; when it closes, it re-enables MainMenu's NavTA01 item.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class TA01
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Name = "TA01"
        Me.Text = "[TA01] บันทึกการลงเวลาประจำวัน"
    End Sub

    Private Sub TA01_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavTA01.Enabled = True
    End Sub
End Class
