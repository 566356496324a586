' Wraps the BILL1 report so that Crystal Reports' report cache can use it. The cache engine reads
' the three properties to decide whether to keep a copy, whether to share database logons and how
' long to keep it. It calls CreateReport whenever it needs a new report instance.
Option Strict Off
Option Explicit On

Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared


<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedBILL1
    Inherits System.ComponentModel.Component
    Implements ICachedReport

#Region " Constructors & Destructors "
    Public Sub New()
    End Sub
#End Region

    ''' <summary>
    ''' The setter is empty, so this property stays True whatever is assigned to it.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' The timeout is the library's default, and assigning a value has no effect.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)
        End Set
    End Property

    ''' <summary>
    ''' The new report gets this component's Site, so it sits in the same container as the component
    ''' that made it.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements ICachedReport.CreateReport
        Dim tRpt As BILL1 = New BILL1
        tRpt.Site = Me.Site
        Return tRpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing

        ' Simply return null (Nothing in Visual Basic) to
        ' use the default caching code.

        Return key
    End Function
End Class
