''' <summary>
''' Opened by typing "s" as member number in Race Evaluation: finds members by surname, full names
''' or loft name, and puts the chosen member's number into Race Evaluation's member number.
''' </summary>
Public Class SearchMembers

    Private Sub FindButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindButton.Click
        Dim Found = From m In fRaceEvaluation.DataSet1.Members
                    Where (m.Surname & " " & m.FullNames & " " & m.LoftName).ToLower.Contains(NameTextBox.Text.ToLower)
                    Order By m.Surname
                    Select m.MemberNo, m.Surname, m.FullNames, m.LoftName
        MembersDataGridView.DataSource = Found.ToList
    End Sub

    Private Sub SelectButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectButton.Click, MembersDataGridView.CellDoubleClick
        If MembersDataGridView.CurrentRow Is Nothing Then Exit Sub
        fRaceEvaluation.MemberNoTextBox.Text = MembersDataGridView.CurrentRow.Cells("MemberNo").Value
        fRaceEvaluation.MemberNoTextBox.Focus()
        Me.Close()
    End Sub
End Class
