' Wraps an embedded Crystal Reports layout with group sections in a typed report class and pairs
' it with a component that a report source can use to create and cache that report. The report
' class gives both a short and a namespace-qualified resource name, turns on the newer report
' generator, and exposes twelve sections and three parameters by position. The cached wrapper
' returns fixed cache settings and builds a new report, carrying over its own Site, on each
' CreateReport call. Its setters are empty, so none of these settings can be changed by
' assignment.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource

Public Class BCR03_LOG_Report
    Inherits ReportClass
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The getter always returns this file name, because the setter ignores any value assigned to
    ''' it.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "BCR03_LOG_Report.rpt"
        End Get
        Set
            '''''''''''' DO NOTHING!!! DO NOT CHANGE!!!!!!!!
        End Set
    End Property
    
    ''' <summary>
    ''' Always reports true; the empty setter means a caller's assignment is lost without an error.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
          'Do not modify the contents of this property getter.  To enable or disable
          'the HasRecords API or enhanced paging functionality, use the Cross-Tab 
          'and Tools | Options | Reports | Crystal Reports menus in the Visual Studio IDE.
          'Learn more: http://go.businessobjects.com/vsnethasrecordsapi
          '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            
        End Set
    End Property
    
    ''' <summary>
    ''' Gives the resource name with its namespace prefix, which is the full name the embedded .rpt
    ''' has in the assembly; this name has to change if the root namespace or the file name changes.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "TorteTix.BCR03_LOG_Report.rpt"
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' Designer attributes keep each accessor out of the property grid and out of generated
    ''' serialization code.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property TSection10() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are fetched by index 0 through 11, in the order stored in the report
            ' definition; inserting or moving a section in the .rpt shifts every later index.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property TSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property TSection7() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property GroupHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Two group headers sit at indexes 3 and 4 and their three group footers at 6 to 8;
            ' the numbers in the names do not follow index order, so look up the index rather than
            ' the name when mapping a section.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property TSection9() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property GroupFooterSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property GroupFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The report footer comes after all group footers, at index 9; the final two sections
            ' follow at 10 and 11.
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property TSection11() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property TSection8() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(11)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_BDATE() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameters are also taken by index: 0 for BDATE, 1 for EDATE and 2 for EMP_BR.
            ' Adding a parameter earlier in the .rpt would shift these.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_EDATE() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property Parameter_EMP_BR() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
End Class

''' <summary>
''' ICachedReport lets a report source decide whether to cache this report, for how long and how to
''' create a fresh copy.
''' </summary>
<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedBCR03_LOG_Report
    Inherits Component
    Implements ICachedReport
    
    ''' <summary>
    ''' Caching is always on; the empty setter ignores any attempt to turn it off.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' Returns false, so cached instances do not share database logon details.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the library's default timeout constant; the setter discards assignments, so the timeout
    ''' cannot be overridden here.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
    
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As BCR03_LOG_Report = New BCR03_LOG_Report
        ' The new report takes this component's Site, so it can reach the same container services.
        rpt.Site = Me.Site
        Return rpt
    End Function
    
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' Returns Nothing for every request, so no customized cache key is ever supplied.
        Dim key As String = Nothing
        Return key
    End Function
End Class
