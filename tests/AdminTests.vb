''' <summary>The password dialog and the Members register behind it.</summary>
Module AdminTests
    ''' <summary>
    ''' Queues the typing and the OK click rather than doing them now, so callers must queue the
    ''' password before the click that brings up the password dialog.
    ''' </summary>
    Sub TypePassword(ByVal password As String)
        Actions.Enqueue(Sub(f)
                            CType(f, VelriRel.Password).PasswordTextBox.Text = password
                            CType(f, VelriRel.Password).OK.PerformClick()
                        End Sub)
    End Sub

    ''' <summary>
    ''' Starts the main window, queues the correct password, opens the admin menu item and pumps, so
    ''' the register it returns is the Members child inside the main window.
    ''' </summary>
    Function Register() As VelriRel.Members
        Dim main = Start()
        TypePassword("secret")
        main.AdminUnionRaceSecretaryOnlyToolStripMenuItem.PerformClick()
        Pump()
        Return Child(Of VelriRel.Members)(main)
    End Function

    ''' <summary>
    ''' Fills a new table through the table adapter on every call, so checks see saved rows rather
    ''' than the form's in-memory data set.
    ''' </summary>
    Function Saved() As VelriRel.DataSet1.MembersDataTable
        Dim table As New VelriRel.DataSet1.MembersDataTable
        Call New VelriRel.DataSet1TableAdapters.MembersTableAdapter().Fill(table)
        Return table
    End Function

    Public Sub Test_PasswordOpensRegisterAndRefusesOthers()
        ' Three passwords are queued before a single menu click, so the dialog is expected to come
        ' back after each refusal and use up the queued entries in order.
        Dim main = Start()
        TypePassword("wrong")
        TypePassword("")
        TypePassword("secret")
        main.AdminUnionRaceSecretaryOnlyToolStripMenuItem.PerformClick()
        Pump()
        ' Two refusals are expected, one for the wrong password and one for the empty one.
        Expect(Said.Where(Function(s) s = "Incorrect Password !").Count = 2, "the wrong and the empty password refused")
        Expect(VelriRel.SelectedUI = "Admin" And Child(Of VelriRel.Members)(main) IsNot Nothing, "the register open in the main window")
    End Sub

    Public Sub Test_RegisterListsFindsAndShowsMembers()
        Dim mem = Register()
        ' The seeded register holds five members, and TextBox2 shows the count as text.
        Expect(mem.TempMembersDataGridView.Rows.Count = 5 And mem.TextBox2.Text = "5", "all five members listed")
        Expect(mem.SurnameTextBox.Text = "Botha" And mem.LoftNameTextBox.Text = "Alpha Loft", "the selected member's details, got " & mem.SurnameTextBox.Text)
        ' Lower-case search text is expected to find the member whose number is 4.
        mem.TextBox1.Text = "venter"
        mem.Button2.PerformClick()
        Expect(mem.TempMembersDataGridView.Rows.Count = 1 And mem.MemberNoTextBox.Text = "4", "the member found")
        mem.ClubSearchComboBox.SelectedIndex = mem.ClubSearchComboBox.FindStringExact("PTA")
        Expect(mem.TempMembersDataGridView.Rows.Count = 3, "the club's three members on choosing the club")
        mem.ShowAllMembersButton.PerformClick()
        Expect(mem.TempMembersDataGridView.Rows.Count = 5, "Show All")
    End Sub

    Public Sub Test_NewAcceptCancelAndDelete()
        Dim mem = Register()
        mem.AddMemberButton.PerformClick()
        ' Adding a member after the five seeded ones is expected to propose number 6.
        Expect(mem.MemberNoTextBox.Text = "6", "the next member number, got " & mem.MemberNoTextBox.Text)
        Edit(mem.LoftNameTextBox, "Epsilon Loft")
        ' The first club, and the Section 2 item the box already holds, clicked in their lists and left.
        For Each box In {mem.ComboBox1, mem.ComboBox4}
            box.SelectedIndex = 0
            ' The protected handlers are raised by name, so the test acts as a user who commits a
            ' list choice and then leaves the box.
            Raise(box, "OnSelectionChangeCommitted", EventArgs.Empty)
            Raise(box, "OnValidating", New ComponentModel.CancelEventArgs())
        Next
        Expect(mem.ClubFullNameTextBox.Text = "Pretoria Racing Club" And mem.OrgFullNameTextBox.Text = "Test Union" And mem.OrgAbrevTextBox.Text = "TU", "the club fields filled")
        ' The surname typed in the box that has focus, and Enter in the details.
        mem.ActiveControl = mem.SurnameTextBox
        mem.SurnameTextBox.Text = "Kruger"
        ' Entering the details group before pressing the accept button makes Enter save the member
        ' instead of searching.
        Raise(mem.GroupBox1, "OnEnter", EventArgs.Empty)
        mem.AcceptButton.PerformClick()
        Dim added = Saved().FirstOrDefault(Function(m) m.MemberNo = 6)
        Expect(added IsNot Nothing AndAlso added.Surname = "Kruger" And added.ClubAbrev = "PTA" And added.ClubFullName = "Pretoria Racing Club" And added.PostalAdr2 = "Central", "the new member saved with the focused box's surname")
        Edit(mem.SurnameTextBox, "Changed")
        mem.CancelUpdateMemberButton.PerformClick()
        ' Both the saved table and the in-memory data set are checked, so the old surname must be
        ' restored in both.
        Expect(Saved().First(Function(m) m.MemberNo = 6).Surname = "Kruger" And Not mem.DataSet1.Members.Any(Function(m) m.Surname = "Changed"), "Cancel undoes the change")
        ' Enter in the Find box finds.
        mem.TextBox1.Text = "kruger"
        Raise(mem.TextBox1, "OnEnter", EventArgs.Empty)
        mem.AcceptButton.PerformClick()
        Expect(mem.TempMembersDataGridView.Rows.Count = 1, "the member found")
        ' The queued No answers the delete confirmation. The second delete has no queued answer,
        ' and the test expects the member to be removed.
        Answers.Enqueue(DialogResult.No)
        mem.DeleteMemberButton.PerformClick()
        Expect(Saved().Count = 6, "No keeps the member")
        mem.DeleteMemberButton.PerformClick()
        Expect(Saved().Count = 5 And Not Saved().Any(Function(m) m.MemberNo = 6), "Delete removes the member")
    End Sub

    Public Sub Test_PrintsShowInTheReportWindowAndMenuCloses()
        Dim mem = Register()
        mem.Button3.PerformClick()
        ExpectSaid("You must select a Club !")
        mem.ClubSearchComboBox.SelectedIndex = mem.ClubSearchComboBox.FindStringExact("PTA")
        mem.Button3.PerformClick()
        ' The viewer belongs to the default Reports instance, so it is the same window each print
        ' reuses.
        Dim viewer = VelriRel.My.MyProject.Forms.Reports.CrystalReportViewer1
        Expect(viewer.Rows.Count = 3 And VelriRel.My.MyProject.Forms.Reports.Visible, "the club's three members in the report window")
        mem.ShowAllMembersButton.PerformClick()
        mem.PrintDistancesButton.PerformClick()
        ' The expected distance uses the same CalcDistance call, so the grid value can be compared
        ' exactly.
        Dim distance = VelriRel.RaceEvaluation.CalcDistance(-25.75D, 28.19D, -32.35D, 22.58D)
        Expect(viewer.Rows.Count = 1 AndAlso CDec(viewer.Rows(0).Cells("Distance").Value) = distance, "the distance to Beaufort West")
        mem.TextBox1.Text = "nel"
        mem.Button2.PerformClick()
        mem.PrintDistancesButton.PerformClick()
        ExpectSaid("No Coordinates for Member !")
        ' After the refusal, the viewer is expected to still show the earlier distance row.
        Expect(CDec(viewer.Rows(0).Cells("Distance").Value) = distance, "no distances printed for a member without co-ordinates")
        mem.Button1.PerformClick()
        ' Pumping lets the close finish before the main window's children are checked.
        Pump()
        Expect(Child(Of VelriRel.Members)(VelriRel.My.MyProject.Forms.Form1) Is Nothing, "Menu closes the register, with a member without co-ordinates shown")
    End Sub
End Module
