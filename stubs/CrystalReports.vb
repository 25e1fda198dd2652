' Stand-in for Crystal Reports, a report renderer that cannot run here: a report document keeps
' the data it is given, and the viewer that the Reports window hosts shows that data in a grid.
Namespace Global.CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Implements IDisposable

        Public Property DataSource As Object

        Public Sub SetDataSource(ByVal data As Object)
            DataSource = data
        End Sub

        Public Sub Close()
            DataSource = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class
End Namespace

Namespace Global.CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.DataGridView

        Private Report As CrystalDecisions.CrystalReports.Engine.ReportDocument

        Public Property ReportSource As Object
            Get
                Return Report
            End Get
            Set(ByVal value As Object)
                Report = value
                DataSource = If(Report Is Nothing, Nothing, Report.DataSource)
            End Set
        End Property
    End Class
End Namespace
