' The typed data set of the designers: each table with the columns the code reads, its primary key
' as in the database, and the relations the bindings name. DataSet1Base.vb holds the shared parts.
Partial Public Class DataSet1
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSet1"
        Tables.Add(New RaceProgramDataTable())
        Tables.Add(New RacePointsDataTable())
        Tables.Add(New ClockDetailDataTable())
        Tables.Add(New MembersDataTable())
        Tables.Add(New ClubsDataTable())
        Tables.Add(New UnionInfoDataTable())
        Tables.Add(New ParticipantsDataTable())
        Tables.Add(New RaceResultsDataTable())
        Tables.Add(New BirdsDataTable())
        Tables.Add(New TempBirdsDataTable())
        Tables.Add(New CombinesDataTable())
        Tables.Add(New DistancesDataTable())
        Tables.Add(New TempMembersDataTable())
        Tables.Add(New ElectronicClocksDataTable())
        Tables.Add(New NewTOpigeonClockTimesDataTable())
        Tables.Add(New TopigeonClockDataTable())
        Relations.Add("FK_RaceProgram_ClockDetail", RaceProgram.Columns("RaceName"), ClockDetail.Columns("RaceName"), False)
        Relations.Add("FK_RaceProgram_RaceResults", RaceProgram.Columns("RaceName"), RaceResults.Columns("RaceName"), False)
        Relations.Add("TempMembers_Members", TempMembers.Columns("MemberNo"), Members.Columns("MemberNo"), False)
    End Sub

    Public ReadOnly Property RaceProgram As RaceProgramDataTable
        Get
            Return Tables("RaceProgram")
        End Get
    End Property

    Public ReadOnly Property RacePoints As RacePointsDataTable
        Get
            Return Tables("RacePoints")
        End Get
    End Property

    Public ReadOnly Property ClockDetail As ClockDetailDataTable
        Get
            Return Tables("ClockDetail")
        End Get
    End Property

    Public ReadOnly Property Members As MembersDataTable
        Get
            Return Tables("Members")
        End Get
    End Property

    Public ReadOnly Property Clubs As ClubsDataTable
        Get
            Return Tables("Clubs")
        End Get
    End Property

    Public ReadOnly Property UnionInfo As UnionInfoDataTable
        Get
            Return Tables("UnionInfo")
        End Get
    End Property

    Public ReadOnly Property Participants As ParticipantsDataTable
        Get
            Return Tables("Participants")
        End Get
    End Property

    Public ReadOnly Property RaceResults As RaceResultsDataTable
        Get
            Return Tables("RaceResults")
        End Get
    End Property

    Public ReadOnly Property Birds As BirdsDataTable
        Get
            Return Tables("Birds")
        End Get
    End Property

    Public ReadOnly Property TempBirds As TempBirdsDataTable
        Get
            Return Tables("TempBirds")
        End Get
    End Property

    Public ReadOnly Property Combines As CombinesDataTable
        Get
            Return Tables("Combines")
        End Get
    End Property

    Public ReadOnly Property Distances As DistancesDataTable
        Get
            Return Tables("Distances")
        End Get
    End Property

    Public ReadOnly Property TempMembers As TempMembersDataTable
        Get
            Return Tables("TempMembers")
        End Get
    End Property

    Public ReadOnly Property ElectronicClocks As ElectronicClocksDataTable
        Get
            Return Tables("ElectronicClocks")
        End Get
    End Property

    Public ReadOnly Property NewTOpigeonClockTimes As NewTOpigeonClockTimesDataTable
        Get
            Return Tables("NewTOpigeonClockTimes")
        End Get
    End Property

    Public ReadOnly Property TopigeonClock As TopigeonClockDataTable
        Get
            Return Tables("TopigeonClock")
        End Get
    End Property

    Public Class RaceProgramDataTable
        Inherits Table(Of RaceProgramRow)

        Public Sub New()
            MyBase.New("RaceProgram", New String() {"RaceName"}, "RaceName", GetType(String), "RaceYear", GetType(String), "RaceMonth", GetType(String), "RaceCode", GetType(String), "Lat", GetType(Decimal), "FKRaceProgramRacePoints", GetType(String), "S1", GetType(String), "S2", GetType(String), "S3", GetType(String))
        End Sub

        Public Function NewRaceProgramRow() As RaceProgramRow
            Return NewRow()
        End Function
    End Class

    Public Class RaceProgramRow
        Inherits Row

        Public Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property RaceName As String
            Get
                Return Value("RaceName")
            End Get
            Set(ByVal value As String)
                Me("RaceName") = value
            End Set
        End Property

        Public Property RaceYear As String
            Get
                Return Value("RaceYear")
            End Get
            Set(ByVal value As String)
                Me("RaceYear") = value
            End Set
        End Property

        Public Property RaceMonth As String
            Get
                Return Value("RaceMonth")
            End Get
            Set(ByVal value As String)
                Me("RaceMonth") = value
            End Set
        End Property

        Public Property RaceCode As String
            Get
                Return Value("RaceCode")
            End Get
            Set(ByVal value As String)
                Me("RaceCode") = value
            End Set
        End Property

        Public Property Lat As Decimal
            Get
                Return Value("Lat")
            End Get
            Set(ByVal value As Decimal)
                Me("Lat") = value
            End Set
        End Property

        Public Property FKRaceProgramRacePoints As String
            Get
                Return Value("FKRaceProgramRacePoints")
            End Get
            Set(ByVal value As String)
                Me("FKRaceProgramRacePoints") = value
            End Set
        End Property

        Public Property S1 As String
            Get
                Return Value("S1")
            End Get
            Set(ByVal value As String)
                Me("S1") = value
            End Set
        End Property

        Public Property S2 As String
            Get
                Return Value("S2")
            End Get
            Set(ByVal value As String)
                Me("S2") = value
            End Set
        End Property

        Public Property S3 As String
            Get
                Return Value("S3")
            End Get
            Set(ByVal value As String)
                Me("S3") = value
            End Set
        End Property
    End Class

    Public Class RacePointsDataTable
        Inherits Table(Of RacePointsRow)

        Public Sub New()
            MyBase.New("RacePoints", New String() {"RacePoint"}, "RacePoint", GetType(String), "Latitude", GetType(Decimal), "Longitude", GetType(Decimal))
        End Sub

        Public Function NewRacePointsRow() As RacePointsRow
            Return NewRow()
        End Function
    End Class

    Public Class RacePointsRow
        Inherits Row

        Public Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property RacePoint As String
            Get
                Return Value("RacePoint")
            End Get
            Set(ByVal value As String)
                Me("RacePoint") = value
            End Set
        End Property

        Public Property Latitude As Decimal
            Get
                Return Value("Latitude")
            End Get
            Set(ByVal value As Decimal)
                Me("Latitude") = value
            End Set
        End Property

        Public Property Longitude As Decimal
            Get
                Return Value("Longitude")
            End Get
            Set(ByVal value As Decimal)
                Me("Longitude") = value
            End Set
        End Property
    End Class

    Public Class ClockDetailDataTable
        Inherits Table(Of ClockDetailRow)

        Public Sub New()
            MyBase.New("ClockDetail", New String() {}, "RaceName", GetType(String), "ClockStartDT", GetType(DateTime), "ClockStopDT", GetType(DateTime), "BirdClockDate", GetType(DateTime), "ReleaseDT", GetType(DateTime), "NightHours", GetType(DateTime))
        End Sub

        Public Function NewClockDetailRow() As ClockDetailRow
            Return NewRow()
        End Function
    End Class

    Public Class ClockDetailRow
        Inherits Row

        Public Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property RaceName As String
            Get
                Return Value("RaceName")
            End Get
            Set(ByVal value As String)
                Me("RaceName") = value
            End Set
        End Property

        Public Property ClockStartDT As Date
            Get
                Return Value("ClockStartDT")
            End Get
            Set(ByVal value As Date)
                Me("ClockStartDT") = value
            End Set
        End Property

        Public Property ClockStopDT As Date
            Get
                Return Value("ClockStopDT")
            End Get
            Set(ByVal value As Date)
                Me("ClockStopDT") = value
            End Set
        End Property

        Public Property BirdClockDate As Date
            Get
                Return Value("BirdClockDate")
            End Get
            Set(ByVal value As Date)
                Me("BirdClockDate") = value
            End Set
        End Property

        Public Property ReleaseDT As Date
            Get
                Return Value("ReleaseDT")
            End Get
            Set(ByVal value As Date)
                Me("ReleaseDT") = value
            End Set
        End Property

        Public Property NightHours As Date
            Get
                Return Value("NightHours")
            End Get
            Set(ByVal value As Date)
                Me("NightHours") = value
            End Set
        End Property

        Public ReadOnly Property FKRaceProgramClockDetail As RaceProgramRow
            Get
                Return GetParentRow("FK_RaceProgram_ClockDetail")
            End Get
        End Property
    End Class

    Public Class MembersDataTable
        Inherits Table(Of MembersRow)

        Public Sub New()
            MyBase.New("Members", New String() {"MemberNo"}, "MemberNo", GetType(Int32), "Surname", GetType(String), "FullNames", GetType(String), "Initials", GetType(String), "IdNo", GetType(String), "LoftName", GetType(String), "LoftAddress1", GetType(String), "LoftAddress2", GetType(String), "LoftAddress3", GetType(String), "LoftZip", GetType(String), "PostalAdr1", GetType(String), "PostalAdr2", GetType(String), "PostalAdr3", GetType(String), "PostalZip", GetType(String), "TelH", GetType(String), "TelW", GetType(String), "Cell", GetType(String), "Fax", GetType(String), "Email", GetType(String), "Latitude", GetType(Decimal), "Longitude", GetType(Decimal), "ClubAbrev", GetType(String), "League", GetType(String), "Position", GetType(String), "ClockUsed", GetType(String), "BenzingLiveUserName", GetType(String), "BenzingLivePW", GetType(String), "ClubFullName", GetType(String), "OrgFullName", GetType(String), "OrgAbrev", GetType(String))
        End Sub

        Public Function NewMembersRow() As MembersRow
            Return NewRow()
        End Function
    End Class

    Public Class MembersRow
        Inherits Row

        Public Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property MemberNo As Integer
            Get
                Return Value("MemberNo")
            End Get
            Set(ByVal value As Integer)
                Me("MemberNo") = value
            End Set
        End Property

        Public Property Surname As String
            Get
                Return Value("Surname")
            End Get
            Set(ByVal value As String)
                Me("Surname") = value
            End Set
        End Property

        Public Property FullNames As String
            Get
                Return Value("FullNames")
            End Get
            Set(ByVal value As String)
                Me("FullNames") = value
            End Set
        End Property

        Public Property Initials As String
            Get
                Return Value("Initials")
            End Get
            Set(ByVal value As String)
                Me("Initials") = value
            End Set
        End Property

        Public Property IdNo As String
            Get
                Return Value("IdNo")
            End Get
            Set(ByVal value As String)
                Me("IdNo") = value
            End Set
        End Property

        Public Property LoftName As String
            Get
                Return Value("LoftName")
            End Get
            Set(ByVal value As String)
                Me("LoftName") = value
            End Set
        End Property

        Public Property LoftAddress1 As String
            Get
                Return Value("LoftAddress1")
            End Get
            Set(ByVal value As String)
                Me("LoftAddress1") = value
            End Set
        End Property

        Public Property LoftAddress2 As String
            Get
                Return Value("LoftAddress2")
            End Get
            Set(ByVal value As String)
                Me("LoftAddress2") = value
            End Set
        End Property

        Public Property LoftAddress3 As String
            Get
                Return Value("LoftAddress3")
            End Get
            Set(ByVal value As String)
                Me("LoftAddress3") = value
            End Set
        End Property

        Public Property LoftZip As String
            Get
                Return Value("LoftZip")
            End Get
            Set(ByVal value As String)
                Me("LoftZip") = value
            End Set
        End Property

        Public Property PostalAdr1 As String
            Get
                Return Value("PostalAdr1")
            End Get
            Set(ByVal value As String)
                Me("PostalAdr1") = value
            End Set
        End Property

        Public Property PostalAdr2 As String
            Get
                Return Value("PostalAdr2")
            End Get
            Set(ByVal value As String)
                Me("PostalAdr2") = value
            End Set
        End Property

        Public Property PostalAdr3 As String
            Get
                Return Value("PostalAdr3")
            End Get
            Set(ByVal value As String)
                Me("PostalAdr3") = value
            End Set
        End Property

        Public Property PostalZip As String
            Get
                Return Value("PostalZip")
            End Get
            Set(ByVal value As String)
                Me("PostalZip") = value
            End Set
        End Property

        Public Property TelH As String
            Get
                Return Value("TelH")
            End Get
            Set(ByVal value As String)
                Me("TelH") = value
            End Set
        End Property

        Public Property TelW As String
            Get
                Return Value("TelW")
            End Get
            Set(ByVal value As String)
                Me("TelW") = value
            End Set
        End Property

        Public Property Cell As String
            Get
                Return Value("Cell")
            End Get
            Set(ByVal value As String)
                Me("Cell") = value
            End Set
        End Property

        Public Property Fax As String
            Get
                Return Value("Fax")
            End Get
            Set(ByVal value As String)
                Me("Fax") = value
            End Set
        End Property

        Public Property Email As String
            Get
                Return Value("Email")
            End Get
            Set(ByVal value As String)
                Me("Email") = value
            End Set
        End Property

        Public Property Latitude As Decimal
            Get
                Return Value("Latitude")
            End Get
            Set(ByVal value As Decimal)
                Me("Latitude") = value
            End Set
        End Property

        Public Property Longitude As Decimal
            Get
                Return Value("Longitude")
            End Get
            Set(ByVal value As Decimal)
                Me("Longitude") = value
            End Set
        End Property

        Public Property ClubAbrev As String
            Get
                Return Value("ClubAbrev")
            End Get
            Set(ByVal value As String)
                Me("ClubAbrev") = value
            End Set
        End Property

        Public Property League As String
            Get
                Return Value("League")
            End Get
            Set(ByVal value As String)
                Me("League") = value
            End Set
        End Property

        Public Property Position As String
            Get
                Return Value("Position")
            End Get
            Set(ByVal value As String)
                Me("Position") = value
            End Set
        End Property

        Public Property ClockUsed As String
            Get
                Return Value("ClockUsed")
            End Get
            Set(ByVal value As String)
                Me("ClockUsed") = value
            End Set
        End Property

        Public Property BenzingLiveUserName As String
            Get
                Return Value("BenzingLiveUserName")
            End Get
            Set(ByVal value As String)
                Me("BenzingLiveUserName") = value
            End Set
        End Property

        Public Property BenzingLivePW As String
            Get
                Return Value("BenzingLivePW")
            End Get
            Set(ByVal value As String)
                Me("BenzingLivePW") = value
            End Set
        End Property

        Public Property ClubFullName As String
            Get
                Return Value("ClubFullName")
            End Get
            Set(ByVal value As String)
                Me("ClubFullName") = value
            End Set
        End Property

        Public Property OrgFullName As String
            Get
                Return Value("OrgFullName")
            End Get
            Set(ByVal value As String)
                Me("OrgFullName") = value
            End Set
        End Property

        Public Property OrgAbrev As String
            Get
                Return Value("OrgAbrev")
            End Get
            Set(ByVal value As String)
                Me("OrgAbrev") = value
            End Set
        End Property

        Public ReadOnly Property TempMembersRow As TempMembersRow
            Get
                Return GetParentRow("TempMembers_Members")
            End Get
        End Property
    End Class

    Public Class ClubsDataTable
        Inherits Table(Of ClubsRow)

        Public Sub New()
            MyBase.New("Clubs", New String() {"ClubName"}, "ClubName", GetType(String), "ClubAbrev", GetType(String), "ClubFullName", GetType(String), "Union", GetType(String), "Fed", GetType(String), "Combine2", GetType(String))
        End Sub

        Public Function NewClubsRow() As ClubsRow
            Return NewRow()
        End Function
    End Class

    Public Class ClubsRow
        Inherits Row

        Public Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property ClubName As String
            Get
                Return Value("ClubName")
            End Get
            Set(ByVal value As String)
                Me("ClubName") = value
            End Set
        End Property

        Public Property ClubAbrev As String
            Get
                Return Value("ClubAbrev")
            End Get
            Set(ByVal value As String)
                Me("ClubAbrev") = value
            End Set
        End Property

        Public Property ClubFullName As String
            Get
                Return Value("ClubFullName")
            End Get
            Set(ByVal value As String)
                Me("ClubFullName") = value
            End Set
        End Property

        Public Property Union As String
            Get
                Return Value("Union")
            End Get
            Set(ByVal value As String)
                Me("Union") = value
            End Set
        End Property

        Public Property Fed As String
            Get
                Return Value("Fed")
            End Get
            Set(ByVal value As String)
                Me("Fed") = value
            End Set
        End Property

        Public Property Combine2 As String
            Get
                Return Value("Combine2")
            End Get
            Set(ByVal value As String)
                Me("Combine2") = value
            End Set
        End Property
    End Class

    Public Class UnionInfoDataTable
        Inherits Table(Of UnionInfoRow)

        Public Sub New()
            MyBase.New("UnionInfo", New String() {"UnionName"}, "UnionName", GetType(String), "UnionAbrev", GetType(String), "SecPerHour", GetType(Int32), "Password", GetType(String))
        End Sub

        Public Function NewUnionInfoRow() As UnionInfoRow
            Return NewRow()
        End Function
    End Class

    Public Class UnionInfoRow
        Inherits Row

        Public Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property UnionName As String
            Get
                Return Value("UnionName")
            End Get
            Set(ByVal value As String)
                Me("UnionName") = value
            End Set
        End Property

        Public Property UnionAbrev As String
            Get
                Return Value("UnionAbrev")
            End Get
            Set(ByVal value As String)
                Me("UnionAbrev") = value
            End Set
        End Property

        Public Property SecPerHour As Integer
            Get
                Return Value("SecPerHour")
            End Get
            Set(ByVal value As Integer)
                Me("SecPerHour") = value
            End Set
        End Property

        Public Property Password As String
            Get
                Return Value("Password")
            End Get
            Set(ByVal value As String)
                Me("Password") = value
            End Set
        End Property
    End Class

    Public Class ParticipantsDataTable
        Inherits Table(Of ParticipantsRow)

        Public Sub New()
            MyBase.New("Participants", New String() {"RaceName", "Club"}, "RaceName", GetType(String), "Club", GetType(String), "Members", GetType(Int32), "Birds", GetType(Int32))
        End Sub

        Public Function NewParticipantsRow() As ParticipantsRow
            Return NewRow()
        End Function
    End Class

    Public Class ParticipantsRow
        Inherits Row

        Public Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property RaceName As String
            Get
                Return Value("RaceName")
            End Get
            Set(ByVal value As String)
                Me("RaceName") = value
            End Set
        End Property

        Public Property Club As String
            Get
                Return Value("Club")
            End Get
            Set(ByVal value As String)
                Me("Club") = value
            End Set
        End Property

        Public Property Members As Integer
            Get
                Return Value("Members")
            End Get
            Set(ByVal value As Integer)
                Me("Members") = value
            End Set
        End Property

        Public Property Birds As Integer
            Get
                Return Value("Birds")
            End Get
            Set(ByVal value As Integer)
                Me("Birds") = value
            End Set
        End Property
    End Class

    Public Class RaceResultsDataTable
        Inherits Table(Of RaceResultsRow)

        Public Sub New()
            MyBase.New("RaceResults", New String() {"RaceName", "RingNo", "Letters", "Year"}, "RaceName", GetType(String), "MemberNo", GetType(Int32), "LoftName", GetType(String), "RingNo", GetType(String), "Letters", GetType(String), "Year", GetType(String), "Colour", GetType(String), "Sex", GetType(String), "Club", GetType(String), "Union", GetType(String), "Fed", GetType(String), "Combine1", GetType(String), "Combine2", GetType(String), "League", GetType(String), "Velocity", GetType(Decimal), "Distance", GetType(Int32), "Variation", GetType(Int32), "ReleaseDT", GetType(DateTime), "ClockStartDT", GetType(DateTime), "ClockStopDT", GetType(DateTime), "BirdClockDT", GetType(DateTime), "DarkHours", GetType(DateTime), "ClubPools", GetType(String), "FedPools", GetType(String), "UnionPools", GetType(String), "Special1", GetType(Boolean), "Special2", GetType(Boolean), "Special3", GetType(Boolean), "Special4", GetType(Boolean), "ClubSpecial", GetType(Boolean))
        End Sub

        Public Function NewRaceResultsRow() As RaceResultsRow
            Return NewRow()
        End Function
    End Class

    Public Class RaceResultsRow
        Inherits Row

        Public Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property RaceName As String
            Get
                Return Value("RaceName")
            End Get
            Set(ByVal value As String)
                Me("RaceName") = value
            End Set
        End Property

        Public Property MemberNo As Integer
            Get
                Return Value("MemberNo")
            End Get
            Set(ByVal value As Integer)
                Me("MemberNo") = value
            End Set
        End Property

        Public Property LoftName As String
            Get
                Return Value("LoftName")
            End Get
            Set(ByVal value As String)
                Me("LoftName") = value
            End Set
        End Property

        Public Property RingNo As String
            Get
                Return Value("RingNo")
            End Get
            Set(ByVal value As String)
                Me("RingNo") = value
            End Set
        End Property

        Public Property Letters As String
            Get
                Return Value("Letters")
            End Get
            Set(ByVal value As String)
                Me("Letters") = value
            End Set
        End Property

        Public Property Year As String
            Get
                Return Value("Year")
            End Get
            Set(ByVal value As String)
                Me("Year") = value
            End Set
        End Property

        Public Property Colour As String
            Get
                Return Value("Colour")
            End Get
            Set(ByVal value As String)
                Me("Colour") = value
            End Set
        End Property

        Public Property Sex As String
            Get
                Return Value("Sex")
            End Get
            Set(ByVal value As String)
                Me("Sex") = value
            End Set
        End Property

        Public Property Club As String
            Get
                Return Value("Club")
            End Get
            Set(ByVal value As String)
                Me("Club") = value
            End Set
        End Property

        Public Property Union As String
            Get
                Return Value("Union")
            End Get
            Set(ByVal value As String)
                Me("Union") = value
            End Set
        End Property

        Public Property Fed As String
            Get
                Return Value("Fed")
            End Get
            Set(ByVal value As String)
                Me("Fed") = value
            End Set
        End Property

        Public Property Combine1 As String
            Get
                Return Value("Combine1")
            End Get
            Set(ByVal value As String)
                Me("Combine1") = value
            End Set
        End Property

        Public Property Combine2 As String
            Get
                Return Value("Combine2")
            End Get
            Set(ByVal value As String)
                Me("Combine2") = value
            End Set
        End Property

        Public Property League As String
            Get
                Return Value("League")
            End Get
            Set(ByVal value As String)
                Me("League") = value
            End Set
        End Property

        Public Property Velocity As Decimal
            Get
                Return Value("Velocity")
            End Get
            Set(ByVal value As Decimal)
                Me("Velocity") = value
            End Set
        End Property

        Public Property Distance As Integer
            Get
                Return Value("Distance")
            End Get
            Set(ByVal value As Integer)
                Me("Distance") = value
            End Set
        End Property

        Public Property Variation As Integer
            Get
                Return Value("Variation")
            End Get
            Set(ByVal value As Integer)
                Me("Variation") = value
            End Set
        End Property

        Public Property ReleaseDT As Date
            Get
                Return Value("ReleaseDT")
            End Get
            Set(ByVal value As Date)
                Me("ReleaseDT") = value
            End Set
        End Property

        Public Property ClockStartDT As Date
            Get
                Return Value("ClockStartDT")
            End Get
            Set(ByVal value As Date)
                Me("ClockStartDT") = value
            End Set
        End Property

        Public Property ClockStopDT As Date
            Get
                Return Value("ClockStopDT")
            End Get
            Set(ByVal value As Date)
                Me("ClockStopDT") = value
            End Set
        End Property

        Public Property BirdClockDT As Date
            Get
                Return Value("BirdClockDT")
            End Get
            Set(ByVal value As Date)
                Me("BirdClockDT") = value
            End Set
        End Property

        Public Property DarkHours As Date
            Get
                Return Value("DarkHours")
            End Get
            Set(ByVal value As Date)
                Me("DarkHours") = value
            End Set
        End Property

        Public Property ClubPools As String
            Get
                Return Value("ClubPools")
            End Get
            Set(ByVal value As String)
                Me("ClubPools") = value
            End Set
        End Property

        Public Property FedPools As String
            Get
                Return Value("FedPools")
            End Get
            Set(ByVal value As String)
                Me("FedPools") = value
            End Set
        End Property

        Public Property UnionPools As String
            Get
                Return Value("UnionPools")
            End Get
            Set(ByVal value As String)
                Me("UnionPools") = value
            End Set
        End Property

        Public Property Special1 As Boolean
            Get
                Return Value("Special1")
            End Get
            Set(ByVal value As Boolean)
                Me("Special1") = value
            End Set
        End Property

        Public Property Special2 As Boolean
            Get
                Return Value("Special2")
            End Get
            Set(ByVal value As Boolean)
                Me("Special2") = value
            End Set
        End Property

        Public Property Special3 As Boolean
            Get
                Return Value("Special3")
            End Get
            Set(ByVal value As Boolean)
                Me("Special3") = value
            End Set
        End Property

        Public Property Special4 As Boolean
            Get
                Return Value("Special4")
            End Get
            Set(ByVal value As Boolean)
                Me("Special4") = value
            End Set
        End Property

        Public Property ClubSpecial As Boolean
            Get
                Return Value("ClubSpecial")
            End Get
            Set(ByVal value As Boolean)
                Me("ClubSpecial") = value
            End Set
        End Property

        Public ReadOnly Property FKRaceProgramRaceResults As RaceProgramRow
            Get
                Return GetParentRow("FK_RaceProgram_RaceResults")
            End Get
        End Property
    End Class

    Public Class BirdsDataTable
        Inherits Table(Of BirdsRow)

        Public Sub New()
            MyBase.New("Birds", New String() {"RingNo", "Letters", "Year"}, "MemberNo", GetType(Int32), "RingNo", GetType(String), "RingNoVal", GetType(Int32), "Letters", GetType(String), "Year", GetType(String), "Colour", GetType(String), "Sex", GetType(String))
        End Sub

        Public Function NewBirdsRow() As BirdsRow
            Return NewRow()
        End Function
    End Class

    Public Class BirdsRow
        Inherits Row

        Public Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property MemberNo As Integer
            Get
                Return Value("MemberNo")
            End Get
            Set(ByVal value As Integer)
                Me("MemberNo") = value
            End Set
        End Property

        Public Property RingNo As String
            Get
                Return Value("RingNo")
            End Get
            Set(ByVal value As String)
                Me("RingNo") = value
            End Set
        End Property

        Public Property RingNoVal As Integer
            Get
                Return Value("RingNoVal")
            End Get
            Set(ByVal value As Integer)
                Me("RingNoVal") = value
            End Set
        End Property

        Public Property Letters As String
            Get
                Return Value("Letters")
            End Get
            Set(ByVal value As String)
                Me("Letters") = value
            End Set
        End Property

        Public Property Year As String
            Get
                Return Value("Year")
            End Get
            Set(ByVal value As String)
                Me("Year") = value
            End Set
        End Property

        Public Property Colour As String
            Get
                Return Value("Colour")
            End Get
            Set(ByVal value As String)
                Me("Colour") = value
            End Set
        End Property

        Public Property Sex As String
            Get
                Return Value("Sex")
            End Get
            Set(ByVal value As String)
                Me("Sex") = value
            End Set
        End Property
    End Class

    Public Class TempBirdsDataTable
        Inherits Table(Of TempBirdsRow)

        Public Sub New()
            MyBase.New("TempBirds", New String() {}, "MemberNo", GetType(Int32), "RingNo", GetType(String), "RingNoVal", GetType(Int32), "Letters", GetType(String), "Year", GetType(String), "Colour", GetType(String), "Sex", GetType(String))
        End Sub

        Public Function NewTempBirdsRow() As TempBirdsRow
            Return NewRow()
        End Function
    End Class

    Public Class TempBirdsRow
        Inherits Row

        Public Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property MemberNo As Integer
            Get
                Return Value("MemberNo")
            End Get
            Set(ByVal value As Integer)
                Me("MemberNo") = value
            End Set
        End Property

        Public Property RingNo As String
            Get
                Return Value("RingNo")
            End Get
            Set(ByVal value As String)
                Me("RingNo") = value
            End Set
        End Property

        Public Property RingNoVal As Integer
            Get
                Return Value("RingNoVal")
            End Get
            Set(ByVal value As Integer)
                Me("RingNoVal") = value
            End Set
        End Property

        Public Property Letters As String
            Get
                Return Value("Letters")
            End Get
            Set(ByVal value As String)
                Me("Letters") = value
            End Set
        End Property

        Public Property Year As String
            Get
                Return Value("Year")
            End Get
            Set(ByVal value As String)
                Me("Year") = value
            End Set
        End Property

        Public Property Colour As String
            Get
                Return Value("Colour")
            End Get
            Set(ByVal value As String)
                Me("Colour") = value
            End Set
        End Property

        Public Property Sex As String
            Get
                Return Value("Sex")
            End Get
            Set(ByVal value As String)
                Me("Sex") = value
            End Set
        End Property
    End Class

    Public Class CombinesDataTable
        Inherits Table(Of CombinesRow)

        Public Sub New()
            MyBase.New("Combines", New String() {"CombineName"}, "CombineName", GetType(String))
        End Sub

        Public Function NewCombinesRow() As CombinesRow
            Return NewRow()
        End Function
    End Class

    Public Class CombinesRow
        Inherits Row

        Public Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property CombineName As String
            Get
                Return Value("CombineName")
            End Get
            Set(ByVal value As String)
                Me("CombineName") = value
            End Set
        End Property
    End Class

    Public Class DistancesDataTable
        Inherits Table(Of DistancesRow)

        Public Sub New()
            MyBase.New("Distances", New String() {}, "MemberNo", GetType(Int32), "LoftName", GetType(String), "RacePoint", GetType(String), "Distance", GetType(Decimal))
        End Sub

        Public Function NewDistancesRow() As DistancesRow
            Return NewRow()
        End Function
    End Class

    Public Class DistancesRow
        Inherits Row

        Public Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property MemberNo As Integer
            Get
                Return Value("MemberNo")
            End Get
            Set(ByVal value As Integer)
                Me("MemberNo") = value
            End Set
        End Property

        Public Property LoftName As String
            Get
                Return Value("LoftName")
            End Get
            Set(ByVal value As String)
                Me("LoftName") = value
            End Set
        End Property

        Public Property RacePoint As String
            Get
                Return Value("RacePoint")
            End Get
            Set(ByVal value As String)
                Me("RacePoint") = value
            End Set
        End Property

        Public Property Distance As Decimal
            Get
                Return Value("Distance")
            End Get
            Set(ByVal value As Decimal)
                Me("Distance") = value
            End Set
        End Property
    End Class

    Public Class TempMembersDataTable
        Inherits Table(Of TempMembersRow)

        Public Sub New()
            MyBase.New("TempMembers", New String() {"MemberNo"}, "MemberNo", GetType(Int32), "LoftName", GetType(String), "ClubAbrev", GetType(String))
        End Sub

        Public Function NewTempMembersRow() As TempMembersRow
            Return NewRow()
        End Function
    End Class

    Public Class TempMembersRow
        Inherits Row

        Public Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property MemberNo As Integer
            Get
                Return Value("MemberNo")
            End Get
            Set(ByVal value As Integer)
                Me("MemberNo") = value
            End Set
        End Property

        Public Property LoftName As String
            Get
                Return Value("LoftName")
            End Get
            Set(ByVal value As String)
                Me("LoftName") = value
            End Set
        End Property

        Public Property ClubAbrev As String
            Get
                Return Value("ClubAbrev")
            End Get
            Set(ByVal value As String)
                Me("ClubAbrev") = value
            End Set
        End Property
    End Class

    Public Class ElectronicClocksDataTable
        Inherits Table(Of ElectronicClocksRow)

        Public Sub New()
            MyBase.New("ElectronicClocks", New String() {}, "RingNo", GetType(String), "Letters", GetType(String), "Year", GetType(String), "Colour", GetType(String), "Sex", GetType(String), "ClockDateTime", GetType(DateTime), "FlightNo", GetType(String), "ClubNom", GetType(Boolean), "ClubR1", GetType(Boolean), "ClubR2", GetType(Boolean), "ClubR5", GetType(Boolean), "ClubR10", GetType(Boolean), "ClubR20", GetType(Boolean), "FedNom", GetType(Boolean), "FedR1", GetType(Boolean), "FedR2", GetType(Boolean), "FedR5", GetType(Boolean), "FedR10", GetType(Boolean), "FedR20", GetType(Boolean), "Special1", GetType(Boolean), "Special2", GetType(Boolean), "Special3", GetType(Boolean), "Special4", GetType(Boolean), "ClubSpecial", GetType(Boolean))
        End Sub

        Public Function NewElectronicClocksRow() As ElectronicClocksRow
            Return NewRow()
        End Function
    End Class

    Public Class ElectronicClocksRow
        Inherits Row

        Public Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property RingNo As String
            Get
                Return Value("RingNo")
            End Get
            Set(ByVal value As String)
                Me("RingNo") = value
            End Set
        End Property

        Public Property Letters As String
            Get
                Return Value("Letters")
            End Get
            Set(ByVal value As String)
                Me("Letters") = value
            End Set
        End Property

        Public Property Year As String
            Get
                Return Value("Year")
            End Get
            Set(ByVal value As String)
                Me("Year") = value
            End Set
        End Property

        Public Property Colour As String
            Get
                Return Value("Colour")
            End Get
            Set(ByVal value As String)
                Me("Colour") = value
            End Set
        End Property

        Public Property Sex As String
            Get
                Return Value("Sex")
            End Get
            Set(ByVal value As String)
                Me("Sex") = value
            End Set
        End Property

        Public Property ClockDateTime As Date
            Get
                Return Value("ClockDateTime")
            End Get
            Set(ByVal value As Date)
                Me("ClockDateTime") = value
            End Set
        End Property

        Public Property FlightNo As String
            Get
                Return Value("FlightNo")
            End Get
            Set(ByVal value As String)
                Me("FlightNo") = value
            End Set
        End Property

        Public Property ClubNom As Boolean
            Get
                Return Value("ClubNom")
            End Get
            Set(ByVal value As Boolean)
                Me("ClubNom") = value
            End Set
        End Property

        Public Property ClubR1 As Boolean
            Get
                Return Value("ClubR1")
            End Get
            Set(ByVal value As Boolean)
                Me("ClubR1") = value
            End Set
        End Property

        Public Property ClubR2 As Boolean
            Get
                Return Value("ClubR2")
            End Get
            Set(ByVal value As Boolean)
                Me("ClubR2") = value
            End Set
        End Property

        Public Property ClubR5 As Boolean
            Get
                Return Value("ClubR5")
            End Get
            Set(ByVal value As Boolean)
                Me("ClubR5") = value
            End Set
        End Property

        Public Property ClubR10 As Boolean
            Get
                Return Value("ClubR10")
            End Get
            Set(ByVal value As Boolean)
                Me("ClubR10") = value
            End Set
        End Property

        Public Property ClubR20 As Boolean
            Get
                Return Value("ClubR20")
            End Get
            Set(ByVal value As Boolean)
                Me("ClubR20") = value
            End Set
        End Property

        Public Property FedNom As Boolean
            Get
                Return Value("FedNom")
            End Get
            Set(ByVal value As Boolean)
                Me("FedNom") = value
            End Set
        End Property

        Public Property FedR1 As Boolean
            Get
                Return Value("FedR1")
            End Get
            Set(ByVal value As Boolean)
                Me("FedR1") = value
            End Set
        End Property

        Public Property FedR2 As Boolean
            Get
                Return Value("FedR2")
            End Get
            Set(ByVal value As Boolean)
                Me("FedR2") = value
            End Set
        End Property

        Public Property FedR5 As Boolean
            Get
                Return Value("FedR5")
            End Get
            Set(ByVal value As Boolean)
                Me("FedR5") = value
            End Set
        End Property

        Public Property FedR10 As Boolean
            Get
                Return Value("FedR10")
            End Get
            Set(ByVal value As Boolean)
                Me("FedR10") = value
            End Set
        End Property

        Public Property FedR20 As Boolean
            Get
                Return Value("FedR20")
            End Get
            Set(ByVal value As Boolean)
                Me("FedR20") = value
            End Set
        End Property

        Public Property Special1 As Boolean
            Get
                Return Value("Special1")
            End Get
            Set(ByVal value As Boolean)
                Me("Special1") = value
            End Set
        End Property

        Public Property Special2 As Boolean
            Get
                Return Value("Special2")
            End Get
            Set(ByVal value As Boolean)
                Me("Special2") = value
            End Set
        End Property

        Public Property Special3 As Boolean
            Get
                Return Value("Special3")
            End Get
            Set(ByVal value As Boolean)
                Me("Special3") = value
            End Set
        End Property

        Public Property Special4 As Boolean
            Get
                Return Value("Special4")
            End Get
            Set(ByVal value As Boolean)
                Me("Special4") = value
            End Set
        End Property

        Public Property ClubSpecial As Boolean
            Get
                Return Value("ClubSpecial")
            End Get
            Set(ByVal value As Boolean)
                Me("ClubSpecial") = value
            End Set
        End Property
    End Class

    Public Class NewTOpigeonClockTimesDataTable
        Inherits Table(Of NewTOpigeonClockTimesRow)

        Public Sub New()
            MyBase.New("NewTOpigeonClockTimes", New String() {}, "FlightNo", GetType(String), "ClockDateTime", GetType(DateTime), "RingNo", GetType(String), "Letters", GetType(String), "Year", GetType(String), "Colour", GetType(String), "Sex", GetType(String))
        End Sub

        Public Function NewNewTOpigeonClockTimesRow() As NewTOpigeonClockTimesRow
            Return NewRow()
        End Function
    End Class

    Public Class NewTOpigeonClockTimesRow
        Inherits Row

        Public Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property FlightNo As String
            Get
                Return Value("FlightNo")
            End Get
            Set(ByVal value As String)
                Me("FlightNo") = value
            End Set
        End Property

        Public Property ClockDateTime As Date
            Get
                Return Value("ClockDateTime")
            End Get
            Set(ByVal value As Date)
                Me("ClockDateTime") = value
            End Set
        End Property

        Public Property RingNo As String
            Get
                Return Value("RingNo")
            End Get
            Set(ByVal value As String)
                Me("RingNo") = value
            End Set
        End Property

        Public Property Letters As String
            Get
                Return Value("Letters")
            End Get
            Set(ByVal value As String)
                Me("Letters") = value
            End Set
        End Property

        Public Property Year As String
            Get
                Return Value("Year")
            End Get
            Set(ByVal value As String)
                Me("Year") = value
            End Set
        End Property

        Public Property Colour As String
            Get
                Return Value("Colour")
            End Get
            Set(ByVal value As String)
                Me("Colour") = value
            End Set
        End Property

        Public Property Sex As String
            Get
                Return Value("Sex")
            End Get
            Set(ByVal value As String)
                Me("Sex") = value
            End Set
        End Property
    End Class

    Public Class TopigeonClockDataTable
        Inherits Table(Of TopigeonClockRow)

        Public Sub New()
            MyBase.New("TopigeonClock", New String() {}, "FancierToken", GetType(String), "DateFrom", GetType(String), "DateTo", GetType(String))
        End Sub

        Public Function NewTopigeonClockRow() As TopigeonClockRow
            Return NewRow()
        End Function
    End Class

    Public Class TopigeonClockRow
        Inherits Row

        Public Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property FancierToken As String
            Get
                Return Value("FancierToken")
            End Get
            Set(ByVal value As String)
                Me("FancierToken") = value
            End Set
        End Property

        Public Property DateFrom As String
            Get
                Return Value("DateFrom")
            End Get
            Set(ByVal value As String)
                Me("DateFrom") = value
            End Set
        End Property

        Public Property DateTo As String
            Get
                Return Value("DateTo")
            End Get
            Set(ByVal value As String)
                Me("DateTo") = value
            End Set
        End Property
    End Class
End Class
