' Records a bird's arrival in the selected race and supplies sunrise and sunset times for the
' dark-hours setting. AddToRaceButton_Click checks the entry boxes and finds the member, then the
' member's club, in DataSet1. It turns the pool check boxes into text, refuses a bird already in
' the race, saves a RaceResults row and then a Birds row through their table adapters, and clears
' the bird fields for the next entry. The cancel handler does the same reset without saving, a
' grid click fills the bird fields from hidden boxes, and the delete handler removes the current
' race result. GetSunRise and GetSunSet compute local times from the date and the shared
' DarkHoursLocationLat, DarkHoursLocationLong and UTCadjustment values.
Imports System
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlServerCe
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Partial Public Class RaceEvaluation
    Inherits System.Windows.Forms.Form

#Region "Add Bird to Race"

    ''' <summary>
    ''' The steps run in a fixed order: validation, member and club lookup, pool strings, dark
    ''' hours, duplicate check, race result save, bird save, form reset. The duplicate check comes
    ''' before any row is built, so a refused bird leaves both tables untouched. The method reads
    ''' Pools1 to Pools5, DonkerUre and KlokDagTyd but never sets them.
    ''' </summary>
    Private Sub AddToRaceButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToRaceButton.Click

        ' Or evaluates every test. In Visual Basic a string compared with Nothing equals the empty
        ' string, so any empty box listed here stops the add. The velocity, distance, release and
        ' clock start and stop boxes are not part of this test.
        If MemberNoTextBox.Text = Nothing Or VariationTextBox.Text = Nothing Or LoftNameTextBox.Text = Nothing Or RingNoTextBox.Text = Nothing Or LettersTextBox.Text = Nothing Or YearTextBox.Text = Nothing Or ColourTextBox.Text = Nothing Or SexTextBox.Text = Nothing Or ClockHoursTxt.Text = Nothing Or ClockMinutesTxt.Text = Nothing Or ClockSecondsTxt.Text = Nothing Then

            MsgBox("You must complete all fields !", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim BirdRow As DataSet1.BirdsRow
        Dim SameBird As EnumerableRowCollection(Of DataSet1.RaceResultsRow)
        Dim NewResult As DataSet1.RaceResultsRow


        ' The query is deferred, so each call to First below runs the filter over Members again.
        ' If no member has the typed number, First throws InvalidOperationException.
        Dim MemberRows = From Mem In DataSet1.Members.Where(Function(M) M.MemberNo = MemberNoTextBox.Text)
                Select Mem


        Dim memberClub As String
        Dim clubPools As String
        Dim fedPools As String
        Dim league As String
        Dim clockUsed As String
        Dim postalAdr2 As String
        Dim Fed As String

        ' The club abbreviation links the member row to the Clubs table. Union and Fed are then
        ' taken from the first club row with that abbreviation, and First throws if there is none.
        memberClub = MemberRows.First.ClubAbrev

        Dim getClub = From clubrec In DataSet1.Clubs.Where(Function(C) C.ClubAbrev = memberClub)
                        Select clubrec


        Dim Union As String = getClub.First.Union
        Fed = getClub.First.Fed

        clockUsed = MemberRows.First.ClockUsed
        postalAdr2 = MemberRows.First.PostalAdr2
        league = MemberRows.First.League


        ' Each checked box adds its label and a space, in the fixed order Nom, R1, R2, R5, R10,
        ' R20, with Pools1 to Pools5 as the labels for R1 to R20. For example, with Nom and R2
        ' checked and Pools2 holding "R2", the text is "Nom R2 " before trimming.
        clubPools = ""
        If ClubNomCheckBox.Checked = True Then
            clubPools = clubPools & "Nom "
        End If
        If ClubR1CheckBox.Checked = True Then
            clubPools = clubPools & Pools1 & " "
        End If
        If ClubR2CheckBox.Checked = True Then
            clubPools = clubPools & Pools2 & " "
        End If
        If ClubR5CheckBox.Checked = True Then
            clubPools = clubPools & Pools3 & " "
        End If
        If ClubR10CheckBox.Checked = True Then
            clubPools = clubPools & Pools4 & " "
        End If
        If ClubR20CheckBox.Checked = True Then
            clubPools = clubPools & Pools5
        End If

        ' Federation pools use the same labels and order as the club pools, so any change to
        ' Pools1 to Pools5 affects both strings.
        fedPools = ""
        If FedNomCheckBox.Checked = True Then
            fedPools = fedPools & "Nom "
        End If
        If FedR1CheckBox.Checked = True Then
            fedPools = fedPools & Pools1 & " "
        End If
        If FedR2CheckBox.Checked = True Then
            fedPools = fedPools & Pools2 & " "
        End If
        If FedR5CheckBox.Checked = True Then
            fedPools = fedPools & Pools3 & " "
        End If
        If FedR10CheckBox.Checked = True Then
            fedPools = fedPools & Pools4 & " "
        End If
        If FedR20CheckBox.Checked = True Then
            fedPools = fedPools & Pools5
        End If
        ' Only the R20 label is appended without a trailing space. RTrim removes the space left by
        ' any other last box, so "Nom R2 " becomes "Nom R2". With no box checked, both strings
        ' stay empty.
        clubPools = RTrim(clubPools)
        fedPools = RTrim(fedPools)

        'combine the release date with the hours of darkness
        ' DateValue keeps only the date of the release text, and DonkerUre, counted from midnight of
        ' 1 January of year 1, is added to it whole, so dark hours past 24 hours run into the next
        ' day. DateValue throws InvalidCastException when its text is not a valid date.
        Dim DarkHours As Date = DateValue(LiberatedDTTextBox.Text).AddTicks(DonkerUre.Ticks)


        ' Check whether this bird has already been entered in this race
        SameBird = From ResTable In DataSet1.RaceResults.Where(Function(RC2) RC2.RaceName = RaceNameComboBox.Text And
            RC2.RingNo = RingNoTextBox.Text And RC2.Letters = LettersTextBox.Text _
            And RC2.Year = YearTextBox.Text)
            Select ResTable

        ' A repeat is judged on race name, ring number, letters and year together. The member
        ' number is not compared, so the same ring under a different member is still refused.
        ' Count runs the filter over every RaceResults row.
        If SameBird.Count >= 1 Then
            MsgBox("this Bird has already been entered in this race and cannot be entered again !", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        ' The new row has the table's schema but stays detached until Rows.Add puts it into
        ' RaceResults.
        NewResult = DataSet1.RaceResults.NewRaceResultsRow


        ' Update RaceResults_Table

        NewResult.RaceName = RaceNameComboBox.Text
        NewResult.MemberNo = MemberNoTextBox.Text
        NewResult.LoftName = LoftNameTextBox.Text
        NewResult.RingNo = RingNoTextBox.Text
        NewResult.Letters = LettersTextBox.Text
        NewResult.Year = YearTextBox.Text
        NewResult.Colour = ColourTextBox.Text
        NewResult.Sex = SexTextBox.Text
        ' Club, Union and Fed come from the lookups above, not from text boxes, so they follow the
        ' member's club record at the time of entry.
        NewResult.Club = memberClub
        NewResult.Union = Union
        NewResult.Fed = Fed

        ' The Combine2 column gets the member's PostalAdr2.
        NewResult.Combine1 = clockUsed
        NewResult.Combine2 = postalAdr2
        NewResult.League = league

        ' Val reads the leading number of the text and ignores the rest. So "512.3 m/min" gives
        ' 512.3, and a blank or non-numeric box gives 0 instead of an error.
        NewResult.Velocity = Val(VelocityTextBox.Text)
        NewResult.Distance = Val(DistanceTextBox.Text)
        NewResult.Variation = Val(VariationTextBox.Text)
        ' The release and clock start and stop values are stored as typed; only DarkHours is
        ' parsed into a Date in this method.
        NewResult.ReleaseDT = LiberatedDTTextBox.Text

        NewResult.ClockStartDT = RingInDTTextBox.Text
        NewResult.ClockStopDT = RingOutDtTextBox.Text
        NewResult.BirdClockDT = (KlokDagTyd)  'From Module1

        NewResult.DarkHours = DarkHours
        NewResult.ClubPools = clubPools
        NewResult.FedPools = fedPools
        ' Only club and federation pools are collected here, so the union pool column of a new row
        ' is left empty, and Special4 is always False.
        NewResult.UnionPools = ""

        NewResult.Special1 = Special1CheckBox.CheckState
        NewResult.Special2 = Special2CheckBox.CheckState
        NewResult.Special3 = Special3CheckBox.CheckState
        NewResult.Special4 = False
        NewResult.ClubSpecial = ClubSpecialCheckBox.CheckState


        ' Rows.Add puts the row in the table, EndEdit commits any pending edit in the binding
        ' source, and Update writes the table's pending changes to the database. If Update fails,
        ' the row stays in RaceResults as an added row; if Rows.Add fails, the row never joins the
        ' table.
        Try
            DataSet1.RaceResults.Rows.Add(NewResult)
            Me.FKRaceProgramRaceResultsBindingSource.EndEdit()
            Me.RaceResultsTableAdapter.Update(Me.DataSet1.RaceResults)

        Catch ex As Exception
            ' CancelEdit discards only the binding source's pending edit; it does not take out a
            ' row that Rows.Add already placed in the table.
            Me.FKRaceProgramRaceResultsBindingSource.CancelEdit()
            ' If the row was added but the save failed, this finds that row again, rewrites its
            ' fields and retries the save once, showing any error from the retry. When there is no
            ' single match, the first error is shown.
            Dim AddedBird As EnumerableRowCollection(Of DataSet1.RaceResultsRow) = From DC3 In DataSet1.RaceResults.Where(Function(RC3) RC3.RaceName = RaceNameComboBox.Text _
                  And RC3.RingNo = RingNoTextBox.Text And RC3.Letters = LettersTextBox.Text _
                  And RC3.Year = YearTextBox.Text)
                Select DC3
                ' The duplicate check already returned on any earlier match, so a single match
                ' here can only be the row just added. Zero matches mean that Rows.Add itself
                ' failed.
                If AddedBird.Count = 1 Then
                    For Each SavedResult In AddedBird
                        ' The retry writes every value given to the new row again, except
                        ' UnionPools and Special4, which keep the values set on creation.
                        SavedResult.RaceName = RaceNameComboBox.Text
                        SavedResult.MemberNo = MemberNoTextBox.Text
                        SavedResult.LoftName = LoftNameTextBox.Text
                        SavedResult.RingNo = RingNoTextBox.Text
                        SavedResult.Letters = LettersTextBox.Text
                        SavedResult.Year = YearTextBox.Text
                        SavedResult.Colour = ColourTextBox.Text
                        SavedResult.Sex = SexTextBox.Text
                        SavedResult.Club = memberClub
                        SavedResult.Union = Union
                        SavedResult.Fed = Fed

                        SavedResult.Combine1 = clockUsed
                        SavedResult.Combine2 = postalAdr2
                        SavedResult.League = league

                        SavedResult.Velocity = Val(VelocityTextBox.Text)
                        SavedResult.Distance = Val(DistanceTextBox.Text)
                        SavedResult.Variation = Val(VariationTextBox.Text)

                        SavedResult.ReleaseDT = LiberatedDTTextBox.Text

                        SavedResult.ClockStartDT = RingInDTTextBox.Text
                        SavedResult.ClockStopDT = RingOutDtTextBox.Text
                    SavedResult.BirdClockDT = (KlokDagTyd)  'From Module1

                    SavedResult.DarkHours = DarkHours
                        SavedResult.ClubPools = clubPools
                        SavedResult.FedPools = fedPools


                        SavedResult.Special1 = Special1CheckBox.CheckState
                        SavedResult.Special2 = Special2CheckBox.CheckState
                        SavedResult.Special3 = Special3CheckBox.CheckState
                        SavedResult.ClubSpecial = ClubSpecialCheckBox.CheckState


                    Next
                    ' This second Update sends whatever is still pending, including the added row.
                    ' A failure here shows its message, and the method still goes on to the Birds
                    ' save.
                    Try
                        Me.FKRaceProgramRaceResultsBindingSource.EndEdit()
                        Me.RaceResultsTableAdapter.Update(Me.DataSet1.RaceResults)
                    Catch exc As Exception
                        MsgBox(exc.Message)
                        Me.FKRaceProgramRaceResultsBindingSource.CancelEdit()
                    End Try
                Else
                    MsgBox(ex.Message)
                End If
        End Try

        ' Update Birds_Table
        BirdRow = DataSet1.Birds.NewBirdsRow

        ' The Birds row is attempted whether or not the race result was saved. RingNoVal keeps the
        ' numeric value of the ring number through Val, so "12345" gives 12345 and a ring starting
        ' with letters gives 0.
        BirdRow.MemberNo = MemberNoTextBox.Text
        BirdRow.RingNo = RingNoTextBox.Text
        BirdRow.RingNoVal = Val(RingNoTextBox.Text)
        BirdRow.Letters = LettersTextBox.Text
        BirdRow.Year = YearTextBox.Text
        BirdRow.Colour = ColourTextBox.Text
        BirdRow.Sex = SexTextBox.Text


        ' A failed Birds save shows no message; the binding source edit is cancelled and the
        ' method carries on with the reset.
        Try
            DataSet1.Birds.Rows.Add(BirdRow)
            Me.BirdsBindingSource.EndEdit()
            Me.BirdsTableAdapter.Update(Me.DataSet1.Birds)
        Catch ex As Exception
            Me.BirdsBindingSource.CancelEdit()
        End Try

        ' Only the bird-specific boxes are cleared. The member number, variation, loft name,
        ' distance and the release and clock start and stop boxes keep their text, so the next
        ' bird of the same member can follow. The cancel handler repeats this reset step for step,
        ' so both must change together.
        RingNoTextBox.Clear()
        LettersTextBox.Clear()
        YearTextBox.Clear()
        ColourTextBox.Clear()
        SexTextBox.Clear()
        ClockHoursTxt.Clear()
        ClockMinutesTxt.Clear()
        ClockSecondsTxt.Clear()
        VelocityTextBox.Clear()
        ClubNomCheckBox.Checked = False
        ClubR1CheckBox.Checked = False
        ClubR2CheckBox.Checked = False
        ClubR5CheckBox.Checked = False
        ClubR10CheckBox.Checked = False
        ClubR20CheckBox.Checked = False
        ClubSpecialCheckBox.Checked = False
        FedNomCheckBox.Checked = False
        FedR1CheckBox.Checked = False
        FedR2CheckBox.Checked = False
        FedR5CheckBox.Checked = False
        FedR10CheckBox.Checked = False
        FedR20CheckBox.Checked = False
        Special1CheckBox.Checked = False
        Special2CheckBox.Checked = False
        Special3CheckBox.Checked = False
        ' The entry boxes are unlocked for the next bird, TempBirds is emptied, and the four
        ' detail boxes are set back to Azure.
        MemberNoTextBox.ReadOnly = False
        VariationTextBox.ReadOnly = False
        RingNoTextBox.ReadOnly = False
        LettersTextBox.ReadOnly = False
        YearTextBox.ReadOnly = False
        ColourTextBox.ReadOnly = False
        SexTextBox.ReadOnly = False
        ClockHoursTxt.ReadOnly = False
        ClockMinutesTxt.ReadOnly = False
        ClockSecondsTxt.ReadOnly = False
        DataSet1.TempBirds.Clear()

        LettersTextBox.BackColor = System.Drawing.Color.Azure
        YearTextBox.BackColor = System.Drawing.Color.Azure
        ColourTextBox.BackColor = System.Drawing.Color.Azure
        SexTextBox.BackColor = System.Drawing.Color.Azure
        ' The add button stays disabled after an entry; nothing in this file enables it again.
        AddToRaceButton.Enabled = False
        RingNoTextBox.Focus()

    End Sub

    ''' <summary>
    ''' Only the length is checked. "23" is accepted, while "2023" or "3" pulls the focus back to
    ''' the box. An empty box may be left, so the other boxes can still be reached.
    ''' </summary>
    Private Sub YearTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles YearTextBox.Leave
        'Leave all TextBoxes even if empty

        'to ensure that year is entered in correct format
        If YearTextBox.Text <> Nothing Then
            If Len(YearTextBox.Text) <> 2 Then
                YearTextBox.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the same bird fields and states as the end of AddToRaceButton_Click, but saves
    ''' nothing.
    ''' </summary>
    Private Sub CancelAddToRaceButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelAddToRaceButton.Click

        RingNoTextBox.Clear()
        LettersTextBox.Clear()
        YearTextBox.Clear()
        ColourTextBox.Clear()
        SexTextBox.Clear()
        ClockHoursTxt.Clear()
        ClockMinutesTxt.Clear()
        ClockSecondsTxt.Clear()
        VelocityTextBox.Clear()
        ClubNomCheckBox.Checked = False
        ClubR1CheckBox.Checked = False
        ClubR2CheckBox.Checked = False
        ClubR5CheckBox.Checked = False
        ClubR10CheckBox.Checked = False
        ClubR20CheckBox.Checked = False
        ClubSpecialCheckBox.Checked = False
        FedNomCheckBox.Checked = False
        FedR1CheckBox.Checked = False
        FedR2CheckBox.Checked = False
        FedR5CheckBox.Checked = False
        FedR10CheckBox.Checked = False
        FedR20CheckBox.Checked = False
        Special1CheckBox.Checked = False
        Special2CheckBox.Checked = False
        Special3CheckBox.Checked = False
        MemberNoTextBox.ReadOnly = False
        VariationTextBox.ReadOnly = False
        RingNoTextBox.ReadOnly = False
        LettersTextBox.ReadOnly = False
        YearTextBox.ReadOnly = False
        ColourTextBox.ReadOnly = False
        SexTextBox.ReadOnly = False
        ClockHoursTxt.ReadOnly = False
        ClockMinutesTxt.ReadOnly = False
        ClockSecondsTxt.ReadOnly = False
        DataSet1.TempBirds.Clear()

        LettersTextBox.BackColor = System.Drawing.Color.Azure
        YearTextBox.BackColor = System.Drawing.Color.Azure
        ColourTextBox.BackColor = System.Drawing.Color.Azure
        SexTextBox.BackColor = System.Drawing.Color.Azure
        AddToRaceButton.Enabled = False
        RingNoTextBox.Focus()


    End Sub

    ''' <summary>
    ''' Works only when the hidden ring number box has text. It copies the hidden ring, letters,
    ''' year, colour and sex values into the entry boxes and moves the focus to the clock hours, the
    ''' next field to be typed.
    ''' </summary>
    Private Sub DataGridView2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick

        If HiddenRingNoTextBox.Text = Nothing Then Exit Sub
        RingNoTextBox.Text = HiddenRingNoTextBox.Text
        LettersTextBox.Text = HiddenLettersTextBox.Text
        YearTextBox.Text = HiddenYearTextBox.Text
        ColourTextBox.Text = HiddenColourTextBox.Text
        SexTextBox.Text = HiddenSexTextBox.Text
        LettersTextBox.BackColor = System.Drawing.Color.Azure
        YearTextBox.BackColor = System.Drawing.Color.Azure
        ColourTextBox.BackColor = System.Drawing.Color.Azure
        SexTextBox.BackColor = System.Drawing.Color.Azure
        ClockHoursTxt.Focus()

    End Sub

    ''' <summary>
    ''' Any answer other than No goes on. RemoveCurrent removes the binding source's current race
    ''' result, EndEdit commits it and Update deletes it from the database. An error from any step
    ''' is shown, and the removal in DataSet1 is not undone.
    ''' </summary>
    Private Sub DeleteBirdButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteBirdButton.Click
        Dim DeleteResult As MsgBoxResult
        DeleteResult = MsgBox("Are you sure that this Bird must be removed from this Race ?", MsgBoxStyle.YesNo)
        If DeleteResult = MsgBoxResult.No Then Exit Sub
        Try
            Me.FKRaceProgramRaceResultsBindingSource.RemoveCurrent()
            Me.FKRaceProgramRaceResultsBindingSource.EndEdit()
            Me.RaceResultsTableAdapter.Update(Me.DataSet1.RaceResults)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each of these handlers shows a box's state by colour: SteelBlue when checked and
    ''' LightSteelBlue when not. They also run when the reset code unchecks a box, so the colours
    ''' follow the cleared state.
    ''' </summary>
    Private Sub ClubNomCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClubNomCheckBox.CheckedChanged
        If ClubNomCheckBox.Checked = True Then
            ClubNomCheckBox.BackColor = System.Drawing.Color.SteelBlue
        Else
            ClubNomCheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        End If
    End Sub
    Private Sub ClubR1CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClubR1CheckBox.CheckedChanged
        If ClubR1CheckBox.Checked = True Then
            ClubR1CheckBox.BackColor = System.Drawing.Color.SteelBlue
        Else
            ClubR1CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        End If
    End Sub
    Private Sub ClubR2CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClubR2CheckBox.CheckedChanged
        If ClubR2CheckBox.Checked = True Then
            ClubR2CheckBox.BackColor = System.Drawing.Color.SteelBlue
        Else
            ClubR2CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        End If
    End Sub
    Private Sub ClubR5CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClubR5CheckBox.CheckedChanged
        If ClubR5CheckBox.Checked = True Then
            ClubR5CheckBox.BackColor = System.Drawing.Color.SteelBlue
        Else
            ClubR5CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        End If
    End Sub
    Private Sub ClubR10CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClubR10CheckBox.CheckedChanged
        If ClubR10CheckBox.Checked = True Then
            ClubR10CheckBox.BackColor = System.Drawing.Color.SteelBlue
        Else
            ClubR10CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        End If
    End Sub
    Private Sub ClubR20CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClubR20CheckBox.CheckedChanged
        If ClubR20CheckBox.Checked = True Then
            ClubR20CheckBox.BackColor = System.Drawing.Color.SteelBlue
        Else
            ClubR20CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        End If
    End Sub
    Private Sub ClubSpecialCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClubSpecialCheckBox.CheckedChanged
        If ClubSpecialCheckBox.Checked = True Then
            ClubSpecialCheckBox.BackColor = System.Drawing.Color.SteelBlue
        Else
            ClubSpecialCheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        End If
    End Sub
    Private Sub Special1CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Special1CheckBox.CheckedChanged
        If Special1CheckBox.Checked = True Then
            Special1CheckBox.BackColor = System.Drawing.Color.SteelBlue
        Else
            Special1CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        End If
    End Sub
    Private Sub Special2CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Special2CheckBox.CheckedChanged
        If Special2CheckBox.Checked = True Then
            Special2CheckBox.BackColor = System.Drawing.Color.SteelBlue
        Else
            Special2CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        End If
    End Sub
    Private Sub Special3CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Special3CheckBox.CheckedChanged
        If Special3CheckBox.Checked = True Then
            Special3CheckBox.BackColor = System.Drawing.Color.SteelBlue
        Else
            Special3CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Computes sunrise in hours for the day of year of SelDate at the shared location, then adds
    ''' UTCadjustment and turns the time into text. GetSunSet repeats the same steps with two
    ''' differences, so a constant changed here must change there too.
    ''' </summary>
    Function GetSunRise(ByVal SelDate As Date) As String


        'Returns string rounded to nearest minute


        Dim SelDay As Integer = SelDate.Day
        Dim SelMonth As Integer = SelDate.Month
        Dim SelYear As Integer = SelDate.Year
        Dim LocationLat As Decimal = DarkHoursLocationLat    'Northern latitude is positive. Southern latitude is negative.
        Dim LocationLong As Decimal = DarkHoursLocationLong  'Eastern longitude is positive. Western longitude is negative.
        ' 90 degrees plus 50 arc minutes, the zenith at which sunrise and sunset are taken.
        Const LocationAlt As Double = 90 + 50 / 60 'if 0: Sunrise is the moment when the UPPER edge of the sun's disk appears above the horizon and in the evening, sunset is the moment when the upper edge of the sun's disk disappears below the horizon
        Const DegreesToRads As Double = Math.PI / 180
        Const RadsToDegrees As Double = 180 / Math.PI
        Dim Result As Double
        Dim LonFactor As Decimal

        Dim DayOfYear As Integer = DateSerial(SelYear, SelMonth, SelDay).DayOfYear
        LonFactor = LocationLong / 15
        ' Result is an approximate day number of the event: the day of year plus 6 hours of local
        ' time, moved by the longitude in hours. On 1 January at longitude 0 it is 1 + 6 / 24 =
        ' 1.25.
        Result = (DayOfYear + ((6 - LonFactor) / 24))
        ' m is the sun's mean anomaly in degrees; for Result 1.25 it is 0.9856 × 1.25 − 3.289 ≈
        ' −2.057.
        Dim m As Double = (0.9856 * Result) - 3.289
        ' L is the sun's true longitude, wrapped once by 360; for m ≈ −2.057 it comes to about
        ' 280.51.
        Dim L As Double = m + (1.916 * Math.Sin((m * DegreesToRads))) + (0.02 * Math.Sin((2 * m * DegreesToRads))) + 282.634
        If L > 360 Then
            L -= 360
        ElseIf L < 0 Then
            L += 360
        End If
        ' Math.Atan returns only −90 to 90 degrees, so the right ascension is then moved into the
        ' same 90-degree quadrant as L. For L = 150, Atan gives about −27.92, the wrap makes
        ' 332.08, and adding 90 − 270 gives 152.08. For L ≈ 280.51 the result is about 281.44,
        ' with no shift. Dividing by 15 turns degrees into hours.
        Dim RightAscensionDeg As Double = (RadsToDegrees * Math.Atan(0.91764 * Math.Tan((L * DegreesToRads))))
        If RightAscensionDeg > 360 Then
            RightAscensionDeg -= 360
        ElseIf RightAscensionDeg < 0 Then
            RightAscensionDeg += 360
        End If
        Dim LQuadrant As Double = (Math.Floor((L / 90)) * 90)
        Dim RightAscensionQuadrant As Double = (Math.Floor((RightAscensionDeg / 90)) * 90)
        RightAscensionDeg += LQuadrant - RightAscensionQuadrant
        RightAscensionDeg = (RightAscensionDeg / 15)
        ' 0.39782 is the sine of the earth's axial tilt, so SinDec is the sine of the sun's
        ' declination and CosDec its cosine.
        Dim SinDec As Double = (0.39782 * Math.Sin((L * DegreesToRads)))
        Dim CosDec As Double = Math.Cos(Math.Asin(SinDec))
        ' CosH is the cosine of the sun's local hour angle at the zenith set by LocationAlt. Above
        ' 1, the sun stays below that zenith all day; below −1, it stays above it. In both cases
        ' Math.Acos returns NaN.
        Dim CosH As Double = ((Math.Cos((LocationAlt * DegreesToRads)) - (SinDec * Math.Sin((LocationLat * DegreesToRads)))) / (CosDec * Math.Cos((LocationLat * DegreesToRads))))
        ' Taking 360 minus the arc cosine puts the hour angle on the morning side, which is what
        ' makes this a sunrise; dividing by 15 converts degrees to hours.
        Dim Hour As Double = (360 - (RadsToDegrees * Math.Acos(CosH)))
        Hour /= 15
        ' The right ascension and a sidereal correction from Result give local mean time in hours;
        ' subtracting the longitude hours then gives universal time.
        Dim LocalMeanTime As Double = ((Hour + RightAscensionDeg) - (0.06571 * Result) - 6.622)
        Dim UniversalTime As Double = (LocalMeanTime - LonFactor)
        ' UTCadjustment shifts universal time to local clock time, and one add or subtract of 24
        ' brings it back into the day.
        Dim LocalTime As Double = (UniversalTime + UTCadjustment)
        If LocalTime > 24 Then
            LocalTime -= 24
        ElseIf LocalTime < 0 Then
            LocalTime += 24
        End If
        ' The hours are truncated, and the fraction becomes whole minutes through CInt, which
        ' rounds. For 6.9958 hours this gives 6 and CInt(59.75) = 60, and TimeSerial(6, 60, 0)
        ' carries to 7:00.
        Dim OutputHours = CInt(Math.Floor(LocalTime))

        Dim OutputMinutes As Integer = CInt((LocalTime - OutputHours) * 60)

        ' TimeSerial returns a Date with no date part, so converting it to the String return value
        ' gives only the time, in the current culture's format.
        GetSunRise = TimeSerial(OutputHours, OutputMinutes, 0)
        Return GetSunRise

    End Function

    ''' <summary>
    ''' Same computation as GetSunRise, except that the event is taken at 18 hours local time and
    ''' the hour angle is on the evening side.
    ''' </summary>
    Function GetSunSet(ByVal SelDate As Date) As String

        'Returns string rounded to nearest minute

        Dim SelDay As Integer = SelDate.Day
        Dim SelMonth As Integer = SelDate.Month
        Dim SelYear As Integer = SelDate.Year

        Dim LocationLat As Decimal = DarkHoursLocationLat 'Northern latitude is positive. Southern latitude negative.
        Dim LocationLong As Decimal = DarkHoursLocationLong 'Eastern longitude positive. Western longitude negative.

        Const LocationAlt As Double = 90 + 50 / 60 'This accounts for the refraction of light in the atmosphere
        Const DegreesToRads As Double = Math.PI / 180
        Const RadsToDegrees As Double = 180 / Math.PI
        Dim Result As Double
        Dim LonFactor As Decimal

        Dim DayOfYear As Integer = DateSerial(SelYear, SelMonth, SelDay).DayOfYear
        LonFactor = LocationLong / 15 'Converts the Longitude to hours

        ' 18 instead of 6 starts the estimate near evening; on 1 January at longitude 0, Result is
        ' 1 + 18 / 24 = 1.75.
        Result = (DayOfYear + ((18 - LonFactor) / 24))
        Dim m As Double = (0.9856 * Result) - 3.289
        Dim L As Double = m + (1.916 * Math.Sin((m * DegreesToRads))) + (0.02 * Math.Sin((2 * m * DegreesToRads))) + 282.634
        If L > 360 Then
            L -= 360
        ElseIf L < 0 Then
            L += 360
        End If
        Dim RightAscensionDeg As Double = (RadsToDegrees * Math.Atan(0.91764 * Math.Tan((L * DegreesToRads))))
        If RightAscensionDeg > 360 Then
            RightAscensionDeg -= 360
        ElseIf RightAscensionDeg < 0 Then
            RightAscensionDeg += 360
        End If
        Dim LQuadrant As Double = (Math.Floor((L / 90)) * 90)
        Dim RightAscensionQuadrant As Double = (Math.Floor((RightAscensionDeg / 90)) * 90)
        RightAscensionDeg = RightAscensionDeg + LQuadrant - RightAscensionQuadrant
        RightAscensionDeg = (RightAscensionDeg / 15)
        Dim SinDec As Double = (0.39782 * Math.Sin((L * DegreesToRads)))
        Dim CosDec As Double = Math.Cos(Math.Asin(SinDec))
        Dim CosH As Double = ((Math.Cos((LocationAlt * DegreesToRads)) - (SinDec * Math.Sin((LocationLat * DegreesToRads)))) / (CosDec * Math.Cos((LocationLat * DegreesToRads))))
        ' The arc cosine is used directly, with no 360-minus step, which places the hour angle
        ' after noon for sunset.
        Dim Hour As Double = (RadsToDegrees * Math.Acos(CosH))
        Hour /= 15

        Dim LocalMeanTime As Double = ((Hour + RightAscensionDeg) - (0.06571 * Result) - 6.622)
        Dim UniversalTime As Double = (LocalMeanTime - LonFactor)
        Dim LocalTime As Double = (UniversalTime + UTCadjustment)
        If LocalTime > 24 Then
            LocalTime -= 24
        ElseIf LocalTime < 0 Then
            LocalTime += 24
        End If
        Dim OutputHours = CInt(Math.Floor(LocalTime))
        ' Same rounding as GetSunRise: a fraction worth 59.5 minutes or more rounds to 60, and
        ' TimeSerial carries it into the next hour.
        Dim OutputMinutes As Integer = CInt((LocalTime - OutputHours) * 60)
        GetSunSet = TimeSerial(OutputHours, OutputMinutes, 0)
        Return GetSunSet

    End Function

End Class
