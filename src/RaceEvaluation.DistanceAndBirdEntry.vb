' Handles choosing a race and keying in clocked birds on the race-evaluation form, alongside a
' shared ellipsoidal distance routine and two live-data download starters. Choosing a race name
' checks that the race has a race point, that the point has coordinates and that the race has
' clock details, and only then binds the result and clock grids. Clicking a clock row unlocks the
' entry panels and sets RaceDay. From the variation box onward, each field's KeyPress filters
' characters and its KeyUp moves focus on Enter once the field has text. The ring number lookup
' fills TempBirds and then either completes the bird fields or sends the user to type them.
Imports System.Math
Partial Public Class RaceEvaluation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Empties LiveData before the request and shows the wait panel; Label23.Refresh repaints that
    ''' label at once, before Do_WebRequest runs.
    ''' </summary>
    Public Sub DownloadBenzingLive()
        LiveData = ""
        PleaseWaitPanel.Visible = True
        Label23.Refresh()
        Do_WebRequest()
    End Sub
    ''' <summary>
    ''' Same LiveData reset as DownloadBenzingLive, but no wait panel is shown.
    ''' </summary>
    Public Sub DownloadTOPigeon()
        LiveData = ""
        Do_TOPigeonRequest()
    End Sub
    ''' <summary>
    ''' Computes the ellipsoidal distance by the iterative inverse method: first point's latitude
    ''' and longitude, then the second's, all in degrees, giving whole metres. With no As clause the
    ''' result comes back as an Object holding a Decimal. Sin, Cos, Atan and Sqrt work in Double, so
    ''' precision is that of Double.
    ''' </summary>
    Public Shared Function CalcDistance(ByVal LIDB As Decimal, ByVal LIDL As Decimal, ByVal PUTB As Decimal, ByVal PUTL As Decimal)
        Dim PI As Decimal = 3.14159265359
        ' EJS is the ellipsoid's equatorial radius in metres and E its flattening.
        Dim EJS As Decimal = 6378137.0
        Dim E As Decimal = 0.00335281068118367


        ' Convergence tolerance on the longitude term, in radians (about 0.0029 degrees).
        Dim EPS As Decimal = 0.00005
        ' Degrees to radians, e.g. 51.5 * 3.14159265359 / 180 ≈ 0.898845.
        Dim BOGLAT1 As Decimal = LIDB * PI / 180.0
        Dim BOGLON1 As Decimal = LIDL * PI / 180.0
        Dim BOGLAT2 As Decimal = PUTB * PI / 180.0
        Dim BOGLON2 As Decimal = PUTL * PI / 180.0
        Dim E1 As Decimal = 1 - E
        ' TU1 and TU2 are tan of the reduced latitude, (1 - E) * tan(latitude); CU1, SU1 and CU2
        ' are its cosine and sine via 1 / Sqrt(tan² + 1).
        Dim TU1 As Decimal = (E1 * Sin(BOGLAT1)) / Cos(BOGLAT1)
        Dim TU2 As Decimal = (E1 * Sin(BOGLAT2)) / Cos(BOGLAT2)
        Dim CU1 As Decimal = 1 / Sqrt((TU1 * TU1) + 1)
        Dim SU1 As Decimal = CU1 * TU1
        Dim CU2 As Decimal = 1 / Sqrt((TU2 * TU2) + 1)
        ' S = cosU1·cosU2, BAZ = cosU1·sinU2 and FAZ = sinU1·sinU2 stay fixed through the loop,
        ' while TU1 and TU2 are reused as scratch inside it.
        Dim S As Decimal = CU1 * CU2
        Dim BAZ As Decimal = S * TU2
        Dim FAZ As Decimal = BAZ * TU1
        ' X starts as the longitude difference and is refined each pass as the auxiliary-sphere
        ' longitude.
        Dim X As Decimal = BOGLON2 - BOGLON1
        Dim COSX, SINX As Decimal
        Dim E6 As Decimal
        Dim COSC, C As Decimal
        Dim COSLM As Decimal
        Dim D As Decimal
        Dim COSM As Decimal
        Dim COS2M As Decimal
        Dim SD As Decimal
        Dim SAL As Decimal
        Dim K As Integer
        K = 0
        ' Each pass: E6 is sin σ, COSC is cos σ, C is σ, COSLM is sin α and SAL is cos²α.
        Do While K = 0
            SINX = Sin(X)
            COSX = Cos(X)
            TU1 = CU2 * SINX
            TU2 = BAZ - ((SU1 * CU2) * COSX)
            E6 = Sqrt((TU1 * TU1) + (TU2 * TU2))
            COSC = (S * COSX) + FAZ
            C = Atan(E6 / COSC)
            COSLM = (S * SINX) / E6
            SAL = (-(COSLM) * COSLM) + 1
            COSM = FAZ + FAZ
            ' When SAL is 0, both points lie on the equator; this block is then skipped and X and
            ' SD keep their values.
            If SAL > 0 Then
                COSM = (-(COSM) / SAL) + COSC
                COS2M = ((COSM * COSM) * 2) - 1
                D = ((((((-3 * SAL) + 4) * E) + 4) * SAL) * E) / 16
                ' SD keeps the previous longitude estimate so the test below can measure the
                ' change.
                SD = X
                X = (((((COS2M * COSC) * D) + COSM) * E6) * D + C) * COSLM
                X = ((1 - D) * X * E) + BOGLON2 - BOGLON1
            End If
            ' Stops once the longitude estimate changes by no more than EPS between passes.
            If Abs(SD - X) <= EPS Then K = 1
        Loop
        ' After convergence X becomes k1 = (√(1+u²) - 1) / (√(1+u²) + 1), with u² = (1/(1-E)² -
        ' 1)·cos²α. D then becomes (1 + k1²/4) / (1 - k1), and SD becomes k1·(0.375·k1² - 1).
        X = Sqrt((((((1 / E1) / E1) - 1) * SAL) + 1)) + 1
        X = (X - 2) / (X)
        D = (1 - X)
        D = (((X * X) / 4) + 1) / D
        SD = ((0.375 * X * X) - 1) * X
        X = ((COS2M * COSC))
        ' S is reused as 1 - 2·COS2M; the next line gives EJS·E1 (the polar radius) · D · (σ minus
        ' its correction), in metres.
        S = (1 - COS2M) - COS2M
        S = (((((((((E6 * E6) * 4) - 3) * S * COSM * SD) / 6) - X) * SD / 4) + COSM) * E6 * SD + C) * D * EJS * E1
        Dim DIFF As Decimal
        ' Rounds half up for positive distances: 123456.5 gives 123457 and 123456.49 gives 123456.
        DIFF = Int(S + 0.5)

        Return DIFF
    End Function
    Private Sub RaceNameComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaceNameComboBox.TextChanged, RaceNameComboBox.SelectedIndexChanged
        ' Comparing a String with Nothing treats Nothing as empty, so this runs for any non-empty
        ' race name.
        If RaceNameComboBox.Text <> Nothing Then
            ' Grids are unbound and the panels locked first, so a failed check below leaves the
            ' form with no grids and entry disabled.
            DataGridView1.DataSource = Nothing
            ClockDetailDataGridView.DataSource = Nothing
            Panel6.Visible = False
            Panel5.Enabled = False
            Panel4.Enabled = False
            Panel7.Enabled = False
            ' Yields the parent race point row through the relation; only the first matching race
            ' is used.
            Dim RacePoint = From racep In DataSet1.RaceProgram
                                   Where racep.RaceYear = YearComboBox.Text _
                           And racep.RaceMonth = MonthComboBox.Text _
                           And racep.RaceName = RaceNameComboBox.Text _
                           Select racep.FKRaceProgramRacePoints
            If RacePoint.First = Nothing Then
                MsgBox("The Racepoint for this Race is not Specified !", MsgBoxStyle.Critical)
                Exit Sub
            End If

            Dim RaceCoord = From points In DataSet1.RacePoints
                        Where points.RacePoint = RacePoint.First
                        Select points

            Dim RaceLat, RaceLong As Decimal
            RaceLat = RaceCoord.First.Latitude
            RaceLong = RaceCoord.First.Longitude
            ' A zero latitude or longitude counts as missing, so a point lying exactly on the
            ' equator or prime meridian is also rejected.
            If RaceLat = 0 Or RaceLong = 0 Then
                MsgBox("There are no Coordinates for this Racepoint !", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Clock detail rows are matched through their parent RaceProgram row on year, month
            ' and name.
            Dim ClockDetail = From clockD In DataSet1.ClockDetail
                          Where clockD.FKRaceProgramClockDetail.RaceYear = YearComboBox.Text _
                       And clockD.FKRaceProgramClockDetail.RaceMonth = MonthComboBox.Text _
                       And clockD.FKRaceProgramClockDetail.RaceName = RaceNameComboBox.Text _
                       Select clockD

            If ClockDetail.Count = 0 Then
                MsgBox("No Clock Detail set for this Race !", MsgBoxStyle.Critical)
                Exit Sub
            End If

            ' Only the first distinct clock date goes to SetOverNightDetail, so a race clocked
            ' over several dates uses just that one.
            Dim GetDates = (From clkD In DataSet1.ClockDetail
                                   Where clkD.FKRaceProgramClockDetail.RaceYear = YearComboBox.Text _
                              And clkD.FKRaceProgramClockDetail.RaceMonth = MonthComboBox.Text _
                              And clkD.FKRaceProgramClockDetail.RaceName = RaceNameComboBox.Text _
                              Select clkD.BirdClockDate).Distinct
            Call SetOverNightDetail(DateValue(GetDates.First))
            ClockDetailDataGridView.DataSource = FKRaceProgramClockDetailBindingSource

            DataGridView1.DataSource = FKRaceProgramRaceResultsBindingSource

            Dim RaceSC = (From raceS In DataSet1.RaceProgram
                           Where raceS.RaceYear = YearComboBox.Text _
                          And raceS.RaceMonth = MonthComboBox.Text _
                          And raceS.RaceName = RaceNameComboBox.Text _
                          Select raceS)

            ' Captions are reset first so a previous race's names don't remain when S1–S3 are
            ' empty.
            Special1CheckBox.Text = "Special 1"
            Special2CheckBox.Text = "Special 2"
            Special3CheckBox.Text = "Special 3"

            If RaceSC.First.S1 <> Nothing Then Special1CheckBox.Text = RaceSC.First.S1
            If RaceSC.First.S2 <> Nothing Then Special2CheckBox.Text = RaceSC.First.S2
            If RaceSC.First.S3 <> Nothing Then Special3CheckBox.Text = RaceSC.First.S3
        End If
    End Sub

    Private Sub VariationTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles VariationTextBox.KeyPress
        ' Backspace and '-' (code 45) pass, so a negative variation can be typed; any other key
        ' that IsNumeric rejects is cancelled.
        If e.KeyChar = ControlChars.Back Or Asc(e.KeyChar) = 45 Then Exit Sub
        If IsNumeric(e.KeyChar) = False Then
            e.KeyChar = ControlChars.NullChar
            e.Handled = True
        End If
    End Sub

    Private Sub VariationTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VariationTextBox.KeyUp
        ' In TopigeonManager mode each Enter opens a new BenzingLiveData child of Form1; the focus
        ' move below still runs on the same Enter.
        If InputModeComboBox.Text = "TopigeonManager" Then
            If e.KeyCode = Keys.Enter Then
                Dim BenzLive As New BenzingLiveData
                BenzLive.MdiParent = Form1
                BenzLive.Show()

            End If
        End If

        If VariationTextBox.Text <> Nothing Then
            If e.KeyCode = Keys.Enter Then
                RingNoTextBox.Focus()
            End If
        End If
    End Sub

    Private Sub ClockDetailDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ClockDetailDataGridView.CellClick
        Panel6.Visible = True
        Panel5.Enabled = True
        Panel4.Enabled = True
        Panel7.Enabled = True
        MemberNoTextBox.Focus()
        ' Whole days from liberation date to clock date: a same-day clock gives 0, the next day
        ' gives 1.
        RaceDay = DateDiff(DateInterval.Day, DateValue(LiberatedDTTextBox.Text), DateValue(ClocDateTextBox.Text))
    End Sub

    ''' <summary>
    ''' Reverses the unlock done by ClockDetailDataGridView_CellClick.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Panel6.Visible = False
        Panel5.Enabled = False
        Panel4.Enabled = False
        Panel7.Enabled = False
    End Sub
    Private Sub RingNoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RingNoTextBox.KeyPress
        ' Enter is marked handled here; its navigation happens in RingNoTextBox_KeyUp.
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
        End If
        If e.KeyChar = ControlChars.Back Then Exit Sub
        ' Setting KeyChar to NullChar is what drops the key. It also blanks Enter, which is already
        ' marked handled.
        If IsNumeric(e.KeyChar) = False Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub 'RingNoTextBox_KeyPress

    Private Sub RingNoTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RingNoTextBox.KeyUp
        If RingNoTextBox.Text <> Nothing Then
            If e.KeyCode = Keys.Enter Then
                ' Cleared first so TempBirds holds only the matches for this member and ring number.
                DataSet1.TempBirds.Clear()
                ' Matches the typed member and ring number, ordered by year then letters.
                Dim BirdList = From bird In DataSet1.Birds
                               Where bird.MemberNo = MemberNoTextBox.Text And bird.RingNo = RingNoTextBox.Text
                               Select bird
                               Order By bird.Year, bird.Letters
                BirdList.CopyToDataTable(DataSet1.TempBirds, LoadOption.PreserveChanges)
                ' One match fills the visible fields from the Hidden boxes and jumps to clock
                ' hours. Several matches colour the fields coral and send the user to letters. No
                ' match sends them to letters to type the bird in. This handler never resets the
                ' coral.
                If DataSet1.TempBirds.Count = 1 Then
                    RingNoTextBox.Text = HiddenRingNoTextBox.Text
                    LettersTextBox.Text = HiddenLettersTextBox.Text
                    YearTextBox.Text = HiddenYearTextBox.Text
                    ColourTextBox.Text = HiddenColourTextBox.Text
                    SexTextBox.Text = HiddenSexTextBox.Text
                    ClockHoursTxt.Focus()
                ElseIf DataSet1.TempBirds.Count > 1 Then
                    LettersTextBox.BackColor = Color.LightCoral
                    YearTextBox.BackColor = Color.LightCoral
                    ColourTextBox.BackColor = Color.LightCoral
                    SexTextBox.BackColor = Color.LightCoral
                    LettersTextBox.Focus()
                Else
                    LettersTextBox.Focus()
                End If
            End If
        End If
    End Sub 'RingNoTextBox_KeyUp

    Private Sub LettersTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LettersTextBox.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
        End If
        If e.KeyChar = ControlChars.Back Then Exit Sub
        ' Drops codes 32–64 (space, digits, punctuation), 91–96 and 123–126, keeping A–Z, a–z,
        ' control keys and codes above 126. For example '7' (55) is dropped and 'k' (107) kept.
        If Asc(e.KeyChar) > 31 And Asc(e.KeyChar) < 65 Then
            e.KeyChar = ControlChars.NullChar
        ElseIf Asc(e.KeyChar) > 90 And Asc(e.KeyChar) < 97 Then
            e.KeyChar = ControlChars.NullChar
        ElseIf Asc(e.KeyChar) > 122 And Asc(e.KeyChar) < 127 Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub

    Private Sub LettersTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LettersTextBox.KeyUp
        ' Enter moves on only when the field has text; Enter in an empty box leaves focus where it
        ' is.
        If LettersTextBox.Text <> Nothing Then
            If e.KeyCode = Keys.Enter Then
                YearTextBox.Focus()
            End If
        End If
    End Sub

    Private Sub YearTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles YearTextBox.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
        End If
        If e.KeyChar = ControlChars.Back Then Exit Sub
        ' Allows only characters IsNumeric accepts, plus Backspace.
        If Not IsNumeric(e.KeyChar) Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub

    Private Sub YearTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles YearTextBox.KeyUp
        If YearTextBox.Text <> Nothing Then
            If e.KeyCode = Keys.Enter Then
                ColourTextBox.Focus()
            End If
        End If
    End Sub

    Private Sub ColourTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ColourTextBox.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
        End If
        If e.KeyChar = ControlChars.Back Then Exit Sub
        ' Same letters-only filter as LettersTextBox_KeyPress.
        If Asc(e.KeyChar) > 31 And Asc(e.KeyChar) < 65 Then
            e.KeyChar = ControlChars.NullChar
        ElseIf Asc(e.KeyChar) > 90 And Asc(e.KeyChar) < 97 Then
            e.KeyChar = ControlChars.NullChar
        ElseIf Asc(e.KeyChar) > 122 And Asc(e.KeyChar) < 127 Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub

    Private Sub ColourTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ColourTextBox.KeyUp
        If ColourTextBox.Text <> Nothing Then
            If e.KeyCode = Keys.Enter Then
                SexTextBox.Focus()
            End If
        End If
    End Sub

    Private Sub SexTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SexTextBox.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
        End If
        If e.KeyChar = ControlChars.Back Then Exit Sub
        ' Only C or H in either case (codes 67, 99, 72, 104) pass; every other character, Enter
        ' included, is blanked.
        If Asc(e.KeyChar) = 67 Or Asc(e.KeyChar) = 99 Or Asc(e.KeyChar) = 72 Or Asc(e.KeyChar) = 104 Then
            Exit Sub
        End If
        e.KeyChar = ControlChars.NullChar
    End Sub

    Private Sub SexTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SexTextBox.KeyUp
        If SexTextBox.Text <> Nothing Then
            ' The last field leads to ClockHoursTxt, the same target as a single-match ring
            ' lookup.
            If e.KeyCode = Keys.Enter Then
                ClockHoursTxt.Focus()
            End If
        End If
    End Sub
End Class
