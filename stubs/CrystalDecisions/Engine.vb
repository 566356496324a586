' Stand-in for the Crystal Reports runtime (CrystalDecisions.CrystalReports.Engine): a report
' only keeps the rows given to SetDataSource; CrystalReportViewer shows them.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Friend Data As DataTable
        Private ReadOnly definition As New ReportDefinition

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return definition
            End Get
        End Property

        Public Sub SetDataSource(ByVal dataTable As DataTable)
            Data = dataTable
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName() As String
        Public Overridable Property NewGenerator() As Boolean
        Public Overridable Property FullResourceName() As String
    End Class

    Public Class ReportDefinition
        ''' <summary>
        ''' Always empty in this stub, unlike Crystal Reports, which lists the report's sections.
        ''' </summary>
        Public ReadOnly Sections As New List(Of Section)
    End Class

    Public Class Section
    End Class

End Namespace
