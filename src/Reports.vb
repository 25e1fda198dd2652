''' <summary>
''' The report window: its viewer shows the report document it is given.
''' </summary>
Public Class Reports
    Inherits System.Windows.Forms.Form

    Friend WithEvents CrystalReportViewer1 As New CrystalDecisions.Windows.Forms.CrystalReportViewer With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .Name = "CrystalReportViewer1"}

    Public Sub New()
        Me.Name = "Reports"
        Me.Text = "Reports"
        Me.Size = New Size(800, 600)
        Me.Controls.Add(CrystalReportViewer1)
    End Sub
End Class
