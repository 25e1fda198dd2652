' Exports one race's results for one club as comma-separated text, either to a removable drive
' picked from a list or to a path chosen in a save dialog. On load the form fills five tables of
' DataSet1 from their table adapters, and both export handlers then read only those in-memory
' tables. Each export filters RaceResults and Participants by the selected race and club names. It
' writes a header line from the first matching participant row and the first union row, then one
' line per result row. The two export handlers hold the same row-building code, so any change to
' the column layout must be made in both.
Imports System.IO

Public Class ExportResults


    ''' <summary>
    ''' Filling every table here means the exports see the data as it was when the form opened, so
    ''' rows added elsewhere afterwards are missed until the form is reopened. The form is then made
    ''' borderless and pinned to the top-left corner.
    ''' </summary>
    Private Sub ExportResults_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        Me.ParticipantsTableAdapter.Fill(Me.DataSet1.Participants)
        Me.RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        Me.ClubsTableAdapter.Fill(Me.DataSet1.Clubs)
        Me.RaceProgramTableAdapter.Fill(Me.DataSet1.RaceProgram)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)
        ' Clearing the combo text forces a deliberate choice, because the export checks reject
        ' empty text.
        Me.RaceNameComboBox.Text = Nothing
        Me.ClubNameComboBox.Text = Nothing
    End Sub

    Private Sub ExportToFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToFileButton.Click
        ' In VB a string compared with Nothing using = is also equal when it is an empty string,
        ' so blank text fails this check as well.
        If Me.RaceNameComboBox.Text = Nothing Then
            MsgBox("You must Select a Race")
            Exit Sub
        End If
        If Me.ClubNameComboBox.Text = Nothing Then
            MsgBox("You must Select a Club")
            Exit Sub
        End If
        If Me.ComboBox1.Text = Nothing Then
            MsgBox("You must Select a Flashdrive")
            Exit Sub
        End If
        ' Drive names from the drop-down end in a backslash, so they join directly to the file
        ' name: drive "E:\", club "Town" and race "Spring" give "E:\Town_Spring.csv".
        Dim FName As String = Me.ComboBox1.Text + Me.ClubNameComboBox.Text + "_" + Me.RaceNameComboBox.Text + ".csv"

        ' Check that the selected flashdrive is available
        If Not Directory.Exists(Me.ComboBox1.Text) Then
            MsgBox("Flashrive Not Available", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The query is deferred, so it runs when Count and For Each enumerate it. Both race and
        ' club must match exactly as ordinary string equality.
        Dim results As EnumerableRowCollection(Of DataSet1.RaceResultsRow) = From result In Me.DataSet1.RaceResults _
                                     Where (result.RaceName = Me.RaceNameComboBox.Text) _
                                           And (result.Club = Me.ClubNameComboBox.Text) _
                                    Select result

        ' This return comes before the wait cursor is set, so no cursor reset is needed here.
        If results.Count = 0 Then
            MsgBox("No results for Selected Race", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' From here on, every exit path must restore the default cursor, which both the Catch
        ' block and the success path do.
        Me.Cursor = Cursors.WaitCursor

        Dim participants As EnumerableRowCollection(Of DataSet1.ParticipantsRow) = From prt In Me.DataSet1.Participants _
                                                                                    Where (prt.RaceName = Me.RaceNameComboBox.Text) _
                                                                                    And (prt.Club = Me.ClubNameComboBox.Text) _
                                                                                    Select (prt)

        ' Takes every UnionInfo row, but only the first is used, for the header.
        Dim union As EnumerableRowCollection(Of DataSet1.UnionInfoRow) = From union_iter In Me.DataSet1.UnionInfo _
                                                                         Select (union_iter)
        Dim QuotedRace As String
        Dim Quote As String
        Quote = ControlChars.Quote

        Dim results_list As New List(Of String)

        ' Header layout is union name unquoted, race and club in quotes, then member and bird
        ' counts unquoted. For example, union North, race Spring, club Town, 12 members and 340
        ' birds give North,"Spring","Town",12,340.
        QuotedRace = Quote & participants.First.RaceName & Quote
        Dim QuotedClub As String = Quote & participants.First.Club & Quote
        Dim Members As Integer = participants.First.Members
        Dim Birds As Integer = participants.First.Birds

        Dim Union_Name As String = union.First.UnionName

        results_list.Add(Union_Name & "," & QuotedRace & "," & QuotedClub & "," & Members & "," & Birds)

        ' Each result row becomes one line of 30 fields in a fixed order that the reading side
        ' must match.
        For Each ExportData In results

            Dim CRaceName As String
            Dim CMemberNo As String
            Dim CLoftName As String
            Dim CRingNo As String
            Dim CLetters As String
            Dim CYear As String
            Dim CColour As String
            Dim CSex As String
            Dim CClub As String
            Dim CUnion As String
            Dim CFed As String
            Dim CCombine1 As String
            Dim CCombine2 As String
            Dim CLeague As String
            Dim CVelocity As Decimal
            Dim CDistance As Integer
            Dim CVariation As Integer
            Dim CReleaseDT As String
            Dim CClockStartDT As String
            Dim CClockStopDT As String
            Dim CBirdClockDT As String
            Dim CDarkHours As String
            Dim CClubPools As String
            Dim CFedPools As String
            Dim CUnionPools As String
            Dim CSpecial1 As Boolean
            Dim CSpecial2 As Boolean
            Dim CSpecial3 As Boolean
            Dim CSpecial4 As Boolean
            Dim CClubSpecial As Boolean

            ' Text fields are wrapped in double quotes, but the value between them is written
            ' exactly as stored.
            CRaceName = Quote & ExportData.RaceName & Quote
            CMemberNo = Quote & ExportData.MemberNo & Quote
            CLoftName = Quote & ExportData.LoftName & Quote
            CRingNo = Quote & ExportData.RingNo & Quote
            CLetters = Quote & ExportData.Letters & Quote
            CYear = Quote & ExportData.Year & Quote
            CColour = Quote & ExportData.Colour & Quote
            CSex = Quote & ExportData.Sex & Quote
            CClub = Quote & ExportData.Club & Quote
            CUnion = Quote & ExportData.Union & Quote
            CFed = Quote & ExportData.Fed & Quote
            CCombine1 = Quote & ExportData.Combine1 & Quote
            CCombine2 = Quote & ExportData.Combine2 & Quote
            CLeague = Quote & ExportData.League & Quote
            ' Velocity, distance and variation stay unquoted and are turned into text by VB string
            ' conversion under the current culture, as are the Special flags, which appear as True
            ' or False.
            CVelocity = ExportData.Velocity
            CDistance = ExportData.Distance
            CVariation = ExportData.Variation
            ' Date and time values use ToString with its default current-culture format, so the
            ' text in the file depends on the machine's regional settings.
            CReleaseDT = Quote & ExportData.ReleaseDT.ToString & Quote
            CClockStartDT = Quote & ExportData.ClockStartDT.ToString & Quote
            CClockStopDT = Quote & ExportData.ClockStopDT.ToString & Quote
            CBirdClockDT = Quote & ExportData.BirdClockDT.ToString & Quote
            CDarkHours = Quote & ExportData.DarkHours.ToString & Quote
            CClubPools = Quote & ExportData.ClubPools & Quote
            CFedPools = Quote & ExportData.FedPools & Quote
            CUnionPools = Quote & ExportData.UnionPools & Quote
            CSpecial1 = ExportData.Special1
            CSpecial2 = ExportData.Special2
            CSpecial3 = ExportData.Special3
            CSpecial4 = ExportData.Special4
            CClubSpecial = ExportData.ClubSpecial

            results_list.Add(CRaceName & "," & CMemberNo & "," & CLoftName & "," & CRingNo & "," & CLetters _
             & "," & CYear & "," & CColour & "," & CSex & "," & CClub & "," & CUnion _
             & "," & CFed & "," & CCombine1 & "," & CCombine2 & "," & CLeague & "," & CVelocity _
             & "," & CDistance & "," & CVariation & "," & CReleaseDT & "," & CClockStartDT _
             & "," & CClockStopDT & "," & CBirdClockDT & "," & CDarkHours & "," & CClubPools _
              & "," & CFedPools & "," & CUnionPools & "," & CSpecial1 & "," & CSpecial2 & "," & CSpecial3 _
              & "," & CSpecial4 & "," & CClubSpecial)
        Next
        ' Save to file in csv format 
        Try
            ' WriteAllLines creates the file or overwrites an existing one, writing each list
            ' entry as a line. An error such as a missing drive or invalid characters in the race
            ' or club name lands in the Catch block, which shows the message and leaves the form
            ' open for another try.
            File.WriteAllLines(FName, results_list.ToArray)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Me.Cursor = Cursors.Default
        'Finished Message
        MsgBox("File Exported !")
        ' The form closes only after a successful write.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The list is rebuilt on every drop-down, so a drive plugged in after the form opened still
    ''' appears and one that was removed disappears.
    ''' </summary>
    Private Sub ComboBox1_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.DropDown
        ComboBox1.Items.Clear()
        Dim drives As IO.DriveInfo() = IO.DriveInfo.GetDrives()
        For Each drive As IO.DriveInfo In drives
            ' Only removable drives are offered. Their names, such as "E:\", are used as-is as the
            ' path prefix in the export.
            If drive.DriveType = IO.DriveType.Removable Then
                ComboBox1.Items.Add(drive.Name)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Closes the form without exporting.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The suggested name ends in .dat, but the content written is the same comma-separated
        ' text as the drive export. The export itself runs in the FileOk handler once the user
        ' confirms a name.
        Me.SaveFileDialog1.FileName = Me.ClubNameComboBox.Text + "_" + Me.RaceNameComboBox.Text + ".dat"
        Me.SaveFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' FileOk fires only when the user confirms a file name. Because the selections are checked
    ''' here and not before the dialog opens, the suggested name can be just "_.dat" when nothing is
    ''' picked. Exiting without setting e.Cancel lets the dialog close anyway.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        If Me.RaceNameComboBox.Text = Nothing Then
            MsgBox("You must Select a Race")
            Exit Sub
        End If
        If Me.ClubNameComboBox.Text = Nothing Then
            MsgBox("You must Select a Club")
            Exit Sub
        End If

        ' The dialog supplies the full path, so there is no separate directory check; a failed
        ' write is caught below instead.
        Dim FName As String = Me.SaveFileDialog1.FileName
        Dim results As EnumerableRowCollection(Of DataSet1.RaceResultsRow) = From result In Me.DataSet1.RaceResults _
                             Where (result.RaceName = Me.RaceNameComboBox.Text) _
                                   And (result.Club = Me.ClubNameComboBox.Text) _
                            Select result
        ' With no matching results, nothing is written and the form stays open.
        If results.Count = 0 Then
            MsgBox("No results for Selected Race", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        Dim participants As EnumerableRowCollection(Of DataSet1.ParticipantsRow) = From prt In Me.DataSet1.Participants _
                                                                                   Where (prt.RaceName = Me.RaceNameComboBox.Text) _
                                                                                   And (prt.Club = Me.ClubNameComboBox.Text) _
                                                                                   Select (prt)

        Dim union As EnumerableRowCollection(Of DataSet1.UnionInfoRow) = From union_iter In Me.DataSet1.UnionInfo _
                                                                         Select (union_iter)

        Dim QuotedRace As String
        Dim Quote As String
        Quote = ControlChars.Quote

        Dim results_list As New List(Of String)

        ' This header is built the same way as in the drive export, from the first participant row
        ' and the first union row.
        QuotedRace = Quote & participants.First.RaceName & Quote
        Dim QuotedClub As String = Quote & participants.First.Club & Quote
        Dim Members As Integer = participants.First.Members
        Dim Birds As Integer = participants.First.Birds

        Dim Union_Name As String = union.First.UnionName

        results_list.Add(Union_Name & "," & QuotedRace & "," & QuotedClub & "," & Members & "," & Birds)

        ' This per-row loop must be kept field-for-field identical to the one in the drive export
        ' so both files share one layout.
        For Each ExportData In results

            Dim CRaceName As String
            Dim CMemberNo As String
            Dim CLoftName As String
            Dim CRingNo As String
            Dim CLetters As String
            Dim CYear As String
            Dim CColour As String
            Dim CSex As String
            Dim CClub As String
            Dim CUnion As String
            Dim CFed As String
            Dim CCombine1 As String
            Dim CCombine2 As String
            Dim CLeague As String
            Dim CVelocity As Decimal
            Dim CDistance As Integer
            Dim CVariation As Integer
            Dim CReleaseDT As String
            Dim CClockStartDT As String
            Dim CClockStopDT As String
            Dim CBirdClockDT As String
            Dim CDarkHours As String
            Dim CClubPools As String
            Dim CFedPools As String
            Dim CUnionPools As String
            Dim CSpecial1 As Boolean
            Dim CSpecial2 As Boolean
            Dim CSpecial3 As Boolean
            Dim CSpecial4 As Boolean
            Dim CClubSpecial As Boolean

            CRaceName = Quote & ExportData.RaceName & Quote
            CMemberNo = Quote & ExportData.MemberNo & Quote
            CLoftName = Quote & ExportData.LoftName & Quote
            CRingNo = Quote & ExportData.RingNo & Quote
            CLetters = Quote & ExportData.Letters & Quote
            CYear = Quote & ExportData.Year & Quote
            CColour = Quote & ExportData.Colour & Quote
            CSex = Quote & ExportData.Sex & Quote
            CClub = Quote & ExportData.Club & Quote
            CUnion = Quote & ExportData.Union & Quote
            CFed = Quote & ExportData.Fed & Quote
            CCombine1 = Quote & ExportData.Combine1 & Quote
            CCombine2 = Quote & ExportData.Combine2 & Quote
            CLeague = Quote & ExportData.League & Quote
            CVelocity = ExportData.Velocity
            CDistance = ExportData.Distance
            CVariation = ExportData.Variation
            CReleaseDT = Quote & ExportData.ReleaseDT.ToString & Quote
            CClockStartDT = Quote & ExportData.ClockStartDT.ToString & Quote
            CClockStopDT = Quote & ExportData.ClockStopDT.ToString & Quote
            CBirdClockDT = Quote & ExportData.BirdClockDT.ToString & Quote
            CDarkHours = Quote & ExportData.DarkHours.ToString & Quote
            CClubPools = Quote & ExportData.ClubPools & Quote
            CFedPools = Quote & ExportData.FedPools & Quote
            CUnionPools = Quote & ExportData.UnionPools & Quote
            CSpecial1 = ExportData.Special1
            CSpecial2 = ExportData.Special2
            CSpecial3 = ExportData.Special3
            CSpecial4 = ExportData.Special4
            CClubSpecial = ExportData.ClubSpecial

            results_list.Add(CRaceName & "," & CMemberNo & "," & CLoftName & "," & CRingNo & "," & CLetters _
             & "," & CYear & "," & CColour & "," & CSex & "," & CClub & "," & CUnion _
             & "," & CFed & "," & CCombine1 & "," & CCombine2 & "," & CLeague & "," & CVelocity _
             & "," & CDistance & "," & CVariation & "," & CReleaseDT & "," & CClockStartDT _
             & "," & CClockStopDT & "," & CBirdClockDT & "," & CDarkHours & "," & CClubPools _
              & "," & CFedPools & "," & CUnionPools & "," & CSpecial1 & "," & CSpecial2 & "," & CSpecial3 _
              & "," & CSpecial4 & "," & CClubSpecial)
        Next
        ' Save to file in csv format 
        Try
            ' As in the drive export, any existing file at the chosen path is overwritten, and
            ' errors are shown without closing the form.
            File.WriteAllLines(FName, results_list.ToArray)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Me.Cursor = Cursors.Default
        'Finished Message
        MsgBox("File Exported !")
        ' Closing from inside the FileOk handler ends the form once the dialog has returned.
        Me.Close()

    End Sub
End Class
