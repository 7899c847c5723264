''' <summary>
''' Sets the form's size and title, and on close re-enables its main-menu link so it can reopen.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class HOLIDAY
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Name = "HOLIDAY"
        Me.Text = "[HOLIDAY] แฟ้มวันหยุดราชการ วันหยุดตามประเพณี"
    End Sub

    Private Sub HOLIDAY_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavHOLIDAY.Enabled = True
    End Sub
End Class
