''' <summary>
''' Sets the form's size and title, and on close re-enables its main-menu link so it can reopen.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class BCR03_EDIT
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(360, 215)
        Me.Name = "BCR03_EDIT"
        Me.Text = "[BCR03_EDIT] แก้ไขบันทึกการลงเวลาประจำเดือน"
    End Sub

    Private Sub BCR03_EDIT_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavBCR03_EDIT.Enabled = True
    End Sub
End Class
