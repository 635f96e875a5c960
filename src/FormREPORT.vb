''' <summary>
''' Shows a Crystal Reports report in a form and defines the report types behind it. On load the
''' form builds a new CrystalReport1 and hands it to the viewer, which renders it. CrystalReport1
''' binds to a report layout through fixed resource names and exposes its first five sections by
''' position. CachedCrystalReport1 wraps the same report for cache-aware hosts, producing a new
''' CrystalReport1 on each CreateReport call while reporting fixed cache settings. Every property
''' setter here discards its value, so changing these settings means editing the getters.
''' </summary>
Public Class FormREPORT
    Private Sub FormREPORT_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A new report object is built on each Load, so each display starts from the layout rather
        ' than from state left by an earlier one.
        Dim rpt As New CrystalReport1()

        CrystalReportViewer1.ReportSource = rpt


    End Sub
End Class

Public Class CrystalReport1

    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' Short name of the embedded layout; FullResourceName below gives the same name with a
            ' namespace prefix.
            Return "CrystalReport1.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "WindowsApp1.CrystalReport1.rpt"
        End Get
        Set(value As String)
            ' Do nothing
        End Set
    End Property

    <System.ComponentModel.Browsable(False),
          System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section1 As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are fetched by zero-based position, so Section1 through Section5 map to
            ' indexes 0 to 4 and assume the layout has at least five sections in that order.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(False),
          System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section2 As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <System.ComponentModel.Browsable(False),
          System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section3 As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <System.ComponentModel.Browsable(False),
          System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section4 As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <System.ComponentModel.Browsable(False),
          System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section5 As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

End Class

<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedCrystalReport1
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    Public Overridable Property IsCacheable As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(value As Boolean)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Fixed at False whatever a caller assigns.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' Uses the library's default timeout constant rather than a value of its own.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(value As System.TimeSpan)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Builds a separate report on every call instead of returning a shared instance.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As CrystalReport1 = New CrystalReport1
        ' Copying Site gives the new report the same container as this component.
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Supplies no custom key for any request; the request argument is never read.
        Return Nothing
    End Function
End Class
