''' <summary>Every input mode into the clock window, and Add To Race from it.</summary>
Module ClockTests
    ''' <summary>
    ''' TauRIS Club's race folder, under the working directory here. Mono lists the program's
    ''' "c:\Program Files\TauRIS Club\race\" by that literal name and opens its files by the mapped
    ''' one, so the literal name links to the folder, as the README says.
    ''' </summary>
    Const TaurisFolder As String = "c:/Program Files/TauRIS Club/race/"

    ''' <summary>Race Evaluation at the race's first clock detail, in the mode, member and Enter.</summary>
    Function Clock(ByVal mode As String, Optional ByVal member As String = "1", Optional ByVal day As Integer = 0) As VelriRel.RaceEvaluation
        ' Opens Race Evaluation at the clock detail of the given day (0 is the first) before any
        ' mode is chosen, so each call starts from StartTests' entry screen.
        Dim re = StartTests.OpenRaceEvaluation()
        StartTests.OpenEntry(re, day)
        ' FindStringExact returns -1 for a mode that is not in the list, and that index clears the
        ' selection instead of raising an error.
        re.InputModeComboBox.SelectedIndex = re.InputModeComboBox.FindStringExact(mode)
        ' Bricon Clock and Unikon Clock are the only modes here that must hide the race number
        ' box; every other mode must show it.
        Expect(re.RaceNoComboBox.Visible = (mode <> "Bricon Clock" And mode <> "Unikon Clock"), "the race number offered for " & mode)
        re.MemberNoTextBox.Text = member
        ' The read for the chosen mode starts on this Return, raised through OnKeyUp, with the
        ' member number already in the box.
        Press(re.MemberNoTextBox, Keys.Return)
        ' 300 ms gives the harness's 50 ms answer timer several ticks to answer message boxes and
        ' file dialogs, and lets the clock window open.
        Pump(300)
        Return re
    End Function

    Function Window() As VelriRel.BenzingLiveData
        ' LastOrDefault gives the newest clock window after repeated Clock calls, and Nothing when
        ' none is open.
        Return Child(Of VelriRel.BenzingLiveData)(VelriRel.My.MyProject.Forms.Form1)
    End Function

    ''' <summary>The clock window lists the race's two birds of the clock date, variation 12.</summary>
    Sub ExpectListed(Optional ByVal variation As String = "12")
        Dim w = Window()
        Expect(w IsNot Nothing, "the clock window open")
        ' Each bird is keyed as ring, letters and year run together, e.g. 1234 + ZA + 26 gives
        ' 1234ZA26, and the keys are sorted by ring so that row order does not matter.
        Dim rings = String.Join(",", From c In w.DataSet1.ElectronicClocks Order By c.RingNo Select c.RingNo & c.Letters & c.Year)
        Expect(rings = "1234ZA26,5678ZA26" And w.VariationTextBox.Text = variation, "birds 1234 and 5678, variation " & variation & ", got " & rings & " " & w.VariationTextBox.Text)
        ' Said is cleared only between tests, so this passes if the message appeared at any point
        ' earlier in the test.
        ExpectSaid("All Data Successfully Transfered")
    End Sub

    Public Sub Test_BenzingClock()
        ' Setting the variable to Nothing removes it, so the first read finds no clock data.
        Environment.SetEnvironmentVariable("ECLOCK_DATA", Nothing)
        Clock("Benzing Clock")
        ExpectSaid("No Downloaded Clock Data Available... Please Download the Clock !")
        ' With ECLOCK_DATA naming the sample file, the second call must list its two birds.
        Environment.SetEnvironmentVariable("ECLOCK_DATA", Data("benzing-clock.d00"))
        Clock("Benzing Clock")
        ExpectListed()
    End Sub

    Public Sub Test_BenzingLive()
        ' Next's upper bound is exclusive, so the stub's port falls between 20000 and 39999.
        Dim port = New Random().Next(20000, 40000)
        ' The stub gets its script path, the port and the sample folder as arguments.
        ' UseShellExecute must be False to start python3 directly with arguments.
        Dim server = Process.Start(New ProcessStartInfo("python3", String.Join(" ", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stubs", "BenzingLive.py"), port, Data("benzing-live"))) With {.UseShellExecute = False})
        Try
            ' The address must be set before Clock, because that is when the program calls Benzing
            ' Live.
            VelriRel.Settings1.Default("BenzingLiveAddress") = "http://127.0.0.1:" & port & "/api/calculators/v2/"
            ' Gives the stub a second to start listening before the first request.
            Threading.Thread.Sleep(1000)
            Clock("Benzing Live")
            ExpectListed()
            Window().Close()
            Dim re = VelriRel.fRaceEvaluation
            ' Only this in-memory member row changes; each loop pass below re-reads with its new
            ' credentials.
            Dim one = re.DataSet1.Members.First(Function(m) m.MemberNo = 1)
            ' Each entry is user/token. "/tok123" leaves the user empty and "loft1/" leaves the
            ' token empty, which gives the four different messages checked below.
            For Each login In {"loft1/wrong", "loft2/tok123", "/tok123", "loft1/"}
                one.BenzingLiveUserName = login.Split("/"c)(0)
                one.BenzingLivePW = login.Split("/"c)(1)
                Press(re.MemberNoTextBox, Keys.Return)
                Pump(300)
            Next
            ' The messages are matched as substrings in any order. "Ivalid Token" is spelled as
            ' the program shows it.
            For Each m In {"Ivalid Token", "No Winspeed files found !", "Benzing Live UserId not set !", "Benzing Live User Token not set !"}
                ExpectSaid(m)
            Next
        Finally
            ' Runs even when an expectation throws, so the stub never outlives the test.
            server.Kill()
        End Try
    End Sub

    Public Sub Test_BriconClock()
        ' The Files queue answers the next file dialog. A Hawk export is offered first so that the
        ' Bricon check refuses it.
        Files.Enqueue(Data("hawk.xml"))
        Clock("Bricon Clock")
        ExpectSaid("The XML File you are trying to import is not a valid Bricon File !")
        Files.Enqueue(Data("bricon.xml"))
        Clock("Bricon Clock")
        ExpectListed()
        Expect(Window().DataSet1.ElectronicClocks.First(Function(c) c.RingNo = "5678").Sex = "H", "the hen's sex read from the ring field")
    End Sub

    Public Sub Test_UnikonClock()
        Files.Enqueue(Data("unikon.xml"))
        Dim re = Clock("Unikon Clock")
        ' Unikon goes on to a fancier choice. Picking one in ComboBox1 loads that fancier's birds.
        Expect(re.ComboBox1.Visible And re.ComboBox1.Items.Count = 2, "the fanciers offered in Select Fancier")
        re.ComboBox1.SelectedIndex = re.ComboBox1.FindStringExact("Botha J")
        Pump(300)
        ExpectListed()
    End Sub

    Public Sub Test_TaurisClockAndWindows10()
        Dim virtualStore = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "VirtualStore", "Program Files", "TauRIS Club", "race")
        For Each folder In {TaurisFolder, virtualStore}
            IO.Directory.CreateDirectory(folder)
        Next
        ' Under the command-line quoting rules, the doubled backslash before the closing quote
        ' becomes one backslash, so the link's name ends in a single backslash. WaitForExit makes
        ' sure the link exists before the program looks for it.
        Process.Start("ln", "-s """ & IO.Path.GetFullPath(TaurisFolder) & """ ""c:\Program Files\TauRIS Club\race\\""").WaitForExit()
        Try
            Clock("Tauris Clock")
            ExpectSaid("No Downloaded Clock Data Available... Please Download the Clock !")
            IO.File.Copy(Data("tauris.d00"), TaurisFolder & "race.d00")
            ' Two clock files in the folder make the read refuse rather than choose one.
            IO.File.Copy(Data("tauris.d00"), TaurisFolder & "race2.d00")
            Clock("Tauris Clock")
            ExpectSaid("More than 1 File in the Tauris Race Folder !")
            IO.File.Delete(TaurisFolder & "race2.d00")
            Clock("Tauris Clock")
            ' With exactly one file left, the read succeeds and then deletes that file.
            Expect(Not IO.File.Exists(TaurisFolder & "race.d00"), "the clock file removed once read")
            ' The rings are joined in table order without sorting, so this also checks the order
            ' in which race 01's birds were read.
            Expect(String.Join(",", From c In Window().DataSet1.ElectronicClocks Select c.RingNo) = "1234,4444", "race 01's birds listed")
            ' The Windows 10 mode reads its copy from the VirtualStore folder rather than
            ' TaurisFolder.
            IO.File.Copy(Data("tauris.d00"), IO.Path.Combine(virtualStore, "race.d00"))
            Clock("Tauris (Windows 10)")
            Expect(Window().DataSet1.ElectronicClocks.Count = 2 And Window().VariationTextBox.Text = "12", "the VirtualStore clock file read")
        Finally
            ' Removes the c: tree that TaurisFolder created under the working directory, together
            ' with any clock files still in it.
            IO.Directory.Delete("c:", True)
        End Try
    End Sub

    Public Sub Test_TopigeonLive()
        Environment.SetEnvironmentVariable("TOPIGEON_DATA", Data("topigeon.json"))
        Clock("Topigeon Live")
        ' With Answers empty, the harness answers this prompt Yes so that the read goes on.
        ExpectSaid("Click Ok to continue !")
        ExpectListed()
    End Sub

    Public Sub Test_TopigeonManager()
        Clock("TopigeonManager")
        ' The first call uses member 1, which has no TopigeonManager key; the second uses member
        ' 5.
        ExpectSaid("There are no TopigeonManager Key set for Alpha Loft !")
        Environment.SetEnvironmentVariable("TOPIGEON_MANAGER_DATA", Data("topigeon-manager.xml"))
        Dim re = Clock("TopigeonManager", "5")
        re.VariationTextBox.Text = "12"
        ' Keys.Enter and Keys.Return are the same value, so this is the same key the member box
        ' uses.
        Press(re.VariationTextBox, Keys.Enter)
        Pump(300)
        ExpectListed()
    End Sub

    Public Sub Test_AddToRaceRegistersNewRingAfterRegisteredBird()
        Environment.SetEnvironmentVariable("ECLOCK_DATA", Data("benzing-clock.d00"))
        Clock("Benzing Clock")
        Window().AddEclockToRaceButton.PerformClick()
        Pump()
        ' 1234 was already registered, so only 5678 is added to Birds, under member 1 with letters
        ' ZA.
        Expect(ResultsTests.Results().Count = 2 And ResultsTests.Birds().Any(Function(b) b.RingNo = "5678" And b.Letters = "ZA" And b.MemberNo = 1), "1234 (registered) and 5678 in the race, and 5678 in Birds")
    End Sub

    ''' <summary>
    ''' Add To Race from the clock window for one bird clocked at the time, on the clock detail of
    ''' the day (0 to 2) with the variation; returns the velocity saved.
    ''' </summary>
    Function Added(ByVal day As Integer, ByVal variation As String, ByVal clocked As Date) As Decimal
        Environment.SetEnvironmentVariable("ECLOCK_DATA", Data("benzing-clock.d00"))
        Clock("Benzing Clock", "1", day)
        Dim w = Window()
        ' Clearing the table leaves only the single synthetic bird 8888, clocked at the given
        ' time, for Add To Race.
        w.DataSet1.ElectronicClocks.Clear()
        w.DataSet1.ElectronicClocks.Rows.Add("8888", "ZZ", "26", "BB", "C", clocked, "1")
        w.VariationTextBox.Text = variation
        w.AddEclockToRaceButton.PerformClick()
        Pump()
        Dim saved = ResultsTests.Results()
        ' Assigning to Added sets the return value; the function goes on to clean up.
        Added = saved.Single(Function(r) r.RingNo = "8888").Velocity
        saved.Single(Function(r) r.RingNo = "8888").Delete()
        ' The 8888 result is deleted and written back so that the next Added call can enter the
        ' same ring again, because Add To Race refuses a ring that is already in the race.
        Call New VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter().Update(saved)
    End Function

    Public Sub Test_AddToRaceVariationAndDayRules()
        Dim distance = VelriRel.RaceEvaluation.CalcDistance(-25.75D, 28.19D, -32.35D, 22.58D)
        ' Velocity is distance * 60 / flying seconds, rounded to 5 places to match the saved
        ' value.
        Dim speed = Function(seconds As Long) Math.Round(distance * 60 / seconds, 5)
        Dim release = #5/2/2026 7:00:00 AM#
        ' 5 h into a 39 h run with 12 s: Int(1.54) = 1 s; the limit is 117 s, past it none or twice.
        Expect(Added(0, "12", #5/2/2026 10:00:00 AM#) = speed(10799), "the variation's share")
        ' 118 is above the 117 s limit, so the flying time stays 10800 s.
        Expect(Added(0, "118", #5/2/2026 10:00:00 AM#) = speed(10800), "no correction above the limit")
        ' -118 is below -117, so twice the variation, 236 s, is added.
        Expect(Added(0, "-118", #5/2/2026 10:00:00 AM#) = speed(10800 + 236), "twice the variation below minus the limit")
        Dim day1 = DateDiff("s", release, VelriRel.Day1CloseTime)
        Dim day2 = DateDiff("s", VelriRel.Day2OpenTime, VelriRel.Day2CloseTime)
        ' Clocked at 23:00 on day 1, after closing, the bird is timed only up to day 1's close.
        Expect(Added(0, "0", #5/2/2026 11:00:00 PM#) = speed(day1), "day 1 after closing")
        Expect(Added(1, "0", #5/3/2026 3:00:00 AM#) = speed(day1), "day 2 before opening")
        ' After day 2's close, the flying time is day 1's window plus day 2's window, with the
        ' night left out.
        Expect(Added(1, "0", #5/3/2026 11:00:00 PM#) = speed(day1 + day2), "day 2 after closing")
        Expect(Added(2, "0", #5/4/2026 3:00:00 AM#) = speed(day1 + day2), "day 3 before opening")
    End Sub

    Public Sub Test_ClockWindowPoolsDeleteAndAddToRace()
        Environment.SetEnvironmentVariable("ECLOCK_DATA", Data("benzing-clock.d00"))
        Dim re = Clock("Benzing Clock")
        Dim w = Window()
        ' Each click on Label1 swaps the grid between club pool columns (index 6) and fed pool
        ' columns (index 12).
        Raise(w.Label1, "OnClick", EventArgs.Empty)
        Expect(w.Label1.Text = "FED POOLS" And w.ElectronicClocksDataGridView.Columns(12).Visible And Not w.ElectronicClocksDataGridView.Columns(6).Visible, "the fed pools shown")
        Raise(w.Label1, "OnClick", EventArgs.Empty)
        Expect(w.Label1.Text = "CLUB POOLS" And w.ElectronicClocksDataGridView.Columns(6).Visible, "the club pools shown again")
        ' Find gives the 5678 row's index, so Delete Bird removes that bird.
        w.ElectronicClocksBindingSource.Position = w.ElectronicClocksBindingSource.Find("RingNo", "5678")
        w.DeleteBirdButton.PerformClick()
        w.DataSet1.ElectronicClocks.First(Function(c) c.RingNo = "1234").ClubR2 = True
        w.AddEclockToRaceButton.PerformClick()
        Pump()
        Dim saved = ResultsTests.Results()
        Dim distance = VelriRel.RaceEvaluation.CalcDistance(-25.75D, 28.19D, -32.35D, 22.58D)
        ' 10799 s at variation 12 is the same 1 s correction as the 10:00 case in the day-rules
        ' test, implying that the sample clocks 1234 3 h after release.
        Expect(saved.Count = 1 AndAlso saved(0).RingNo = "1234" And saved(0).Velocity = Math.Round(distance * 60 / 10799, 5) And saved(0).ClubPools = "R2" And saved(0).Variation = 12, "the remaining bird saved with its velocity")
        Expect(re.DataGridView1.Rows.Cast(Of DataGridViewRow).Any(Function(r) CStr(r.Cells(re.RingNoDataGridViewTextBoxColumn.Index).Value) = "1234"), "Race Evaluation shows it")
        ' ECLOCK_DATA still names the sample, so both birds are listed again and only 5678 is new
        ' to the race.
        Clock("Benzing Clock")
        Window().VariationTextBox.Text = "0"
        Window().AddEclockToRaceButton.PerformClick()
        Pump()
        saved = ResultsTests.Results()
        ' The text is matched as the program joins it, with no space before "Has".
        ExpectSaid("1234 ZA 26Has already been entered in this Race and cannot be entered again !")
        Expect(saved.Count = 2 And saved.First(Function(r) r.RingNo = "1234").Variation = 12, "the bird already there kept, the other added")
    End Sub
End Module
