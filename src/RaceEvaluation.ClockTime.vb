' Handles manual clock-time entry on the race evaluation form. On load it fills every dataset
' table, rebinds the race relations and leaves the entry panels disabled. Hours, minutes and
' seconds go into three boxes that accept only digits, check their range on leaving and pass focus
' on after two characters. The second seconds digit triggers the velocity calculation: it corrects
' the clock time by a share of the variation, moves birds outside a race day to the next day's
' opening and subtracts dark hours; any later edit clears the velocity and disables Add To Race.
' Picking a fancier in ComboBox1 turns that fancier's Unikon clockings into LiveData text and
' opens a BenzingLiveData window.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.Data.OleDb

Partial Public Class RaceEvaluation
    Inherits System.Windows.Forms.Form


    Private Sub RaceEvaluation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every table is filled before the relation data members are set again, because the
        ' relations need RaceProgram rows to resolve.
        Me.BirdsTableAdapter.Fill(Me.DataSet1.Birds)
        Me.ParticipantsTableAdapter.Fill(Me.DataSet1.Participants)
        Me.ClubsTableAdapter.Fill(Me.DataSet1.Clubs)
        Me.UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        Me.RacePointsTableAdapter.Fill(Me.DataSet1.RacePoints)
        Me.MembersTableAdapter.Fill(Me.DataSet1.Members)
        Me.RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        Me.ClockDetailTableAdapter.Fill(Me.DataSet1.ClockDetail)
        Me.RaceProgramTableAdapter.Fill(Me.DataSet1.RaceProgram)
        ' Mono resolves a relation's binding source only when its parent has rows, so both are set
        ' again once the races are filled, the clock detail boxes bound anew, and the results
        ' sorted then; without races the relation has no list to sort.
        Me.FKRaceProgramClockDetailBindingSource.DataMember = "FK_RaceProgram_ClockDetail"
        Me.FKRaceProgramRaceResultsBindingSource.DataMember = "FK_RaceProgram_RaceResults"
        Panel6.BindingContext = New BindingContext
        If DataSet1.RaceProgram.Count > 0 Then Me.FKRaceProgramRaceResultsBindingSource.Sort = "Velocity DESC"
        ' The form is shown borderless in the top-left corner of its container.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)


        ' The clock detail grid stays unbound until it is given a source again.
        ClockDetailDataGridView.DataSource = Nothing

        ' No race is selected at first, so the entry panels and Add To Race start disabled and the
        ' Unikon controls hidden.
        RaceNameComboBox.SelectedItem = Nothing

        Panel6.Visible = False
        Panel5.Enabled = False
        Panel4.Enabled = False
        Panel7.Enabled = False
        AddToRaceButton.Enabled = False
        RaceNoComboBox.Visible = False
        Label2.Visible = False
        ComboBox1.Visible = False
        Label25.Visible = False

        ' The club and federation pool boxes share the same five captions, Pools1 to Pools5.
        ClubR1CheckBox.Text = Pools1
        ClubR2CheckBox.Text = Pools2
        ClubR5CheckBox.Text = Pools3
        ClubR10CheckBox.Text = Pools4
        ClubR20CheckBox.Text = Pools5

        FedR1CheckBox.Text = Pools1
        FedR2CheckBox.Text = Pools2
        FedR5CheckBox.Text = Pools3
        FedR10CheckBox.Text = Pools4
        FedR20CheckBox.Text = Pools5

        InputModeComboBox.SelectedText = "Manual Input"
        DataGridView1.DataSource = Nothing
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub ClockHoursTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClockHoursTxt.KeyPress
        ' Backspace passes before the digit test so the user can still delete characters.
        If e.KeyChar = ControlChars.Back Then Exit Sub
        If IsNumeric(e.KeyChar) = False Then ' chaqrachteriaci aris tu ara
            ' A non-digit is replaced with a null char and marked handled, so it never reaches the
            ' box.
            e.KeyChar = ControlChars.NullChar
            e.Handled = True
        End If
    End Sub

    Private Sub ClockHoursTxt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ClockHoursTxt.KeyUp
        ' Focus moves to the minutes once two digits are typed.
        If Len(ClockHoursTxt.Text) = 2 Then
            ClockMinutesTxt.Focus()
        End If
    End Sub

    Private Sub ClockHoursTxt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClockHoursTxt.Leave


        ' An empty box may be left; only a filled one is checked.
        If Not ClockHoursTxt.Text = Nothing Then
            ' An hour above 23 is wiped and focus returns to the box.
            If Val(ClockHoursTxt.Text) > 23 Then
                ClockHoursTxt.Clear()
                ClockHoursTxt.Focus()
            End If

            ' Fewer than two digits keeps focus here, so seven o'clock must be typed as 07.
            If Len(ClockHoursTxt.Text) <> 2 Then
                ClockHoursTxt.Focus()
            End If

        End If
    End Sub

    Private Sub ClockMinutesTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClockMinutesTxt.KeyPress
        If e.KeyChar = ControlChars.Back Then Exit Sub
        If IsNumeric(e.KeyChar) = False Then ' chaqrachteriaci aris tu ara
            e.KeyChar = ControlChars.NullChar
            e.Handled = True
        End If
    End Sub

    Private Sub ClockMinutesTxt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ClockMinutesTxt.KeyUp
        If Len(ClockMinutesTxt.Text) = 2 Then
            ClockSecondsTxt.Focus()
        End If
    End Sub

    Private Sub ClockMinutesTxt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClockMinutesTxt.Leave
        If Not ClockMinutesTxt.Text = Nothing Then
            ' Minutes follow the hours rules, with 59 as the upper limit.
            If Val(ClockMinutesTxt.Text) > 59 Then
                ClockMinutesTxt.Clear()
                ClockMinutesTxt.Focus()
            End If

            If Len(ClockMinutesTxt.Text) <> 2 Then
                ClockMinutesTxt.Focus()
            End If

        End If

    End Sub
    Private Sub ClockSecondsTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClockSecondsTxt.KeyPress
        If e.KeyChar = ControlChars.Back Then Exit Sub
        If IsNumeric(e.KeyChar) = False Then ' chaqrachteriaci aris tu ara
            e.KeyChar = ControlChars.NullChar
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' The second seconds digit completes the bird's clock time on the clock date. Its share of the
    ''' variation, the dark hours and the day rules are applied as AddEclockToRaceButton_Click in
    ''' BenzingLiveData applies them, and the velocity is shown for Add To Race.
    ''' </summary>
    Private Sub ClockSecondsTxt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ClockSecondsTxt.KeyUp
        ' Nothing is computed until hours, minutes and seconds each have two digits.
        If Len(ClockSecondsTxt.Text) <> 2 Or Len(ClockHoursTxt.Text) <> 2 Or Len(ClockMinutesTxt.Text) <> 2 Then Exit Sub
        Dim PigeonClockTime As Date = DateValue(ClocDateTextBox.Text) & " " & ClockHoursTxt.Text & ":" & ClockMinutesTxt.Text & ":" & ClockSecondsTxt.Text
        ' The release, clock start and clock stop boxes must hold valid dates, or the conversion
        ' throws.
        Dim ReleaseDT As Date = LiberatedDTTextBox.Text
        Dim StartDT As Date = RingInDTTextBox.Text
        Dim StopDT As Date = RingOutDtTextBox.Text
        ' Seconds per hour come from the first UnionInfo row; an empty table makes First throw.
        Dim SecPerHour As Integer = DataSet1.UnionInfo.First.SecPerHour
        ' These are the bird's seconds since the clock was started and the clock's whole running
        ' time, the basis of a linear variation share.
        Dim BirdClockSeconds As Decimal = DateDiff("s", StartDT, PigeonClockTime)
        Dim ClockRunSeconds As Decimal = DateDiff("s", StartDT, StopDT)
        DonkerUre = TimeValue(DarkHoursTextBox.Text)

        ' Example: with a variation of 30 over a 36000 s run, a bird clocked 18000 s after the
        ' start gets Int(18000*30/36000) = 15 s.
        Dim W_Variasie As Decimal = Int(BirdClockSeconds * Val(VariationTextBox.Text) / ClockRunSeconds)
        ' The limit is the run in hours times SecPerHour. A variation above it gives no
        ' correction, and one below its negative uses twice the whole variation.
        Dim VariationLimit As Decimal = ClockRunSeconds / 3600 * SecPerHour
        If Val(VariationTextBox.Text) > VariationLimit Then W_Variasie = 0
        If Val(VariationTextBox.Text) < (-VariationLimit) Then W_Variasie = Val(VariationTextBox.Text) * 2
        ' The corrected time is used only for the day tests; the velocity subtracts W_Variasie
        ' from the raw time.
        Dim newclockDateTime As Date = DateAdd("s", -W_Variasie, PigeonClockTime)

        ' A corrected time after a day's close, or before the next day's open, is timed at that
        ' next day's opening. Its variation share is dropped and that day's dark hours apply.
        If (RaceDay = 0 And newclockDateTime > Day1CloseTime) Or (RaceDay = 1 And newclockDateTime < Day2OpenTime) Then
            PigeonClockTime = Day2OpenTime
            W_Variasie = 0
            DonkerUre = TimeValue(Day2DarkHours)
        ElseIf (RaceDay = 1 And newclockDateTime > Day2CloseTime) Or (RaceDay = 2 And newclockDateTime < Day3OpenTime) Then
            PigeonClockTime = Day3OpenTime
            W_Variasie = 0
            DonkerUre = Day3DarkHours
        End If

        ' The clock time kept for the rest of the form may have been moved to a day's opening.
        KlokDagTyd = PigeonClockTime
        ' Flying seconds are release to clock time, less the variation share, less dark hours
        ' counted from midnight, so 08:00:00 removes 28800 s.
        Dim Seconds As Decimal = DateDiff("s", ReleaseDT, PigeonClockTime) - W_Variasie - DateDiff("s", TimeValue("00:00:00"), DonkerUre)
        ' Example: a distance of 500000 flown in 36000 s gives 500000*60/36000 = 833.33333 per
        ' minute, rounded to five decimals.
        VelocityTextBox.Text = Math.Round(Val(DistanceTextBox.Text) * 60 / Seconds, 5)
        AddToRaceButton.Enabled = True
        AddToRaceButton.Focus()
    End Sub

    Private Sub ClockSecondsTxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClockSecondsTxt.TextChanged
        ' A changed time needs its velocity worked out again.
        VelocityTextBox.Clear()
        AddToRaceButton.Enabled = False
    End Sub

    Private Sub MemberNoTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MemberNoTextBox.Enter
        MemberNoTextBox.SelectAll()
    End Sub

    Private Sub MemberNoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MemberNoTextBox.KeyPress
        ' Digits, Backspace, and the "s" that opens the member search.
        If e.KeyChar = ControlChars.Back Or LCase(e.KeyChar) = "s" Then Exit Sub
        If IsNumeric(e.KeyChar) = False Then
            e.KeyChar = ControlChars.NullChar
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Unikon Clock: the chosen fancier's rows of the file become the lines that BenzingLiveData's
    ''' Unikon branch reads (the fancier; master and pigeon clock times as ddMMyyyyHH:mm:ss; the
    ''' race number; then a bird a line), and the clock window opens.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex < 0 Then Exit Sub
        ' The clockings are the rows of the second Unikon table whose first column matches the
        ' chosen fancier.
        Dim Clockings = (From row In UnikonDS.Tables(1) Where row(0).ToString = ComboBox1.Text Select row).ToList
        ' The header comes from the first matching row, with the master and pigeon times joined
        ' without a separator; a fancier with no rows makes Clockings(0) throw.
        LiveData = ComboBox1.Text & vbNewLine & Format(CDate(Clockings(0)("Master")), "ddMMyyyyHH:mm:ss") & Format(CDate(Clockings(0)("Pigeon")), "ddMMyyyyHH:mm:ss") & vbNewLine & Clockings(0)("RaceNo") & vbNewLine
        For Each row In Clockings
            ' Each bird gets one line of space-separated fields, with its arrival as dd/MM/yyyy
            ' HH:mm:ss.
            LiveData = LiveData & row("Year") & " " & row("Letters") & " " & row("RingNo") & " " & row("Sex") & " " & Format(CDate(row("Arrival")), "dd/MM/yyyy HH:mm:ss") & " " & row("Colour") & vbNewLine
        Next
        ' LiveData is fully built before the clock window is created and shown inside Form1.
        Dim Unikon As New BenzingLiveData
        Unikon.MdiParent = Form1
        Unikon.Show()
    End Sub
End Class
