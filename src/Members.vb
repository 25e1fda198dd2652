' Keeps the member register: on load the dataset tables are filled, and the member list is the
' scratch table TempMembers, holding number, loft name and club for each member shown. ShowMembers
' rebuilds that table for every view (all members, a name search, a club filter or a new member)
' and rebinds the details panel, which reaches the full Members row through the
' TempMembers_Members relation. Edits reach the rows through the bindings and are saved by
' TableAdapterManager.UpdateAll, while Cancel rejects every unsaved Members change. A club list
' and a member's distances to race points go through Print into the Reports window.
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Imports System.Security.Cryptography
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Members
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DistancesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClubAbrev As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents RaceResultsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RaceResultsTableAdapter As VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter
    Friend WithEvents BenzingLivePanel As System.Windows.Forms.Panel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CombinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CombinesTableAdapter As VelriRel.DataSet1TableAdapters.CombinesTableAdapter
    Friend WithEvents ClockUsedComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox

    Dim lbtVector() As Byte = {&HD7, &H3, &H2D, &H1D, &H0, &H4C, &HAD, &H3B}
    Dim lscryptoKey As String = ""
    Public CurrentQuery As String

    Public Sub New()
        InitializeComponent()
        ' Mono's Binding cannot read an empty box back as no value, as .NET does, so a member
        ' without co-ordinates would keep the register from closing.
        For Each box In New TextBox() {LatitudeTextBox, LongitudeTextBox}
            ' DataBindings(0) takes each box's first binding, which exists only after
            ' InitializeComponent, so the handler must be attached here and not earlier.
            AddHandler box.DataBindings(0).Parse, Sub(o, ev) If ev.Value = "" Then ev.Value = DBNull.Value
        Next
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally runs the base Dispose even when disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ' The member register: the list (TempMembers) shows all members, those found, or a club's
    ' members, and the selected member's details show in the bound fields.
    Private Sub Members_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Members must be filled before ShowMembers runs below, and Clubs and Combines before
        ' their names fill the two combo lists.
        Me.MembersTableAdapter.Fill(Me.DataSet1.Members)
        Me.ClubsTableAdapter.Fill(Me.DataSet1.Clubs)
        Me.UnionInfoTableAdapter.Fill(Me.DataSet1.UnionInfo)
        Me.RacePointsTableAdapter.Fill(Me.DataSet1.RacePoints)
        Me.CombinesTableAdapter.Fill(Me.DataSet1.Combines)
        ' Borderless at the top left corner of its container.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)
        ClubSearchComboBox.Items.AddRange((From c In DataSet1.Clubs Select c.ClubName).ToArray)
        ComboBox4.Items.AddRange((From c In DataSet1.Combines Select c.CombineName).ToArray)
        ShowMembers(DataSet1.Members)
    End Sub

    ''' <summary>
    ''' ToList runs the query once before its rows are copied. An empty Found leaves the list empty,
    ''' shows a count of 0 and disables the distances button, which PrintDistancesButton_Click
    ''' relies on to have a current member.
    ''' </summary>
    Private Sub ShowMembers(ByVal Found As IEnumerable(Of DataSet1.MembersRow))
        DataSet1.TempMembers.Clear()
        For Each m In Found.ToList
            DataSet1.TempMembers.Rows.Add(m.MemberNo, m.LoftName, m.ClubAbrev)
        Next
        TextBox2.Text = DataSet1.TempMembers.Count
        PrintDistancesButton.Enabled = DataSet1.TempMembers.Count > 0
        ' Mono resolves a relation's binding source only when its parent has rows and does not
        ' follow a refilled parent, so the details are bound anew.
        TempMembersMembersBindingSource.DataMember = Nothing
        TempMembersMembersBindingSource.DataMember = "TempMembers_Members"
        GroupBox1.BindingContext = New BindingContext
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The search is case-insensitive and matches inside surname, full names and loft name
        ' joined by spaces, so "smith j" finds surname Smith with full names John; an empty box
        ' matches every member.
        Dim Find As String = TextBox1.Text.ToLower
        ShowMembers(From m In DataSet1.Members Where (m.Surname & " " & m.FullNames & " " & m.LoftName).ToLower.Contains(Find))
    End Sub

    Private Sub ShowAllMembersButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllMembersButton.Click
        ShowMembers(DataSet1.Members)
    End Sub

    ''' <summary>
    ''' Three events so that picking or typing both refilter; the match is exact, so a half-typed
    ''' entry lists no one.
    ''' </summary>
    Private Sub ClubSearchComboBox_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClubSearchComboBox.DropDownClosed, ClubSearchComboBox.TextChanged, ClubSearchComboBox.SelectedIndexChanged
        ShowMembers(From m In DataSet1.Members Where m.ClubAbrev = ClubSearchComboBox.Text)
    End Sub

    Private Sub AddMemberButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddMemberButton.Click
        ' A new member takes the number after the highest in the register.
        Dim NewMember = DataSet1.Members.NewMembersRow()
        ' With members numbered 3, 7 and 12 the new one gets 13; an empty register starts at 1.
        NewMember.MemberNo = If(DataSet1.Members.Count = 0, 0, DataSet1.Members.Max(Function(m) m.MemberNo)) + 1
        DataSet1.Members.Rows.Add(NewMember)
        ' Listing only the new row makes it current, so the details panel edits it.
        ShowMembers({NewMember})
        SurnameTextBox.Focus()
    End Sub

    Private Sub AcceptChangesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcceptChangesButton.Click
        Me.Validate()
        ' Mono's ContainerControl.Validate is not implemented, so the focused box's value is
        ' written here; Accept by Enter would drop it.
        If ActiveControl IsNot Nothing Then
            For Each b As Binding In ActiveControl.DataBindings
                b.WriteValue()
            Next
        End If
        ' EndEdit commits the current row's edit after the focused values are written; otherwise
        ' UpdateAll would not see the edit.
        TempMembersMembersBindingSource.EndEdit()
        Try
            TableAdapterManager.UpdateAll(DataSet1)
            MsgBox("Member Saved !", MsgBoxStyle.Information)
        Catch ex As Exception
            ' On a failed save the error text is shown and the changes stay in the dataset.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CancelUpdateMemberButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelUpdateMemberButton.Click
        ' CancelEdit drops the open edit, and RejectChanges reverts every unsaved Members change,
        ' including added and deleted rows; TempMembers is untouched by that, so the list is
        ' rebuilt.
        TempMembersMembersBindingSource.CancelEdit()
        DataSet1.Members.RejectChanges()
        ShowMembers(DataSet1.Members)
    End Sub

    Private Sub DeleteMemberButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteMemberButton.Click
        If TempMembersMembersBindingSource.Current Is Nothing Then Exit Sub
        If MsgBox("Are you sure you want to DELETE member " & MemberNoTextBox.Text & " " & LoftNameTextBox.Text & " ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        ' The current item is the related Members row, so it is marked deleted, and the next line
        ' saves that deletion at once instead of waiting for Accept.
        TempMembersMembersBindingSource.RemoveCurrent()
        MembersTableAdapter.Update(DataSet1.Members)
        ShowMembers(DataSet1.Members)
    End Sub

    Private Sub ComboBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.Enter, ComboBox2.Enter
        ' Opens the list as soon as the box gets focus.
        CType(sender, ComboBox).DroppedDown = True
    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        ' A club chosen for the member fills the club fields shown read-only, from the club and
        ' the union.
        Dim Club = From c In DataSet1.Clubs Where c.ClubName = ComboBox1.Text Select c
        Dim Member As DataRowView = TryCast(TempMembersMembersBindingSource.Current, DataRowView)
        ' Leaving when the row already holds this text keeps a member who is merely being shown
        ' from being rewritten with its own club values.
        If Club.Count = 0 OrElse Member Is Nothing OrElse Member("ClubAbrev").ToString = ComboBox1.Text Then Exit Sub
        ClubFullNameTextBox.Text = Club.First.ClubFullName
        ' The union's name and abbreviation are copied from the hidden boxes.
        OrgFullNameTextBox.Text = HiddenUnionNameTextBox.Text
        OrgAbrevTextBox.Text = HiddenUnionAbrevTextBox.Text
        ' Each box's value is written to the row now, because text set from code does not reach
        ' the row until the box is validated.
        For Each box As Control In New Control() {ComboBox1, ClubFullNameTextBox, OrgFullNameTextBox, OrgAbrevTextBox}
            box.DataBindings(0).WriteValue()
        Next
    End Sub

    Private Sub ComboBox1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectionChangeCommitted, ComboBox4.SelectionChangeCommitted
        ' Mono keeps the box's text when the item clicked is the one already selected, and raises
        ' no TextChanged when the text is set to it, so the chosen item is put in the box here.
        Dim Box As ComboBox = sender
        ' Only ComboBox1 also fills the club fields; ComboBox4 just gets the chosen text.
        Box.Text = Box.GetItemText(Box.SelectedItem)
        If Box Is ComboBox1 Then ComboBox1_TextChanged(sender, e)
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter
        ' Enter anywhere in the details saves the member.
        AcceptButton = AcceptChangesButton
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter
        AcceptButton = AcceptChangesButton
    End Sub

    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Enter, LoftNameTextBox.Enter
        CType(sender, TextBox).SelectAll()
        ' Enter in the search box runs the search; in the loft name box it stays on Accept.
        If sender Is TextBox1 Then AcceptButton = Button2
    End Sub

    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Leave, LoftNameTextBox.Leave, MemberNoTextBox.Leave
        ' For the bound boxes the trimmed text reaches the row when the binding next writes it.
        CType(sender, TextBox).Text = Trim(CType(sender, TextBox).Text)
    End Sub

    Private Sub LoftNameTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoftNameTextBox.TextChanged
        ' The list shows the loft name as it is typed.
        If TempMembersBindingSource.Current IsNot Nothing Then TempMembersBindingSource.Current("LoftName") = LoftNameTextBox.Text
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ClubSearchComboBox.Text = "" Then
            MsgBox("You must select a Club !", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' CopyToDataTable throws when the club has no members.
        Print((From m In DataSet1.Members Where m.ClubAbrev = ClubSearchComboBox.Text Order By m.Surname).CopyToDataTable)
    End Sub

    Private Sub PrintDistancesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDistancesButton.Click
        ' The member's distance to every race point that has co-ordinates.
        Dim Member As DataSet1.MembersRow = CType(TempMembersMembersBindingSource.Current, DataRowView).Row
        ' For a numeric column Nothing is zero, so a member at latitude or longitude 0 counts as
        ' having no co-ordinates, the same rule the race-point filter below applies.
        If Member.Latitude = Nothing Or Member.Longitude = Nothing Then
            MsgBox("No Coordinates for Member !", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Cleared so the report holds only this member's distances.
        DataSet1.Distances.Clear()
        For Each rp In From p In DataSet1.RacePoints Where p.Latitude <> 0 And p.Longitude <> 0
            ' One row per race point with both co-ordinates nonzero.
            DataSet1.Distances.Rows.Add(Member.MemberNo, Member.LoftName, rp.RacePoint, RaceEvaluation.CalcDistance(Member.Latitude, Member.Longitude, rp.Latitude, rp.Longitude))
        Next
        Print(DataSet1.Distances)
    End Sub

    ''' <summary>Shows the report's data in the report window.</summary>
    Private Sub Print(ByVal Data As DataTable)
        ' The report window takes a new document for each call, so each print shows only the data
        ' passed in.
        Dim Report As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Report.SetDataSource(Data)
        Reports.CrystalReportViewer1.ReportSource = Report
        ' The report opens under the same MDI parent as this form and is raised above it, even if
        ' it was already open.
        Reports.MdiParent = Me.MdiParent
        Reports.Show()
        Reports.BringToFront()
    End Sub
End Class
