' A form that imports bird race results from an XML file into the RaceResults table and records
' the club's member and bird counts in Participants. Button2 checks the entered counts, the
' liberation date and time, and the race, then opens the file dialog. Its FileOk handler runs the
' import, using the Libtime value that Button2 builds. The Load handler fills the in-memory tables
' that the LINQ lookups query, and each imported row is written to the database as soon as it is
' added. The three time boxes filter keys, move focus forward, and clear values that are out of
' range.
Imports System.Xml
Imports System.IO
Imports System.Data
Imports System.ComponentModel
Imports System.Data.SqlClient
Public Class ImportHawkResults
    Public Racemonth As Integer
    Public Libtime As Date = Nothing

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("You must enter the number of members and birds !")
            Exit Sub

        End If
        ' The date part comes from the picker and the time part from the three text boxes. The
        ' string is converted to Date using the current culture. An empty box leaves Libtime
        ' Nothing, which the check below reports.
        If LibHoursTxt.Text = "" Or LibMinutesTxt.Text = "" Or LibSecondsTxt.Text = "" Then Libtime = Nothing Else Libtime = DateValue(DateTimePicker1.Value) & " " & LibHoursTxt.Text & ":" & LibMinutesTxt.Text & ":" & LibSecondsTxt.Text
        ' Nothing for a Date is its default value, so an empty time leaves Racemonth at 1, and the
        ' check below still catches it.
        Racemonth = Libtime.Month
        If Libtime = Nothing Then
            MsgBox("You must provide the Liberation Date & Time !")
            Exit Sub
        End If

        ' In VB, a string compared with Nothing is also equal when it is empty, so a blank race
        ' name stops here.
        If RaceNameComboBox.Text = Nothing Then
            MsgBox("You must select the Race Name and the Club !")
            Exit Sub
        End If
        ' Only an accepted file raises FileOk, where the import runs. Cancelling the dialog does
        ' nothing.
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Dim ds As DataSet = New DataSet()
        Dim xmlFile As String = OpenFileDialog1.FileName
        Dim textReader As Xml.XmlReader
        textReader = XmlReader.Create(xmlFile, New XmlReaderSettings())
        ds.ReadXml(textReader)

        ' Column 7 holds the club name. Only the first row of each table is checked: a match moves
        ' on to the next table, and a mismatch ends the import before anything is saved.
        For Each dt As DataTable In ds.Tables
            For Each row As DataRow In dt.Rows
                If row(7) = ClubNameComboBox.Text Then
                    Exit For
                Else
                    MsgBox(" there are no club for '" & ClubNameComboBox.Text & "' in the XML file you are trying to import !")
                    textReader.Close()
                    Exit Sub
                End If
            Next
        Next

        ds.Clear()
        textReader.Close()

        ' First throws if no Clubs row has this name. The club's Fed value is stamped on every
        ' imported result.
        Dim Findclub = From ch As DataSet1.ClubsRow In DataSet1.Clubs Where ch.ClubName = ClubNameComboBox.Text Select ch
        SelectedClubDiv = Findclub.First.Fed
        ' The query runs again each time Count is read. One match updates that row, no match adds
        ' a row, and more than one match changes nothing.
        Dim matchfound = From ch As DataSet1.ParticipantsRow In DataSet1.Participants Where
                                ch.RaceName = RaceNameComboBox.Text AndAlso ch.Club = ClubNameComboBox.Text
                       Select ch
        If matchfound.Count = 1 Then
            Try
                For Each row As DataSet1.ParticipantsRow In matchfound
                    row.Members = Val(TextBox1.Text)
                    row.Birds = Val(TextBox2.Text)
                Next
            Catch ex As Exception

            End Try
            ParticipantsBindingSource.EndEdit()
            ParticipantsTableAdapter.Update(DataSet1.Participants)
        End If

        If matchfound.Count = 0 Then
            Try

                Dim NewRow = DataSet1.Participants.NewParticipantsRow()
                NewRow.RaceName = RaceNameComboBox.Text
                NewRow.Club = ClubNameComboBox.Text
                NewRow.Members = Val(TextBox1.Text)
                NewRow.Birds = Val(TextBox2.Text)
                DataSet1.Participants.Rows.Add(NewRow)
                ParticipantsBindingSource.EndEdit()
                ParticipantsTableAdapter.Update(DataSet1.Participants)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        ' The union name comes from the first UnionInfo row, and First throws if that table is
        ' empty.
        Dim findunion = From uf As DataSet1.UnionInfoRow In DataSet1.UnionInfo Select uf
        Dim union As String = findunion.First.UnionName

        If RaceNameComboBox.Text = "" Then
            MsgBox("You must select the Race and club !")
            Exit Sub
        End If
        If My.Computer.FileSystem.FileExists(OpenFileDialog1.FileName) = False Then
            MsgBox("No File Found", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The file is read a second time into a new DataSet. Each row of every table becomes one
        ' RaceResults row, and columns are taken by position.
        Dim rs As New DataSet
        Dim xml As String = OpenFileDialog1.FileName
        Dim count As Integer = 0
        Me.Cursor = Cursors.WaitCursor
        ToolStripStatusLabel1.Text = "Importing:"
        Dim readx As XmlReader
        readx = XmlReader.Create(xml, New XmlReaderSettings())
        rs.ReadXml(readx)
        readx.Close()

        For Each dt As DataTable In rs.Tables
            For Each rw As DataRow In dt.Rows
                ' Each bird is read and saved on its own. A bird that cannot be read or saved is
                ' reported and taken out of the table, and only saved birds add to the count
                ' shown in the status bar.
                Try
                    Dim NewRow = DataSet1.RaceResults.NewRaceResultsRow()
                    NewRow.RaceName = RaceNameComboBox.Text
                    NewRow.MemberNo = rw(4)
                    NewRow.LoftName = rw(5)

                    NewRow.RingNo = rw(16)
                    NewRow.Letters = rw(17)
                    NewRow.Year = rw(18)
                    NewRow.Colour = rw(19)
                    ' Any sex code other than F, M or C leaves Sex unset.
                    Select Case rw(20)
                        Case "F"
                            NewRow.Sex = "H"
                        Case "M"
                            NewRow.Sex = "C"
                        Case "C"
                            NewRow.Sex = "C"
                    End Select
                    NewRow.Club = rw(7)
                    NewRow.Union = union
                    NewRow.Fed = SelectedClubDiv
                    NewRow.Velocity = rw(15)
                    NewRow.Distance = rw(11)
                    NewRow.Variation = rw(21)
                    NewRow.ReleaseDT = Libtime

                    ' Only the day comes from the file (column 13). The month and year come from
                    ' the liberation date, or from the next month when that day comes before the
                    ' liberation, and the "d/M/yyyy" string is converted using the current culture.
                    Dim transferdate As Date = rw(13) & "/" & Libtime.Month & "/" & Libtime.Year
                    ' DateValue drops the time, so only the day is compared. For example,
                    ' liberation on day 30 with a clock day of 1 gives 1/6 before 30/6, which
                    ' becomes 1/7. A clock day equal to the liberation day stays in the same
                    ' month.
                    If transferdate < DateValue(Libtime) Then transferdate = DateAdd(DateInterval.Month, 1, transferdate)
                    Dim transfertime As Date
                    ' ConvertTime is called three times on the same column 12 value. The fractions
                    ' of a second are lost when the string is built.
                    transfertime = ConvertTime(rw(12)).Hours & ":" & ConvertTime(rw(12)).Minutes & ":" & ConvertTime(rw(12)).Seconds

                    ' When a Date is joined to a string, VB writes it in the current culture. A
                    ' Date whose date part is the default is written as time only, so the result
                    ' is the clock date followed by the clock time.
                    NewRow.BirdClockDT = transferdate & " " & transfertime


                    DataSet1.RaceResults.Rows.Add(NewRow)
                    RaceResultsBindingSource.EndEdit()
                    ' Update saves each row on its own. Once saved, a row is no longer pending, so
                    ' the RejectChanges in the handler below only discards the row that failed.
                    RaceResultsTableAdapter.Update(DataSet1.RaceResults)
                    count = count + 1
                Catch ex As Exception
                    RaceResultsBindingSource.CancelEdit()
                    DataSet1.RaceResults.RejectChanges()
                    MsgBox(ex.Message)
                End Try

                ToolStripStatusLabel1.Text = "Importing:" & count

                ' The loop runs on the UI thread, so the strip is redrawn by hand to show the
                ' running count.
                StatusStrip1.Refresh()

            Next
        Next

        Me.Cursor = Cursors.Default
        MsgBox("Import Complete !")
        ' The form closes after the loop, even when some birds were rejected.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validate commits any pending control edit first. UpdateAll then writes every changed table
    ''' in DataSet1.
    ''' </summary>
    Private Sub RaceResultsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.RaceResultsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet1)

    End Sub

    ''' <summary>
    ''' The import's lookups read only these in-memory tables, so they must be filled before Button2
    ''' is used.
    ''' </summary>
    Private Sub ImportHawkResults_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        Me.ParticipantsTableAdapter.Fill(Me.DataSet1.Participants)
        Me.RaceProgramTableAdapter.Fill(Me.DataSet1.RaceProgram)
        Me.ClubsTableAdapter.Fill(Me.DataSet1.Clubs)
        Me.RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)


        'form position
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        ' The form opens borderless in the top-left corner of the screen.
        Me.Location = New Point(0, 0)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub LibHoursTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LibHoursTxt.KeyPress

        ' Backspace is let through, and every other non-digit key is discarded.
        If e.KeyChar = ControlChars.Back Then Exit Sub
        If Not IsNumeric(e.KeyChar) Then e.KeyChar = ControlChars.NullChar : e.Handled = True
    End Sub

    Private Sub LibHoursTxt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LibHoursTxt.KeyUp
        ' Typing a second digit moves focus to the minutes box. The minutes box moves on to
        ' seconds in the same way.
        If Len(LibHoursTxt.Text) = 2 Then LibMinutesTxt.Focus()
    End Sub

    Private Sub LibHoursTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LibHoursTxt.Leave
        ' Val of an empty box is 0, so leaving the box blank passes here. Button2 reports blanks
        ' instead.
        If Val(LibHoursTxt.Text) > 23 Then
            LibHoursTxt.Clear()
            LibHoursTxt.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same key filter as the hours box.
    ''' </summary>
    Private Sub LibMinutesTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LibMinutesTxt.KeyPress

        If e.KeyChar = ControlChars.Back Then Exit Sub
        If Not IsNumeric(e.KeyChar) Then e.KeyChar = ControlChars.NullChar : e.Handled = True
    End Sub

    Private Sub LibMinutesTxt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LibMinutesTxt.KeyUp
        If Len(LibMinutesTxt.Text) = 2 Then LibSecondsTxt.Focus()
    End Sub

    Private Sub LibMinutesTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LibMinutesTxt.Leave
        ' Minutes above 59 are cleared and focus is kept in the box.
        If Val(LibMinutesTxt.Text) > 59 Then
            LibMinutesTxt.Clear()
            LibMinutesTxt.Focus()
        End If
    End Sub

    Private Sub LibSecondsTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LibSecondsTxt.KeyPress

        If e.KeyChar = ControlChars.Back Then Exit Sub
        If Not IsNumeric(e.KeyChar) Then e.KeyChar = ControlChars.NullChar : e.Handled = True
    End Sub

    Private Sub LibSecondsTxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LibSecondsTxt.Leave
        If Val(LibSecondsTxt.Text) > 59 Then
            LibSecondsTxt.Clear()
            LibSecondsTxt.Focus()
            Exit Sub
        End If
        ' This sets only the time of day, once all three boxes are filled. Button2 rebuilds Libtime
        ' with the picker's date before the import uses it.
        If LibHoursTxt.Text <> "" And LibMinutesTxt.Text <> "" And LibSecondsTxt.Text <> "" Then Libtime = LibHoursTxt.Text & ":" & LibMinutesTxt.Text & ":" & LibSecondsTxt.Text
    End Sub
    ''' <summary>
    ''' Treats the value as hundredths of a second since midnight and turns it into a TimeSpan, one
    ''' second less. For example, 360000 / 8640000 = 1/24 day, which is 01:00:00, and the result is
    ''' 00:59:59. FromDays rounds to the nearest millisecond.
    ''' </summary>
    Function ConvertTime(ByVal fractionofday As Double) As TimeSpan

        fractionofday = fractionofday / (24 * 60 * 60 * 100)
        Dim timepart As TimeSpan = TimeSpan.FromDays(fractionofday)
        Return timepart.Subtract(TimeSpan.FromSeconds(1))

    End Function

    Private Sub ClubNameComboBox_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClubNameComboBox.DropDownClosed
        ' Repeats the Participants lookup used by the import. The boxes are cleared first, so they
        ' show the saved counts only when exactly one row exists for this race and club.
        Dim matchfound = From ch As DataSet1.ParticipantsRow In DataSet1.Participants Where
                                ch.RaceName = RaceNameComboBox.Text AndAlso ch.Club = ClubNameComboBox.Text
                       Select ch
        TextBox1.Clear()
        TextBox2.Clear()
        'If check club has participated
        If matchfound.Count = 1 Then
            TextBox1.Text = matchfound.First.Members
            TextBox2.Text = matchfound.First.Birds
        End If
    End Sub
End Class
