' Stands in for Crystal Reports' report engine (CrystalDecisions.CrystalReports.Engine). A report
' checks that its embedded .rpt is there and keeps the logon and parameter values it is given; it
' reads no design, connects to no database and renders nothing.
Namespace CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Inherits Component
        Private ReadOnly m_Definition As New ReportDefinition
        Private ReadOnly m_Data As New DataDefinition
        Private m_Loaded As Boolean
        Friend LogonUser, LogonServer, LogonDatabase As String

        ' Reads the report's design; a document without one has nothing to read.
        Protected Overridable Sub LoadReport()
        End Sub

        Friend Sub EnsureLoaded()
            If m_Loaded Then Return
            LoadReport()
            m_Loaded = True
        End Sub

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                EnsureLoaded()
                Return m_Definition
            End Get
        End Property

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                EnsureLoaded()
                Return m_Data
            End Get
        End Property

        ' The password is taken but neither kept nor shown: this stand-in never connects.
        Public Sub SetDatabaseLogon(ByVal user As String, ByVal password As String, ByVal server As String, ByVal database As String)
            EnsureLoaded()
            LogonUser = user
            LogonServer = server
            LogonDatabase = database
        End Sub

        ' A blank .rpt declares no parameters, so a name set for the first time becomes one.
        Public Sub SetParameterValue(ByVal name As String, ByVal value As Object)
            EnsureLoaded()
            Dim field As ParameterFieldDefinition = m_Data.ParameterFields.Find(Function(f) String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase))
            If field Is Nothing Then
                field = New ParameterFieldDefinition(name)
                m_Data.ParameterFields.Add(field)
            End If
            field.Value = value
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
        Private m_ResourceName, m_FullResourceName As String
        Private m_NewGenerator As Boolean

        Public Overridable Property ResourceName() As String
            Get
                Return m_ResourceName
            End Get
            Set(ByVal value As String)
                m_ResourceName = value
            End Set
        End Property

        Public Overridable Property FullResourceName() As String
            Get
                If m_FullResourceName IsNot Nothing Then Return m_FullResourceName
                Dim ns As String = Me.GetType().Namespace
                Return If(String.IsNullOrEmpty(ns), ResourceName, ns & "." & ResourceName)
            End Get
            Set(ByVal value As String)
                m_FullResourceName = value
            End Set
        End Property

        Public Overridable Property NewGenerator() As Boolean
            Get
                Return m_NewGenerator
            End Get
            Set(ByVal value As Boolean)
                m_NewGenerator = value
            End Set
        End Property

        ' The .rpt is embedded in the assembly of the report class itself.
        Protected Overrides Sub LoadReport()
            Dim name As String = FullResourceName
            Using stream As IO.Stream = Me.GetType().Assembly.GetManifestResourceStream(name)
                If stream Is Nothing Then Throw New InvalidOperationException("Load report failed: the report " & name & " could not be loaded (no such embedded resource).")
            End Using
        End Sub
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections() As New List(Of Section)
    End Class

    Public Class Section
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields() As New List(Of ParameterFieldDefinition)
    End Class

    Public Class ParameterFieldDefinition
        Implements CrystalDecisions.Shared.IParameterField
        Private ReadOnly m_Name As String
        Private m_Value As Object

        Friend Sub New(ByVal name As String)
            m_Name = name
        End Sub

        Public ReadOnly Property Name() As String Implements CrystalDecisions.Shared.IParameterField.Name
            Get
                Return m_Name
            End Get
        End Property

        Public Property Value() As Object Implements CrystalDecisions.Shared.IParameterField.Value
            Get
                Return m_Value
            End Get
            Friend Set(ByVal value As Object)
                m_Value = value
            End Set
        End Property
    End Class
End Namespace
