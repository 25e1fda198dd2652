' Runs when Return is pressed in MemberNoTextBox. It first checks the typed member against
' DataSet1.Members, Participants and the current race's RaceProgram and RacePoints rows. It then
' fills the loft name and the CalcDistance result. Depending on InputModeComboBox.Text, it next
' gathers clock data in one of several ways: it calls a download routine, reads a downloaded or
' chosen file into the shared LiveData string, rebuilds LiveData from an XML result file, or loads
' UnikonDS and lists its clocking keys in ComboBox1. LiveData is assigned before each
' BenzingLiveData window is created and shown as an MDI child of Form1. Any failed check ends the
' handler with a message, and whatever was already written to the form stays.
Imports VelriRel.DataSet1
Imports System.Linq

Partial Public Class RaceEvaluation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Everything sits inside the Return test, so releasing any other key does nothing. Each early
    ''' Exit Sub ends all later mode steps too.
    ''' </summary>
    Private Sub MemberNoTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MemberNoTextBox.KeyUp
        Dim FirstDigit As Integer

        If (e.KeyCode = Keys.Return) Then

            ' In VB, comparing a String to Nothing with = treats Nothing as the empty string, so
            ' this catches an empty box; a box holding only spaces passes on.
            If MemberNoTextBox.Text = Nothing Then

                MsgBox("You must enter a Member Number !", MsgBoxStyle.Exclamation)
                MemberNoTextBox.Focus()

                Exit Sub

            End If

            ' Only Label23's status text depends on this choice here. Every mode except the named
            ' one gets the second message, including the file-based and manual modes.
            If InputModeComboBox.Text = "Topigeon Live" Then

                Label23.Text = "Contacting Topigeon Server...  Please Wait !"

            Else

                Label23.Text = "Contacting Benzing Server...  Please Wait !"

            End If

            ' EVALUATE AND CALCULATE DISTANCES

            Dim ClubMembers As EnumerableRowCollection(Of Integer)
            Dim RacePointsCoords As EnumerableRowCollection(Of RacePointsRow)
            Dim Distance, MemLat, MemLong, RaceLat, RaceLong As Decimal

            ' A failure in this block shows its message, clears the loft name and the distance,
            ' and ends the handler before the clock-source steps below.
            Try

                ' The query is deferred, so each Count and First call below runs it again over
                ' DataSet1.Members.
                Dim MemberCoords = From row In DataSet1.Members Where row.MemberNo = MemberNoTextBox.Text Select row

                ' An unknown member clears the box so the user retypes from empty.
                If MemberCoords.Count = 0 Then

                    MsgBox("Member does not exist", MsgBoxStyle.Critical)
                    MemberNoTextBox.Clear()
                    MemberNoTextBox.Focus()

                    Exit Sub

                End If

                ' Or, not OrElse, reads both columns even when the first test is already true. If
                ' the columns are numeric, = Nothing is true for 0, so a coordinate of exactly 0
                ' counts as missing. Unlike the other checks, this one keeps the member number in
                ' the box.
                If MemberCoords.First().Longitude = Nothing Or MemberCoords.First().Latitude = Nothing Then

                    MsgBox("No Coordinates for Member !", MsgBoxStyle.Critical)

                    MemberNoTextBox.Focus()
                    Exit Sub

                End If

                If MemberCoords.First().ClubAbrev = Nothing Then

                    MsgBox("No Club for Member !", MsgBoxStyle.Critical)
                    MemberNoTextBox.Clear()

                    MemberNoTextBox.Focus()

                    Exit Sub

                End If

                ' FIND CLUB NUMBER OF MEMBERS

                ClubMembers = From row In DataSet1.Participants Where row.Club Like MemberCoords.First().ClubAbrev Select row.Members

                ' The Participants query uses Like, so characters such as * ? # [ in ClubAbrev act
                ' as wildcards. Only whether at least one row matches is tested here; the matched
                ' Members values are not read in this handler.
                If ClubMembers.Count = 0 Then

                    MsgBox("Number of Members for Club of this Member not set !", MsgBoxStyle.Critical)
                    MemberNoTextBox.Clear()

                    MemberNoTextBox.Focus()

                    Exit Sub

                End If

                LoftNameTextBox.Text = MemberCoords.First().LoftName
                ' The column values are converted to Decimal on assignment, which is the type
                ' passed to CalcDistance.
                MemLat = MemberCoords.First().Latitude
                MemLong = MemberCoords.First().Longitude

                ' RaceCodeTextBox must hold a code present in RaceProgram. Otherwise First on the
                ' next line throws InvalidOperationException, and the Catch reports it.
                Dim RaceContent = From Row In DataSet1.RaceProgram Where Row.RaceCode = RaceCodeTextBox.Text Select Row

                ' The race point is found by matching its Latitude to the program row's Lat, so
                ' the first race point sharing that latitude supplies both coordinates. With no
                ' match, First throws into the Catch.
                RacePointsCoords = From row In DataSet1.RacePoints Where row.Latitude = RaceContent.First.Lat Select row

                RaceLat = RacePointsCoords.First().Latitude
                RaceLong = RacePointsCoords.First().Longitude


                ' CALCULATE DISTANCES FOR MEMBER

                Distance = CalcDistance(MemLat, MemLong, RaceLat, RaceLong)

                ' CStr formats the Decimal with the current culture's decimal separator.
                DistanceTextBox.Text = CStr(Distance)

            Catch ex As Exception

                MsgBox(ex.Message, MsgBoxStyle.Critical)
                LoftNameTextBox.Clear()
                DistanceTextBox.Clear()
                MemberNoTextBox.Focus()
                Exit Sub

            End Try

            ' bzl is used only by the mode that reads the downloaded clock file.
            Dim bzl As BenzingLiveData
            If InputModeComboBox.Text = "Benzing Clock" Then
                ' The old file is deleted first, so the existence test after Download_BenzingClock
                ' proves this call wrote a fresh file rather than leaving one from an earlier
                ' member.
                If System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\ClockDownload.d00") Then
                    System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\ClockDownload.d00")
                End If
                Download_BenzingClock()

                ' A missing file means the download produced nothing. The loft name and distance
                ' already shown stay on the form.
                If System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\ClockDownload.d00") = False Then

                    VariationTextBox.Focus()
                    MemberNoTextBox.Focus()
                    MsgBox("No Downloaded Clock Data Available... Please Download the Clock !", MsgBoxStyle.OkOnly)
                    Exit Sub

                End If
                ' The whole file text replaces LiveData before the window is opened.
                LiveData = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\ClockDownload.d00")
                bzl = New BenzingLiveData
                bzl.MdiParent = Form1
                bzl.Show()

            End If
            ' Like makes *, ?, # and [ in the box text act as wildcards; with none present, it
            ' matches the same text as the exact lookup made earlier.
            Dim MemberContent = From Row In DataSet1.Members Where Row.MemberNo Like MemberNoTextBox.Text Select Row

            ' AndAlso reads the member's BenzingLivePW in TopigeonManager mode alone. A TopigeonManager
            ' key must be exactly seven characters.
            If InputModeComboBox.Text = "TopigeonManager" AndAlso MemberContent.First.BenzingLivePW.Length <> 7 Then

                MsgBox("There are no TopigeonManager Key set for " & MemberContent.First.LoftName & " !", MsgBoxStyle.OkOnly)
                MemberNoTextBox.Clear()
                DistanceTextBox.Clear()
                LoftNameTextBox.Clear()
                MemberNoTextBox.Focus()

                Exit Sub

            End If
            ' This is the complement of the previous test within the same mode, so only a
            ' seven-character key reaches the download. Other modes skip both blocks.
            If InputModeComboBox.Text = "TopigeonManager" AndAlso MemberContent.First.BenzingLivePW.Length = 7 Then
                ' Same delete-then-download check as the clock-file mode. Here no LiveData is
                ' assigned and no window is opened; the block ends by moving focus to
                ' VariationTextBox.
                If System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\TopigeonClockDownload.xml") Then
                    System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\TopigeonClockDownload.xml")
                End If
                Download_TopigeonClock()
                If System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\TopigeonClockDownload.xml") = False Then

                    VariationTextBox.Focus()
                    MemberNoTextBox.Focus()
                    MsgBox("No Downloaded Clock Data Available... Please Download the Clock !", MsgBoxStyle.OkOnly)
                    Exit Sub

                End If
                VariationTextBox.Focus()
            End If


            ' FETCH DATA FROM BRICON XML FILE

            Dim BriconFilePath As String
            Dim readXml As System.Xml.XmlReader
            Dim ds As System.Data.DataSet
            Dim BriconLive As BenzingLiveData

            Dim FormatACode As Object
            Dim ACodeNew, RCodeNew As String
            Dim i, j As Integer
            Dim ACodeTime As Object
            Dim ACodeDate As Date
            Dim str, Letter, RCodeStr, CodeYear, s1 As String
            ' This mode reads a user-chosen XML file into a fresh DataSet and rewrites LiveData as
            ' text lines: one line from Fancier, one line holding two timer date-times, one timer
            ' value line, then one fixed-width line per row of Pigeons.
            If InputModeComboBox.Text = "Bricon Clock" Then
                OpenFileDialog1.FileName = ""
                ' The dialog opens in the read-out folder when it exists; the user can browse
                ' elsewhere either way.
                If (System.IO.Directory.Exists("c:\ReadOuts")) Then
                    OpenFileDialog1.InitialDirectory = "c:\ReadOuts\"
                Else
                    MsgBox("The folder for the Bricon Race Files does not exist, please browse to locate")
                    OpenFileDialog1.InitialDirectory = "c:\ReadOuts"
                End If

                ' LiveData is emptied before the dialog, so a cancelled dialog leaves it blank
                ' rather than holding the previous member's data.
                LiveData = ""
                BriconFilePath = ""
                If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

                    BriconFilePath = OpenFileDialog1.FileName

                End If

                ' A cancelled dialog leaves BriconFilePath empty, which ends the handler here.
                If BriconFilePath = "" Then

                    MsgBox("you must select a Bricon Result File !")

                    Exit Sub

                End If

                ' ReadXml infers its tables from the file. The code below needs tables named
                ' Fancier, Timers and Pigeons, with the fixed column positions it reads.
                readXml = Xml.XmlReader.Create(BriconFilePath, New Xml.XmlReaderSettings())

                ds = New DataSet

                ' BASE
                ds.ReadXml(readXml)
                readXml.Close()

                ACodeNew = ""
                RCodeNew = ""
                RCodeStr = ""
                CodeYear = ""
                Letter = ""
                s1 = ""
                str = ""

                Try


                    ' BASE
                    LiveData = LiveData & ds.Tables("Fancier").Rows(0).Item(2) & ControlChars.NewLine

                    ' Each timer value is cut into characters 1-10 and 12-19, dropping character
                    ' 11. So YYYY-MM-DDThh:mm:ss becomes YYYY-MM-DDhh:mm:ss with no separator, and
                    ' both timer values run together on one line.
                    LiveData = LiveData & Mid(ds.Tables("Timers").Rows(0).Item(7), 1, 10) & Mid(ds.Tables("Timers").Rows(0).Item(7), 12, 8) & Mid(ds.Tables("Timers").Rows(0).Item(8), 1, 10) & Mid(ds.Tables("Timers").Rows(0).Item(8), 12, 8) & ControlChars.NewLine

                    LiveData = LiveData & ds.Tables("Timers").Rows(0).Item(3) & ControlChars.NewLine


                    For i = 0 To ds.Tables("Pigeons").Rows.Count - 1

                        '' RACE CODE NUMBER FORMATING

                        Dim txtACode() As Object = Split(ds.Tables("Pigeons").Rows(i).Item(3), "-", -1, CompareMethod.Text)

                        ' Characters 4 and 5 of the ring value (Item 3) become the leading field
                        ' of the pigeon line.
                        FormatACode = Mid(ds.Tables("Pigeons").Rows(i).Item(3), 4, 2)

                        ' CDate parses the first ten characters of Item 10 by current culture
                        ' rules. An unparseable value throws into the Catch.
                        ACodeDate = CDate(Mid(ds.Tables("Pigeons").Rows(i).Item(10), 1, 10))

                        ACodeTime = (Mid(ds.Tables("Pigeons").Rows(i).Item(10), 12, 8))

                        ' The ring value needs at least two hyphens, or txtACode(2) is out of
                        ' range. For XX-12-AB12349ABCD: FormatACode is 12, str is AB12349ABCD,
                        ' RCodeStr is AB1234, Letter is ABCD and CodeYear is 9.
                        str = Trim(txtACode(2))

                        ' str must have at least five characters; a shorter one gives Mid a
                        ' negative length, which throws.
                        RCodeStr = Mid(str, 1, str.Length - 5)

                        Letter = Trim(Microsoft.VisualBasic.Right(str, 4))

                        ' GET YEAR OF BIRD

                        CodeYear = Mid(Microsoft.VisualBasic.Right(str, 5), 1, 1)

                        ' Finds the first digit in RCodeStr; the letters before it become RCodeNew
                        ' and the rest becomes ACodeNew. For "AB1234", FirstDigit is 3, so ACodeNew is
                        ' "1234" and RCodeNew is "AB". FirstDigit is not reset per pigeon, so with no
                        ' digit it keeps the previous pigeon's position, and on the first pigeon
                        ' it is 0, which makes Mid throw.
                        For j = 1 To RCodeStr.Length

                            s1 = Mid(RCodeStr, j, 1)

                            If IsNumeric(s1) Then

                                FirstDigit = j

                                Exit For

                            End If

                        Next

                        ACodeNew = Mid(RCodeStr, FirstDigit, RCodeStr.Length - FirstDigit + 1)

                        RCodeNew = Mid(RCodeStr, 1, FirstDigit - 1)

                        ' The fixed widths (5, 5, 4) keep later fields at known positions. With
                        ' the example above, the line starts "12AB   1234 9", then the date text,
                        ' the time and ABCD.
                        RCodeNew = RCodeNew.PadRight(5)

                        ACodeNew = ACodeNew.PadRight(5)

                        Letter = Letter.PadRight(4)

                        ' ACodeDate is turned back into text in the current culture's date format,
                        ' so the width of that field depends on regional settings.
                        LiveData = LiveData & FormatACode & RCodeNew & ACodeNew & CodeYear & ACodeDate & ACodeTime & Letter & ControlChars.NewLine

                    Next

                Catch ex As Exception

                    ' Any parsing failure resets the whole entry form and ends without opening the
                    ' window. The form text boxes are cleared and made editable, all check boxes
                    ' are unchecked, TempBirds is emptied, AddToRaceButton is disabled and
                    ' ComboBox1 is emptied.
                    MsgBox(ex.Message & ControlChars.NewLine & "The XML File you are trying to import is not a valid Bricon File !", MsgBoxStyle.OkOnly)

                    PleaseWaitPanel.Visible = False

                    MemberNoTextBox.Clear()

                    LoftNameTextBox.Clear()

                    VariationTextBox.Clear()

                    RingNoTextBox.Clear()

                    LettersTextBox.Clear()

                    YearTextBox.Clear()

                    ColourTextBox.Clear()

                    SexTextBox.Clear()

                    DistanceTextBox.Clear()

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

                    LettersTextBox.BackColor = Color.Azure

                    YearTextBox.BackColor = Color.Azure

                    ColourTextBox.BackColor = Color.Azure

                    SexTextBox.BackColor = Color.Azure

                    AddToRaceButton.Enabled = False


                    ComboBox1.Items.Clear()

                    Exit Sub

                End Try

                ' Only a fully parsed file reaches this point.
                BriconLive = New BenzingLiveData
                BriconLive.MdiParent = Form1
                BriconLive.Show()


            End If

            ' This mode loads a chosen file into UnikonDS and lists the values of the first column
            ' of its second table in ComboBox1. It leaves LiveData empty and opens no window.
            If InputModeComboBox.Text = "Unikon Clock" Then

                Try
                    ' Reset drops the earlier tables and their schema, so ReadXml infers tables
                    ' afresh from this file.
                    UnikonDS.Reset()
                    ComboBox1.Items.Clear()
                    OpenFileDialog1.FileName = ""
                    OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                    LiveData = ""
                    Dim UnikonPath As String = ""
                    Dim readxmlUnikon As System.Xml.XmlReader = Nothing
                    If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                        UnikonPath = OpenFileDialog1.FileName
                    End If
                    ' A cancelled dialog ends the handler here with ComboBox1 already cleared.
                    If UnikonPath = "" Then
                        MsgBox("you must select a Unikon Result File !")
                        Exit Sub
                    End If
                    readxmlUnikon = Xml.XmlReader.Create(UnikonPath, New Xml.XmlReaderSettings())
                    UnikonDS.ReadXml(readxmlUnikon)
                    readxmlUnikon.Close()
                    Label25.Visible = True
                    ComboBox1.Visible = True

                    ' Tables(1) needs at least two tables in the file; otherwise the exception
                    ' goes to the Catch.
                    Dim ClockingRows = From row In UnikonDS.Tables(1) Select row
                    Dim ClockingRow As DataRow
                    ComboBox1.Items.Clear()
                    For Each ClockingRow In ClockingRows
                        ' Contains compares the boxed values with Equals, so each distinct value
                        ' is added once, in file order.
                        If ComboBox1.Items.Contains(ClockingRow(0)) Then
                        Else
                            ComboBox1.Items.Add(ClockingRow(0))
                        End If
                    Next

                Catch ex As Exception
                    MsgBox(ex.Message & ControlChars.NewLine & "The XML File you are trying to import is not valid !!!")
                    Exit Sub
                End Try
            End If


            ' FETCH DATA FROM TOPIGEON LIVE DB

            If InputModeComboBox.Text = "Benzing Live" Then

                DownloadBenzingLive()


            End If

            If InputModeComboBox.Text = "Topigeon Live" Then

                DownloadTOPigeon()

            End If

            ' Manual entry needs no clock data, so focus moves straight to the next input box.
            If InputModeComboBox.Text = "Manual Input" Then

                VariationTextBox.Focus()


            End If

            ' The race folder is taken under Program Files (x86) when that folder exists, and
            ' under Program Files otherwise. The second test negates the first, so at most one
            ' block runs.
            If InputModeComboBox.Text = "Tauris Clock" Then
                Dim ClockFile As String = Nothing
                If My.Computer.FileSystem.DirectoryExists("c:\Program Files (x86)") Then
                    Dim dir2 = My.Computer.FileSystem.GetFiles("c:\Program Files (x86)\TauRIS Club\race\")

                    ' The count covers every file in the folder, whatever its extension, while the
                    ' loop takes only names matching *.d0*. When nothing matches, ClockFile stays
                    ' Nothing, and File.Exists(Nothing) returns False.
                    If dir2.Count > 1 Then
                        MsgBox("More than 1 File in the Tauris Race Folder !")
                        Exit Sub
                    End If
                    For Each ss2 In System.IO.Directory.GetFiles("c:\Program Files (x86)\TauRIS Club\race\", "*.d0*")
                        ClockFile = ss2
                    Next

                    If System.IO.File.Exists(ClockFile) = False Then

                        VariationTextBox.Focus()
                        MemberNoTextBox.Focus()
                        MsgBox("No Downloaded Clock Data Available... Please Download the Clock !", MsgBoxStyle.OkOnly)
                        Exit Sub

                    End If
                    ' The file is read into LiveData and then deleted, so each download feeds one
                    ' import and the next member needs a fresh download.
                    LiveData = My.Computer.FileSystem.ReadAllText(ClockFile)
                    If System.IO.File.Exists(ClockFile) Then
                        System.IO.File.Delete(ClockFile)
                    End If
                    Dim Tauris As BenzingLiveData
                    Tauris = New BenzingLiveData
                    Tauris.MdiParent = Form1
                    Tauris.Show()
                End If
                If My.Computer.FileSystem.DirectoryExists("c:\Program Files (x86)") = False Then

                    Dim dir3 = My.Computer.FileSystem.GetFiles("c:\Program Files\TauRIS Club\race\")

                    If dir3.Count > 1 Then
                        MsgBox("More than 1 File in the Tauris Race Folder !")
                        Exit Sub
                    End If
                    For Each ss3 In System.IO.Directory.GetFiles("c:\Program Files\TauRIS Club\race\", "*.d0*")
                        ClockFile = ss3
                    Next
                    If System.IO.File.Exists(ClockFile) = False Then

                        VariationTextBox.Focus()
                        MemberNoTextBox.Focus()
                        MsgBox("No Downloaded Clock Data Available... Please Download the Clock !", MsgBoxStyle.OkOnly)
                        Exit Sub

                    End If
                    LiveData = My.Computer.FileSystem.ReadAllText(ClockFile)
                    If System.IO.File.Exists(ClockFile) Then
                        System.IO.File.Delete(ClockFile)
                    End If
                    Dim Tauris As BenzingLiveData
                    Tauris = New BenzingLiveData
                    Tauris.MdiParent = Form1
                    Tauris.Show()
                End If

            End If
            ' The steps match the mode above, but both folders are looked up under the user's
            ' LocalApplicationData VirtualStore. That is where Windows redirects files that a
            ' program writes into Program Files without administrator rights.
            If InputModeComboBox.Text = "Tauris (Windows 10)" Then
                Dim LocalAppData As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
                Dim ClockFile As String = Nothing
                If My.Computer.FileSystem.DirectoryExists("c:\Program Files (x86)") Then
                    Dim dir2 = My.Computer.FileSystem.GetFiles(LocalAppData & "\VirtualStore\Program Files (x86)\TauRIS Club\race\")

                    If dir2.Count > 1 Then
                        MsgBox("More than 1 File in the Tauris Race Folder !")
                        Exit Sub
                    End If
                    For Each ss2 In System.IO.Directory.GetFiles(LocalAppData & "\VirtualStore\Program Files (x86)\TauRIS Club\race\", "*.d0*")
                        ClockFile = ss2
                    Next

                    If System.IO.File.Exists(ClockFile) = False Then

                        VariationTextBox.Focus()
                        MemberNoTextBox.Focus()
                        MsgBox("No Downloaded Clock Data Available... Please Download the Clock !", MsgBoxStyle.OkOnly)
                        Exit Sub

                    End If
                    LiveData = My.Computer.FileSystem.ReadAllText(ClockFile)
                    If System.IO.File.Exists(ClockFile) Then
                        System.IO.File.Delete(ClockFile)
                    End If
                    Dim Tauris As BenzingLiveData
                    Tauris = New BenzingLiveData
                    Tauris.MdiParent = Form1
                    Tauris.Show()
                End If
                If My.Computer.FileSystem.DirectoryExists("c:\Program Files (x86)") = False Then

                    Dim dir3 = My.Computer.FileSystem.GetFiles(LocalAppData & "\VirtualStore\Program Files\TauRIS Club\race\")

                    If dir3.Count > 1 Then
                        MsgBox("More than 1 File in the Tauris Race Folder !")
                        Exit Sub
                    End If
                    For Each ss3 In System.IO.Directory.GetFiles(LocalAppData & "\VirtualStore\Program Files\TauRIS Club\race\", "*.d0*")
                        ClockFile = ss3
                    Next
                    ' No matching file leaves ClockFile as Nothing, which lands in this message.
                    If System.IO.File.Exists(ClockFile) = False Then

                        VariationTextBox.Focus()
                        MemberNoTextBox.Focus()
                        MsgBox("No Downloaded Clock Data Available... Please Download the Clock !", MsgBoxStyle.OkOnly)
                        Exit Sub

                    End If
                    LiveData = My.Computer.FileSystem.ReadAllText(ClockFile)
                    If System.IO.File.Exists(ClockFile) Then
                        System.IO.File.Delete(ClockFile)
                    End If
                    Dim Tauris As BenzingLiveData
                    Tauris = New BenzingLiveData
                    Tauris.MdiParent = Form1
                    Tauris.Show()
                End If

            End If

        End If
    End Sub
End Class
