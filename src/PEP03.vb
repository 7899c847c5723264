''' <summary>
''' Gives a 360 by 215 client area and, on FormClosed, re-enables the MainMenu item NavPEP03.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class PEP03
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Name = "PEP03"
        Me.Text = "[PEP03] แก้ไขการลงเวลาประจำวัน"
    End Sub

    Private Sub PEP03_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavPEP03.Enabled = True
    End Sub
End Class
