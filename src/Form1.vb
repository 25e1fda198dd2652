' Runs as the application's MDI parent window: a Shared constructor points the data directory at
' the user's application data folder and overwrites a backup copy of the database file, all before
' the form loads. On Load the form refuses to start unless the regional date, time and decimal
' formats match fixed patterns, then opens the Menu child. Menu items open child tools. The import
' and export items first close every child except Menu, so at most Menu and the new form remain.
Imports System.IO

Public Class Form1
    ''' <summary>
    ''' A Shared constructor runs once, before the first Form1 is created. The directory setting and
    ''' the backup are therefore in place before any instance code runs.
    ''' </summary>
    Shared Sub New()

        'Initialize Data directory for SqlServerCE 3.5
        Dim DataPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)

        ' ADO.NET connection strings that contain |DataDirectory| resolve to this folder, for
        ' example ApplicationData plus \ResultCombiner.
        AppDomain.CurrentDomain.SetData("DataDirectory", DataPath & "\ResultCombiner")
        Dim DBPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\ResultCombiner\"
        Dim databaseName = DBPath & "ResultCombinerDB.sdf"
        Dim databaseBackupPath = DBPath & "ResultCombinerDB_BackUp.sdf"

        ' The True argument overwrites the previous backup. Each launch therefore keeps a copy of
        ' the database only as it was at startup.
        Try
            'Make a back up copy of the database so that the user can retrieve it in the case of a disaster
            System.IO.File.Copy(databaseName, databaseBackupPath, True)
        Catch ex As Exception
            ' A failed copy, such as a missing database file, is only reported, and startup
            ' continues.
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' The culture checks run in order: date pattern, then time pattern, then decimal separator.
    ''' Only the first mismatch is reported.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'check culture info of PC to ensure compatibility, and that data exported will work!
        'checks for date and time formats
        'mathematic routines may need to be divided on some systems to a comma as opposed to a "."
        'this is unlikely...
        If Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern <> "dd/MM/yyyy" Then
            MsgBox("Your PC is not set to the correct Date Format. Please change your date format settings in 'Control Panel'" & vbCrLf & "Contact your Race Secretary for more info")
            ' Application.Exit does not end this handler, so Exit Sub is what stops the Menu from
            ' being created.
            Application.Exit()
            Exit Sub
        ElseIf Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern <> "HH:mm:ss" Then
            MsgBox("Your PC is not set to the correct Time Format. Please change your Time format settings in 'Control Panel'" & vbCrLf & "Contact your Race Secretary for more info")
            Application.Exit()
            Exit Sub
        ElseIf Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator <> "." Then
            MsgBox("Your PC is not set to the correct Number Format. Please change your Number format settings in 'Control Panel'" & vbCrLf & "Contact your Race Secretary for more info")
            Application.Exit()
            Exit Sub
        End If
        ' The Menu child is opened on every successful load. The tool handlers close other
        ' children by name but keep this one.
        Dim MenuForm As New Menu
        MenuForm.MdiParent = Me
        MenuForm.Show()
        MenuForm.Refresh()
        ' Any exception while clearing the report is swallowed, so Load always finishes once the
        ' culture checks pass.
        Try
            'Refresh report source to stop flickering(bug in crystal reports) of the report button if it contains save data
            'as the data stays in the ChecklistRpt for a minute.
            ChecklistRprt.SetDataSource("")
            Reports.Refresh()
            ChecklistRprt.Dispose()
            ChecklistRprt.Close()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub CoordinateConverterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoordinateConverterToolStripMenuItem.Click
        ' A new instance opens on every click, and existing children are left open.
        Dim CoordinateConvertForm As New CoordinateConverter
        CoordinateConvertForm.MdiParent = Me
        CoordinateConvertForm.Show()
    End Sub

    Private Sub ExportResultsToFlashdriveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportResultsToFlashdriveToolStripMenuItem.Click

        ' Children are matched by their Name property. Only a form named exactly "Menu" survives
        ' before the export screen opens.
        For Each ChildForm As Form In Me.MdiChildren
            If ChildForm.FindForm.Name <> "Menu" Then ChildForm.Close()
        Next
        Dim Exp As New ExportResults
        Exp.MdiParent = Me
        Exp.Show()
    End Sub

    Private Sub ImportResultsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportResultsToolStripMenuItem.Click
        For Each ChildForm As Form In Me.MdiChildren
            If ChildForm.FindForm.Name <> "Menu" Then ChildForm.Close()
        Next
        Dim imp As New ImportResults
        imp.MdiParent = Me
        imp.Show()
    End Sub

    Private Sub SecondaryDisplayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SelectResults.MdiParent = Me
        SelectResults.Show()
    End Sub


    Private Sub AdminUnionRaceSecretaryOnlyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdminUnionRaceSecretaryOnlyToolStripMenuItem.Click
        ' SelectedUI is set before the dialog opens. ShowDialog is modal and blocks until the
        ' dialog closes.
        SelectedUI = "Admin"

        Password.ShowDialog()

    End Sub

    Private Sub IncludeJuniorsInMainResultsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each call flips the saved IncludeJuniors value and persists it at once with Save.
        If Settings1.Default.IncludeJuniors = False Then
            Settings1.Default.IncludeJuniors = True
            Settings1.Default.Save()
        ElseIf Settings1.Default.IncludeJuniors = True Then
            Settings1.Default.IncludeJuniors = False
            Settings1.Default.Save()
        End If
    End Sub

    Private Sub ImportResultsFromHawkFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportResultsFromHawkFileToolStripMenuItem.Click
        For Each ChildForm As Form In Me.MdiChildren
            If ChildForm.FindForm.Name <> "Menu" Then ChildForm.Close()
        Next
        ' As with the other imports, non-Menu children are closed first, so only one import or
        ' export form is open at a time.
        Dim imp As New ImportHawkResults
        imp.MdiParent = Me
        imp.Show()
    End Sub


    Private Sub RaceAdminToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaceAdminToolStripMenuItem.Click
        ' Unlike the import and export items, this opens alongside any existing children without
        ' closing them.
        Dim RA As New RaceAdmin
        RA.MdiParent = Me
        RA.Show()

    End Sub
End Class
