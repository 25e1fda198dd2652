<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportResults
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.DataSet1 = New VelriRel.DataSet1()
        Me.ParticipantsTableAdapter = New VelriRel.DataSet1TableAdapters.ParticipantsTableAdapter()
        Me.RaceResultsTableAdapter = New VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Size = New System.Drawing.Size(400, 20)
        Me.Label1.Text = "IMPORT RESULTS FROM FILE"
        Me.Button2.Location = New System.Drawing.Point(16, 60)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 30)
        Me.Button2.Text = "Select Results File"
        Me.Button1.Location = New System.Drawing.Point(190, 60)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 30)
        Me.Button1.Text = "Menu"
        Me.OpenFileDialog1.Filter = "Results Files (*.dat;*.csv)|*.dat;*.csv|All Files|*.*"
        Me.ClientSize = New System.Drawing.Size(440, 110)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Button2, Me.Button1})
        Me.Name = "ImportResults"
        Me.Text = "Import Results"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents DataSet1 As VelriRel.DataSet1
    Friend WithEvents ParticipantsTableAdapter As VelriRel.DataSet1TableAdapters.ParticipantsTableAdapter
    Friend WithEvents RaceResultsTableAdapter As VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
