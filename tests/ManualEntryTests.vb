''' <summary>A bird entered by hand, its velocity, Add To Race and the member search.</summary>
Module ManualEntryTests
    Const Release As Date = #5/2/2026 7:00:00 AM#

    ''' <summary>Race Evaluation at the clock detail of the day, member 1, distance 720000 m.</summary>
    Function Entry(Optional ByVal day As Integer = 0, Optional ByVal variation As String = "12") As VelriRel.RaceEvaluation
        Dim re = StartTests.OpenRaceEvaluation()
        StartTests.OpenEntry(re, day)
        ' Typed through the key filters and then entered, so the member is looked up as a user
        ' would do it.
        Type(re.MemberNoTextBox, "1")
        Press(re.MemberNoTextBox, Keys.Return)
        ' The distance is in metres; 720000 m gives round velocities to check.
        re.DistanceTextBox.Text = "720000"
        re.VariationTextBox.Text = variation
        Return re
    End Function

    Function Velocity(ByVal re As VelriRel.RaceEvaluation, ByVal time As String) As Decimal
        ' The time is given as hh:mm:ss and cut by position.
        re.ClockHoursTxt.Text = Mid(time, 1, 2)
        re.ClockMinutesTxt.Text = Mid(time, 4, 2)
        re.ClockSecondsTxt.Clear()
        ' Seconds are cleared and typed last, because their key events produce the velocity.
        Type(re.ClockSecondsTxt, Mid(time, 7, 2))
        Expect(re.AddToRaceButton.Enabled, "Add To Race enabled")
        ' Val gives 0 for an empty velocity box.
        Return Val(re.VelocityTextBox.Text)
    End Function

    Sub ExpectVelocity(ByVal got As Decimal, ByVal seconds As Decimal)
        ' For example, 10799 s gives 43200000 / 10799 = 4000.37040.
        Expect(got = Math.Round(720000D * 60 / seconds, 5), "velocity for " & seconds & " s, got " & got)
    End Sub

    Public Sub Test_RingNumberLooksUpTheMembersBirds()
        Dim re = Entry()
        Type(re.RingNoTextBox, "1234")
        Press(re.RingNoTextBox, Keys.Enter)
        Expect(re.LettersTextBox.Text = "ZA" And re.YearTextBox.Text = "26" And re.ColourTextBox.Text = "BB" And re.SexTextBox.Text = "C", "the one bird's details, got " & re.LettersTextBox.Text & re.YearTextBox.Text)
        re.RingNoTextBox.Text = "5555"
        ' Cleared so that an empty result proves the two-bird lookup filled nothing.
        re.LettersTextBox.Clear()
        Press(re.RingNoTextBox, Keys.Enter)
        Expect(re.LettersTextBox.BackColor = System.Drawing.Color.LightCoral And re.DataGridView2.Rows.Count >= 2 And re.LettersTextBox.Text = "", "two birds listed and the fields coloured")
        ' Row 1 is chosen both in the binding source and in the click, so the second bird, ZB,
        ' fills the fields.
        re.TempBirdsBindingSource.Position = 1
        Raise(re.DataGridView2, "OnCellClick", New DataGridViewCellEventArgs(0, 1))
        Expect(re.LettersTextBox.Text = "ZB" And re.YearTextBox.Text = "26", "the clicked bird's details")
        re.RingNoTextBox.Text = "9999"
        re.LettersTextBox.Clear()
        Press(re.RingNoTextBox, Keys.Enter)
        Expect(re.LettersTextBox.Text = "" And re.DataSet1.TempBirds.Count = 0, "no match goes on to manual entry")
    End Sub

    Public Sub Test_VelocityAddToRaceCancelAndRemove()
        Dim re = Entry()
        ' 5 h after clock start of a 39 h run: Int(18000 * 12 / 140400) = 1 s off 3 h flying.
        ExpectVelocity(Velocity(re, "10:00:00"), 10799)
        Expect(VelriRel.KlokDagTyd = #5/2/2026 10:00:00 AM#, "KlokDagTyd the bird's clock time")
        ' Setting Text bypasses the typed path, yet the velocity must still clear and Add To Race
        ' must turn off.
        re.ClockSecondsTxt.Text = "0"
        Expect(Not re.AddToRaceButton.Enabled And re.VelocityTextBox.Text = "", "a changed time undoes the velocity")
        re.ClockSecondsTxt.Text = ""
        Type(re.ClockSecondsTxt, "00")
        ' The ring fields are still empty, so the save is refused.
        re.AddToRaceButton.PerformClick()
        ExpectSaid("You must complete all fields !")
        For Each box In {re.RingNoTextBox, re.LettersTextBox, re.YearTextBox, re.ColourTextBox, re.SexTextBox}
            box.Text = "1"
        Next
        re.RingNoTextBox.Text = "777"
        re.ClubR2CheckBox.Checked = True
        re.AddToRaceButton.PerformClick()
        Dim saved = ResultsTests.Results()
        ' Club PTA comes from member 1, not from anything typed here.
        Expect(saved.Count = 1 AndAlso saved(0).Velocity = Math.Round(720000D * 60 / 10799, 5) And saved(0).ClubPools = "R2" And saved(0).Club = "PTA" And saved(0).BirdClockDT = #5/2/2026 10:00:00 AM#, "the result saved")
        Expect(ResultsTests.Birds().Any(Function(b) b.RingNo = "777" And b.MemberNo = 1), "the bird saved")
        Expect(re.DataGridView1.Rows.Cast(Of DataGridViewRow).Any(Function(r) CStr(r.Cells(re.RingNoDataGridViewTextBoxColumn.Index).Value) = "777"), "the results grid shows it")
        Expect(re.RingNoTextBox.Text = "" And Not re.AddToRaceButton.Enabled, "the entry cleared")

        re.RingNoTextBox.Text = "777"
        For Each box In {re.LettersTextBox, re.YearTextBox, re.ColourTextBox, re.SexTextBox}
            box.Text = "1"
        Next
        ' Ring 777 with another time is refused because the ring is already in the race.
        Velocity(re, "11:00:00")
        re.AddToRaceButton.PerformClick()
        ExpectSaid("this Bird has already been entered in this race and cannot be entered again !")
        re.CancelAddToRaceButton.PerformClick()
        Expect(re.RingNoTextBox.Text = "" And re.ClockSecondsTxt.Text = "", "Cancel clears the entry")

        ' The first delete's confirmation is answered No. The second finds Answers empty, so the
        ' harness answers Yes.
        Answers.Enqueue(DialogResult.No)
        re.DeleteBirdButton.PerformClick()
        Expect(ResultsTests.Results().Count = 1, "No keeps the result")
        re.DeleteBirdButton.PerformClick()
        Expect(ResultsTests.Results().Count = 0, "Remove Selected Bird deletes it")

        ' A bird a club's file brought in with its letters in lower case: the save fails, and says so.
        Dim imported = ResultsTests.Results()
        Dim lower = imported.NewRaceResultsRow()
        ' Written straight through the table adapter with lower-case letters ab; entering AB must
        ' then clash with it.
        lower.RaceName = "BW Young Birds" : lower.RingNo = "888" : lower.Letters = "ab" : lower.Year = "26" : lower.MemberNo = 1
        imported.Rows.Add(lower)
        Call New VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter().Update(imported)
        re = Entry()
        re.RingNoTextBox.Text = "888" : re.LettersTextBox.Text = "AB" : re.YearTextBox.Text = "26" : re.ColourTextBox.Text = "BB" : re.SexTextBox.Text = "C"
        Velocity(re, "11:00:00")
        re.AddToRaceButton.PerformClick()
        ExpectSaid("already present")
        Expect(ResultsTests.Results().Count = 1, "nothing saved")
    End Sub

    Public Sub Test_VariationShareAndItsLimit()
        ' The limit is 39 h * 3 s = 117 s: above it no correction, below minus it twice the variation.
        ExpectVelocity(Velocity(Entry(0, "117"), "10:00:00"), 10800 - 15)
        ' 117 gives Int(18000 * 117 / 140400) = 15 s off, while 118 is past the limit and gets no
        ' correction.
        ExpectVelocity(Velocity(Entry(0, "118"), "10:00:00"), 10800)
        ExpectVelocity(Velocity(Entry(0, "-118"), "10:00:00"), 10800 + 236)
    End Sub

    Public Sub Test_DayRulesAndDarkHours()
        Dim night1 = DateDiff("s", VelriRel.Day1CloseTime, VelriRel.Day2OpenTime)
        ' Day 1 after closing and day 2 before opening: the bird is timed at day 2's opening, less
        ' the first night's dark hours.
        Dim re = Entry(0)
        Dim day1 = DateDiff("s", Release, VelriRel.Day1CloseTime)
        ExpectVelocity(Velocity(re, "23:00:00"), day1)
        ' DonkerUre's time of day holds the night's length in seconds.
        Expect(VelriRel.KlokDagTyd = VelriRel.Day2OpenTime And VelriRel.DonkerUre.TimeOfDay.TotalSeconds = night1, "timed at day 2's opening with the night's dark hours")
        ExpectVelocity(Velocity(Entry(1), "03:00:00"), day1)
        ' Day 2 after closing and day 3 before opening: both nights come off.
        Dim day2 = DateDiff("s", VelriRel.Day2OpenTime, VelriRel.Day2CloseTime)
        ExpectVelocity(Velocity(Entry(1), "23:00:00"), day1 + day2)
        ExpectVelocity(Velocity(Entry(2), "03:00:00"), day1 + day2)
        ' Inside day 2's window the clock detail's own dark hours (none here) apply.
        ExpectVelocity(Velocity(Entry(1, "0"), "10:00:00"), DateDiff("s", Release, #5/3/2026 10:00:00 AM#))
        ' In June the two nights come to more than 24 hours, and all of them still come off.
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Database())
            c.Open()
            ' Shifts every date 49 days, from 2 May to 20 June, and marks the race as June.
            Call New Mono.Data.Sqlite.SqliteCommand("UPDATE ClockDetail SET ClockStartDT = datetime(ClockStartDT, '+49 days'), ClockStopDT = datetime(ClockStopDT, '+49 days'), BirdClockDate = datetime(BirdClockDate, '+49 days'), ReleaseDT = datetime(ReleaseDT, '+49 days'); UPDATE RaceProgram SET RaceMonth = '06'", c).ExecuteNonQuery()
        End Using
        re = Entry(1)
        ' Read after Entry(1), once the shifted clock detail is open.
        Dim nights = DateDiff("s", VelriRel.Day1CloseTime, VelriRel.Day2OpenTime) + DateDiff("s", VelriRel.Day2CloseTime, VelriRel.Day3OpenTime)
        Expect(nights > 86400, "winter nights, got " & nights)
        ' Both nights together exceed 86400 s and are still taken off whole.
        ExpectVelocity(Velocity(re, "23:00:00"), DateDiff("s", Release.AddDays(49), VelriRel.Day3OpenTime) - nights)
    End Sub

    Public Sub Test_MemberNumberKeysAndSearch()
        Dim re = StartTests.OpenRaceEvaluation()
        StartTests.OpenEntry(re)
        Type(re.MemberNoTextBox, "4x")
        ' The key filter drops x and keeps only the digit.
        Expect(re.MemberNoTextBox.Text = "4", "only digits kept, got " & re.MemberNoTextBox.Text)
        re.MemberNoTextBox.Clear()
        ' Typing s opens the member search instead of entering a letter.
        Type(re.MemberNoTextBox, "s")
        Dim search = Application.OpenForms.OfType(Of VelriRel.SearchMembers).FirstOrDefault
        Expect(search IsNot Nothing AndAlso search.Visible, "the member search open")
        search.NameTextBox.Text = "botha"
        search.FindButton.PerformClick()
        Expect(search.MembersDataGridView.Rows.Count = 1, "one member found")
        search.SelectButton.PerformClick()
        Pump()
        ' Select must put member 1's number back and hide the search.
        Expect(re.MemberNoTextBox.Text = "1" And Not search.Visible, "the member's number in Race Evaluation")
    End Sub
End Module
