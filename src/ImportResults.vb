Imports Microsoft.VisualBasic.FileIO

''' <summary>
''' Reads a results file written by ExportResults (first line union, race, club, members, birds;
''' then the 30 fields of each bird) into Participants and RaceResults.
''' </summary>
Public Class ImportResults

    Private Sub ImportResults_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are loaded first, so the participant lookup and the key checks made when
        ' birds are added see rows that are already saved.
        Me.ParticipantsTableAdapter.Fill(Me.DataSet1.Participants)
        Me.RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The import runs in FileOk, which is raised only when a file is confirmed, so cancelling
        ' the dialog does nothing.
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Dim Lines As New List(Of String())
        Dim Results As New List(Of DataSet1.RaceResultsRow)
        ' The whole file is read and checked before anything is written, so a file that is not a
        ' results file changes nothing.
        Try
            Using parser As New TextFieldParser(OpenFileDialog1.FileName)
                parser.SetDelimiters(",")
                ' A quoted value that contains a comma stays one field.
                parser.HasFieldsEnclosedInQuotes = True
                While Not parser.EndOfData
                    Lines.Add(parser.ReadFields())
                End While
            End Using
            ' The file needs a header of 5 fields and at least one line, with every line after it
            ' having exactly 30 fields, so a header on its own fails. The FormatException leads to
            ' the same message as a bad value below.
            If Lines.Count < 2 OrElse Lines(0).Length <> 5 OrElse Lines.Skip(1).Any(Function(f) f.Length <> 30) Then Throw New FormatException()
            For Each f In Lines.Skip(1)
                Dim NewRow = DataSet1.RaceResults.NewRaceResultsRow()
                NewRow.RaceName = f(0)
                NewRow.MemberNo = f(1)
                NewRow.LoftName = f(2)
                NewRow.RingNo = f(3)
                NewRow.Letters = f(4)
                NewRow.Year = f(5)
                NewRow.Colour = f(6)
                NewRow.Sex = f(7)
                NewRow.Club = f(8)
                NewRow.Union = f(9)
                NewRow.Fed = f(10)
                NewRow.Combine1 = f(11)
                NewRow.Combine2 = f(12)
                NewRow.League = f(13)
                ' These conversions throw on text that is not a number, date or Boolean, which
                ' rejects the whole file. CInt rounds, so a distance of "412.6" is stored as 413.
                NewRow.Velocity = CDec(f(14))
                NewRow.Distance = CInt(f(15))
                NewRow.Variation = CInt(f(16))
                NewRow.ReleaseDT = CDate(f(17))
                NewRow.ClockStartDT = CDate(f(18))
                NewRow.ClockStopDT = CDate(f(19))
                NewRow.BirdClockDT = CDate(f(20))
                NewRow.DarkHours = CDate(f(21))
                NewRow.ClubPools = f(22)
                NewRow.FedPools = f(23)
                NewRow.UnionPools = f(24)
                NewRow.Special1 = CBool(f(25))
                NewRow.Special2 = CBool(f(26))
                NewRow.Special3 = CBool(f(27))
                NewRow.Special4 = CBool(f(28))
                NewRow.ClubSpecial = CBool(f(29))
                Results.Add(NewRow)
            Next
        Catch ex As Exception
            MsgBox("The File you are trying to import is not a valid Results File !", MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        Dim RaceName As String = Lines(0)(1), Club As String = Lines(0)(2)
        Dim matchfound = From ch As DataSet1.ParticipantsRow In DataSet1.Participants Where ch.RaceName = RaceName AndAlso ch.Club = Club Select ch
        ' When First is called, matchfound runs again and finds the row just added, so the two
        ' lines below set the counts on either the existing row or the new one.
        If matchfound.Count = 0 Then
            Dim NewRow = DataSet1.Participants.NewParticipantsRow()
            NewRow.RaceName = RaceName
            NewRow.Club = Club
            DataSet1.Participants.Rows.Add(NewRow)
        End If
        ' Val reads the leading number, so "12" gives 12 and non-numeric text gives 0.
        matchfound.First.Members = Val(Lines(0)(3))
        matchfound.First.Birds = Val(Lines(0)(4))
        ParticipantsTableAdapter.Update(DataSet1.Participants)

        ' Each bird is saved on its own; one already in the race is passed over.
        Dim count As Integer = 0
        Me.Cursor = Cursors.WaitCursor
        For Each NewRow In Results
            Try
                ' Rows.Add throws for a key already in the loaded table, and Update throws when
                ' the database refuses the row. Each successful Update accepts its row, so
                ' RejectChanges removes only the bird that failed.
                DataSet1.RaceResults.Rows.Add(NewRow)
                RaceResultsTableAdapter.Update(DataSet1.RaceResults)
                count = count + 1
            Catch ex As Exception
                DataSet1.RaceResults.RejectChanges()
            End Try
        Next
        Me.Cursor = Cursors.Default
        MsgBox(count & " Results Imported !")
        ' The form closes only after an import. After a rejected file it stays open for another
        ' try.
        Me.Close()
    End Sub
End Class
