''' <summary>
''' Form that sets only its size and title; when it closes, it re-enables MainMenu's NavPRP02 item.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class PRP02
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Name = "PRP02"
        Me.Text = "[PRP02] กรอกลาหยุด ล่วงเวลา เงินหัก"
    End Sub

    Private Sub PRP02_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavPRP02.Enabled = True
    End Sub
End Class
