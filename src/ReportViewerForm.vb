''' <summary>
''' Viewer of one report: asks for the parameters that ReportParameterList names for the report code
''' and the hash does not already hold, then shows the report with the login's database logon.
''' </summary>
Public Class ReportViewerForm
    ''' <summary>
    ''' Set once in the constructor; ShowReport gives it the logon and every parameter value before
    ''' the viewer receives it.
    ''' </summary>
    Private ReadOnly m_Rpt As CrystalDecisions.CrystalReports.Engine.ReportClass
    ''' <summary>
    ''' Caller-supplied values keyed by parameter name; a name found here gets no box, and its value
    ''' is passed untrimmed.
    ''' </summary>
    Private ReadOnly m_Hash As Hashtable
    ' Every parameter of the report, in order; those not in m_Hash have a box named after them.
    Private ReadOnly m_Params As New List(Of String)
    ''' <summary>
    ''' Count of boxes added so far; it places each new box and sizes the panel.
    ''' </summary>
    Private m_Asked As Integer

    Public Sub New(ByVal code As String, ByVal report As CrystalDecisions.CrystalReports.Engine.ReportClass, ByVal hash As Hashtable, ByVal caption As String)
        InitializeComponent()
        Me.Text = caption
        Me.Icon = My.Resources.Printer
        m_Rpt = report
        m_Hash = hash
        ' ReportParameterList holds one line per report code: CODE=NAME1,NAME2,...
        For Each line As String In My.Resources.ReportParameterList.Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            ' A line with no "=" or with more than one is skipped; if the code appears on several
            ' lines, the names from all of them are collected.
            Dim pair() As String = line.Split("="c)
            If pair.Length = 2 AndAlso pair(0).Trim() = code Then
                For Each name As String In pair(1).Split(","c)
                    ' Blank entries, such as those from "A,,B" or a trailing comma, are dropped.
                    If name.Trim() <> "" Then m_Params.Add(name.Trim())
                Next
            End If
        Next
        For Each name As String In m_Params
            If Not m_Hash.ContainsKey(name) Then AddParameterBox(name)
        Next
        ' Two asked parameters give boxes at tops 10 and 40 and a panel 20 + 2 * 30 = 80 high;
        ' with none, the panel is hidden.
        PanelParameters.Height = 20 + m_Asked * 30
        PanelParameters.Visible = m_Asked > 0
    End Sub

    Private Sub AddParameterBox(ByVal name As String)
        Dim top As Integer = 10 + m_Asked * 30
        Dim label As New DevExpress.XtraEditors.LabelControl
        label.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        label.Appearance.Options.UseFont = True
        label.Location = New System.Drawing.Point(12, top + 3)
        label.Size = New System.Drawing.Size(100, 20)
        label.Name = "Lbl" & name
        label.Text = name
        Dim box As New DevExpress.XtraEditors.TextEdit
        box.Location = New System.Drawing.Point(120, top)
        box.Size = New System.Drawing.Size(200, 22)
        ' The box takes the parameter's name because BtnShow_Click and ShowReport find it through
        ' Controls(name).
        box.Name = name
        box.TabIndex = m_Asked
        PanelParameters.Controls.Add(label)
        PanelParameters.Controls.Add(box)
        m_Asked += 1
    End Sub

    Private Sub ReportViewerForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With nothing to ask, the report shows at once; otherwise it waits for BtnShow.
        If m_Asked = 0 Then ShowReport()
    End Sub

    Private Sub BtnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnShow.Click
        For Each name As String In m_Params
            ' The hash test comes first, so a box is looked up only for a parameter that has one;
            ' the first blank box stops the show.
            If Not m_Hash.ContainsKey(name) AndAlso PanelParameters.Controls(name).Text.Trim() = "" Then
                MsgBox("กรุณากรอก " & name)
                PanelParameters.Controls(name).Focus()
                Return
            End If
        Next
        ShowReport()
    End Sub

    Private Sub ShowReport()
        Try
            ' Any exception here or while setting parameters is shown in a message box, and the
            ' viewer's source is left unchanged.
            m_Rpt.SetDatabaseLogon(CFUser, CFPasswd, CFDataSource, CFDatabase)
            For Each name As String In m_Params
                m_Rpt.SetParameterValue(name, If(m_Hash.ContainsKey(name), m_Hash(name), PanelParameters.Controls(name).Text.Trim()))
            Next
            CrystalReportViewer1.ReportSource = m_Rpt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
