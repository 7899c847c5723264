''' <summary>
''' Form that sets only its size and title; when it closes, it re-enables MainMenu's NavPRP06 item.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class PRP06
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Name = "PRP06"
        Me.Text = "[PRP06] โอนข้อมูลบุคคล->บัญชี"
    End Sub

    Private Sub PRP06_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavPRP06.Enabled = True
    End Sub
End Class
