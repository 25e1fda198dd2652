<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Menu
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.RaceEvaluationButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'RaceEvaluationButton
        '
        Me.RaceEvaluationButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RaceEvaluationButton.Location = New System.Drawing.Point(20, 20)
        Me.RaceEvaluationButton.Name = "RaceEvaluationButton"
        Me.RaceEvaluationButton.Size = New System.Drawing.Size(200, 40)
        Me.RaceEvaluationButton.Text = "Race Evaluation"
        '
        'Menu
        '
        Me.ClientSize = New System.Drawing.Size(240, 80)
        Me.Controls.Add(Me.RaceEvaluationButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Menu"
        Me.Text = "Menu"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents RaceEvaluationButton As System.Windows.Forms.Button
End Class
