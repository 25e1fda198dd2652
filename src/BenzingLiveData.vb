''' <summary>
''' Imports one member's electronic-clock download for the race chosen on fRaceEvaluation, shows the
''' clocked birds for editing, and saves them as race results. On load the form copies member, loft,
''' distance, race and date values from fRaceEvaluation and sets the pool and special column
''' headers. It then calls ReadClockFromBenzingLiveDataFile, which picks a parser by the
''' InputModeComboBox text and fills DataSet1.ElectronicClocks with birds clocked on the race date.
''' The user can switch between club and fed pool columns, delete rows and tick pools.
''' AddEclockToRaceButton_Click then corrects each clock time for variation and dark hours, computes
''' a velocity, and writes RaceResults and Birds rows through fRaceEvaluation's table adapters. The
''' textboxes filled on load are the state both stages read, so they must be set before the import
''' runs.
''' </summary>
Public Class BenzingLiveData

    Private Sub BenzingLiveData_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' RaceProgram is filled before the raceprograms query below reads it, and UnionInfo must
        ' be loaded before the save button reads SecPerHour from its first row.
        Me.RaceProgramTableAdapter.Fill(Me.DataSet1.RaceProgram)
        Me.Activate()
        Me.RaceResultsTableAdapter.Fill(Me.DataSet1.RaceResults)
        Me.UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        ' The form opens borderless and pinned to the screen's top-left corner.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)
        ' These copies are the values the import and the save read later. HiddenDistanceTextBox
        ' feeds the velocity formula, and Label14 becomes the RaceName written to each result.
        MemberNoTextBox.Text = fRaceEvaluation.MemberNoTextBox.Text
        LoftNameTextBox.Text = fRaceEvaluation.LoftNameTextBox.Text
        HiddenDistanceTextBox.Text = fRaceEvaluation.DistanceTextBox.Text
        Label14.Text = fRaceEvaluation.RaceNameComboBox.Text
        ' Only these three modes take the race number from fRaceEvaluation here. TopigeonManager
        ' also copies the variation, because that mode's import never computes one. The clock-file
        ' modes fill RaceNumberTextBox inside the reader or leave it as it is.
        If fRaceEvaluation.InputModeComboBox.Text = "Benzing Live" Then
            RaceNumberTextBox.Text = fRaceEvaluation.RaceNoComboBox.Text
        ElseIf fRaceEvaluation.InputModeComboBox.Text = "Topigeon Live" Then
            RaceNumberTextBox.Text = fRaceEvaluation.RaceNoComboBox.Text
        ElseIf fRaceEvaluation.InputModeComboBox.Text = "TopigeonManager" Then
            RaceNumberTextBox.Text = fRaceEvaluation.RaceNoComboBox.Text
            VariationTextBox.Text = fRaceEvaluation.VariationTextBox.Text
        End If

        ' DateValue drops any time part, so ClocDateTextBox holds a bare date. Each parser
        ' compares every bird's clocking date against it to keep only birds from this day.
        ClocDateTextBox.Text = DateValue(fRaceEvaluation.ClocDateTextBox.Text)

        ' The query is deferred, so each First below runs it again. First throws when no
        ' RaceProgram row has this race name.
        Dim raceprograms = From n In DataSet1.RaceProgram
                           Where n.RaceName = fRaceEvaluation.RaceNameComboBox.Text
                           Select n
        ' This is the club-pool layout: columns 6–11 are visible and 12–17 hidden, the same state
        ' Label1_TextChanged sets for "CLUB POOLS".
        Label6.Visible = True
        Text_Fanciername.Visible = True
        ElectronicClocksDataGridView.Columns(6).Visible = True
        ElectronicClocksDataGridView.Columns(7).Visible = True
        ElectronicClocksDataGridView.Columns(8).Visible = True
        ElectronicClocksDataGridView.Columns(9).Visible = True
        ElectronicClocksDataGridView.Columns(10).Visible = True
        ElectronicClocksDataGridView.Columns(11).Visible = True
        ElectronicClocksDataGridView.Columns(12).Visible = False
        ElectronicClocksDataGridView.Columns(13).Visible = False
        ElectronicClocksDataGridView.Columns(14).Visible = False
        ElectronicClocksDataGridView.Columns(15).Visible = False
        ElectronicClocksDataGridView.Columns(16).Visible = False
        ElectronicClocksDataGridView.Columns(17).Visible = False
        ' Both pool sets use the same Pools1–Pools5 captions, on columns 7–11 and 13–17.
        ElectronicClocksDataGridView.Columns(7).HeaderText = Pools1
        ElectronicClocksDataGridView.Columns(8).HeaderText = Pools2
        ElectronicClocksDataGridView.Columns(9).HeaderText = Pools3
        ElectronicClocksDataGridView.Columns(10).HeaderText = Pools4
        ElectronicClocksDataGridView.Columns(11).HeaderText = Pools5
        ElectronicClocksDataGridView.Columns(13).HeaderText = Pools1
        ElectronicClocksDataGridView.Columns(14).HeaderText = Pools2
        ElectronicClocksDataGridView.Columns(15).HeaderText = Pools3
        ElectronicClocksDataGridView.Columns(16).HeaderText = Pools4
        ElectronicClocksDataGridView.Columns(17).HeaderText = Pools5
        ' Fixed captions are set first, so a race without its own special names still shows
        ' readable headers.
        ElectronicClocksDataGridView.Columns(19).HeaderText = "Special 1"
        ElectronicClocksDataGridView.Columns(20).HeaderText = "Special 2"
        ElectronicClocksDataGridView.Columns(21).HeaderText = "Special 3"
        ' In VB a string compared with Nothing matches "", so an empty S1, S2 or S3 also keeps the
        ' default caption.
        If raceprograms.First.S1 <> Nothing Then ElectronicClocksDataGridView.Columns(19).HeaderText = raceprograms.First.S1
        If raceprograms.First.S2 <> Nothing Then ElectronicClocksDataGridView.Columns(20).HeaderText = raceprograms.First.S2
        If raceprograms.First.S3 <> Nothing Then ElectronicClocksDataGridView.Columns(21).HeaderText = raceprograms.First.S3

        ' The import runs last because it reads ClocDateTextBox and RaceNumberTextBox, which are
        ' set above.
        ReadClockFromBenzingLiveDataFile()
    End Sub

    ''' <summary>
    ''' Parses LiveData (or TopigeonArray, or an XML file) into ElectronicClocks rows according to
    ''' fRaceEvaluation.InputModeComboBox. The mode strings differ, so one block runs per call, and
    ''' the Tauris block accepts two names. Each block shows a "no birds" message and returns if
    ''' nothing was added; otherwise it sets the variation, sorts by clock time and reports success.
    ''' </summary>
    Sub ReadClockFromBenzingLiveDataFile()
        Dim Lines() As String
        Dim RingNo, Years, Letters, Colour, Sex As String
        Dim FanciersName As String = ""
        Dim PigeonClockText As String
        Dim PigeonClockTime As Date
        Dim LineNo As Integer
        Dim MasterClockTime As Date
        Dim y As Integer

        Dim Raceno As Integer
        Dim ClockingDate As Date
        Dim Year As Integer
        Dim ClockStartDay As String
        ' Each element of Lines is one text line. The fixed-width parsers below address fields by
        ' 1-based Mid character positions within these lines.
        Lines = Split(LiveData, vbNewLine)
        Dim ClocDate As Date = fRaceEvaluation.RingInDTTextBox.Text
        Year = Microsoft.VisualBasic.DateAndTime.Year(ClocDate)
        ' ClockStartDay is yyMMdd built from the clock-start date: the last two digits of the
        ' year, then month and day, each padded to two digits. The Benzing parsers match it
        ' against characters 43–48 of a header line.
        ClockStartDay = Mid(Year.ToString, 3, 2) & Format(Month(ClocDate), "00") & Format(Microsoft.VisualBasic.DateAndTime.Day(ClocDate), "00")
        ' Val returns 0 for text that does not start with digits, so a blank race number only
        ' matches headers whose race field also reads 0.
        Raceno = Val(fRaceEvaluation.RaceNoComboBox.Text)
        RingNo = ""
        PigeonClockTime = Nothing
        MasterClockTime = Nothing
        Years = ""
        Letters = ""
        Colour = ""
        Sex = ""
        ClockingDate = Nothing
        LineNo = 0
        If fRaceEvaluation.InputModeComboBox.Text = "Benzing Clock" Then
            For Each Line In Lines
                ' A header needs a race-number line two lines below it. The scan stops once fewer
                ' than three lines remain from LineNo.
                If LineNo + 2 > Lines.Length - 1 Then Exit For
                ' A header matches when its characters 43–48 equal ClockStartDay and characters
                ' 15–16 of the line two below parse to Raceno. Val reads a padded field such as "
                ' 3" as 3.
                If Mid(Lines.ElementAt(LineNo), 43, 6) = ClockStartDay And Val(Mid(Lines.ElementAt(LineNo + 2), 15, 2)) = Raceno Then
                    FanciersName = Trim(Mid(Lines.ElementAt(LineNo), 7, 25))
                    ' Characters 55–66 hold yyMMddhhmmss. The pairs are reordered to dd/MM/yy
                    ' hh:mm:ss and converted to Date under the current culture: columns reading
                    ' YYMMDDhhmmss become "DD/MM/YY hh:mm:ss".
                    PigeonClockTime = Mid(Lines.ElementAt(LineNo), 59, 2) & "/" & Mid(Lines.ElementAt(LineNo), 57, 2) & "/" & Mid(Lines.ElementAt(LineNo), 55, 2) & " " & Mid(Lines.ElementAt(LineNo), 61, 2) & ":" & Mid(Lines.ElementAt(LineNo), 63, 2) & ":" & Mid(Lines.ElementAt(LineNo), 65, 2)
                    ' The master-clock stamp uses the same layout at characters 67–78.
                    MasterClockTime = Mid(Lines.ElementAt(LineNo), 71, 2) & "/" & Mid(Lines.ElementAt(LineNo), 69, 2) & "/" & Mid(Lines.ElementAt(LineNo), 67, 2) & " " & Mid(Lines.ElementAt(LineNo), 73, 2) & ":" & Mid(Lines.ElementAt(LineNo), 75, 2) & ":" & Mid(Lines.ElementAt(LineNo), 77, 2)
                    RaceNumberTextBox.Text = Raceno
                    Text_Fanciername.Text = FanciersName
                    Text_Masterclocktime.Text = MasterClockTime
                    Text_PigeonClockTime.Text = PigeonClockTime
                    ' Bird lines start three lines below the header and continue while a line
                    ' begins with two spaces. Separator lines containing "------" are skipped
                    ' without ending the block.
                    For y = LineNo + 3 To 1000
                        If Not Mid(Lines.ElementAt(y), 1, 2) = "  " Then Exit For
                        If Lines.ElementAt(y).Contains("------") Then Continue For
                        ' The fixed positions are year 5–6, letters 7–10, ring 11–17, sex 18,
                        ' clocking stamp 19–30 in the same yyMMddhhmmss order as the header, and
                        ' colour 43–46.
                        Years = Mid(Lines.ElementAt(y), 5, 2)
                        Letters = Trim(Mid(Lines.ElementAt(y), 7, 4))
                        RingNo = Trim(Mid(Lines.ElementAt(y), 11, 7))
                        Sex = UCase(Mid(Lines.ElementAt(y), 18, 1))
                        ClockingDate = Mid(Lines.ElementAt(y), 23, 2) & "/" & Mid(Lines.ElementAt(y), 21, 2) & "/" & Mid(Lines.ElementAt(y), 19, 2) & " " & Mid(Lines.ElementAt(y), 25, 2) & ":" & Mid(Lines.ElementAt(y), 27, 2) & ":" & Mid(Lines.ElementAt(y), 29, 2)
                        Colour = Trim(Mid(Lines.ElementAt(y), 43, 4))
                        ' Only birds whose clocking falls on the race date become rows. Birds from
                        ' other days in the same block are dropped.
                        If DateValue(ClockingDate) = DateValue(ClocDateTextBox.Text) Then
                            Dim newclock As DataSet1.ElectronicClocksRow

                            ' NewElectronicClocksRow only creates a detached row; Rows.Add puts it
                            ' in the table the grid is bound to. The EndEdit error message does
                            ' not remove the row that was already added.
                            newclock = DataSet1.ElectronicClocks.NewElectronicClocksRow
                            newclock.RingNo = RingNo
                            newclock.Letters = Letters
                            newclock.Year = Years
                            newclock.Colour = Colour
                            newclock.Sex = Sex
                            newclock.ClockDateTime = ClockingDate
                            newclock.FlightNo = Raceno.ToString
                            DataSet1.ElectronicClocks.Rows.Add(newclock)
                            Try
                                ElectronicClocksBindingSource.EndEdit()

                            Catch ex As Exception
                                MsgBox(ex.Message)

                            End Try
                        End If
                    Next

                    ' Only the first header that matches the date and race is imported; later
                    ' matching blocks are ignored.
                    Exit For
                End If

                LineNo = LineNo + 1
            Next
            ' FanciersName stays empty when no header matched, which is how this mode detects that
            ' nothing was clocked.
            If FanciersName = "" Then
                MsgBox("There were No Birds Clocked in Race " & RaceNumberTextBox.Text & " on " & ClocDateTextBox.Text, MsgBoxStyle.Information)
                Exit Sub
            End If
            ' DateDiff converts both textbox strings back to Date and returns pigeon clock minus
            ' master clock in seconds: master 10:00:00 and pigeon 10:00:12 give 12, and a slow
            ' pigeon clock gives a negative value.
            VariationTextBox.Text = DateDiff("s", Text_Masterclocktime.Text, Text_PigeonClockTime.Text)
            ' Sorting by ClockDateTime ascending lists the earliest arrival first.
            ElectronicClocksBindingSource.Sort = "ClockDateTime" & " ASC"
            MsgBox("All Data Successfully Transfered", MsgBoxStyle.Information)
        End If
        ' Same layout as Benzing Clock with two differences: the race number reads three
        ' characters at 15, and the master and pigeon stamps swap places. Master is now at 55–66
        ' and pigeon at 67–78.
        If fRaceEvaluation.InputModeComboBox.Text = "Benzing Live" Then
            For Each Line In Lines
                If LineNo + 2 > Lines.Length - 1 Then Exit For
                If Mid(Lines.ElementAt(LineNo), 43, 6) = ClockStartDay And Val(Mid(Lines.ElementAt(LineNo + 2), 15, 3)) = Raceno Then
                    FanciersName = Trim(Mid(Lines.ElementAt(LineNo), 7, 25))
                    MasterClockTime = Mid(Lines.ElementAt(LineNo), 59, 2) & "/" & Mid(Lines.ElementAt(LineNo), 57, 2) & "/" & Mid(Lines.ElementAt(LineNo), 55, 2) & " " & Mid(Lines.ElementAt(LineNo), 61, 2) & ":" & Mid(Lines.ElementAt(LineNo), 63, 2) & ":" & Mid(Lines.ElementAt(LineNo), 65, 2)
                    PigeonClockTime = Mid(Lines.ElementAt(LineNo), 71, 2) & "/" & Mid(Lines.ElementAt(LineNo), 69, 2) & "/" & Mid(Lines.ElementAt(LineNo), 67, 2) & " " & Mid(Lines.ElementAt(LineNo), 73, 2) & ":" & Mid(Lines.ElementAt(LineNo), 75, 2) & ":" & Mid(Lines.ElementAt(LineNo), 77, 2)
                    Text_Fanciername.Text = FanciersName
                    Text_Masterclocktime.Text = MasterClockTime
                    Text_PigeonClockTime.Text = PigeonClockTime
                    For y = LineNo + 3 To 1000
                        If Not Mid(Lines.ElementAt(y), 1, 2) = "  " Then Exit For
                        If Lines.ElementAt(y).Contains("------") Then Continue For
                        Years = Mid(Lines.ElementAt(y), 5, 2)
                        Letters = Trim(Mid(Lines.ElementAt(y), 7, 4))
                        RingNo = Trim(Mid(Lines.ElementAt(y), 11, 7))
                        Sex = UCase(Mid(Lines.ElementAt(y), 18, 1))
                        ClockingDate = Mid(Lines.ElementAt(y), 23, 2) & "/" & Mid(Lines.ElementAt(y), 21, 2) & "/" & Mid(Lines.ElementAt(y), 19, 2) & " " & Mid(Lines.ElementAt(y), 25, 2) & ":" & Mid(Lines.ElementAt(y), 27, 2) & ":" & Mid(Lines.ElementAt(y), 29, 2)
                        Colour = Trim(Mid(Lines.ElementAt(y), 43, 4))
                        If DateValue(ClockingDate) = DateValue(ClocDateTextBox.Text) Then
                            Dim newclock As DataSet1.ElectronicClocksRow

                            newclock = DataSet1.ElectronicClocks.NewElectronicClocksRow
                            newclock.RingNo = RingNo
                            newclock.Letters = Letters
                            newclock.Year = Years
                            newclock.Colour = Colour
                            newclock.Sex = Sex
                            newclock.ClockDateTime = ClockingDate
                            newclock.FlightNo = Raceno.ToString
                            DataSet1.ElectronicClocks.Rows.Add(newclock)
                            Try
                                ElectronicClocksBindingSource.EndEdit()

                            Catch ex As Exception
                                MsgBox(ex.Message)

                            End Try
                        End If
                    Next

                    Exit For
                End If

                LineNo = LineNo + 1
            Next
            If FanciersName = "" Then
                MsgBox("There were No Birds Clocked in Race " & RaceNumberTextBox.Text & " on " & ClocDateTextBox.Text, MsgBoxStyle.Information)
                Exit Sub
            End If
            ' The sign convention matches Benzing Clock: pigeon minus master, in seconds.
            VariationTextBox.Text = DateDiff("s", Text_Masterclocktime.Text, Text_PigeonClockTime.Text)
            ElectronicClocksBindingSource.Sort = "ClockDateTime" & " ASC"
            MsgBox("All Data Successfully Transfered", MsgBoxStyle.Information)
        End If
        If fRaceEvaluation.InputModeComboBox.Text = "Bricon Clock" Then
            LineNo = 0
            For Each Line In Lines
                Try

                    ' Inside the loop Lines always has at least one element, so this branch is
                    ' taken on the first pass. The Exit For below then ends the loop after that
                    ' pass.
                    If Not Lines.Length = 0 Then
                        FanciersName = Trim(Lines.ElementAt(LineNo))
                        ' Pairs at 21, 24 and 27 give the pigeon date in yy, MM, dd order, and
                        ' pairs at 29, 32 and 35 give the time. They are rebuilt as dd/MM/yy
                        ' hh:mm:ss.
                        PigeonClockTime = Mid(Lines.ElementAt(1), 27, 2) & "/" & Mid(Lines.ElementAt(1), 24, 2) & "/" & Mid(Lines.ElementAt(1), 21, 2) & " " & Mid(Lines.ElementAt(1), 29, 2) & ":" & Mid(Lines.ElementAt(1), 32, 2) & ":" & Mid(Lines.ElementAt(1), 35, 2)
                        ' The master stamp uses pairs at 3, 6 and 9 for the date and 11, 14 and 17
                        ' for the time, in the same order.
                        MasterClockTime = Mid(Lines.ElementAt(1), 9, 2) & "/" & Mid(Lines.ElementAt(1), 6, 2) & "/" & Mid(Lines.ElementAt(1), 3, 2) & " " & Mid(Lines.ElementAt(1), 11, 2) & ":" & Mid(Lines.ElementAt(1), 14, 2) & ":" & Mid(Lines.ElementAt(1), 17, 2)
                        Text_Fanciername.Text = FanciersName
                        Text_Masterclocktime.Text = MasterClockTime
                        Text_PigeonClockTime.Text = PigeonClockTime


                        RaceNumberTextBox.Text = Lines(2)
                        ' The first empty line ends the bird list, because an empty string equals
                        ' Nothing in VB.
                        For y = 3 To 1000
                            If Lines.ElementAt(y).Contains("------") Then Continue For
                            If Lines.ElementAt(y) = Nothing Then Exit For
                            Years = Mid(Lines.ElementAt(y), 1, 2)
                            Letters = Trim(Mid(Lines.ElementAt(y), 3, 5))
                            RingNo = Trim(Mid(Lines.ElementAt(y), 8, 5))
                            Sex = UCase(Mid(Lines.ElementAt(y), 13, 1))
                            ' This format carries date and time as ready text: ten characters from
                            ' 14 and eight from 24, converted directly to Date.
                            ClockingDate = Mid(Lines.ElementAt(y), 14, 10) & " " & Mid(Lines.ElementAt(y), 24, 8)
                            Colour = Trim(Mid(Lines.ElementAt(y), 32, 4))
                            If DateValue(ClockingDate) = DateValue(ClocDateTextBox.Text) Then
                                Dim newclock As DataSet1.ElectronicClocksRow

                                newclock = DataSet1.ElectronicClocks.NewElectronicClocksRow
                                newclock.RingNo = RingNo
                                newclock.Letters = Letters
                                newclock.Year = Years
                                newclock.Colour = Colour
                                newclock.Sex = Sex
                                newclock.ClockDateTime = ClockingDate
                                newclock.FlightNo = Raceno.ToString
                                DataSet1.ElectronicClocks.Rows.Add(newclock)
                                Try
                                    ElectronicClocksBindingSource.EndEdit()

                                Catch ex As Exception
                                    MsgBox(ex.Message)

                                End Try
                            End If
                        Next

                        Exit For
                    Else
                        LineNo = LineNo + 1
                    End If

                Catch
                    ' The Try covers the whole block, so any failure, such as an unparsable date
                    ' or a line past the end, ends the import with this message. Rows added before
                    ' the failure stay in ElectronicClocks.
                    MsgBox("Error in Bricon XML file !")

                    Exit Sub
                End Try

            Next
            ' This mode detects an empty import from the table's row count, not from FanciersName.
            If DataSet1.ElectronicClocks.Count = 0 Then
                MsgBox("There were No Birds Clocked in Race " & RaceNumberTextBox.Text & " on " & ClocDateTextBox.Text, MsgBoxStyle.Information)
                Exit Sub
            End If
            VariationTextBox.Text = DateDiff("s", Text_Masterclocktime.Text, Text_PigeonClockTime.Text)
            ElectronicClocksBindingSource.Sort = "ClockDateTime" & " ASC"
            MsgBox("All Data Successfully Transfered !", MsgBoxStyle.Information)
        End If

        If fRaceEvaluation.InputModeComboBox.Text = "Unikon Clock" Then
            LineNo = 0
            FanciersName = Trim(Lines.ElementAt(LineNo))
            PigeonClockTime = Mid(Lines.ElementAt(1), 17, 2) & "/" & Mid(Lines.ElementAt(1), 19, 2) & "/" & Mid(Lines.ElementAt(1), 21, 4) & " " & Mid(Lines.ElementAt(1), 25, 8)

            MasterClockTime = Mid(Lines.ElementAt(1), 1, 2) & "/" & Mid(Lines.ElementAt(1), 3, 2) & "/" & Mid(Lines.ElementAt(1), 5, 4) & " " & Mid(Lines.ElementAt(1), 9, 8)

            Text_Fanciername.Text = FanciersName
            Text_Masterclocktime.Text = MasterClockTime
            Text_PigeonClockTime.Text = PigeonClockTime


            RaceNumberTextBox.Text = Lines(2)
            Dim ClockFields() As String = Nothing
            For y = 3 To 1000
                ' Fields are split on single spaces. Consecutive spaces produce empty entries that
                ' shift the positions read below, so the line must use exactly one space between
                ' its seven fields: year, letters, ring, sex, date, time and colour.
                ClockFields = Split(Lines.ElementAt(y), " ")
                If Lines.ElementAt(y).Contains("------") Then Continue For
                If Lines.ElementAt(y) = Nothing Then Exit For

                Years = ClockFields(0)
                Letters = ClockFields(1)
                RingNo = ClockFields(2)
                Sex = ClockFields(3)
                ClockingDate = ClockFields(4) & " " & ClockFields(5)
                Colour = ClockFields(6)
                If DateValue(ClockingDate) = DateValue(ClocDateTextBox.Text) Then
                    Dim newclock As DataSet1.ElectronicClocksRow

                    newclock = DataSet1.ElectronicClocks.NewElectronicClocksRow
                    newclock.RingNo = RingNo
                    newclock.Letters = Letters
                    newclock.Year = Years
                    newclock.Colour = Colour
                    newclock.Sex = Sex
                    newclock.ClockDateTime = ClockingDate
                    newclock.FlightNo = Raceno.ToString
                    DataSet1.ElectronicClocks.Rows.Add(newclock)
                    Try
                        ElectronicClocksBindingSource.EndEdit()

                    Catch ex As Exception
                        MsgBox(ex.Message)

                    End Try
                End If
            Next
            LineNo = LineNo + 1

            If DataSet1.ElectronicClocks.Count = 0 Then
                MsgBox("There were No Birds Clocked in Race " & RaceNumberTextBox.Text & " on " & ClocDateTextBox.Text, MsgBoxStyle.Information)
                Exit Sub
            End If
            VariationTextBox.Text = DateDiff("s", Text_Masterclocktime.Text, Text_PigeonClockTime.Text)
            ElectronicClocksBindingSource.Sort = "ClockDateTime" & " ASC"
            MsgBox("All Data Successfully Transfered !", MsgBoxStyle.Information)
            ' Unikon returns here after its summary, so the blocks below are not checked.
            Exit Sub
        End If

        ' Topigeon Live reads TopigeonArray instead of LiveData and hides the fancier fields,
        ' because this format supplies no fancier name.
        If fRaceEvaluation.InputModeComboBox.Text = "Topigeon Live" Then
            Label6.Visible = False
            Text_Fanciername.Visible = False
            Dim EntryCount As Integer = TopigeonArray.Length
            Dim RingYear, RingNumber, RingLetters, RaceNr, BirdColour, BirdClockTime, VariationValue, TopigeonFancier, StartTime As String
            ' Entries start at index 1, so element 0 is never parsed. With fewer than two entries
            ' nothing is added and the "no birds" message follows.
            For Teller = 1 To EntryCount - 1
                Dim SplitTopigeonArray() As String
                ' Each entry is split on commas into at least ten fields. Every value is taken by
                ' skipping a fixed number of leading characters in its field and stripping double
                ' quotes, so a comma inside a value would shift every later field.
                SplitTopigeonArray = Split(TopigeonArray(Teller), ",")
                ' Only one character is read, so this race number can have one digit.
                RaceNr = Mid(SplitTopigeonArray(0), 4, 1)
                RaceNr = RaceNr.Replace("""", "")
                RingYear = Mid(SplitTopigeonArray(1), 13, 4)
                RingLetters = Mid(SplitTopigeonArray(2), 17, 10)
                RingLetters = RingLetters.Replace("""", "")
                RingNumber = Mid(SplitTopigeonArray(3), 12, 10)
                RingNumber = RingNumber.Replace("""", "")
                BirdColour = Mid(SplitTopigeonArray(4), 10, 10)
                BirdColour = BirdColour.Replace("""", "")
                Sex = Mid(SplitTopigeonArray(5), 8, 1)
                ' Up to 25 characters after the 11th form the clock date-time text, later used for
                ' both the date filter and ClockDateTime.
                BirdClockTime = Mid(SplitTopigeonArray(6), 12, 25)
                BirdClockTime = BirdClockTime.Replace("""", "")
                VariationValue = Mid(SplitTopigeonArray(7), 19, 5)
                VariationValue = VariationValue.Replace("""", "")
                TopigeonFancier = Mid(SplitTopigeonArray(8), 20, 20)
                TopigeonFancier = TopigeonFancier.Replace("""", "")
                PigeonClockText = Mid(SplitTopigeonArray(9), 21, 20)
                PigeonClockText = PigeonClockText.Replace("""", "")

                ' StartTime is 19 characters of field 0 from position 21, left with any quotes it
                ' contains, and is shown as the master clock time.
                StartTime = Mid(SplitTopigeonArray(0), 21, 19)


                ' Birds must match the race number on this form and the race date. FlightNo stores
                ' the parsed RaceNr rather than Raceno.
                If Val(RaceNr) = Val(RaceNumberTextBox.Text) Then
                    If DateValue(BirdClockTime) = DateValue(ClocDateTextBox.Text) Then
                        Dim newclock As DataSet1.ElectronicClocksRow

                        newclock = DataSet1.ElectronicClocks.NewElectronicClocksRow
                        newclock.RingNo = RingNumber
                        newclock.Letters = RingLetters
                        ' The four-character ring year is cut to its last two digits to match the
                        ' two-digit Year used by the other parsers.
                        newclock.Year = Mid(RingYear, 3, 2)
                        newclock.Colour = BirdColour
                        newclock.Sex = Sex
                        newclock.ClockDateTime = BirdClockTime
                        newclock.FlightNo = RaceNr
                        DataSet1.ElectronicClocks.Rows.Add(newclock)
                        Try
                            ElectronicClocksBindingSource.EndEdit()

                        Catch ex As Exception
                            MsgBox(ex.Message)

                        End Try

                    End If
                End If
            Next
            ' Variation, start time and pigeon clock text come from the last entry parsed, whether
            ' or not that entry matched the race. This mode takes the variation as given rather
            ' than computing it.
            VariationTextBox.Text = VariationValue
            Text_Masterclocktime.Text = StartTime
            Text_PigeonClockTime.Text = PigeonClockText
            LineNo = LineNo + 1
            If DataSet1.ElectronicClocks.Count = 0 Then
                MsgBox("There were No Birds Clocked in Race  " & RaceNumberTextBox.Text & " on " & ClocDateTextBox.Text, MsgBoxStyle.Information)
                Exit Sub
            End If
            ElectronicClocksBindingSource.Sort = "ClockDateTime" & " ASC"
            MsgBox("All Data Successfully Transfered", MsgBoxStyle.Information)
        End If
        If fRaceEvaluation.InputModeComboBox.Text = "Tauris Clock" Or fRaceEvaluation.InputModeComboBox.Text = "Tauris (Windows 10)" Then
            Dim s, Location As String

            Location = Nothing
            s = Nothing
            For Each line In Lines


                ' Location's three two-digit pairs are joined with "/" in the order they appear.
                ' The third pair, s, is reused for every bird date, because bird lines carry only
                ' the first two pairs at 34–37.
                Location = Mid(Lines.ElementAt(LineNo), 2, 6)
                s = Mid(Location, 5, 2)

                FanciersName = Trim(Mid(Lines.ElementAt(LineNo + 1), 11, 20))

                MasterClockTime = Mid(Location, 1, 2) & "/" & Mid(Location, 3, 2) & "/" & Mid(Location, 5, 2) & " " & Mid(Lines.ElementAt(LineNo + 2), 23, 2) & ":" & Mid(Lines.ElementAt(LineNo + 2), 25, 2) & ":" & Mid(Lines.ElementAt(LineNo + 2), 27, 2)
                PigeonClockTime = Mid(Location, 1, 2) & "/" & Mid(Location, 3, 2) & "/" & Mid(Location, 5, 2) & " " & Mid(Lines.ElementAt(LineNo + 2), 29, 2) & ":" & Mid(Lines.ElementAt(LineNo + 2), 31, 2) & ":" & Mid(Lines.ElementAt(LineNo + 2), 33, 2)
                Text_Fanciername.Text = FanciersName
                Text_Masterclocktime.Text = MasterClockTime
                Text_PigeonClockTime.Text = PigeonClockTime
                For y = LineNo + 3 To 2000
                    ' The list ends at a line whose time field at 38–43 reads "000000" or at an
                    ' empty line; Mid returns "" when a line is empty.
                    If Mid(Lines.ElementAt(y), 38, 6) = "000000" Or Mid(Lines.ElementAt(y), 1, 6) = "" Then Exit For
                    ' One Tauris file can hold several races. Only lines whose characters 31–32
                    ' parse to Raceno are imported.
                    If Val(Mid(Lines.ElementAt(y), 31, 2)) = Raceno Then
                        Years = Mid(Lines.ElementAt(y), 16, 2)
                        Letters = Trim(Mid(Lines.ElementAt(y), 18, 4))
                        ' When the usual letters field at 18–21 is blank, the wider field at 8–15
                        ' is used instead.
                        If Letters = "" Then
                            Letters = Trim(Mid(Lines.ElementAt(y), 8, 8))
                        End If
                        RingNo = Trim(Mid(Lines.ElementAt(y), 22, 8))
                        Sex = UCase(Mid(Lines.ElementAt(y), 30, 1))
                        ClockingDate = Mid(Lines.ElementAt(y), 34, 2) & "/" & Mid(Lines.ElementAt(y), 36, 2) & "/" & s & " " & Mid(Lines.ElementAt(y), 38, 2) & ":" & Mid(Lines.ElementAt(y), 40, 2) & ":" & Mid(Lines.ElementAt(y), 42, 2)
                        Colour = Trim(Mid(Lines.ElementAt(y), 72, 4))
                        If DateValue(ClockingDate) = DateValue(ClocDateTextBox.Text) Then
                            Dim newclock As DataSet1.ElectronicClocksRow

                            newclock = DataSet1.ElectronicClocks.NewElectronicClocksRow
                            newclock.RingNo = RingNo
                            newclock.Letters = Letters
                            newclock.Year = Years
                            newclock.Colour = Colour
                            newclock.Sex = Sex
                            newclock.ClockDateTime = ClockingDate
                            newclock.FlightNo = Raceno.ToString
                            DataSet1.ElectronicClocks.Rows.Add(newclock)
                            Try
                                ElectronicClocksBindingSource.EndEdit()

                            Catch ex As Exception
                                MsgBox(ex.Message)

                            End Try
                        End If

                    End If

                Next
                Exit For
            Next
            ' This check counts rows through the binding source rather than the table. That gives
            ' the same result while no filter is set.
            If ElectronicClocksBindingSource.Count = 0 Then
                MsgBox("There were No Birds Clocked in Race " & RaceNumberTextBox.Text & " on " & ClocDateTextBox.Text, MsgBoxStyle.Information)
                Exit Sub
            End If
            VariationTextBox.Text = DateDiff("s", Text_Masterclocktime.Text, Text_PigeonClockTime.Text)

            ElectronicClocksBindingSource.Sort = "ClockDateTime" & " ASC"
            MsgBox("All Data Successfully Transfered", MsgBoxStyle.Information)
        End If

        If fRaceEvaluation.InputModeComboBox.Text = "TopigeonManager" Then
            ' The download must already be at this fixed name in the user's Documents folder.
            Dim theFile As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\TopigeonClockDownload.xml"

            Dim xmlFile As System.Xml.XmlReader
            xmlFile = Xml.XmlReader.Create(theFile, New Xml.XmlReaderSettings())

            ' ReadXml loads the file into the typed NewTOpigeonClockTimes table, whose columns map
            ' one-to-one onto ElectronicClocks below.
            DataSet1.NewTOpigeonClockTimes.ReadXml(xmlFile)
            xmlFile.Close()

            Dim NTTimes = From n In DataSet1.NewTOpigeonClockTimes

            ' Race number and race date filter the rows, the same as in the other modes. The
            ' stored FlightNo is the file's own value.
            For Each Nt In NTTimes
                If Val(Nt.FlightNo) = Val(RaceNumberTextBox.Text) Then
                    If DateValue(Nt.ClockDateTime) = DateValue(ClocDateTextBox.Text) Then

                        Dim newclock As DataSet1.ElectronicClocksRow
                        newclock = DataSet1.ElectronicClocks.NewElectronicClocksRow
                        newclock.RingNo = Nt.RingNo
                        newclock.Letters = Nt.Letters
                        newclock.Year = Nt.Year
                        newclock.Colour = Nt.Colour
                        newclock.Sex = Nt.Sex
                        newclock.ClockDateTime = Nt.ClockDateTime
                        newclock.FlightNo = Nt.FlightNo
                        DataSet1.ElectronicClocks.Rows.Add(newclock)
                        Try
                            ElectronicClocksBindingSource.EndEdit()

                        Catch ex As Exception
                            MsgBox(ex.Message)

                        End Try

                    End If
                End If
            Next
            If DataSet1.ElectronicClocks.Count = 0 Then
                MsgBox("There were No Birds Clocked in Race  " & RaceNumberTextBox.Text & " on " & ClocDateTextBox.Text, MsgBoxStyle.Information)
                Exit Sub
            End If
            ElectronicClocksBindingSource.Sort = "ClockDateTime" & " ASC"
            MsgBox("All Data Successfully Transfered", MsgBoxStyle.Information)

        End If

    End Sub

    ''' <summary>
    ''' Shows exactly one pool set: columns 6–11 for "CLUB POOLS" or 12–17 for "FED POOLS". Any
    ''' other text changes nothing, and any exception, such as a column index the grid lacks, is
    ''' ignored.
    ''' </summary>
    Private Sub Label1_TextChanged(sender As Object, e As EventArgs) Handles Label1.TextChanged
        Try

            If Label1.Text = "CLUB POOLS" Then
                Label1.BackColor = Color.Khaki
                ElectronicClocksDataGridView.Columns(6).Visible = True
                ElectronicClocksDataGridView.Columns(7).Visible = True
                ElectronicClocksDataGridView.Columns(8).Visible = True
                ElectronicClocksDataGridView.Columns(9).Visible = True
                ElectronicClocksDataGridView.Columns(10).Visible = True
                ElectronicClocksDataGridView.Columns(11).Visible = True
                ElectronicClocksDataGridView.Columns(12).Visible = False
                ElectronicClocksDataGridView.Columns(13).Visible = False
                ElectronicClocksDataGridView.Columns(14).Visible = False
                ElectronicClocksDataGridView.Columns(15).Visible = False
                ElectronicClocksDataGridView.Columns(16).Visible = False
                ElectronicClocksDataGridView.Columns(17).Visible = False

            ElseIf Label1.Text = "FED POOLS" Then
                Label1.BackColor = Color.Beige
                ElectronicClocksDataGridView.Columns(6).Visible = False
                ElectronicClocksDataGridView.Columns(7).Visible = False
                ElectronicClocksDataGridView.Columns(8).Visible = False
                ElectronicClocksDataGridView.Columns(9).Visible = False
                ElectronicClocksDataGridView.Columns(10).Visible = False
                ElectronicClocksDataGridView.Columns(11).Visible = False
                ElectronicClocksDataGridView.Columns(12).Visible = True
                ElectronicClocksDataGridView.Columns(13).Visible = True
                ElectronicClocksDataGridView.Columns(14).Visible = True
                ElectronicClocksDataGridView.Columns(15).Visible = True
                ElectronicClocksDataGridView.Columns(16).Visible = True
                ElectronicClocksDataGridView.Columns(17).Visible = True
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Flipping the text raises Label1.TextChanged, which switches the visible columns.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        If Label1.Text = "CLUB POOLS" Then
            Label1.Text = "FED POOLS"
        ElseIf Label1.Text = "FED POOLS" Then
            Label1.Text = "CLUB POOLS"
        End If
    End Sub

    ''' <summary>
    ''' Closes without writing results; the imported rows in this form's DataSet1 are not saved.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Selects the whole current row. The exception raised when there is no current row is ignored.
    ''' </summary>
    Private Sub ElectronicClocksDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs)
        Try
            ElectronicClocksDataGridView.CurrentRow.Selected = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected bird from the import list only, so it is not written when the birds are
    ''' added to the race.
    ''' </summary>
    Private Sub DeleteBirdButton_Click(sender As Object, e As EventArgs) Handles DeleteBirdButton.Click
        Try
            ElectronicClocksBindingSource.RemoveCurrent()
            ElectronicClocksBindingSource.EndEdit()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes every listed bird to RaceResults for the race and registers it in Birds, then
    ''' refreshes fRaceEvaluation's tables and closes. Both a member number and a variation are
    ''' required; an empty textbox equals Nothing, so either blank cancels silently.
    ''' </summary>
    Private Sub AddEclockToRaceButton_Click(sender As Object, e As EventArgs) Handles AddEclockToRaceButton.Click
        If MemberNoTextBox.Text = Nothing Then Exit Sub
        If VariationTextBox.Text = Nothing Then Exit Sub
        ' EndEdit commits any pending grid edit, such as a pool checkbox, so the loop reads the
        ' final values.
        ElectronicClocksBindingSource.EndEdit()
        Dim Combine2, League, Combine1 As String
        ' MemberClub holds the member's ClubAbrev, which is then matched against Clubs.ClubName.
        ' Each First here throws if the member number or that club is missing.
        Dim MemberClub = (From membs In fRaceEvaluation.DataSet1.Members
                       Where membs.MemberNo = MemberNoTextBox.Text Select membs).First.ClubAbrev

        ' Union, Fed and Combine2 come from the member's club row. Combine1 comes from the
        ' member's ClockUsed field and League from the member row.
        Dim Union = (From org In fRaceEvaluation.DataSet1.Clubs Where org.ClubName = MemberClub Select org).First.Union
        Dim Fed = (From org In fRaceEvaluation.DataSet1.Clubs Where org.ClubName = MemberClub Select org).First.Fed

        Combine1 = (From membs In fRaceEvaluation.DataSet1.Members
                       Where membs.MemberNo = MemberNoTextBox.Text Select membs).First.ClockUsed
        Combine2 = (From org In fRaceEvaluation.DataSet1.Clubs Where org.ClubName = MemberClub Select org).First.Combine2
        League = (From membs In fRaceEvaluation.DataSet1.Members
                       Where membs.MemberNo = MemberNoTextBox.Text Select membs).First.League

        ' Every imported row is processed, whatever the grid's sort or selection.
        Dim ringclock = From ebird In DataSet1.ElectronicClocks Select ebird

        If ringclock.Count > 0 Then
            ' ZeroUre is midnight, so the DateDiff against DonkerUre later gives the dark-hours
            ' time of day in seconds.
            Dim ZeroUre As Date = TimeValue("00:00:00")
            Dim ReleaseDT As Date = fRaceEvaluation.LiberatedDTTextBox.Text
            Dim StartDT As Date = fRaceEvaluation.RingInDTTextBox.Text
            Dim StopDT As Date = fRaceEvaluation.RingOutDtTextBox.Text
            Dim Tijdperuur = From n In DataSet1.UnionInfo Select n
            ' SecPerHour comes from the first UnionInfo row and scales the variation limit below.
            Dim SecPerHour As Integer = Tijdperuur.First.SecPerHour
            For Each ringelock In ringclock

                ' A ring already entered in this race, matched on number, letters and year, is
                ' reported and skipped, so one bird cannot be entered twice.
                Dim huidige_raceringe = From n In DataSet1.RaceResults Where n.RingNo = ringelock.RingNo AndAlso n.Letters = ringelock.Letters AndAlso n.Year = ringelock.Year _
                                    AndAlso n.RaceName = fRaceEvaluation.RaceNameComboBox.Text Select n
                If huidige_raceringe.Count >= 1 Then
                    MsgBox(ringelock.RingNo & " " & ringelock.Letters & " " & ringelock.Year & "Has already been entered in this Race and cannot be entered again !")
                    Continue For
                End If
                Dim PigeonClockTime, newclockDateTime As Date
                Dim W_Variasie, FlightSeconds, VariationLimit, BirdClockSeconds, snelheid As Decimal
                PigeonClockTime = ringelock.ClockDateTime
                ' BirdClockSeconds is the time from clock start to the bird's clocking, and
                ' ClockRunSeconds the time from clock start to clock stop.
                BirdClockSeconds = DateDiff("s", StartDT, PigeonClockTime)
                Dim ClockRunSeconds As Decimal = DateDiff("s", StartDT, StopDT)
                ' DonkerUre is reset for each bird because the day-window checks below may replace
                ' it with a later day's dark hours.
                DonkerUre = TimeValue(fRaceEvaluation.DarkHoursTextBox.Text)

                ' The variation is spread in proportion to elapsed clock time and truncated. If
                ' the clock ran 36000 s with a variation of 20 and the bird clocked 18000 s in,
                ' Int(18000*20/36000) gives 10 seconds.
                W_Variasie = Int(BirdClockSeconds * Val(VariationTextBox.Text) / ClockRunSeconds)
                ' The limit allows SecPerHour seconds per hour of clock run: 36000 s is 10 hours,
                ' so a SecPerHour of 3 gives a limit of 30.
                VariationLimit = ClockRunSeconds / 3600 * SecPerHour
                ' A variation above the limit gives no correction. One below the negative limit
                ' gives a correction of twice the variation; with a limit of 30 and a variation of
                ' -40, that is -80.
                If Val(VariationTextBox.Text) > VariationLimit Then W_Variasie = 0
                If Val(VariationTextBox.Text) < (-VariationLimit) Then W_Variasie = Val(VariationTextBox.Text) * 2
                ' newclockDateTime is used only for the day-window checks. The correction itself
                ' is applied later by subtracting W_Variasie in FlightSeconds.
                newclockDateTime = DateAdd("s", -W_Variasie, PigeonClockTime)

                ' For RaceDay 0, a corrected time after Day1CloseTime is moved to Day2OpenTime
                ' with no variation, and Day2DarkHours replaces the dark hours.
                If RaceDay = 0 Then
                    If newclockDateTime > Day1CloseTime Then
                        PigeonClockTime = Day2OpenTime
                        W_Variasie = 0
                        DonkerUre = TimeValue(Day2DarkHours)
                    End If
                End If

                ' For RaceDay 1, times before Day2OpenTime are lifted to it and times after
                ' Day2CloseTime move to Day3OpenTime. Either case drops the variation and takes
                ' that day's dark hours.
                If RaceDay = 1 Then
                    If newclockDateTime < Day2OpenTime Then
                        PigeonClockTime = Day2OpenTime
                        W_Variasie = 0
                        DonkerUre = TimeValue(Day2DarkHours)
                    Else
                        If newclockDateTime > Day2CloseTime Then
                            PigeonClockTime = Day3OpenTime
                            W_Variasie = 0
                            DonkerUre = Day3DarkHours
                        End If
                    End If
                End If

                ' For RaceDay 2, times before Day3OpenTime are lifted to it with Day3DarkHours.
                ' Later times are kept as clocked.
                If RaceDay = 2 Then
                    If newclockDateTime < Day3OpenTime Then
                        PigeonClockTime = Day3OpenTime
                        W_Variasie = 0
                        DonkerUre = Day3DarkHours
                    End If
                End If

                ' Flight time runs from release to clock time, less the variation correction and
                ' the dark-hours seconds. A release at 06:00 and a clocking at 11:00 the same day
                ' give 18000 s; less 10 s of variation and no dark hours, that is 17990 s.
                FlightSeconds = DateDiff("s", ReleaseDT, PigeonClockTime) - W_Variasie - DateDiff("s", ZeroUre, DonkerUre)
                ' snelheid is distance times 60 divided by flight seconds, rounded to five
                ' decimals. A distance of 300000 over 17990 s gives 1000.55586.
                snelheid = Math.Round(Val(HiddenDistanceTextBox.Text) * 60 / FlightSeconds, 5)
                Dim ClubPools As String = ""

                ' Each ticked pool adds its name followed by a space. RTrim below removes the
                ' trailing space, so the ticks R1, R5 and R20 give "Pools1 Pools3 Pools5" joined
                ' by spaces.
                If ringelock.ClubNom = True Then ClubPools = ClubPools & "Nom "
                If ringelock.ClubR1 = True Then ClubPools = ClubPools & Pools1 & " "
                If ringelock.ClubR2 = True Then ClubPools = ClubPools & Pools2 & " "
                If ringelock.ClubR5 = True Then ClubPools = ClubPools & Pools3 & " "
                If ringelock.ClubR10 = True Then ClubPools = ClubPools & Pools4 & " "
                If ringelock.ClubR20 = True Then ClubPools = ClubPools & Pools5
                Dim FedPools As String = ""

                If ringelock.FedNom = True Then FedPools = FedPools & "Nom "
                If ringelock.FedR1 = True Then FedPools = FedPools & Pools1 & " "
                If ringelock.FedR2 = True Then FedPools = FedPools & Pools2 & " "
                If ringelock.FedR5 = True Then FedPools = FedPools & Pools3 & " "
                If ringelock.FedR10 = True Then FedPools = FedPools & Pools4 & " "
                If ringelock.FedR20 = True Then FedPools = FedPools & Pools5
                ' UnionPools is always saved empty from this form.
                Dim UnionPools As String = ""
                ClubPools = RTrim(ClubPools)
                FedPools = RTrim(FedPools)
                ' This match also includes the member and uses Label14, the race name copied at
                ' load. Exactly one hit updates that result in place; any other count inserts a
                ' new one.
                Dim CheckForDoubleLift = From n In DataSet1.RaceResults Where n.RaceName = Label14.Text AndAlso n.MemberNo = MemberNoTextBox.Text AndAlso n.RingNo = ringelock.RingNo _
                                         AndAlso n.Letters = ringelock.Letters AndAlso n.Year = ringelock.Year Select n

                If CheckForDoubleLift.Count = 1 Then

                    For Each OldMember In CheckForDoubleLift
                        OldMember.Club = MemberClub
                        OldMember.Union = Union
                        OldMember.Fed = Fed
                        OldMember.Combine1 = Combine1
                        OldMember.Combine2 = Combine2
                        OldMember.League = League
                        OldMember.Velocity = snelheid
                        OldMember.Distance = Val(HiddenDistanceTextBox.Text)
                        OldMember.Variation = Val(VariationTextBox.Text)
                        OldMember.ReleaseDT = fRaceEvaluation.LiberatedDTTextBox.Text
                        OldMember.ClockStartDT = fRaceEvaluation.RingInDTTextBox.Text
                        OldMember.ClockStopDT = fRaceEvaluation.RingOutDtTextBox.Text
                        OldMember.BirdClockDT = PigeonClockTime
                        ' DarkHours stores the release date plus DonkerUre's time of day.
                        ' TimeValue yields a Date whose Ticks are just the time of day.
                        OldMember.DarkHours = DateValue(fRaceEvaluation.LiberatedDTTextBox.Text).AddTicks(DonkerUre.Ticks)
                        OldMember.ClubPools = ClubPools
                        OldMember.FedPools = FedPools
                        OldMember.UnionPools = UnionPools
                        OldMember.Special1 = ringelock.Special1
                        OldMember.Special2 = ringelock.Special2
                        OldMember.Special3 = ringelock.Special3
                        OldMember.Special4 = ringelock.Special4
                        OldMember.ClubSpecial = ringelock.ClubSpecial

                        ' Each update is saved through fRaceEvaluation's adapter. On failure the
                        ' message is shown and the binding-source edit is cancelled, but the
                        ' changed values remain on the row.
                        Try
                            fRaceEvaluation.FKRaceProgramRaceResultsBindingSource.EndEdit()
                            fRaceEvaluation.RaceResultsTableAdapter.Update(DataSet1.RaceResults)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                            fRaceEvaluation.FKRaceProgramRaceResultsBindingSource.CancelEdit()
                        End Try
                    Next

                Else
                    Dim DataSetRow As DataSet1.RaceResultsRow
                    DataSetRow = DataSet1.RaceResults.NewRaceResultsRow
                    DataSetRow.RaceName = Label14.Text
                    DataSetRow.MemberNo = MemberNoTextBox.Text
                    DataSetRow.LoftName = LoftNameTextBox.Text
                    DataSetRow.RingNo = ringelock.RingNo
                    DataSetRow.Letters = ringelock.Letters

                    DataSetRow.Year = ringelock.Year


                    DataSetRow.Colour = ringelock.Colour
                    DataSetRow.Sex = ringelock.Sex
                    DataSetRow.Club = MemberClub
                    DataSetRow.Union = Union
                    DataSetRow.Fed = Fed
                    DataSetRow.Combine1 = Combine1
                    DataSetRow.Combine2 = Combine2
                    DataSetRow.League = League
                    DataSetRow.Velocity = snelheid
                    DataSetRow.Distance = Val(HiddenDistanceTextBox.Text)
                    DataSetRow.Variation = Val(VariationTextBox.Text)
                    DataSetRow.ReleaseDT = fRaceEvaluation.LiberatedDTTextBox.Text
                    DataSetRow.ClockStartDT = fRaceEvaluation.RingInDTTextBox.Text
                    DataSetRow.ClockStopDT = fRaceEvaluation.RingOutDtTextBox.Text
                    DataSetRow.BirdClockDT = PigeonClockTime
                    DataSetRow.DarkHours = DateValue(fRaceEvaluation.LiberatedDTTextBox.Text).AddTicks(DonkerUre.Ticks)
                    DataSetRow.ClubPools = ClubPools
                    DataSetRow.FedPools = FedPools
                    DataSetRow.UnionPools = UnionPools
                    DataSetRow.Special1 = ringelock.Special1
                    DataSetRow.Special2 = ringelock.Special2
                    DataSetRow.Special3 = ringelock.Special3
                    ' New results always get Special4 False, while the update branch copies the
                    ' bird's Special4.
                    DataSetRow.Special4 = False
                    DataSetRow.ClubSpecial = ringelock.ClubSpecial
                    ' The row is saved through fRaceEvaluation's adapter as soon as it is added. A
                    ' failure shows the message, and the loop moves on to the Birds insert.
                    Try
                        DataSet1.RaceResults.Rows.Add(DataSetRow)
                        fRaceEvaluation.FKRaceProgramRaceResultsBindingSource.EndEdit()
                        fRaceEvaluation.RaceResultsTableAdapter.Update(DataSet1.RaceResults)

                    Catch ex As Exception
                        MsgBox(ex.Message)

                        fRaceEvaluation.FKRaceProgramRaceResultsBindingSource.CancelEdit()

                    End Try
                    ' RingNoVal holds the numeric value of the ring number, which can support
                    ' numeric sorting alongside the text ring.
                    Dim BirdsSetRow As DataSet1.BirdsRow
                    BirdsSetRow = DataSet1.Birds.NewBirdsRow
                    BirdsSetRow.MemberNo = MemberNoTextBox.Text
                    BirdsSetRow.RingNo = ringelock.RingNo
                    BirdsSetRow.RingNoVal = Val(ringelock.RingNo)
                    BirdsSetRow.Letters = ringelock.Letters
                    BirdsSetRow.Year = ringelock.Year
                    BirdsSetRow.Colour = ringelock.Colour
                    BirdsSetRow.Sex = ringelock.Sex

                    ' A failed bird insert (a bird already registered) is cancelled without a
                    ' message, and the row leaves the table so that later birds still save.
                    Try
                        DataSet1.Birds.Rows.Add(BirdsSetRow)
                        fRaceEvaluation.BirdsBindingSource.EndEdit()
                        fRaceEvaluation.BirdsTableAdapter.Update(DataSet1.Birds)
                    Catch ex As Exception

                        fRaceEvaluation.BirdsBindingSource.CancelEdit()
                        DataSet1.Birds.RejectChanges()

                    End Try
                End If
            Next
        End If
        ' Refilling fRaceEvaluation's own DataSet1 makes the results and birds saved from this
        ' form's DataSet1 appear there before the form closes.
        fRaceEvaluation.BirdsTableAdapter.Fill(fRaceEvaluation.DataSet1.Birds)
        fRaceEvaluation.RaceResultsTableAdapter.Fill(fRaceEvaluation.DataSet1.RaceResults)
        Me.Close()
    End Sub
End Class
