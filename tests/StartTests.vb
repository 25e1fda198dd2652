''' <summary>The start, the Menu, Race Evaluation and a member's distance.</summary>
Module StartTests
    ''' <summary>
    ''' Starts the program, clicks the Menu's Race Evaluation button and pumps messages so the form
    ''' opens. It then returns the form the program keeps in fRaceEvaluation rather than searching
    ''' for it.
    ''' </summary>
    Function OpenRaceEvaluation() As VelriRel.RaceEvaluation
        Dim main = Start()
        Child(Of VelriRel.Menu)(main).RaceEvaluationButton.PerformClick()
        Pump()
        Return VelriRel.fRaceEvaluation
    End Function

    Sub ChooseRace(ByVal re As VelriRel.RaceEvaluation, ByVal race As String)
        ' FindStringExact gives -1 for a name not in the list, which clears the selection. The
        ' pump lets the selection handlers fill the form before the caller checks it.
        re.RaceNameComboBox.SelectedIndex = re.RaceNameComboBox.FindStringExact(race)
        Pump()
    End Sub

    Public Sub Test_StartOpensMainWindowMenuAndBackup()
        Dim main = Start()
        Expect(main.Text = "LanraRen" And main.IsMdiContainer, "the main window LanraRen")
        Expect(Child(Of VelriRel.Menu)(main) IsNot Nothing, "the Menu inside it")
        Expect(main.MainMenuStrip.Items.Count = 2, "the File and Tools menus")
        ' ChangeExtension with Nothing strips the extension, so a database "data\test.db" is
        ' expected to have "data\test_BackUp.sdf" beside it.
        Expect(IO.File.Exists(IO.Path.ChangeExtension(Database, Nothing) & "_BackUp.sdf"), "the backup beside the database")
    End Sub

    Public Sub Test_RaceShowsYearMonthCodeClockDetailAndDarkHours()
        Dim re = OpenRaceEvaluation()
        Expect(re Is Child(Of VelriRel.RaceEvaluation)(VelriRel.My.MyProject.Forms.Form1), "Race Evaluation open and set as fRaceEvaluation")
        ChooseRace(re, "BW Young Birds")
        Expect(re.YearComboBox.Text = "2026" And re.MonthComboBox.Text = "05" And re.RaceCodeTextBox.Text = "BW1", "year, month and code, got " & re.YearComboBox.Text & "/" & re.MonthComboBox.Text & "/" & re.RaceCodeTextBox.Text)
        Expect(re.ClockDetailDataGridView.Rows.Count >= 1, "the clock detail")
        ' The times are read from the program after the race is chosen. The test only brackets
        ' them, 17:00 to 19:00 on 2 May and 06:00 to 07:00 on 3 May, rather than fixing exact
        ' minutes.
        Expect(VelriRel.Day1CloseTime > #5/2/2026 5:00:00 PM# And VelriRel.Day1CloseTime < #5/2/2026 7:00:00 PM#, "day 1 closing after sunset, got " & VelriRel.Day1CloseTime)
        Expect(VelriRel.Day2OpenTime > #5/3/2026 6:00:00 AM# And VelriRel.Day2OpenTime < #5/3/2026 7:00:00 AM#, "day 2 opening before sunrise, got " & VelriRel.Day2OpenTime)
        re.Button1.PerformClick()
        Pump()
        Expect(Child(Of VelriRel.RaceEvaluation)(VelriRel.My.MyProject.Forms.Form1) Is Nothing, "its Menu button closes it")
    End Sub

    Public Sub Test_NewDatabaseWithoutRacesOpensRaceEvaluation()
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Database())
            c.Open()
            ' Empties RaceProgram directly in the database before Start, so the form loads with an
            ' empty race list.
            Call New Mono.Data.Sqlite.SqliteCommand("DELETE FROM RaceProgram", c).ExecuteNonQuery()
        End Using
        ' What the program's message loop would not catch, and so would end the program.
        Dim thrown As Exception = Nothing
        ' The lambda captures thrown. The handler is removed right after opening, so it catches
        ' only what opening the form raises.
        Dim uncaught As Threading.ThreadExceptionEventHandler = Sub(o, ev) thrown = ev.Exception
        AddHandler Application.ThreadException, uncaught
        Dim re = OpenRaceEvaluation()
        RemoveHandler Application.ThreadException, uncaught
        Expect(thrown Is Nothing And re.RaceNameComboBox.Items.Count = 0, "Race Evaluation open with no races, got " & If(thrown Is Nothing, "", thrown.Message))
    End Sub

    Public Sub Test_RaceWithoutCoordinatesOrClockDetailIsRefused()
        Dim re = OpenRaceEvaluation()
        ChooseRace(re, "No Point Race")
        ExpectSaid("There are no Coordinates for this Racepoint !")
        ChooseRace(re, "No Clock Race")
        ExpectSaid("No Clock Detail set for this Race !")
    End Sub

    ''' <summary>Chooses the race and clicks its clock detail of the given day (0 to 2).</summary>
    Sub OpenEntry(ByVal re As VelriRel.RaceEvaluation, Optional ByVal day As Integer = 0)
        ChooseRace(re, "BW Young Birds")
        ' The binding source is moved first so that its current row is the row the raised cell
        ' click names, row day.
        re.FKRaceProgramClockDetailBindingSource.Position = day
        Raise(re.ClockDetailDataGridView, "OnCellClick", New DataGridViewCellEventArgs(0, day))
    End Sub

    Public Sub Test_MemberNumberShowsLoftAndDistance()
        Dim re = OpenRaceEvaluation()
        OpenEntry(re)
        Expect(re.Panel5.Enabled, "the entry panels open")
        re.MemberNoTextBox.Text = "1"
        Press(re.MemberNoTextBox, Keys.Return)
        Expect(re.LoftNameTextBox.Text = "Alpha Loft", "the loft name")
        ' Member 1 at -25.75, 28.19 is about 6.6° of latitude and 5.6° of longitude from Beaufort
        ' West at -32.35, 22.58, roughly 915 km. A result in kilometres would therefore fail the
        ' 800000 check.
        Expect(re.DistanceTextBox.Text = CStr(re.CalcDistance(-25.75D, 28.19D, -32.35D, 22.58D)) And Val(re.DistanceTextBox.Text) > 800000, "the distance in metres, got " & re.DistanceTextBox.Text)
        ' "01" is member 1 too; only TopigeonManager reads the member's key.
        re.InputModeComboBox.SelectedIndex = re.InputModeComboBox.FindStringExact("Manual Input")
        re.MemberNoTextBox.Text = "01"
        Press(re.MemberNoTextBox, Keys.Return)
        Expect(re.VariationTextBox.Focused, "the variation next for member 01")
    End Sub

    Public Sub Test_MemberNumberErrors()
        Dim re = OpenRaceEvaluation()
        OpenEntry(re)
        ' Each input pairs by position with a message below: empty, 99 not seeded, 2 without
        ' co-ordinates, 3 without a club, and 4, whose club JHB has no participant row.
        For Each c In {"", "99", "2", "3", "4"}
            re.MemberNoTextBox.Text = c
            Press(re.MemberNoTextBox, Keys.Return)
        Next
        For Each m In {"You must enter a Member Number !", "Member does not exist", "No Coordinates for Member !", "No Club for Member !", "Number of Members for Club of this Member not set !"}
            ExpectSaid(m)
        Next
    End Sub

    Public Sub Test_ZCultureNotDayFirstIsRefused()
        ' en-US puts the month first, so the date format check in Start refuses it and closes the
        ' main window.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Dim main = Start()
        ExpectSaid("Your PC is not set to the correct Date Format")
        Expect(Not main.Visible, "the program to close")
    End Sub
End Module
