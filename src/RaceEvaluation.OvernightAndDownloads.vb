' Works out the two overnight periods of a race from sunset and sunrise times, and loads clock
' data by launching outside downloader programs or by querying a web service. SetOverNightDetail
' passes its results back only through the Day1CloseTime, Day2OpenTime, Day2DarkHours,
' Day2CloseTime, Day3OpenTime and Day3DarkHours fields. Do_WebRequest and Do_TOPigeonRequest share
' the LiveData string: each empties it, fills it from the web reply or from a file in My
' Documents, and then opens a BenzingLiveData form under Form1. Both read their credentials from
' the Members row whose MemberNo is 1. Outside programs are looked for under Program Files (x86)
' when that folder exists, and under Program Files otherwise.
Imports System.Net
Imports System.Net.WebRequest
Imports System.Net.HttpWebRequest
Imports System.IO
Partial Public Class RaceEvaluation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Covers two nights: sunset on RaceDate to sunrise the next day, then sunset the next day to
    ''' sunrise the day after. It always returns Nothing, so callers must read the fields it sets.
    ''' </summary>
    Public Function SetOverNightDetail(ByVal RaceDate As Date) 'now...Race Date,condition time,condition start
        Dim varTotalMin, varTotalMin2 As Long
        Dim varStartCon, varStartCon2, varConDate, varConDate2 As Date
        Dim varDate1, varDate2 As Date
        Dim varTime1, varTime2, varSunset, varSunrise, varSession As String

        varDate1 = RaceDate
        ' DateValue drops the time of day, so the next two days start at midnight whatever time
        ' RaceDate carries.
        varDate2 = DateAdd(DateInterval.Day, 1, DateValue(RaceDate))
        Dim varDate3 As Date = DateAdd(DateInterval.Day, 2, DateValue(RaceDate))

        varSunset = GetSunSet(varDate1)
        varSunrise = GetSunRise(varDate2)
        ' GetSunSet and GetSunRise return strings. TimeValue keeps only their time, which is then
        ' joined to the right calendar day to form a full date-time string.
        varTime1 = DateValue(varDate1) & " " & TimeValue(varSunset)
        varTime2 = DateValue(varDate2) & " " & TimeValue(varSunrise)

        ' The night window is shrunk at both ends. For example, sunset at 18:00 with
        ' MinutesAfterSunset 30 closes at 18:30, and sunrise at 06:00 with MinutesBeforeSunrise 30
        ' opens at 05:30.
        varConDate = DateAdd("n", MinutesAfterSunset, varTime1)
        varStartCon = DateAdd("n", -MinutesBeforeSunrise, varTime2)
        ' Continuing that example, 18:30 to the next 05:30 gives 660 minutes.
        varTotalMin = DateDiff("n", varConDate, varStartCon)
        ' TimeSerial carries extra minutes into hours, so 660 becomes 11:00:00. TimeValue keeps
        ' only the time of day, so a night of 24 hours or more would wrap and lose the whole days.
        varSession = DateValue(varDate1) & " " & TimeValue(TimeSerial(0, varTotalMin, 0))
        Day1CloseTime = varConDate
        Day2OpenTime = varStartCon
        Day2DarkHours = varSession
        ' The second night repeats the same steps one day later and reuses the MinutesAfterSunset
        ' and MinutesBeforeSunrise offsets.
        Dim varSunset2 As String = GetSunSet(varDate2)
        Dim varSunrise2 As String = GetSunRise(varDate3)
        Dim varTime11 As String = DateValue(varDate2) & " " & TimeValue(varSunset2)
        Dim varTime22 As String = DateValue(varDate3) & " " & TimeValue(varSunrise2)

        varConDate2 = DateAdd("n", MinutesAfterSunset, varTime11)
        varStartCon2 = DateAdd("n", -MinutesBeforeSunrise, varTime22)
        ' Adds the first night's minutes, so Day3DarkHours is the running total over both nights,
        ' for example 660 + 650 = 1310 shows as 21:50. The week arguments have no effect on a
        ' minute interval. The total is counted from midnight of 1 January of year 1, so a total
        ' past 24 hours, such as 1500, goes on into 2 January (01:00) instead of wrapping.
        varTotalMin2 = DateDiff("n", varConDate2, varStartCon2, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) + varTotalMin
        varSession = DateAdd("n", varTotalMin2, TimeValue("00:00:00"))
        Day2CloseTime = varConDate2
        Day3OpenTime = varStartCon2
        Day3DarkHours = varSession
        Return Nothing
    End Function

    ''' <summary>
    ''' Each of the six federation check boxes shows a darker blue while checked and a lighter blue
    ''' while unchecked.
    ''' </summary>
    Private Sub FedR1CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FedR1CheckBox.CheckedChanged
        If FedR1CheckBox.Checked = True Then FedR1CheckBox.BackColor = Color.SteelBlue Else FedR1CheckBox.BackColor = Color.LightSteelBlue
    End Sub

    Private Sub FedR2CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FedR2CheckBox.CheckedChanged
        If FedR2CheckBox.Checked = True Then FedR2CheckBox.BackColor = Color.SteelBlue Else FedR2CheckBox.BackColor = Color.LightSteelBlue
    End Sub

    Private Sub FedR5CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FedR5CheckBox.CheckedChanged
        If FedR5CheckBox.Checked = True Then FedR5CheckBox.BackColor = Color.SteelBlue Else FedR5CheckBox.BackColor = Color.LightSteelBlue
    End Sub

    Private Sub FedR10CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FedR10CheckBox.CheckedChanged
        If FedR10CheckBox.Checked = True Then FedR10CheckBox.BackColor = Color.SteelBlue Else FedR10CheckBox.BackColor = Color.LightSteelBlue
    End Sub

    Private Sub FedR20CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FedR20CheckBox.CheckedChanged
        If FedR20CheckBox.Checked = True Then FedR20CheckBox.BackColor = Color.SteelBlue Else FedR20CheckBox.BackColor = Color.LightSteelBlue
    End Sub

    Private Sub FedNomCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FedNomCheckBox.CheckedChanged
        If FedNomCheckBox.Checked = True Then FedNomCheckBox.BackColor = Color.SteelBlue Else FedNomCheckBox.BackColor = Color.LightSteelBlue
    End Sub

    ''' <summary>
    ''' Starts the E-clock downloader and holds this method until it exits, so the focus change at
    ''' the end happens only after the download program closes.
    ''' </summary>
    Sub Download_BenzingClock()
        Dim strPath As String = Nothing
        ' The two checks are opposite, so exactly one of the two paths is tried. If Shell fails,
        ' the error is shown and no process is started.
        If My.Computer.FileSystem.DirectoryExists("c:\Program Files (x86)") Then
            Try
                strPath = "C:\Program Files (x86)\EclockDownloader\EclockDownloader.exe"
                Shell(strPath, AppWinStyle.NormalFocus)
            Catch ex As Exception
                MsgBox(ex.Message & "EclockDownloader.exe")
            End Try
        End If

        If My.Computer.FileSystem.DirectoryExists("c:\Program Files (x86)") = False Then
            Try
                strPath = "C:\Program Files\EclockDownloader\EclockDownloader.exe"
                Shell(strPath, AppWinStyle.NormalFocus)
            Catch ex As Exception
                MsgBox(ex.Message & "EclockDownloader.exe")
            End Try
        End If

        ' DoEvents keeps the form responsive while the loop polls for any process with this name.
        ' Other events of the form can therefore run during the wait. If the program never started
        ' and no copy is running, the loop ends at once.
        While Diagnostics.Process.GetProcessesByName("EclockDownloader").Count <> 0
            System.Windows.Forms.Application.DoEvents()
        End While

        While Diagnostics.Process.GetProcessesByName("EclockDownloader").Count <> 0
            System.Windows.Forms.Application.DoEvents()
        End While

        MemberNoTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Follows the same launch-and-wait steps as Download_BenzingClock, for TopigeonManager.
    ''' </summary>
    Sub Download_TopigeonClock()
        Dim strPath As String = Nothing

        If My.Computer.FileSystem.DirectoryExists("c:\Program Files (x86)") Then
            Try
                strPath = "C:\Program Files (x86)\TopigeonManager\TopigeonManager.exe"
                Shell(strPath, AppWinStyle.NormalFocus)
            Catch ex As Exception
                MsgBox(ex.Message & "TopigeonManager.exe")
            End Try
        End If

        If My.Computer.FileSystem.DirectoryExists("c:\Program Files (x86)") = False Then
            Try
                strPath = "C:\Program Files\TopigeonManager\TopigeonManager.exe"
                Shell(strPath, AppWinStyle.NormalFocus)
            Catch ex As Exception
                MsgBox(ex.Message & "TopigeonManager.exe")
            End Try
        End If

        While Diagnostics.Process.GetProcessesByName("TopigeonManager").Count <> 0
            System.Windows.Forms.Application.DoEvents()
        End While

        While Diagnostics.Process.GetProcessesByName("TopigeonManager").Count <> 0
            System.Windows.Forms.Application.DoEvents()
        End While

        MemberNoTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Asks the web service for winspeed files and joins their content into LiveData. Every failure
    ''' shows a message, hides the wait panel and leaves without opening the data form.
    ''' </summary>
    Sub Do_WebRequest()
        LiveData = ""
        Dim request As HttpWebRequest
        Dim response As HttpWebResponse = Nothing
        Dim reader As StreamReader
        Dim dateTo As Date
        Dim dateFrom As Date

        ' Text is converted to Date implicitly, which throws on text that cannot be read as a
        ' date. This happens before the Try, so that error is not caught here.
        dateFrom = fRaceEvaluation.RingInDTTextBox.Text
        dateFrom = DateAdd(DateInterval.Day, -1, dateFrom)
        ' The window is widened by one day on each side and formatted as year-month-day with
        ' two-digit month and day. For example, a ring-in on the 5th gives a from-day of 04, and a
        ' ring-in on the 1st rolls back into the previous month.
        Dim StartDateFrom As String = Year(dateFrom) & "-" & Format(Month(dateFrom), "00") & "-" & Format(Microsoft.VisualBasic.DateAndTime.Day(dateFrom), "00")


        dateTo = fRaceEvaluation.RingOutDtTextBox.Text
        dateTo = DateAdd(DateInterval.Day, 1, dateTo)
        Dim EndDateTo As String = Year(dateTo) & "-" & Format(Month(dateTo), "00") & "-" & Format(Microsoft.VisualBasic.DateAndTime.Day(dateTo), "00")

        ' First throws when no member with MemberNo 1 exists. That also happens outside the Try.
        Dim queryResult = fRaceEvaluation.DataSet1.Members.Where(Function(x) x.MemberNo = 1)
        Dim BenzingLiveCredentials = (From item In queryResult Select item.BenzingLivePW, item.BenzingLiveUserName)

        ' The user name is checked first, so when both values are empty only the user-id message
        ' appears.
        If BenzingLiveCredentials.First.BenzingLiveUserName = "" Then
            PleaseWaitPanel.Visible = False
            MsgBox("Benzing Live UserId not set !")
            VariationTextBox.Focus()
            MemberNoTextBox.Focus()
            Exit Sub
        End If

        If BenzingLiveCredentials.First.BenzingLivePW = "" Then
            PleaseWaitPanel.Visible = False
            MsgBox("Benzing Live User Token not set !")
            VariationTextBox.Focus()
            MemberNoTextBox.Focus()
            Exit Sub
        End If

        Dim tok As String = BenzingLiveCredentials.First.BenzingLivePW
        Dim BenzingLivecode As String = BenzingLiveCredentials.First.BenzingLiveUserName
        Try

            ' The stored password field is sent as the token and the stored user name as loft_id.
            request = DirectCast(HttpWebRequest.Create(Settings1.Default.BenzingLiveAddress & "?api_key=YOUR_API_KEY&token=" & tok & "&format=winspeed" & "&date_from=" & StartDateFrom & "&date_to=" & EndDateTo & "&loft_id=" & BenzingLivecode & "&country=za"), HttpWebRequest)
            ' GetResponse raises WebException for failed connections and for error status codes,
            ' which the outer handler reports.
            response = DirectCast(request.GetResponse(), HttpWebResponse)
            reader = New StreamReader(response.GetResponseStream)

            Dim s As String = reader.ReadToEnd

            Dim jss As New System.Web.Script.Serialization.JavaScriptSerializer()
            ' The files are appended in the order the reply lists them, with no separator added
            ' between them.
            Dim files As jsonImageArray = jss.Deserialize(Of jsonImageArray)(s)
            ' A reply without a file list makes the loop throw. The raw reply text then decides
            ' which message is shown, the reply itself when it is neither known case.
            Try
                ' An exit from this inner handler leaves LiveData empty because the failure
                ' happens before any content is appended.
                For Each F As jsonImage In files.files
                    LiveData = LiveData & F.content
                Next
            Catch ex As Exception
                PleaseWaitPanel.Visible = False
                If s.Contains("""files_count"":0") Then MsgBox("No Winspeed files found !")
                If s.Contains("token not valid") Then MsgBox("Ivalid Token")
                If Not s.Contains("""files_count"":0") And Not s.Contains("token not valid") Then MsgBox(s)
                response.Close()
                VariationTextBox.Focus()
                MemberNoTextBox.Focus()
                Exit Sub
            End Try

        Catch ex As WebException
            PleaseWaitPanel.Visible = False
            MsgBox(ex.Message)
            VariationTextBox.Focus()
            MemberNoTextBox.Focus()
            Exit Sub
        Catch ex As Exception
            PleaseWaitPanel.Visible = False
            MsgBox(ex.Message)
            VariationTextBox.Focus()
            MemberNoTextBox.Focus()
            Exit Sub
        Finally
            ' Runs on every path, including the early Exit Sub inside the outer Try.
            If response IsNot Nothing Then response.Close()
        End Try

        ' Opened only after a successful download, which leaves LiveData filled.
        Dim frm = New BenzingLiveData
        frm.MdiParent = Form1
        frm.Show()

    End Sub

    ''' <summary>
    ''' Passes the token and date window to TopigeonDownloader through an XML file, starts it, waits
    ''' for the user to confirm, then reads its output file into LiveData and TopigeonArray.
    ''' </summary>
    Sub Do_TOPigeonRequest()
        ' Old info and output files are deleted first, so a stale download cannot be read if the
        ' downloader writes nothing new.
        If System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\TopigeonInfo.xml") = True Then System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\TopigeonInfo.xml")
        If System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\TopigeonDownload.d00") = True Then System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\TopigeonDownload.d00")

        LiveData = ""
        Dim strPath As String
        Dim dateTo As Date
        Dim dateFrom As Date

        ' The window runs from one day before the clock date to two days after it, a span of three
        ' days.
        dateFrom = fRaceEvaluation.ClocDateTextBox.Text
        dateFrom = DateAdd(DateInterval.Day, -1, dateFrom)
        Dim StartDateFrom As String = Year(dateFrom) & "-" & Format(Month(dateFrom), "00") & "-" & Format(Microsoft.VisualBasic.DateAndTime.Day(dateFrom), "00")

        dateTo = fRaceEvaluation.ClocDateTextBox.Text
        dateTo = DateAdd(DateInterval.Day, 2, dateTo)
        Dim EndDateTo As String = Year(dateTo) & "-" & Format(Month(dateTo), "00") & "-" & Format(Microsoft.VisualBasic.DateAndTime.Day(dateTo), "00")

        Dim queryResult = fRaceEvaluation.DataSet1.Members.Where(Function(x) x.MemberNo = 1)
        Dim BenzingLiveCredentials = (From item In queryResult Select item.BenzingLivePW, item.BenzingLiveUserName)

        ' Only the token is required here. It is read from the same password field that
        ' Do_WebRequest uses.
        If BenzingLiveCredentials.First.BenzingLivePW = "" Then
            PleaseWaitPanel.Visible = False
            MsgBox("Topigeon User Token not set !")
            VariationTextBox.Focus()
            MemberNoTextBox.Focus()
            Exit Sub
        End If

        Dim tok As String = BenzingLiveCredentials.First.BenzingLivePW
        ' Clearing the table first makes the XML hold exactly one row: token, start date and end
        ' date.
        DataSet1.TopigeonClock.Clear()
        Dim NewTopigeonClock As VelriRel.DataSet1.TopigeonClockRow = DataSet1.TopigeonClock.NewTopigeonClockRow()
        NewTopigeonClock.FancierToken = tok
        NewTopigeonClock.DateFrom = StartDateFrom
        NewTopigeonClock.DateTo = EndDateTo
        DataSet1.TopigeonClock.Rows.Add(NewTopigeonClock)
        Dim Topigeonfilespath As String = ""
        Topigeonfilespath = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' The file is written before the downloader is launched.
        DataSet1.TopigeonClock.WriteXml(Topigeonfilespath & "\TopigeonInfo.xml")

        strPath = Nothing
        If My.Computer.FileSystem.DirectoryExists("c:\Program Files (x86)") Then
            Try
                strPath = "C:\Program Files (x86)\TopigeonDownloader\TopigeonDownloader.exe"
                Shell(strPath, AppWinStyle.NormalFocus)
            Catch ex As Exception
                MsgBox(ex.Message & "TopigeonDownloader.exe")
                MsgBox("You must install the TopigeonDownloader software !")
            End Try
        End If

        If My.Computer.FileSystem.DirectoryExists("c:\Program Files (x86)") = False Then
            Try
                strPath = "C:\Program Files\TopigeonDownloader\TopigeonDownloader.exe"
                Shell(strPath, AppWinStyle.NormalFocus)
            Catch ex As Exception
                MsgBox(ex.Message & "TopigeonDownloader.exe")
                MsgBox("You must install the TopigeonDownloader software !")
            End Try
        End If
        ' Nothing here waits for the downloader process. This modal box is the only pause before
        ' the output file is read, so the user must wait for the download to finish before
        ' clicking OK.
        MsgBox("Click Ok to continue !")


        Try
            ' If the file is missing, or shorter than the 11 characters that Remove cuts off, the
            ' error is only shown. The data form still opens below, with LiveData possibly empty.
            LiveData = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\TopigeonDownload.d00")
            LiveData = LiveData.Remove(0, 11)
            ' Split on race_nr puts the text before the first marker in element 0. For example, "x
            ' race_nr a race_nr b" gives "x ", " a " and " b".
            TopigeonArray = Split(LiveData, "race_nr")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Dim frm = New BenzingLiveData
        frm.MdiParent = Form1
        frm.Show()

    End Sub


    ''' <summary>
    ''' Shows the data form with whatever LiveData already holds, without downloading anything.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PleaseWaitPanel.Visible = False
        VariationTextBox.Focus()
        Dim frm = New BenzingLiveData
        frm.MdiParent = Form1
        frm.Show()
        MemberNoTextBox.Focus()
    End Sub

    Private Sub InputModeComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputModeComboBox.TextChanged
        ' These three modes hide race-number selection. Every other mode shows a list of race
        ' numbers, and ComboBox1 and Label25 stay hidden in both cases.
        If InputModeComboBox.Text = "Manual Input" Or InputModeComboBox.Text = "Bricon Clock" Or InputModeComboBox.Text = "Unikon Clock" Then

            RaceNoComboBox.Visible = False
            Label2.Visible = False
            ComboBox1.Visible = False
            Label25.Visible = False
        Else
            RaceNoComboBox.Items.Clear()

            ' Numbers 1 to 9 are added as strings with a leading zero and 10 to 50 as plain
            ' integers. For example, 7 is added as "07" and 12 as 12.
            For i = 1 To 50
                If i <= 9 Then
                    RaceNoComboBox.Items.Add("0" & i)
                ElseIf i > 9 Then
                    RaceNoComboBox.Items.Add(i)
                End If
            Next
            RaceNoComboBox.Text = RaceNoComboBox.Items.Item(0)
            RaceNoComboBox.Visible = True
            Label2.Visible = True
            ComboBox1.Visible = False
            Label25.Visible = False
        End If
        ' TopigeonManager has already passed the Else branch, so its list of 50 is replaced here
        ' by 1 to 9 without leading zeros.
        If InputModeComboBox.Text = "TopigeonManager" Then
            RaceNoComboBox.Items.Clear()
            RaceNoComboBox.Text = ""
            For i = 1 To 9
                RaceNoComboBox.Items.Add(i)
            Next
            RaceNoComboBox.Text = RaceNoComboBox.Items.Item(0)

        End If

        MemberNoTextBox.Focus()
    End Sub

    Private Sub RaceNoComboBox_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaceNoComboBox.DropDown
        RaceNoComboBox.Refresh()
    End Sub

    Private Sub MemberNoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemberNoTextBox.TextChanged
        ' ToLower makes a lone "s" or "S" open the member search form. Any other text, including
        ' longer text that starts with s, does nothing.
        If MemberNoTextBox.Text.ToLower = "s" Then SearchMembers.Show()

    End Sub


End Class
