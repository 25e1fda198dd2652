<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchMembers
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.FindButton = New System.Windows.Forms.Button()
        Me.MembersDataGridView = New System.Windows.Forms.DataGridView()
        Me.SelectButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(10, 13)
        Me.Label1.Size = New System.Drawing.Size(50, 16)
        Me.Label1.Text = "Name :"
        Me.NameTextBox.Location = New System.Drawing.Point(65, 10)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FindButton.Location = New System.Drawing.Point(275, 8)
        Me.FindButton.Name = "FindButton"
        Me.FindButton.Size = New System.Drawing.Size(75, 23)
        Me.FindButton.Text = "Find"
        Me.MembersDataGridView.AllowUserToAddRows = False
        Me.MembersDataGridView.Location = New System.Drawing.Point(10, 40)
        Me.MembersDataGridView.Name = "MembersDataGridView"
        Me.MembersDataGridView.ReadOnly = True
        Me.MembersDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MembersDataGridView.Size = New System.Drawing.Size(420, 220)
        Me.SelectButton.Location = New System.Drawing.Point(355, 268)
        Me.SelectButton.Name = "SelectButton"
        Me.SelectButton.Size = New System.Drawing.Size(75, 23)
        Me.SelectButton.Text = "Select"
        Me.AcceptButton = Me.FindButton
        Me.ClientSize = New System.Drawing.Size(440, 300)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.NameTextBox, Me.FindButton, Me.MembersDataGridView, Me.SelectButton})
        Me.Name = "SearchMembers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Search Members"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FindButton As System.Windows.Forms.Button
    Friend WithEvents MembersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SelectButton As System.Windows.Forms.Button
End Class
