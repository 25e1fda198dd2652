''' <summary>
''' The values the forms share: the open Race Evaluation, the clock data handed to the clock
''' window, the bird being entered, the race's overnight times, and the union's settings.
''' </summary>
Module Module1
    Public fRaceEvaluation As RaceEvaluation
    Public LiveData As String = ""
    Public TopigeonArray() As String = {}
    Public KlokDagTyd As Date
    Public DonkerUre As Date
    Public RaceDay As Integer
    Public Day1CloseTime, Day2OpenTime, Day2CloseTime, Day3OpenTime As Date
    Public Day2DarkHours, Day3DarkHours As String
    Public Pools1 As String = Settings1.Default.Pools1
    Public Pools2 As String = Settings1.Default.Pools2
    Public Pools3 As String = Settings1.Default.Pools3
    Public Pools4 As String = Settings1.Default.Pools4
    Public Pools5 As String = Settings1.Default.Pools5
    Public UTCadjustment As Double = Settings1.Default.UTCadjustment
    Public MinutesAfterSunset As Integer = Settings1.Default.MinutesAfterSunset
    Public MinutesBeforeSunrise As Integer = Settings1.Default.MinutesBeforeSunrise
    Public DarkHoursLocationLat As Decimal = Settings1.Default.DarkHoursLocationLat
    Public DarkHoursLocationLong As Decimal = Settings1.Default.DarkHoursLocationLong
    Public SelectedClubDiv As String
    Public SelectedUI As String
    Public ChecklistRprt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
End Module
