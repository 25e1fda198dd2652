''' <summary>
''' Admits the union's race secretary: the password must be the one stored in UnionInfo. For
''' SelectedUI "Admin" it then opens the Members register in the main window.
''' </summary>
Public Class Password

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim UnionInfo As New DataSet1.UnionInfoDataTable
        Call New DataSet1TableAdapters.UnionInfoTableAdapter().Fill(UnionInfo)
        Dim Entered As String = PasswordTextBox.Text
        PasswordTextBox.Clear()
        If Entered = "" OrElse Not UnionInfo.Any(Function(u) u.Password = Entered) Then
            MsgBox("Incorrect Password !", MsgBoxStyle.Critical)
            PasswordTextBox.Focus()
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
        If SelectedUI = "Admin" Then
            For Each ChildForm As Form In Form1.MdiChildren
                If ChildForm.FindForm.Name <> "Menu" Then ChildForm.Close()
            Next
            Dim mem As New Members
            mem.MdiParent = Form1
            mem.Show()
        End If
    End Sub
End Class
