''' <summary>Results files in and out, and Race Admin.</summary>
Module ResultsTests
    Function Results() As VelriRel.DataSet1.RaceResultsDataTable
        Dim table As New VelriRel.DataSet1.RaceResultsDataTable
        ' Each call fills a new table from the database, so it shows what was saved rather than
        ' any form's data set.
        Call New VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter().Fill(table)
        Return table
    End Function

    Function Birds() As VelriRel.DataSet1.BirdsDataTable
        Dim table As New VelriRel.DataSet1.BirdsDataTable
        Call New VelriRel.DataSet1TableAdapters.BirdsTableAdapter().Fill(table)
        Return table
    End Function

    Function Participants() As VelriRel.DataSet1.ParticipantsDataTable
        Dim table As New VelriRel.DataSet1.ParticipantsDataTable
        Call New VelriRel.DataSet1TableAdapters.ParticipantsTableAdapter().Fill(table)
        Return table
    End Function

    Function HawkImport(ByVal main As VelriRel.Form1, ByVal club As String, ByVal members As String, Optional ByVal race As String = "BW Young Birds", Optional ByVal release As Date = #5/2/2026#, Optional ByVal seconds As String = "00", Optional ByVal file As String = Nothing) As VelriRel.ImportHawkResults
        main.ImportResultsFromHawkFileToolStripMenuItem.PerformClick()
        Pump()
        Dim imp = Child(Of VelriRel.ImportHawkResults)(main)
        imp.RaceNameComboBox.SelectedIndex = imp.RaceNameComboBox.FindStringExact(race)
        imp.ClubNameComboBox.SelectedIndex = imp.ClubNameComboBox.FindStringExact(club)
        imp.TextBox1.Text = members
        ' TextBox1 takes the member count; the 40 here is read back later as the participants'
        ' Birds.
        imp.TextBox2.Text = "40"
        imp.DateTimePicker1.Value = release
        imp.LibHoursTxt.Text = "07" : imp.LibMinutesTxt.Text = "00" : imp.LibSecondsTxt.Text = seconds
        ' Cleared so that a path left by an earlier step cannot answer this dialog.
        Files.Clear()
        Files.Enqueue(If(file, Data("hawk.xml")))
        imp.Button2.PerformClick()
        Pump()
        Return imp
    End Function

    Public Sub Test_ImportFromHawkFile()
        Dim main = Start()
        HawkImport(main, "PTA", "12")
        ExpectSaid("Import Complete !")
        Dim r = Results()
        Expect(r.Count = 2, "two birds imported, got " & r.Count)
        Dim hen = r.First(Function(x) x.RingNo = "4321")
        Expect(hen.Sex = "H" And r.First(Function(x) x.RingNo = "4322").Sex = "C", "F stored as H and M as C")
        Expect(hen.BirdClockDT = #5/2/2026 12:29:59 PM# And hen.ReleaseDT = #5/2/2026 7:00:00 AM# And hen.Velocity = 1480.123D And hen.Distance = 812345 And hen.Union = "Test Union" And hen.Fed = "North Fed", "the bird's result, clocked " & hen.BirdClockDT)
        Expect(Participants().Single(Function(p) p.RaceName = "BW Young Birds" And p.Club = "PTA").Members = 12, "the club's participants updated")
        ' Released on a month's last day, the birds clocked on the 2nd arrive in the next month.
        HawkImport(main, "PTA", "12", "No Clock Race", #6/30/2026#)
        Expect(Results().First(Function(x) x.RaceName = "No Clock Race").BirdClockDT = #7/2/2026 12:29:59 PM#, "clocked in July")
    End Sub

    Public Sub Test_HawkImportErrors()
        Dim main = Start()
        HawkImport(main, "PTA", "")
        ExpectSaid("You must enter the number of members and birds !")
        HawkImport(main, "JHB", "5")
        ExpectSaid("there are no club for 'JHB' in the XML file")
        ' An empty race name selects nothing, so the race/club check refuses.
        Dim imp = HawkImport(main, "PTA", "5", "")
        ExpectSaid("You must select the Race Name and the Club !")
        Expect(Results().Count = 0, "nothing imported")
        HawkImport(main, "PTA", "5", seconds:="")
        ExpectSaid("You must provide the Liberation Date & Time !")
        ' A bird whose clock time cannot be read is reported and left out; the other is imported.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "bad-time.xml")
        ' The replaced value makes one bird's clock time unreadable.
        IO.File.WriteAllText(file, IO.File.ReadAllText(Data("hawk.xml")).Replace("4560000", "x"))
        imp = HawkImport(main, "PTA", "5", file:=file)
        ExpectSaid("Import Complete !")
        ' Exactly one message quotes the bad value, one bird is saved, the status shows
        ' Importing:1 and the cursor is restored.
        Expect(Said.Where(Function(m) m.Contains("""x""")).Count = 1 And Results().Count = 1 And imp.ToolStripStatusLabel1.Text = "Importing:1" And imp.Cursor Is Cursors.Default, "one bird imported, got " & Results().Count & " " & imp.ToolStripStatusLabel1.Text)
    End Sub

    Sub Export(ByVal main As VelriRel.Form1, ByVal file As String)
        main.ExportResultsToFlashdriveToolStripMenuItem.PerformClick()
        Pump()
        Dim exp = Child(Of VelriRel.ExportResults)(main)
        exp.RaceNameComboBox.SelectedIndex = exp.RaceNameComboBox.FindStringExact("BW Young Birds")
        exp.ClubNameComboBox.SelectedIndex = exp.ClubNameComboBox.FindStringExact("PTA")
        ' Exporting before a drive is chosen must be refused.
        exp.ExportToFileButton.PerformClick()
        ExpectSaid("You must Select a Flashdrive")
        ' Dropping down the drive list finds no removable drive, so the export goes through the
        ' file dialog instead.
        Raise(exp.ComboBox1, "OnDropDown", EventArgs.Empty)
        Expect(exp.ComboBox1.Items.Count = 0, "no removable drive here")
        Files.Enqueue(file)
        exp.Button2.PerformClick()
        Pump()
    End Sub

    Sub RaceAdmin(ByVal main As VelriRel.Form1, ByVal all As Boolean, ByVal answer As DialogResult)
        main.RaceAdminToolStripMenuItem.PerformClick()
        Pump()
        Dim ra = Child(Of VelriRel.RaceAdmin)(main)
        Raise(ra.ComboBox1, "OnDropDown", EventArgs.Empty)
        ra.ComboBox1.SelectedIndex = ra.ComboBox1.FindStringExact("BW Young Birds")
        ra.ComboBox2.SelectedIndex = ra.ComboBox2.FindStringExact("PTA")
        ' RadioButton1 deletes the chosen club's results; RadioButton2 deletes all of them.
        ra.RadioButton1.Checked = Not all
        ra.RadioButton2.Checked = all
        ' The answer is queued for the delete confirmation.
        Answers.Enqueue(answer)
        ra.Button2.PerformClick()
        Pump()
    End Sub

    ''' <summary>A result's values as the program reads them.</summary>
    Function Values(ByVal r As VelriRel.DataSet1.RaceResultsRow) As String
        ' Takes only the properties declared on the row type itself that have System types, reads
        ' each as a string and joins them with "|", so two rows compare field by field.
        Return String.Join("|", From p In r.GetType.GetProperties() Where p.DeclaringType Is r.GetType And p.PropertyType.Namespace = "System" Select CStr(p.GetValue(r)))
    End Function

    Public Sub Test_ExportDeleteAndImportBackRoundTrip()
        Dim main = Start()
        HawkImport(main, "PTA", "12")
        Dim before = Results()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "PTA_BW.dat")
        Export(main, file)
        ExpectSaid("File Exported !")
        Dim lines = IO.File.ReadAllLines(file)
        ' The first line holds union, race, club, members (12) and birds (40), followed by one
        ' line for each bird.
        Expect(lines.Length = 3 And lines(0) = "Test Union,""BW Young Birds"",""PTA"",12,40", "the union line and two birds, got " & lines(0))
        RaceAdmin(main, False, DialogResult.No)
        Expect(Results().Count = 2, "No deletes nothing")
        RaceAdmin(main, False, DialogResult.Yes)
        Expect(Results().Count = 0 And Participants().Count = 0, "the club's results and participants deleted")
        main.ImportResultsToolStripMenuItem.PerformClick()
        Pump()
        Files.Enqueue(file)
        Child(Of VelriRel.ImportResults)(main).Button2.PerformClick()
        Pump()
        ExpectSaid("2 Results Imported !")
        Dim after = Results()
        ' The rows must match in the same order and with the same values.
        Expect(after.Count = 2 AndAlso before.Select(AddressOf Values).SequenceEqual(after.Select(AddressOf Values)), "the same rows again")
        Expect(Participants().Single.Members = 12 And Participants().Single.Birds = 40, "the participants again")
    End Sub

    Public Sub Test_ImportRefusesOtherFilesAndAdminDeletesAll()
        Dim main = Start()
        main.ImportResultsToolStripMenuItem.PerformClick()
        Pump()
        Files.Enqueue(Data("hawk.xml"))
        Child(Of VelriRel.ImportResults)(main).Button2.PerformClick()
        Pump()
        ExpectSaid("not a valid Results File")
        ' The one seeded participants row must remain untouched.
        Expect(Results().Count = 0 And Participants().Count = 1, "nothing changed")
        HawkImport(main, "PTA", "12")
        RaceAdmin(main, True, DialogResult.Yes)
        Expect(Results().Count = 0 And Participants().Count = 0, "all results and participants deleted")
    End Sub
End Module
