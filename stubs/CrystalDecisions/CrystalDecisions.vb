' Stand-in for SAP Crystal Reports, which no package registry serves. It holds only the members
' that FormREPORT.vb and FormREPORT.Designer.vb use, so that the report window builds and opens;
' it renders no report.

Namespace CrystalDecisions.Shared

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class Section
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New System.Collections.Generic.List(Of Section)
    End Class

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Public ReadOnly Property ReportDefinition As New ReportDefinition
    End Class

    Public MustInherit Class ReportClass
        Inherits ReportDocument

        Public MustOverride Property ResourceName As String
        Public MustOverride Property NewGenerator As Boolean
        Public MustOverride Property FullResourceName As String
    End Class

End Namespace

Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As System.TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As System.TimeSpan = System.TimeSpan.FromHours(6)
    End Class

End Namespace

Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None
        GroupTree
        ParameterPanel
    End Enum

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.Control

        ''' <summary>
        ''' Setting a report source here only stores the value and draws nothing, whereas the
        ''' Crystal Reports viewer loads and displays the report it is given.
        ''' </summary>
        Public Property ReportSource As Object
        Public Property ActiveViewIndex As Integer
        Public Property ToolPanelView As ToolPanelViewType
        Public Property BorderStyle As System.Windows.Forms.BorderStyle
    End Class

End Namespace
