''' <summary>
''' The union's data every test starts from, written through the program's own table adapters:
''' one club (PTA) with participants in the race "BW Young Birds" from the race point Beaufort
''' West, its clock detail, and members with and without co-ordinates and clubs.
''' </summary>
Module Seed
    ''' <summary>
    ''' Builds every seed row in one in-memory DataSet1. It then writes the tables one at a time in
    ''' the order below, each through its own table adapter. ClockDetail goes last, by a separate
    ''' route.
    ''' </summary>
    Sub Load()
        Dim ds As New VelriRel.DataSet1
        ds.UnionInfo.Rows.Add("Test Union", "TU", 3, "secret")
        ds.Clubs.Rows.Add("PTA", "PTA", "Pretoria Racing Club", "Test Union", "North Fed", "Central")
        ds.Clubs.Rows.Add("JHB", "JHB", "Johannesburg Club", "Test Union", "North Fed", "Central")
        ds.Combines.Rows.Add("Central")
        ds.RacePoints.Rows.Add("Beaufort West", -32.35D, 22.58D)
        ' A race point at 0, 0. "No Point Race" uses it, so choosing that race is refused for
        ' having no coordinates.
        ds.RacePoints.Rows.Add("Nowhere", 0D, 0D)
        ds.RaceProgram.Rows.Add("BW Young Birds", "2026", "05", "BW1", -32.35D, "Beaufort West")
        ds.RaceProgram.Rows.Add("No Point Race", "2026", "06", "NP1", 0D, "Nowhere")
        ' All three ClockDetail rows below belong to BW Young Birds, so this race gets none and
        ' choosing it is refused.
        ds.RaceProgram.Rows.Add("No Clock Race", "2026", "07", "NC1", -32.35D, "Beaufort West")
        ' One row per race day: 2, 3 and 4 May. The tests pick a day by this row order, position 0
        ' to 2.
        ds.ClockDetail.Rows.Add("BW Young Birds", #5/2/2026 5:00:00 AM#, #5/3/2026 8:00:00 PM#, #5/2/2026#, #5/2/2026 7:00:00 AM#, #12:00:00 AM#)
        ds.ClockDetail.Rows.Add("BW Young Birds", #5/2/2026 5:00:00 AM#, #5/3/2026 8:00:00 PM#, #5/3/2026#, #5/2/2026 7:00:00 AM#, #12:00:00 AM#)
        ds.ClockDetail.Rows.Add("BW Young Birds", #5/2/2026 5:00:00 AM#, #5/4/2026 8:00:00 PM#, #5/4/2026#, #5/2/2026 7:00:00 AM#, #12:00:00 AM#)
        ' Only PTA takes part, so member 4, of JHB, has no participant count and is refused.
        ds.Participants.Rows.Add("BW Young Birds", "PTA", 10, 120)
        AddMember(ds, 1, "Botha", "Alpha Loft", -25.75D, 28.19D, "PTA", "loft1", "tok123")
        ' Members 2 to 4 each lack one thing the member-number check needs: co-ordinates, a club,
        ' or a club taking part.
        AddMember(ds, 2, "Nel", "Beta Loft", Nothing, Nothing, "PTA", "", "")
        AddMember(ds, 3, "Smit", "Gamma Loft", -25.8D, 28.2D, "", "", "")
        AddMember(ds, 4, "Venter", "Delta Loft", -26.2D, 28.0D, "JHB", "", "TPM1234")
        AddMember(ds, 5, "Kotze", "Zeta Loft", -25.7D, 28.2D, "PTA", "", "TPM1234")
        ds.Birds.Rows.Add(1, "1234", 1234, "ZA", "26", "BB", "C")
        ds.Birds.Rows.Add(1, "5555", 5555, "ZA", "25", "RC", "H")
        ds.Birds.Rows.Add(1, "5555", 5555, "ZB", "26", "BB", "C")
        Call New VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter().Update(ds.UnionInfo)
        Call New VelriRel.DataSet1TableAdapters.ClubsTableAdapter().Update(ds.Clubs)
        Call New VelriRel.DataSet1TableAdapters.CombinesTableAdapter().Update(ds.Combines)
        Call New VelriRel.DataSet1TableAdapters.RacePointsTableAdapter().Update(ds.RacePoints)
        Call New VelriRel.DataSet1TableAdapters.RaceProgramTableAdapter().Update(ds.RaceProgram)
        Call New VelriRel.DataSet1TableAdapters.ParticipantsTableAdapter().Update(ds.Participants)
        Call New VelriRel.DataSet1TableAdapters.MembersTableAdapter().Update(ds.Members)
        Call New VelriRel.DataSet1TableAdapters.BirdsTableAdapter().Update(ds.Birds)
        ' ClockDetail is written with a plain SQLite adapter. Its SELECT gives the command builder
        ' the columns it needs to build the INSERT. Only an insert command is set, because every
        ' row here is new.
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Database())
            Dim a As New Mono.Data.Sqlite.SqliteDataAdapter("SELECT * FROM ClockDetail", c)
            a.InsertCommand = New Mono.Data.Sqlite.SqliteCommandBuilder(a).GetInsertCommand()
            a.Update(ds.ClockDetail)
        End Using
    End Sub

    Private Sub AddMember(ByVal ds As VelriRel.DataSet1, ByVal no As Integer, ByVal surname As String, ByVal loft As String, ByVal lat As Object, ByVal lng As Object, ByVal club As String, ByVal user As String, ByVal token As String)
        Dim m = ds.Members.NewMembersRow()
        m.MemberNo = no
        m.Surname = surname
        m.LoftName = loft
        ' In a single-line If, both statements after Then are conditional, so passing Nothing
        ' leaves Latitude and Longitude unset.
        If lat IsNot Nothing Then m.Latitude = lat : m.Longitude = lng
        m.ClubAbrev = club
        m.ClockUsed = "Benzing"
        m.PostalAdr2 = "Central"
        m.League = "Full Team"
        m.BenzingLiveUserName = user
        m.BenzingLivePW = token
        ds.Members.Rows.Add(m)
    End Sub
End Module
