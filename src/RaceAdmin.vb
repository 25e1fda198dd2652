''' <summary>
''' Deletes race results and participants from the database, either for one club in one race or for
''' every race. On load, both DataSet1 tables are filled from the database. The first combo box
''' lists race names found in the loaded results. Picking a race fills the second combo box with the
''' clubs entered in it and shows the option group. Button2 checks which radio button is set, asks
''' for confirmation, and runs one of the two delete routines. Each routine removes RaceResults rows
''' before Participants rows, saves each table through its own adapter, then closes the form.
''' </summary>
Public Class RaceAdmin


    Private Sub RaceAdmin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ParticipantsTableAdapter.Fill(Me.DataSet1.Participants)
        Me.RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)
        ' The option group stays hidden until a race is chosen, so a club and a delete option
        ' cannot be picked before a race exists to filter by.
        GroupBox1.Visible = False

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub RaceResultsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.RaceResultsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet1)

    End Sub

    Private Sub ComboBox1_DropDown(sender As Object, e As EventArgs) Handles ComboBox1.DropDown

        ' The list is rebuilt on every drop-down, so it follows the current in-memory table;
        ' Distinct turns several result rows for the same race into one entry.
        Dim raceNames = From rr In DataSet1.RaceResults
                         Select rr.RaceName Distinct
        ComboBox1.Items.Clear()
        For Each raceName In raceNames
            ComboBox1.Items.Add(raceName)
        Next

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Clubs are matched on the race text, so only clubs with results in the selected race are
        ' offered.
        Dim clubs = From rr In DataSet1.RaceResults
                    Where rr.RaceName = ComboBox1.Text
                    Select rr.Club Distinct
        ComboBox2.Items.Clear()
        For Each club In clubs
            ComboBox2.Items.Add(club)
        Next

        GroupBox1.Visible = True

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged

        ' The label repeats the current race and club so the user can see exactly what the first
        ' option will delete.
        RadioButton1.Text = "Delete the results for " & ComboBox2.Text & " In the " & ComboBox1.Text & " Race File"

    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim Response As MsgBoxResult

        ' If neither option is set, the method returns before any confirmation or delete.
        If RadioButton1.Checked = False And RadioButton2.Checked = False Then
            MsgBox("You must select an option !")
            Exit Sub
        End If

        If RadioButton1.Checked = True Then
            Response = MsgBox("Are you sure you want to DELETE the results for " & ComboBox2.Text & " In the " & ComboBox1.Text & " Race File ?", vbYesNo)

            If Response = vbYes Then

                'Delete the results for the selected Race

                DeleteSelectedClubRaces()

            End If
        ElseIf RadioButton2.Checked = True Then
            Response = MsgBox("Are ABSOLUTELY SURE that you would like to DELETE ALL the Race Results ?", vbYesNo)
            If Response = vbYes Then
                DeleteAllRaceResults()
            End If
        End If

    End Sub

    Sub DeleteSelectedClubRaces()

        ' Rows must match both the race name and the club; other clubs in the same race stay.
        Dim raceresults = From rr In DataSet1.RaceResults
                          Where rr.RaceName = ComboBox1.Text AndAlso rr.Club = ComboBox2.Text
                          Select rr

        For Each rr In raceresults
            ' Delete only marks each row; the Update call below sends the deletions to the
            ' database.
            rr.Delete()
        Next

        RaceResultsBindingSource.EndEdit()
        ' Results are saved before participants are touched, so results are already removed even
        ' if the participants update later fails.
        RaceResultsTableAdapter.Update(DataSet1.RaceResults)

        'Delete the partipants

        Dim Parts = From pt In DataSet1.Participants
                    Where pt.RaceName = ComboBox1.Text AndAlso pt.Club = ComboBox2.Text
                    Select pt

        For Each pt In Parts
            pt.Delete()
        Next

        ParticipantsBindingSource.EndEdit()
        ParticipantsTableAdapter.Update(DataSet1.Participants)

        MsgBox("Done !")

        ' Closing the form is the last step of both routines.
        Me.Close()
    End Sub

    Sub DeleteAllRaceResults()

        ' With no Where clause, every loaded result row is selected, across all races and clubs.
        Dim raceresults = From rr In DataSet1.RaceResults
                          Select rr

        For Each rr In raceresults
            rr.Delete()
        Next

        RaceResultsBindingSource.EndEdit()
        RaceResultsTableAdapter.Update(DataSet1.RaceResults)

        'Delete ALL the partipants

        Dim Parts = From pt In DataSet1.Participants
                    Select pt

        For Each pt In Parts
            pt.Delete()
        Next

        ParticipantsBindingSource.EndEdit()
        ParticipantsTableAdapter.Update(DataSet1.Participants)

        MsgBox("Done !")

        Me.Close()

    End Sub
End Class
