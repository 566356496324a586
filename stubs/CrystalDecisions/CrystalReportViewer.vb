' Stand-in for the Crystal Reports runtime (CrystalDecisions.Windows.Forms): the viewer shows the
' data rows of its report in a grid.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly grid As New DataGridView
        Private source As Object

        Public Property ActiveViewIndex() As Integer
        Public Property DisplayGroupTree() As Boolean
        Public Property EnableDrillDown() As Boolean

        Public Sub New()
            grid.Dock = DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            Controls.Add(grid)
        End Sub

        Public Property ReportSource() As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                grid.DataSource = TryCast(value, ReportDocument)?.Data
            End Set
        End Property
    End Class

End Namespace
