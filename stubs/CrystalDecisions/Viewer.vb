' Stands in for Crystal Reports' viewer control (CrystalDecisions.Windows.Forms.CrystalReportViewer).
' Instead of rendering, it lists which report it was given, the database logon (never the password)
' and each parameter with its value, in a read-only text box that fills it; Text holds the same.
Namespace CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits Control
        Private ReadOnly m_Box As New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill, .ScrollBars = ScrollBars.Both}
        Private m_Source As Object

        Public Sub New()
            Controls.Add(m_Box)
        End Sub

        Public Property ReportSource() As Object
            Get
                Return m_Source
            End Get
            Set(ByVal value As Object)
                Dim lines As New List(Of String)
                Dim doc As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If doc IsNot Nothing Then
                    doc.EnsureLoaded()
                    Dim rc As CrystalDecisions.CrystalReports.Engine.ReportClass = TryCast(doc, CrystalDecisions.CrystalReports.Engine.ReportClass)
                    lines.Add("Report: " & If(rc Is Nothing, doc.GetType().Name, rc.ResourceName))
                    lines.Add("Server: " & doc.LogonServer)
                    lines.Add("Database: " & doc.LogonDatabase)
                    lines.Add("User: " & doc.LogonUser)
                    For Each field As CrystalDecisions.Shared.IParameterField In doc.DataDefinition.ParameterFields
                        lines.Add(field.Name & " = " & Convert.ToString(field.Value))
                    Next
                ElseIf value IsNot Nothing Then
                    lines.Add("Report: " & value.ToString())
                End If
                m_Source = value
                Text = String.Join(Environment.NewLine, lines)
                m_Box.Text = Text
            End Set
        End Property
    End Class
End Namespace
